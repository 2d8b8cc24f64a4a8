' Holds one database row of a scored ten-item questionnaire and answers equality and completeness
' questions about it. The Column attributes map each property to a table column. Item1 to Item10
' (Item2 has two parts), Score, Evaluation and Presc are the content fields. Auto, Eiauto and the
' insert and update user and date fields are left out of every check, so records from different
' rows or saved by different users can still compare equal. Score starts as "0" rather than "", so
' a fresh instance passes IsDataEmpty.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
	Public Class ExamAlcoholModel
#Region "Property"
		<Column("ac_auto")> Public Property Auto As Integer
		<Column("ac_eiauto")> Public Property Eiauto As Integer
		<Column("ac_1")> Public Property Item1 As String = ""
		<Column("ac_2_1")> Public Property Item2_1 As String = ""
		<Column("ac_2_2")> Public Property Item2_2 As String = ""
		<Column("ac_3")> Public Property Item3 As String = ""
		<Column("ac_4")> Public Property Item4 As String = ""
		<Column("ac_5")> Public Property Item5 As String = ""
		<Column("ac_6")> Public Property Item6 As String = ""
		<Column("ac_7")> Public Property Item7 As String = ""
		<Column("ac_8")> Public Property Item8 As String = ""
		<Column("ac_9")> Public Property Item9 As String = ""
		<Column("ac_10")> Public Property Item10 As String = ""
		''' <summary>
		''' The score is kept as text, and its default "0" is the exact value IsDataEmpty accepts as
		''' no score.
		''' </summary>
		<Column("ac_score")> Public Property Score As String = "0"
		<Column("ac_evaluation")> Public Property Evaluation As String = ""
		<Column("ac_presc")> Public Property Presc As String = ""
		<Column("ac_inuser")> Public Property Inuser As String = ""
		<Column("ac_indate")> Public Property Indate As Date
		<Column("ac_upuser")> Public Property UpUser As String = ""
		<Column("ac_update")> Public Property Update As Date
#End Region
#Region "Function"
		''' <summary>
		''' Stops at the first content field that differs. Unlike IsEqual it has no Nothing check,
		''' so a Nothing argument raises a NullReferenceException when its Item1 is read.
		''' </summary>
		Public Function IsCompare(alcohol As ExamAlcoholModel) As Boolean
			If Me.Item1 <> alcohol.Item1 Then Return False
			If Me.Item2_1 <> alcohol.Item2_1 Then Return False
			If Me.Item2_2 <> alcohol.Item2_2 Then Return False
			If Me.Item3 <> alcohol.Item3 Then Return False
			If Me.Item4 <> alcohol.Item4 Then Return False
			If Me.Item5 <> alcohol.Item5 Then Return False
			If Me.Item6 <> alcohol.Item6 Then Return False
			If Me.Item7 <> alcohol.Item7 Then Return False
			If Me.Item8 <> alcohol.Item8 Then Return False
			If Me.Item9 <> alcohol.Item9 Then Return False
			If Me.Item10 <> alcohol.Item10 Then Return False
			If Me.Score <> alcohol.Score Then Return False
			If Me.Evaluation <> alcohol.Evaluation Then Return False
			If Me.Presc <> alcohol.Presc Then Return False
			Return True
		End Function
		''' <summary>
		''' Checks the passed record, not Me, and only the item answers, including both parts of
		''' Item2. For example, a record with every item filled but an empty Evaluation returns True
		''' here but False from IsEmptyCheck.
		''' </summary>
		Public Function SaveCheckData(alcohol As ExamAlcoholModel) As Boolean
			If alcohol.Item1.IsEmpty = True Then Return False
			If alcohol.Item2_1.IsEmpty = True Then Return False
			If alcohol.Item2_2.IsEmpty = True Then Return False
			If alcohol.Item3.IsEmpty = True Then Return False
			If alcohol.Item4.IsEmpty = True Then Return False
			If alcohol.Item5.IsEmpty = True Then Return False
			If alcohol.Item6.IsEmpty = True Then Return False
			If alcohol.Item7.IsEmpty = True Then Return False
			If alcohol.Item8.IsEmpty = True Then Return False
			If alcohol.Item9.IsEmpty = True Then Return False
			If alcohol.Item10.IsEmpty = True Then Return False
			Return True
		End Function
		''' <summary>
		''' 檢查欄位數值，皆有效，回傳True
		''' </summary>
		Public Function IsEmptyCheck() As Boolean
			If Me.Item1.IsEmpty = True Then Return False
			If Me.Item2_1.IsEmpty = True Then Return False
			If Me.Item2_2.IsEmpty = True Then Return False
			If Me.Item3.IsEmpty = True Then Return False
			If Me.Item4.IsEmpty = True Then Return False
			If Me.Item5.IsEmpty = True Then Return False
			If Me.Item6.IsEmpty = True Then Return False
			If Me.Item7.IsEmpty = True Then Return False
			If Me.Item8.IsEmpty = True Then Return False
			If Me.Item9.IsEmpty = True Then Return False
			If Me.Item10.IsEmpty = True Then Return False
			If Me.Score.IsEmpty = True Then Return False
			If Me.Evaluation.IsEmpty = True Then Return False
			If Me.Presc.IsEmpty = True Then Return False
			Return True
		End Function
		''' <summary>
		''' True only when every content field passes IsEmpty and Score is exactly "0". A Score of
		''' "" returns False, so a record whose score was cleared does not count as empty.
		''' </summary>
		Public Function IsDataEmpty() As Boolean
			If Me.Item1.IsEmpty = False Then Return False
			If Me.Item2_1.IsEmpty = False Then Return False
			If Me.Item2_2.IsEmpty = False Then Return False
			If Me.Item3.IsEmpty = False Then Return False
			If Me.Item4.IsEmpty = False Then Return False
			If Me.Item5.IsEmpty = False Then Return False
			If Me.Item6.IsEmpty = False Then Return False
			If Me.Item7.IsEmpty = False Then Return False
			If Me.Item8.IsEmpty = False Then Return False
			If Me.Item9.IsEmpty = False Then Return False
			If Me.Item10.IsEmpty = False Then Return False
			If Me.Score <> "0" Then Return False
			If Me.Evaluation.IsEmpty = False Then Return False
			If Me.Presc.IsEmpty = False Then Return False
			Return True
		End Function
		''' <summary>
		''' Covers the same fields as IsCompare, chained with AndAlso so it stops at the first
		''' mismatch. A Nothing argument yields False instead of an exception.
		''' </summary>
		Public Function IsEqual(alcohol As ExamAlcoholModel) As Boolean
			If alcohol Is Nothing Then Return False
			Return Me.Item1 = alcohol.Item1 AndAlso
			Me.Item2_1 = alcohol.Item2_1 AndAlso
			Me.Item2_2 = alcohol.Item2_2 AndAlso
			Me.Item3 = alcohol.Item3 AndAlso
			Me.Item4 = alcohol.Item4 AndAlso
			Me.Item5 = alcohol.Item5 AndAlso
			Me.Item6 = alcohol.Item6 AndAlso
			Me.Item7 = alcohol.Item7 AndAlso
			Me.Item8 = alcohol.Item8 AndAlso
			Me.Item9 = alcohol.Item9 AndAlso
			Me.Item10 = alcohol.Item10 AndAlso
			Me.Score = alcohol.Score AndAlso
			Me.Evaluation = alcohol.Evaluation AndAlso
			Me.Presc = alcohol.Presc
		End Function
#End Region
	End Class
End Namespace
