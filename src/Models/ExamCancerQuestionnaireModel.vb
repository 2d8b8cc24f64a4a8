' Holds one set of questionnaire answers as flat string properties, each tied to a database column
' by the Column attribute, and can build itself from a list of coded answer rows. The row-taking
' constructor walks the rows in order and hands each question code and its answer to ConvertCode,
' whose Select Case picks the single property that code fills. Properties that no row touches keep
' their initializers, so an instance holds either all defaults or defaults overwritten by whatever
' rows arrived. An ExamInjukModel can be attached afterwards through SetInjuk and read back
' through Injuk.
Imports System.ComponentModel.DataAnnotations.Schema
Imports tallaLia.Models
Imports cspModCommon.Models
Imports Newtonsoft.Json

Namespace Models
''' <summary>
''' The keys Auto and Eiauto and the audit fields InUser, InDate, UpUser and UpdateDate are never
''' filled from question codes. After construction from rows they hold 0, an empty string or the
''' default Date value until assigned separately.
''' </summary>
Public Class ExamCancerQuestionnaireModel
    <Column("cq_auto")>
    Public Property Auto As Integer
    <Column("cq_eiauto")>
    Public Property Eiauto As Integer
    ''' <summary>
    ''' Most answer properties start as an empty string, so a question with no incoming row reads as
    ''' "" rather than Nothing.
    ''' </summary>
    <Column("cq_1_sel")>
    Public Property Sel1 As String = ""
    <Column("cq_1_text")>
    Public Property Sel1Text As String = ""
    <Column("cq_2_sel")>
    Public Property Sel2 As String = ""
    <Column("cq_2_text")>
    Public Property Sel2Text As String = ""
    ''' <summary>
    ''' Each Sel3 category repeats one pattern: a flag property plus _Me, _Parents, _Bro, _Sis and
    ''' _Kids properties, each filled by its own code in ConvertCode. The Other category also has
    ''' Sel3_Otherkind.
    ''' </summary>
    <Column("cq_3_gc")>
    Public Property Sel3_GC As String = ""
    <Column("cq_3_gc_me")>
    Public Property Sel3_GC_Me As String = ""
    <Column("cq_3_gc_parents")>
    Public Property Sel3_GC_Parents As String = ""
    <Column("cq_3_gc_bro")>
    Public Property Sel3_GC_Bro As String = ""
    <Column("cq_3_gc_sis")>
    Public Property Sel3_GC_Sis As String = ""
    <Column("cq_3_gc_kids")>
    Public Property Sel3_GC_Kids As String = ""
    <Column("cq_3_bc")>
    Public Property Sel3_BC As String = ""
    <Column("cq_3_bc_me")>
    Public Property Sel3_BC_Me As String = ""
    <Column("cq_3_bc_parents")>
    Public Property Sel3_BC_Parents As String = ""
    <Column("cq_3_bc_bro")>
    Public Property Sel3_BC_Bro As String = ""
    <Column("cq_3_bc_sis")>
    Public Property Sel3_BC_Sis As String = ""
    <Column("cq_3_bc_kids")>
    Public Property Sel3_BC_Kids As String = ""
    <Column("cq_3_crc")>
    Public Property Sel3_CRC As String = ""
    <Column("cq_3_crc_me")>
    Public Property Sel3_CRC_Me As String = ""
    <Column("cq_3_crc_parents")>
    Public Property Sel3_CRC_Parents As String = ""
    <Column("cq_3_crc_bro")>
    Public Property Sel3_CRC_Bro As String = ""
    <Column("cq_3_crc_sis")>
    Public Property Sel3_CRC_Sis As String = ""
    <Column("cq_3_crc_kids")>
    Public Property Sel3_CRC_Kids As String = ""
    <Column("cq_3_hcc")>
    Public Property Sel3_HCC As String = ""
    <Column("cq_3_hcc_me")>
    Public Property Sel3_HCC_Me As String = ""
    <Column("cq_3_hcc_parents")>
    Public Property Sel3_HCC_Parents As String = ""
    <Column("cq_3_hcc_bro")>
    Public Property Sel3_HCC_Bro As String = ""
    <Column("cq_3_hcc_sis")>
    Public Property Sel3_HCC_Sis As String = ""
    <Column("cq_3_hcc_kids")>
    Public Property Sel3_HCC_Kids As String = ""
    <Column("cq_3_cc")>
    Public Property Sel3_CC As String = ""
    <Column("cq_3_cc_me")>
    Public Property Sel3_CC_Me As String = ""
    <Column("cq_3_cc_parents")>
    Public Property Sel3_CC_Parents As String = ""
    <Column("cq_3_cc_bro")>
    Public Property Sel3_CC_Bro As String = ""
    <Column("cq_3_cc_sis")>
    Public Property Sel3_CC_Sis As String = ""
    <Column("cq_3_cc_kids")>
    Public Property Sel3_CC_Kids As String = ""
    <Column("cq_3_lc")>
    Public Property Sel3_LC As String = ""
    <Column("cq_3_lc_me")>
    Public Property Sel3_LC_Me As String = ""
    <Column("cq_3_lc_parents")>
    Public Property Sel3_LC_Parents As String = ""
    <Column("cq_3_lc_bro")>
    Public Property Sel3_LC_Bro As String = ""
    <Column("cq_3_lc_sis")>
    Public Property Sel3_LC_Sis As String = ""
    <Column("cq_3_lc_kids")>
    Public Property Sel3_LC_Kids As String = ""
    ''' <summary>
    ''' Sel3_Other is fed by D9001037 and Sel3_Otherkind by D9001036, the reverse of their order
    ''' here, so check ConvertCode before moving either.
    ''' </summary>
    <Column("cq_3_kita")>
    Public Property Sel3_Other As String = ""
    <Column("cq_3_kita_kind")>
    Public Property Sel3_Otherkind As String = ""
    <Column("cq_3_kita_me")>
    Public Property Sel3_Other_Me As String = ""
    <Column("cq_3_kita_parents")>
    Public Property Sel3_Other_Parents As String = ""
    <Column("cq_3_kita_bro")>
    Public Property Sel3_Other_Bro As String = ""
    <Column("cq_3_kita_sis")>
    Public Property Sel3_Other_Sis As String = ""
    <Column("cq_3_kita_kids")>
    Public Property Sel3_Other_Kids As String = ""
    ''' <summary>
    ''' Sel4_1 to Sel4_4 come from D9001044 to D9001047, and Sel4_5 and Sel4_6 from D9001049 and
    ''' D9001050. Sel4_8 comes from D9001051, and Sel4_7 comes later from D9001058.
    ''' </summary>
    <Column("cq_4_1_sel")>
    Public Property Sel4_1 As String = ""
    <Column("cq_4_2_sel")>
    Public Property Sel4_2 As String = ""
    <Column("cq_4_3_sel")>
    Public Property Sel4_3 As String = ""
    <Column("cq_4_4_sel")>
    Public Property Sel4_4 As String = ""
    <Column("cq_4_5_sel")>
    Public Property Sel4_5 As String = ""
    <Column("cq_4_6_sel")>
    Public Property Sel4_6 As String = ""
    <Column("cq_4_7_sel")>
    Public Property Sel4_7 As String = ""
    <Column("cq_4_8_sel")>
    Public Property Sel4_8 As String = ""
    <Column("cq_5_sel")>
    Public Property Sel5 As String = ""
    ''' <summary>
    ''' Unlike the other answers, every _Chk property starts as "1", so a check item with no row in
    ''' the input reads as "1" rather than empty.
    ''' </summary>
    <Column("cq_5_1_chk")>
    Public Property Sel5_1_Chk As String = "1"
    <Column("cq_5_2_chk")>
    Public Property Sel5_2_Chk As String = "1"
    <Column("cq_5_3_chk")>
    Public Property Sel5_3_Chk As String = "1"
    <Column("cq_5_4_chk")>
    Public Property Sel5_4_Chk As String = "1"
    <Column("cq_5_5_chk")>
    Public Property Sel5_5_Chk As String = "1"
    <Column("cq_6_sel")>
    Public Property Sel6 As String = ""
    <Column("cq_6_1_chk")>
    Public Property Sel6_1_Chk As String = "1"
    <Column("cq_6_2_chk")>
    Public Property Sel6_2_Chk As String = "1"
    <Column("cq_6_3_chk")>
    Public Property Sel6_3_Chk As String = "1"
    <Column("cq_6_4_chk")>
    Public Property Sel6_4_Chk As String = "1"
    <Column("cq_6_5_chk")>
    Public Property Sel6_5_Chk As String = "1"
    <Column("cq_7_sel")>
    Public Property Sel7 As String = ""
    <Column("cq_7_1_chk")>
    Public Property Sel7_1_Chk As String = "1"
    <Column("cq_7_2_chk")>
    Public Property Sel7_2_Chk As String = "1"
    <Column("cq_7_3_chk")>
    Public Property Sel7_3_Chk As String = "1"
    <Column("cq_7_4_chk")>
    Public Property Sel7_4_Chk As String = "1"
    <Column("cq_7_5_chk")>
    Public Property Sel7_5_Chk As String = "1"
    ''' <summary>
    ''' Sel8 and its six check items are filled by the D9006 codes, after the D9005 block that fills
    ''' Sel9 to Sel15, so question numbers and code groups don't line up one to one.
    ''' </summary>
    <Column("cq_8_sel")>
    Public Property Sel8 As String = ""
    <Column("cq_8_1_chk")>
    Public Property Sel8_1_Chk As String = "1"
    <Column("cq_8_2_chk")>
    Public Property Sel8_2_Chk As String = "1"
    <Column("cq_8_3_chk")>
    Public Property Sel8_3_Chk As String = "1"
    <Column("cq_8_4_chk")>
    Public Property Sel8_4_Chk As String = "1"
    <Column("cq_8_5_chk")>
    Public Property Sel8_5_Chk As String = "1"
    <Column("cq_8_6_chk")>
    Public Property Sel8_6_Chk As String = "1"
    <Column("cq_9_sel")>
    Public Property Sel9 As String = ""
    <Column("cq_9_age")>
    Public Property Sel9_Age As String = ""
    <Column("cq_10_sel")>
    Public Property Sel10 As String = ""
    <Column("cq_10_age")>
    Public Property Sel10_Age As String = ""
    <Column("cq_11_sel")>
    Public Property Sel11 As String = ""
    <Column("cq_12_sel")>
    Public Property Sel12 As String = ""
    <Column("cq_13_sel")>
    Public Property Sel13 As String = ""
    <Column("cq_14_sel")>
    Public Property Sel14 As String = ""
    <Column("cq_15_sel")>
    Public Property Sel15 As String = ""
    <Column("cq_inuser")>
    Public Property InUser As String = ""
    <Column("cq_indate")>
    Public Property InDate As Date
    <Column("cq_upuser")>
    Public Property UpUser As String = ""
    <Column("cq_update")>
    Public Property UpdateDate As Date

    ''' <summary>
    ''' Backing store for Injuk. It is Nothing until SetInjuk runs, and unlike the answer fields it
    ''' carries no Column attribute.
    ''' </summary>
    Private Property _injuk As ExamInjukModel

    ''' <summary>
    ''' Fills answers from the rows in list order, so if the same question code appears twice, the
    ''' later row's value wins. A row whose code has no Case in ConvertCode changes nothing. data
    ''' and its Rows are dereferenced directly and must not be Nothing.
    ''' </summary>
    Sub New(data As QuestionnaireRowData)
        data.Rows.ForEach(Sub(api)
                              ' The answer code is preferred, and the free value is used only when
                              ' isEmpty reports the code empty. For example, a row with code
                              ' D9005002, an empty AnswerCode and AnswerValue "45" sets Sel9_Age
                              ' to "45".
                              ConvertCode(api.QuestionCode, If(api.AnswerCode.isEmpty, api.AnswerValue, api.AnswerCode))
                          End Sub)
    End Sub

    ''' <summary>
    ''' Leaves every property at its initializer: answers "", check items "1", keys 0 and Injuk
    ''' Nothing.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' Read-only view of the attached model; SetInjuk is the only way to change it.
    ''' </summary>
    ReadOnly Property Injuk As ExamInjukModel
        Get
            Return _injuk
        End Get
    End Property

    ''' <summary>
    ''' Stores the given model and returns this same instance, so it can be chained right after
    ''' construction, as in New ExamCancerQuestionnaireModel(data).SetInjuk(injuk). A later call
    ''' replaces the earlier model, and passing Nothing clears it.
    ''' </summary>
    Function SetInjuk(injuk As ExamInjukModel) As ExamCancerQuestionnaireModel
        _injuk = injuk
        Return Me
    End Function

    ''' <summary>
    ''' Routes one answer to the property its code names by exact string match, assigning the value
    ''' as-is with no validation or conversion. There is no Case Else, so an unknown code is ignored
    ''' without error.
    ''' </summary>
    Private Sub ConvertCode(code As String, value As String)
        Select Case code
            ' Codes D9001001 to D9001058 fill Sel1, Sel2 and the Sel3 and Sel4 groups. Code order
            ' does not follow property order, so search by code rather than by position when
            ' adding or changing one.
            Case "D9001001"
                Me.Sel1 = value
            Case "D9001002"
                Me.Sel1Text = value
            Case "D9001003"
                Me.Sel2 = value
            Case "D9001004"
                Me.Sel2Text = value
            Case "D9001006"
                Me.Sel3_GC = value
            Case "D9001007"
                Me.Sel3_GC_Me = value
            Case "D9001008"
                Me.Sel3_GC_Parents = value
            Case "D9001009"
                Me.Sel3_GC_Bro = value
            Case "D9001010"
                Me.Sel3_GC_Sis = value
            Case "D9001011"
                Me.Sel3_GC_Kids = value
            Case "D9001012"
                Me.Sel3_BC = value
            Case "D9001013"
                Me.Sel3_BC_Me = value
            Case "D9001014"
                Me.Sel3_BC_Parents = value
            Case "D9001015"
                Me.Sel3_BC_Bro = value
            Case "D9001016"
                Me.Sel3_BC_Sis = value
            Case "D9001017"
                Me.Sel3_BC_Kids = value
            Case "D9001018"
                Me.Sel3_CRC = value
            Case "D9001019"
                Me.Sel3_CRC_Me = value
            Case "D9001020"
                Me.Sel3_CRC_Parents = value
            Case "D9001021"
                Me.Sel3_CRC_Bro = value
            Case "D9001022"
                Me.Sel3_CRC_Sis = value
            Case "D9001023"
                Me.Sel3_CRC_Kids = value
            Case "D9001024"
                Me.Sel3_HCC = value
            Case "D9001025"
                Me.Sel3_HCC_Me = value
            Case "D9001026"
                Me.Sel3_HCC_Parents = value
            Case "D9001027"
                Me.Sel3_HCC_Bro = value
            Case "D9001028"
                Me.Sel3_HCC_Sis = value
            Case "D9001029"
                Me.Sel3_HCC_Kids = value
            Case "D9001030"
                Me.Sel3_CC = value
            Case "D9001031"
                Me.Sel3_CC_Me = value
            Case "D9001032"
                Me.Sel3_CC_Parents = value
            Case "D9001033"
                Me.Sel3_CC_Bro = value
            Case "D9001034"
                Me.Sel3_CC_Sis = value
            Case "D9001035"
                Me.Sel3_CC_Kids = value
            Case "D9001036"
                Me.Sel3_Otherkind = value
            Case "D9001037"
                Me.Sel3_Other = value
            Case "D9001038"
                Me.Sel3_Other_Me = value
            Case "D9001039"
                Me.Sel3_Other_Parents = value
            Case "D9001040"
                Me.Sel3_Other_Bro = value
            Case "D9001041"
                Me.Sel3_Other_Sis = value
            Case "D9001042"
                Me.Sel3_Other_Kids = value
            Case "D9001044"
                Me.Sel4_1 = value
            Case "D9001045"
                Me.Sel4_2 = value
            Case "D9001046"
                Me.Sel4_3 = value
            Case "D9001047"
                Me.Sel4_4 = value
            Case "D9001048"
            Case "D9001049"
                Me.Sel4_5 = value
            Case "D9001050"
                Me.Sel4_6 = value
            Case "D9001051"
                Me.Sel4_8 = value
            ' The Sel3_LC family uses D9001052 to D9001057, after the Sel4 codes, even though its
            ' properties are declared alongside the other Sel3 categories.
            Case "D9001052"
                Me.Sel3_LC = value
            Case "D9001053"
                Me.Sel3_LC_Me = value
            Case "D9001054"
                Me.Sel3_LC_Parents = value
            Case "D9001055"
                Me.Sel3_LC_Bro = value
            Case "D9001056"
                Me.Sel3_LC_Sis = value
            Case "D9001057"
                Me.Sel3_LC_Kids = value
            Case "D9001058"
                Me.Sel4_7 = value

            ' The D9002, D9003 and D9004 blocks each set one selection (Sel5, Sel6 or Sel7) at
            ' suffix 001 and its five check items at suffixes 002 to 006.
            Case "D9002001"
                Me.Sel5 = value
            Case "D9002002"
                Me.Sel5_1_Chk = value
            Case "D9002003"
                Me.Sel5_2_Chk = value
            Case "D9002004"
                Me.Sel5_3_Chk = value
            Case "D9002005"
                Me.Sel5_4_Chk = value
            Case "D9002006"
                Me.Sel5_5_Chk = value

            Case "D9003001"
                Me.Sel6 = value
            Case "D9003002"
                Me.Sel6_1_Chk = value
            Case "D9003003"
                Me.Sel6_2_Chk = value
            Case "D9003004"
                Me.Sel6_3_Chk = value
            Case "D9003005"
                Me.Sel6_4_Chk = value
            Case "D9003006"
                Me.Sel6_5_Chk = value

            Case "D9004001"
                Me.Sel7 = value
            Case "D9004002"
                Me.Sel7_1_Chk = value
            Case "D9004003"
                Me.Sel7_2_Chk = value
            Case "D9004004"
                Me.Sel7_3_Chk = value
            Case "D9004005"
                Me.Sel7_4_Chk = value
            Case "D9004006"
                Me.Sel7_5_Chk = value

            ' The D9005 block fills Sel9 to Sel15, including the two age answers, which are stored
            ' as plain strings with no numeric parsing.
            Case "D9005001"
                Me.Sel9 = value
            Case "D9005002"
                Me.Sel9_Age = value
            Case "D9005003"
                Me.Sel10 = value
            Case "D9005004"
                Me.Sel10_Age = value
            Case "D9005005"
                Me.Sel11 = value
            Case "D9005006"
                Me.Sel12 = value
            Case "D9005007"
                Me.Sel13 = value
            Case "D9005008"
                Me.Sel14 = value
            Case "D9005009"
                Me.Sel15 = value

            ' The D9006 block feeds Sel8 and six check items, one more than each of the D9002 to
            ' D9004 blocks, and Sel8_6_Chk has no other source.
            Case "D9006001"
                Me.Sel8 = value
            Case "D9006002"
                Me.Sel8_1_Chk = value
            Case "D9006003"
                Me.Sel8_2_Chk = value
            Case "D9006004"
                Me.Sel8_3_Chk = value
            Case "D9006005"
                Me.Sel8_4_Chk = value
            Case "D9006006"
                Me.Sel8_5_Chk = value
            Case "D9006007"
                Me.Sel8_6_Chk = value

        End Select
    End Sub

End Class
End Namespace
