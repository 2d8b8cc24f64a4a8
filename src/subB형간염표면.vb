' Binds the hepatitis B surface antigen and antibody section of an exam form to an
' ExamGeneralModel. The constructor fills the fixed combo choices. LoadModel copies model fields
' into the controls, SetModel copies them back, and Clear blanks the same nine inputs. ValidModel
' checks the model's fields rather than the controls, so it reflects on-screen input only after
' SetModel has copied that input into the model.
Imports tallaLia.Models

Public Class subB형간염표면
	Implements ISetModel(Of ExamGeneralModel)
	''' <summary>
	''' Combo items are added after InitializeComponent because the child controls exist only once
	''' the designer code has run.
	''' </summary>
	Public Sub New()

		' 이 호출은 디자이너에 필요합니다.
		InitializeComponent()

		' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
		AddComboBoxItems()
	End Sub

	''' <summary>
	''' Checks nine fields in a fixed order and stops at the first failure. It hands the matching
	''' control to errorCallback so the caller can point the user at it. Only inputs whose control
	''' is enabled are checked, so the method returns True when none are enabled.
	''' </summary>
	Public Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel
		'setting select start control
		If B형간염표면항원.CmbEnabled1 Then
			' Each check follows the same pattern: the enabled flag of one control gates a check
			' of one model field, and a failure reports that same control.
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_HeptestType, "B형 간염표면항원 검사유형", 0, 0) Then
				errorCallback(B형간염표면항원.cmb1)
				Return False
			End If
		End If
		If B형간염표면항원.CmbEnabled2 Then
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_Npr, "B형 간염표면항원 검사결과", 0, 0) Then
				errorCallback(B형간염표면항원.cmb2)
				Return False
			End If
		End If
		If B형간염표면항원정밀기준치.TxtEnabled1 Then
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_Ptv, "B형 간염표면항원 검사수치(정밀값)", 0, 0) Then
				errorCallback(B형간염표면항원정밀기준치.txtValue1)
				Return False
			End If
		End If
		If B형간염표면항원정밀기준치.TxtEnabled2 Then
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_Ptc, "B형 간염표면항원 검사기준치", 0, 0) Then
				errorCallback(B형간염표면항원정밀기준치.txtValue2)
				Return False
			End If
		End If
		If B형간염표면항체.CmbEnabled1 Then
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_HepantTestType, "B형 간염표면항체 검사유형", 0, 0) Then
				errorCallback(B형간염표면항체.cmb1)
				Return False
			End If
		End If
		If B형간염표면항체.CmbEnabled2 Then
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_Apr, "B형 간염표면항체 검사결과", 0, 0) Then
				errorCallback(B형간염표면항체.cmb2)
				Return False
			End If
		End If
		If B형간염표면항체정밀기준치.TxtEnabled1 Then
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_Aptv, "B형 간염표면항체 검사수치(정밀값)", 0, 0) Then
				errorCallback(B형간염표면항체정밀기준치.txtValue1)
				Return False
			End If
		End If
		If B형간염표면항체정밀기준치.TxtEnabled2 Then
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_Aptc, "B형 간염표면항체 검사기준치", 0, 0) Then
				errorCallback(B형간염표면항체정밀기준치.txtValue2)
				Return False
			End If
		End If
		If B형간염표면검사결과.CmbEnabled1 Then
			If Not ValidateModule.ValidNumericAndNonNegative(general.D_HeptestResult, "B형 간염검사 검사결과", 0, 0) Then
				errorCallback(B형간염표면검사결과.cmb1)
				Return False
			End If
		End If
		Return True
	End Function
	''' <summary>
	''' Commits without validating and always reports success, so any validation has to happen
	''' through a separate ValidModel call.
	''' </summary>
	Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel
		CommitModel(general)

		Return True
	End Function
	''' <summary>
	''' Field-to-control pairs mirror LoadModel exactly. Keep both lists in step when adding or
	''' renaming a field.
	''' </summary>
	Private Sub CommitModel(general As ExamGeneralModel)
		general.D_HeptestType = B형간염표면항원.CmbValue1
		general.D_Npr = B형간염표면항원.CmbValue2
		general.D_Ptv = B형간염표면항원정밀기준치.TxtValue1Text
		general.D_Ptc = B형간염표면항원정밀기준치.TxtValue2Text
		general.D_HepantTestType = B형간염표면항체.CmbValue1
		general.D_Apr = B형간염표면항체.CmbValue2
		general.D_Aptv = B형간염표면항체정밀기준치.TxtValue1Text
		general.D_Aptc = B형간염표면항체정밀기준치.TxtValue2Text
		general.D_HeptestResult = B형간염표면검사결과.CmbValue1
	End Sub

	''' <summary>
	''' Writes all nine values whether or not each control is enabled, and always returns True.
	''' </summary>
	Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).LoadModel
		B형간염표면항원.CmbValue1 = general.D_HeptestType
		B형간염표면항원.CmbValue2 = general.D_Npr
		B형간염표면항원정밀기준치.TxtValue1Text = general.D_Ptv
		B형간염표면항원정밀기준치.TxtValue2Text = general.D_Ptc
		B형간염표면항체.CmbValue1 = general.D_HepantTestType
		B형간염표면항체.CmbValue2 = general.D_Apr
		B형간염표면항체정밀기준치.TxtValue1Text = general.D_Aptv
		B형간염표면항체정밀기준치.TxtValue2Text = general.D_Aptc
		B형간염표면검사결과.CmbValue1 = general.D_HeptestResult
		Return True
	End Function

	''' <summary>
	''' Resets only the controls and leaves the model unchanged. It covers the same nine inputs that
	''' LoadModel fills.
	''' </summary>
	Public Sub Clear() Implements ISetModel(Of ExamGeneralModel).Clear
		B형간염표면항원.CmbValue1 = Nothing
		B형간염표면항원.CmbValue2 = Nothing
		B형간염표면항원정밀기준치.TxtValue1Text = Nothing 'B형 간염표면항원 검사수치(정밀값)
		B형간염표면항원정밀기준치.TxtValue2Text = Nothing 'B형 간염표면항원 검사기준치

		B형간염표면항체정밀기준치.TxtValue1Text = Nothing 'B형 간염표면항체 검사수치(정밀값)
		B형간염표면항체정밀기준치.TxtValue2Text = Nothing 'B형 간염표면항체 검사기준치
		B형간염표면항체.CmbValue1 = Nothing
		B형간염표면항체.CmbValue2 = Nothing
		B형간염표면검사결과.CmbValue1 = Nothing
	End Sub

	''' <summary>
	''' The antigen and antibody controls receive identical type lists (three choices) and result
	''' lists (negative or positive). The overall result combo gets four choices.
	''' </summary>
	Private Sub AddComboBoxItems()
		B형간염표면항원.AddCmbItem1("1", "1. 일반", "일반")
		B형간염표면항원.AddCmbItem1("2", "2. 정밀", "정밀")
		B형간염표면항원.AddCmbItem1("3", "3. 핵의학적방법", "핵의학적방법")
		B형간염표면항원.AddCmbItem2("1", "1. 음성", "음성")
		B형간염표면항원.AddCmbItem2("2", "2. 양성", "양성")

		B형간염표면항체.AddCmbItem1("1", "1. 일반", "일반")
		B형간염표면항체.AddCmbItem1("2", "2. 정밀", "정밀")
		B형간염표면항체.AddCmbItem1("3", "3. 핵의학적방법", "핵의학적방법")
		B형간염표면항체.AddCmbItem2("1", "1. 음성", "음성")
		B형간염표면항체.AddCmbItem2("2", "2. 양성", "양성")

		B형간염표면검사결과.AddCmbItem1("1", "1. 항체 있음", "항체 있음")
		B형간염표면검사결과.AddCmbItem1("2", "2. 항체 없음", "항체 없음")
		B형간염표면검사결과.AddCmbItem1("3", "3. B형간염보유자의심", "B형간염보유자의심")
		B형간염표면검사결과.AddCmbItem1("4", "4. 판정보류", "판정보류")
	End Sub

End Class
