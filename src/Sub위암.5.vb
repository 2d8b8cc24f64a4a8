' A user control with two tab pages, Tab내시경검사 (page index 0) and Tab위장조영검사 (page index 1). Each
' page has its own set of Tool controls; ToolFee is shared by both pages. The HandlewiLoaded0 and
' HandlewiLoaded1 methods copy an ExamWiModel and an ExamCancerInfoModel into one page's controls,
' and Save reads the selected page back into a new ExamWiModel. HandleValidate turns a
' CancerException into a rethrown exception that points at the control to blame. The
' IsTabPageEnabled methods and Clear set which pages are enabled and selected, and
' Tab위암_SelectedPageChanging cancels moves to a disabled page once _isLoaded is set, so the order
' of enable and select calls matters.
Imports tallaLia.Models
Imports cspModCommon
Imports Dapper
Imports DevExpress.XtraBars.Navigation

Partial Public Class Sub위암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ICancerView
    Implements ISub위암

    ''' <summary>
    ''' Runs cancerInfo.WiValidate and then wi.Validate for the current SelPage. If either throws a
    ''' CancerException, the method picks the control on the active page that matches ErrorType and
    ''' rethrows whatever SetControl returns, so the caller can point the user at that field. Any
    ''' other exception type passes through untouched. An ErrorType with no Case below is caught and
    ''' dropped, and the method returns normally.
    ''' </summary>
    Private Sub HandleValidate(wi As ExamWiModel, cancerInfo As ExamCancerInfoModel)
        ' Computed once and used by every paired case. True picks the 조영 control of each pair, and
        ' False picks the 내시경 one.
        Dim isTab조영 = Me.SelPage = Sub위암SelPage.조영

        Try
            ' cancerInfo is checked first. The first failure throws, so wi.Validate is skipped
            ' whenever cancerInfo.WiValidate fails, and only one error is ever reported per call.
            cancerInfo.WiValidate(SelPage, wi.Eiauto, wi.Ymd, cancerInfo)
            wi.Validate(Me.SelPage)

        Catch ex As CancerException
            ' In each single-line case, the result of ex.SetControl(...) is the exception that
            ' gets thrown. The control passed in is the only thing that differs between the cases.
            Select Case ex.ErrorType
                '---------------------------------------------------------------------------------------
                Case CancerException.WiEErrorType.검진구분 : Throw ex.SetControl(If(isTab조영, Tool검진장소조영.cmb, Tool검진장소내시경.cmb))
                Case CancerException.WiEErrorType.검진일자 : Throw ex.SetControl(If(isTab조영, Tool검진일자조영.Ymd, Tool검진일자내시경.Ymd))
                Case CancerException.WiEErrorType.검진장소 : Throw ex.SetControl(If(isTab조영, Tool검진장소조영.cmb, Tool검진장소내시경.cmb))
                Case CancerException.WiEErrorType.판정구분 : Throw ex.SetControl(If(isTab조영, ToolPanjeungGubun조영.cmb1, ToolPanJeungGubun내시경.cmb1))
                Case CancerException.WiEErrorType.판정내용 : Throw ex.SetControl(If(isTab조영, ToolPanjeungGubun조영.txtValue, ToolPanJeungGubun내시경.txtValue))
                ' These three error types have controls only on the 내시경 page, so they map to that
                ' page whatever isTab조영 says.
                Case CancerException.WiEErrorType.조직 : Throw ex.SetControl(Tool조직검사내시경.cmb)
                Case CancerException.WiEErrorType.진단의사 : Throw ex.SetControl(Tool병리의사내시경.btnsearch)
                Case CancerException.WiEErrorType.진단면허 : Throw ex.SetControl(Tool병리의사내시경.btnsearch)
                Case CancerException.WiEErrorType.의사 : Throw ex.SetControl(If(isTab조영, ToolDoctors조영.btnsearch, ToolDoctors내시경.btnsearch))
                Case CancerException.WiEErrorType.면허 : Throw ex.SetControl(If(isTab조영, ToolDoctors조영.btnsearch, ToolDoctors내시경.btnsearch))
                ' These three error types have controls only on the 조영 page, so the target control
                ' is fixed here too.
                Case CancerException.WiEErrorType.조영제 : Throw ex.SetControl(Tool조영제.cmb)
                Case CancerException.WiEErrorType.검사방법 : Throw ex.SetControl(Tool검사방법조영.cmb)
                Case CancerException.WiEErrorType.판정일자 : Throw ex.SetControl(If(isTab조영, Tool판정일자조영.Ymd, Tool판정일자내시경.Ymd))
                Case CancerException.WiEErrorType.판정의사 : Throw ex.SetControl(If(isTab조영, ToolPDoctors조영.btnsearch, ToolPDoctors내시경.btnsearch))
                Case CancerException.WiEErrorType.판정면허 : Throw ex.SetControl(If(isTab조영, ToolPDoctors조영.btnsearch, ToolPDoctors내시경.btnsearch))
                Case CancerException.WiEErrorType.판정주민번호 : Throw ex.SetControl(If(isTab조영, ToolPDoctors조영.btnsearch, ToolPDoctors내시경.btnsearch))
                Case CancerException.WiEErrorType.판독의뢰여부 : Throw ex.SetControl(Tool판독의뢰여부조영.cmb)
                Case CancerException.WiEErrorType.장애인안전편의관리 : Throw ex.SetControl(If(isTab조영, Tool장애인조영.cmb, Tool장애인내시경.cmb))
                Case CancerException.WiEErrorType.소견1 : Throw ex.SetControl(If(isTab조영, Tool관찰소견조영1.cmb, Tool관찰소견내시경1.cmb))
                Case CancerException.WiEErrorType.소견2 : Throw ex.SetControl(If(isTab조영, Tool관찰소견조영2.cmb, Tool관찰소견내시경2.cmb))
                Case CancerException.WiEErrorType.소견3 : Throw ex.SetControl(If(isTab조영, Tool관찰소견조영3.cmb, Tool관찰소견내시경3.cmb))
                ' 기타9Check points at the check box on the third observation control
                ' (Tool관찰소견…3.chkkita). 기타텍스트 points at the header panel of the 기타 control
                ' instead.
                Case CancerException.WiEErrorType.기타9Check : Throw ex.SetControl(If(isTab조영, Tool관찰소견조영3.chkkita, Tool관찰소견내시경3.chkkita))
                Case CancerException.WiEErrorType.기타텍스트 : Throw ex.SetControl(If(isTab조영, Tool관찰소견조영기타.pnlHeader, Tool관찰소견내시경기타.pnlHeader))
                Case CancerException.WiEErrorType.권고사항 : Throw ex.SetControl(If(isTab조영, ToolAdvisory조영.txtValue, ToolAdvisory내시경.txtValue))
                ' ToolFee is one control shared by both pages, so these two cases need no page
                ' check.
                Case CancerException.WiEErrorType.기존위암환자 : Throw ex.SetControl(ToolFee.chkValue)
                Case CancerException.WiEErrorType.상담료 : Throw ex.SetControl(ToolFee.cmbvalue1)
                    '---------------------------------------------------------------------------------------
                Case CancerException.WiEErrorType.판정, CancerException.WiEErrorType.포셉
                    Sub위암판정1.WiPanValidate(ex, ex.ErrorType)

                Case CancerException.WiEErrorType.Cancer7_11Text
                    Sub위암판정1.WiPanValidate(ex, ex.ErrorType)
                Case CancerException.WiEErrorType.기타8_텍스트
                    Sub위암판정1.WiPanValidate(ex, ex.ErrorType)
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Clear already resets both pages, the claims, the fee and Sub위암판정1, so this handler only
    ''' forwards to it.
    ''' </summary>
    Private Sub HandlewiClear()
        Clear()
    End Sub

    ''' <summary>
    ''' Fills the 조영 page and the shared fee control from the loaded models. Model fields _5 to _8
    ''' go into CheckValue6 to CheckValue9, skipping CheckValue5. Save and HandlewiLoaded0 use the
    ''' same shift, so changing it in one place breaks the round trip between loading and saving.
    ''' </summary>
    Private Sub HandlewiLoaded1(wi As ExamWiModel, cancerInfo As ExamCancerInfoModel)
        ToolFee.CmbValue = cancerInfo.WiFee
        ToolFee.ChkValue1 = cancerInfo.WiPrior

        Tool검진장소조영.CmbValue = wi.Place
        Tool검진일자조영.YmdValue = wi.Ymd
        ToolDoctors조영.DoctorName = wi.Doctor
        ToolDoctors조영.DoctorNumber = wi.Meonheo

        ToolPanjeungGubun조영.CmbValue1 = wi.Pangubun
        ToolPanjeungGubun조영.TextValue = wi.PanText

        Tool검사방법조영.CmbValue = wi.Method
        Tool판정일자조영.YmdValue = wi.Panymd
        ToolAdvisory조영.Value = wi.Memo
        ToolPDoctors조영.DoctorName = wi.Pandoctor
        ToolPDoctors조영.DoctorNumber = wi.Panmeonheo
        ToolPDoctors조영.DoctorJumin = wi.PanJumin

        Tool장애인조영.CmbValue = wi.Pwd

        ' Joyung and PanDock exist only on this page. HandlewiLoaded0 never reads them.
        Tool조영제.CmbValue = wi.Joyung
        Tool판독의뢰여부조영.CmbValue = wi.PanDock
        Tool관찰소견조영1.CmbValue = wi.Sogyeon1
        Tool관찰소견조영1.CheckValue1 = wi.Sogyeon1_1
        Tool관찰소견조영1.CheckValue2 = wi.Sogyeon1_2
        Tool관찰소견조영1.CheckValue3 = wi.Sogyeon1_3
        Tool관찰소견조영1.CheckValue4 = wi.Sogyeon1_4
        Tool관찰소견조영1.CheckValue6 = wi.Sogyeon1_5
        Tool관찰소견조영1.CheckValue7 = wi.Sogyeon1_6
        Tool관찰소견조영1.CheckValue8 = wi.Sogyeon1_7
        Tool관찰소견조영1.CheckValue9 = wi.Sogyeon1_8
        Tool관찰소견조영2.CmbValue = wi.Sogyeon2
        Tool관찰소견조영2.CheckValue1 = wi.Sogyeon2_1
        Tool관찰소견조영2.CheckValue2 = wi.Sogyeon2_2
        Tool관찰소견조영2.CheckValue3 = wi.Sogyeon2_3
        Tool관찰소견조영2.CheckValue4 = wi.Sogyeon2_4
        Tool관찰소견조영2.CheckValue6 = wi.Sogyeon2_5
        Tool관찰소견조영2.CheckValue7 = wi.Sogyeon2_6
        Tool관찰소견조영2.CheckValue8 = wi.Sogyeon2_7
        Tool관찰소견조영2.CheckValue9 = wi.Sogyeon2_8
        Tool관찰소견조영3.CmbValue = wi.Sogyeon3
        Tool관찰소견조영3.CheckValue1 = wi.Sogyeon3_1
        Tool관찰소견조영3.CheckValue2 = wi.Sogyeon3_2
        Tool관찰소견조영3.CheckValue3 = wi.Sogyeon3_3
        Tool관찰소견조영3.CheckValue4 = wi.Sogyeon3_4
        Tool관찰소견조영3.CheckValue6 = wi.Sogyeon3_5
        Tool관찰소견조영3.CheckValue7 = wi.Sogyeon3_6
        Tool관찰소견조영3.CheckValue8 = wi.Sogyeon3_7
        Tool관찰소견조영3.CheckValue9 = wi.Sogyeon3_8

        ' Etc1 to Etc7 follow the same skip-5 shift. Etc8 and its text fill the "kita" check box
        ' and text box.
        Tool관찰소견조영기타.CheckValue1 = wi.Etc1
        Tool관찰소견조영기타.CheckValue2 = wi.Etc2
        Tool관찰소견조영기타.CheckValue3 = wi.Etc3
        Tool관찰소견조영기타.CheckValue4 = wi.Etc4
        Tool관찰소견조영기타.CheckValue6 = wi.Etc5
        Tool관찰소견조영기타.CheckValue7 = wi.Etc6
        Tool관찰소견조영기타.CheckValue8 = wi.Etc7
        Tool관찰소견조영기타.CheckValueKita = wi.Etc8
        Tool관찰소견조영기타.TextBoxKita = wi.Etc8Text

        ' The claim control loads with wi.Eiauto and the fixed codes "D1" and "04". The 내시경 page
        ' uses "15" in place of "04", so the pages keep their claim records apart.
        ToolClaim조영.LoadClaim(wi.Eiauto, "D1", "04")

    End Sub

    ''' <summary>
    ''' Fills the 내시경 page from the same model fields as HandlewiLoaded1. It also fills Jojic and
    ''' the Jindan doctor fields, which the 조영 page lacks, and passes the model to Sub위암판정1.
    ''' </summary>
    Private Sub HandlewiLoaded0(wi As ExamWiModel, cancerInfo As ExamCancerInfoModel)
        '위내시경 FILL

        ToolFee.CmbValue = cancerInfo.WiFee
        ToolFee.ChkValue1 = cancerInfo.WiPrior

        Tool검진장소내시경.CmbValue = wi.Place
        Tool검진일자내시경.YmdValue = wi.Ymd
        ToolDoctors내시경.DoctorName = wi.Doctor
        ToolDoctors내시경.DoctorNumber = wi.Meonheo

        ToolPanJeungGubun내시경.CmbValue1 = wi.Pangubun
        ToolPanJeungGubun내시경.TextValue = wi.PanText

        Tool조직검사내시경.CmbValue = wi.Jojic
        Tool판정일자내시경.YmdValue = wi.Panymd
        ToolAdvisory내시경.Value = wi.Memo
        ToolPDoctors내시경.DoctorName = wi.Pandoctor
        ToolPDoctors내시경.DoctorNumber = wi.Panmeonheo
        ToolPDoctors내시경.DoctorJumin = wi.PanJumin

        Tool장애인내시경.CmbValue = wi.Pwd
        Tool병리의사내시경.DoctorName = wi.Jindandoctor
        Tool병리의사내시경.DoctorNumber = wi.Jindanmeonheo

        Tool관찰소견내시경1.CmbValue = wi.Sogyeon1
        Tool관찰소견내시경1.CheckValue1 = wi.Sogyeon1_1
        Tool관찰소견내시경1.CheckValue2 = wi.Sogyeon1_2
        Tool관찰소견내시경1.CheckValue3 = wi.Sogyeon1_3
        Tool관찰소견내시경1.CheckValue4 = wi.Sogyeon1_4
        Tool관찰소견내시경1.CheckValue6 = wi.Sogyeon1_5
        Tool관찰소견내시경1.CheckValue7 = wi.Sogyeon1_6
        Tool관찰소견내시경1.CheckValue8 = wi.Sogyeon1_7
        Tool관찰소견내시경1.CheckValue9 = wi.Sogyeon1_8

        Tool관찰소견내시경2.CmbValue = wi.Sogyeon2
        Tool관찰소견내시경2.CheckValue1 = wi.Sogyeon2_1
        Tool관찰소견내시경2.CheckValue2 = wi.Sogyeon2_2
        Tool관찰소견내시경2.CheckValue3 = wi.Sogyeon2_3
        Tool관찰소견내시경2.CheckValue4 = wi.Sogyeon2_4
        Tool관찰소견내시경2.CheckValue6 = wi.Sogyeon2_5
        Tool관찰소견내시경2.CheckValue7 = wi.Sogyeon2_6
        Tool관찰소견내시경2.CheckValue8 = wi.Sogyeon2_7
        Tool관찰소견내시경2.CheckValue9 = wi.Sogyeon2_8

        Tool관찰소견내시경3.CmbValue = wi.Sogyeon3
        Tool관찰소견내시경3.CheckValue1 = wi.Sogyeon3_1
        Tool관찰소견내시경3.CheckValue2 = wi.Sogyeon3_2
        Tool관찰소견내시경3.CheckValue3 = wi.Sogyeon3_3
        Tool관찰소견내시경3.CheckValue4 = wi.Sogyeon3_4
        Tool관찰소견내시경3.CheckValue6 = wi.Sogyeon3_5
        Tool관찰소견내시경3.CheckValue7 = wi.Sogyeon3_6
        Tool관찰소견내시경3.CheckValue8 = wi.Sogyeon3_7
        Tool관찰소견내시경3.CheckValue9 = wi.Sogyeon3_8

        Tool관찰소견내시경기타.CheckValue1 = wi.Etc1
        Tool관찰소견내시경기타.CheckValue2 = wi.Etc2
        Tool관찰소견내시경기타.CheckValue3 = wi.Etc3
        Tool관찰소견내시경기타.CheckValue4 = wi.Etc4
        Tool관찰소견내시경기타.CheckValue6 = wi.Etc5
        Tool관찰소견내시경기타.CheckValue7 = wi.Etc6
        Tool관찰소견내시경기타.CheckValue8 = wi.Etc7
        Tool관찰소견내시경기타.CheckValueKita = wi.Etc8
        Tool관찰소견내시경기타.TextBoxKita = wi.Etc8Text

        ' Only the 내시경 path loads Sub위암판정1. The 조영 path leaves that control as it was.
        Sub위암판정1.LoadData(wi)

        ToolClaim내시경.LoadClaim(wi.Eiauto, "D1", "15")

    End Sub

    ''' <summary>
    ''' Builds a fresh ExamWiModel from the selected page only. Fields that belong to the other page
    ''' stay at the model's defaults. This method does not call HandleValidate, and it returns True
    ''' on every path, including when no page case matches.
    ''' </summary>
    Public Function Save(inJuk As ExamInjukModel) As Boolean
        Dim wi = New ExamWiModel

        wi.Eiauto = inJuk.Auto
        ' The creating user and the updating user are both set to the current user's ID. A save
        ' therefore never keeps an earlier InUser.
        wi.InUser = Main.MUsrR.ID
        wi.UpUser = Main.MUsrR.ID

        ' Gubun stores the page index as text, "0" for 내시경 and "1" for 조영. With any other index,
        ' the Select below matches no case, and only Eiauto, the user IDs and Gubun are set.
        wi.Gubun = Me.Tab위암.SelectedPageIndex.ToString

        Select Case Tab위암.SelectedPageIndex
            Case 0
                wi.Place = Tool검진장소내시경.CmbValue
                wi.Ymd = Tool검진일자내시경.YmdValue
                wi.Doctor = ToolDoctors내시경.DoctorName
                wi.Meonheo = ToolDoctors내시경.DoctorNumber

                wi.Pangubun = ToolPanJeungGubun내시경.CmbValue1
                wi.PanText = ToolPanJeungGubun내시경.TextValue

                ' Jojic and the Jindan doctor fields are set only in this case. Method, Joyung and
                ' PanDock are set only in case 1.
                wi.Jojic = Tool조직검사내시경.CmbValue
                wi.Panymd = Tool판정일자내시경.YmdValue
                wi.Memo = ToolAdvisory내시경.Value
                wi.Pandoctor = ToolPDoctors내시경.DoctorName
                wi.Panmeonheo = ToolPDoctors내시경.DoctorNumber
                wi.PanJumin = ToolPDoctors내시경.DoctorJumin
                wi.Pwd = Tool장애인내시경.CmbValue

                wi.Jindandoctor = Tool병리의사내시경.DoctorName
                wi.Jindanmeonheo = Tool병리의사내시경.DoctorNumber


                wi.Sogyeon1 = Tool관찰소견내시경1.CmbValue
                wi.Sogyeon1_1 = Tool관찰소견내시경1.CheckValue1
                wi.Sogyeon1_2 = Tool관찰소견내시경1.CheckValue2
                wi.Sogyeon1_3 = Tool관찰소견내시경1.CheckValue3
                wi.Sogyeon1_4 = Tool관찰소견내시경1.CheckValue4
                ' CheckValue6 goes to Sogyeon1_5, and so on up to CheckValue9 to Sogyeon1_8. This
                ' matches the mapping used in the load methods.
                wi.Sogyeon1_5 = Tool관찰소견내시경1.CheckValue6
                wi.Sogyeon1_6 = Tool관찰소견내시경1.CheckValue7
                wi.Sogyeon1_7 = Tool관찰소견내시경1.CheckValue8
                wi.Sogyeon1_8 = Tool관찰소견내시경1.CheckValue9
                wi.Sogyeon2 = Tool관찰소견내시경2.CmbValue
                wi.Sogyeon2_1 = Tool관찰소견내시경2.CheckValue1
                wi.Sogyeon2_2 = Tool관찰소견내시경2.CheckValue2
                wi.Sogyeon2_3 = Tool관찰소견내시경2.CheckValue3
                wi.Sogyeon2_4 = Tool관찰소견내시경2.CheckValue4
                wi.Sogyeon2_5 = Tool관찰소견내시경2.CheckValue6
                wi.Sogyeon2_6 = Tool관찰소견내시경2.CheckValue7
                wi.Sogyeon2_7 = Tool관찰소견내시경2.CheckValue8
                wi.Sogyeon2_8 = Tool관찰소견내시경2.CheckValue9
                wi.Sogyeon3 = Tool관찰소견내시경3.CmbValue
                wi.Sogyeon3_1 = Tool관찰소견내시경3.CheckValue1
                wi.Sogyeon3_2 = Tool관찰소견내시경3.CheckValue2
                wi.Sogyeon3_3 = Tool관찰소견내시경3.CheckValue3
                wi.Sogyeon3_4 = Tool관찰소견내시경3.CheckValue4
                wi.Sogyeon3_5 = Tool관찰소견내시경3.CheckValue6
                wi.Sogyeon3_6 = Tool관찰소견내시경3.CheckValue7
                wi.Sogyeon3_7 = Tool관찰소견내시경3.CheckValue8
                wi.Sogyeon3_8 = Tool관찰소견내시경3.CheckValue9

                wi.Etc1 = Tool관찰소견내시경기타.CheckValue1
                wi.Etc2 = Tool관찰소견내시경기타.CheckValue2
                wi.Etc3 = Tool관찰소견내시경기타.CheckValue3
                wi.Etc4 = Tool관찰소견내시경기타.CheckValue4
                wi.Etc5 = Tool관찰소견내시경기타.CheckValue6
                wi.Etc6 = Tool관찰소견내시경기타.CheckValue7
                wi.Etc7 = Tool관찰소견내시경기타.CheckValue8
                wi.Etc8 = Tool관찰소견내시경기타.CheckValueKita
                wi.Etc8Text = Tool관찰소견내시경기타.TextBoxKita

                ' Sub위암판정1 gets the model last, after every page field is copied. Only the 내시경
                ' case makes this call.
                Sub위암판정1.Save(wi)

            Case 1
                wi.Place = Tool검진장소조영.CmbValue
                wi.Ymd = Tool검진일자조영.YmdValue
                wi.Doctor = ToolDoctors조영.DoctorName
                wi.Meonheo = ToolDoctors조영.DoctorNumber
                wi.Pangubun = ToolPanjeungGubun조영.CmbValue1
                wi.PanText = ToolPanjeungGubun조영.TextValue
                wi.Method = Tool검사방법조영.CmbValue
                wi.Panymd = Tool판정일자조영.YmdValue
                wi.Memo = ToolAdvisory조영.Value
                wi.Pandoctor = ToolPDoctors조영.DoctorName
                wi.Panmeonheo = ToolPDoctors조영.DoctorNumber
                wi.PanJumin = ToolPDoctors조영.DoctorJumin
                wi.Pwd = Tool장애인조영.CmbValue

                wi.Joyung = Tool조영제.CmbValue
                wi.PanDock = Tool판독의뢰여부조영.CmbValue

                '관찰소견1
                wi.Sogyeon1 = Tool관찰소견조영1.CmbValue
                wi.Sogyeon1_1 = Tool관찰소견조영1.CheckValue1
                wi.Sogyeon1_2 = Tool관찰소견조영1.CheckValue2
                wi.Sogyeon1_3 = Tool관찰소견조영1.CheckValue3
                wi.Sogyeon1_4 = Tool관찰소견조영1.CheckValue4
                wi.Sogyeon1_5 = Tool관찰소견조영1.CheckValue6
                wi.Sogyeon1_6 = Tool관찰소견조영1.CheckValue7
                wi.Sogyeon1_7 = Tool관찰소견조영1.CheckValue8
                wi.Sogyeon1_8 = Tool관찰소견조영1.CheckValue9

                '관찰소견2
                wi.Sogyeon2 = Tool관찰소견조영2.CmbValue
                wi.Sogyeon2_1 = Tool관찰소견조영2.CheckValue1
                wi.Sogyeon2_2 = Tool관찰소견조영2.CheckValue2
                wi.Sogyeon2_3 = Tool관찰소견조영2.CheckValue3
                wi.Sogyeon2_4 = Tool관찰소견조영2.CheckValue4
                wi.Sogyeon2_5 = Tool관찰소견조영2.CheckValue6
                wi.Sogyeon2_6 = Tool관찰소견조영2.CheckValue7
                wi.Sogyeon2_7 = Tool관찰소견조영2.CheckValue8
                wi.Sogyeon2_8 = Tool관찰소견조영2.CheckValue9

                '관찰소견3
                wi.Sogyeon3 = Tool관찰소견조영3.CmbValue
                wi.Sogyeon3_1 = Tool관찰소견조영3.CheckValue1
                wi.Sogyeon3_2 = Tool관찰소견조영3.CheckValue2
                wi.Sogyeon3_3 = Tool관찰소견조영3.CheckValue3
                wi.Sogyeon3_4 = Tool관찰소견조영3.CheckValue4
                wi.Sogyeon3_5 = Tool관찰소견조영3.CheckValue6
                wi.Sogyeon3_6 = Tool관찰소견조영3.CheckValue7
                wi.Sogyeon3_7 = Tool관찰소견조영3.CheckValue8
                wi.Sogyeon3_8 = Tool관찰소견조영3.CheckValue9

                '관찰소견 기타
                wi.Etc1 = Tool관찰소견조영기타.CheckValue1
                wi.Etc2 = Tool관찰소견조영기타.CheckValue2
                wi.Etc3 = Tool관찰소견조영기타.CheckValue3
                wi.Etc4 = Tool관찰소견조영기타.CheckValue4
                wi.Etc5 = Tool관찰소견조영기타.CheckValue6
                wi.Etc6 = Tool관찰소견조영기타.CheckValue7
                wi.Etc7 = Tool관찰소견조영기타.CheckValue8
                wi.Etc8 = Tool관찰소견조영기타.CheckValueKita
                wi.Etc8Text = Tool관찰소견조영기타.TextBoxKita


        End Select

        Return True

    End Function

    ''' <summary>
    ''' Sets both pages to the same enabled state, then asks for the 내시경 page. When isPageEnabled is
    ''' False and _isLoaded is True, SelectedPageChanging cancels that selection, and the current
    ''' page stays selected.
    ''' </summary>
    Public Sub IsTabPageEnabled(isPageEnabled As Boolean)
        '위암검진
        '-내시경검사
        Me.Tab내시경검사.Enabled = isPageEnabled

        '-위장조영검사
        Me.Tab위장조영검사.Enabled = isPageEnabled

        ' Tab위암_SelectedPageChanging cancels this change once loaded if the endoscopy tab is disabled.
        Me.Tab위암.SelectedPage = Me.Tab내시경검사
    End Sub

    ''' <summary>
    ''' The status text is parsed three times. Zero clears the tab image. Any other value sets the
    ''' image with isED, which is True from 20 up. Exactly 40 also locks the panel and the fee. For
    ''' example, "40" gives isED True and locks both, "20" gives isED True and leaves both usable,
    ''' and "0" clears the image and leaves both usable.
    ''' </summary>
    Public Sub IsTabPageEnabled위장조영검사(status As String, isPageEnabled As Boolean)
        Dim isED = ParseInteger(status) >= 20
        Dim isEnable = ParseInteger(status) = 40
        '-위장조영검사
        If ParseInteger(status) = 0 Then
            DevExpressModule.ClearNavTabImage(Me.Tab위장조영검사)
        Else
            DevExpressModule.ChangeNavTabImage(Me.Tab위장조영검사, isED)
        End If

        ' Selecting the page below is cancelled by SelectedPageChanging if this tab is disabled
        ' after loading.
        Me.Tab위장조영검사.Enabled = isPageEnabled
        ' isEnable being True means the panel is disabled. The Not turns the status-40 test into
        ' the Enabled value.
        Me.pnl위장조영검사.Enabled = Not isEnable
        ' ToolFee is shared with the 내시경 page. Whichever of the two IsTabPageEnabled… methods runs
        ' last decides whether the fee can be edited.
        ToolFee.Enabled = Not isEnable
        Me.Tab위암.SelectedPage = Me.Tab위장조영검사
    End Sub

    ''' <summary>
    ''' Works the same way as the 조영 version above, but on the 내시경 page. It also locks Sub위암판정1 when
    ''' the status is 40.
    ''' </summary>
    Public Sub IsTabPageEnabled내시경검사(status As String, isPageEnabled As Boolean)
        Dim isED = ParseInteger(status) >= 20
        Dim isEnable = ParseInteger(status) = 40
        '-내시경검사
        If ParseInteger(status) = 0 Then
            DevExpressModule.ClearNavTabImage(Me.Tab내시경검사)
        Else
            DevExpressModule.ChangeNavTabImage(Me.Tab내시경검사, isED)
        End If

        Me.Tab내시경검사.Enabled = isPageEnabled

        Me.pnl위내시경검사.Enabled = Not isEnable
        ' The judgment control sits outside pnl위내시경검사, so it needs its own lock to follow status
        ' 40.
        Sub위암판정1.Enabled = Not isEnable
        ToolFee.Enabled = Not isEnable

        Me.Tab위암.SelectedPage = Me.Tab내시경검사
    End Sub

    ''' <summary>
    ''' Resets both pages to an empty, editable state. Tab images are cleared, both pages are
    ''' enabled, and the 내시경 page is selected. Panels, the fee and Sub위암판정1 are unlocked, claims are
    ''' emptied, combos and text are set to "", and check values are set to "0".
    ''' </summary>
    Public Sub Clear()
        DevExpressModule.ClearNavTabImage(Me.Tab내시경검사)
        DevExpressModule.ClearNavTabImage(Me.Tab위장조영검사)

        ' The endoscopy tab must be enabled before it is selected. Otherwise SelectedPageChanging
        ' cancels the switch to it.
        IsTabPageEnabled(True)

        ' Undoes any status-40 lock set by the IsTabPageEnabled… methods. Without it, the next
        ' record would open read-only.
        Me.pnl위장조영검사.Enabled = True         '2023-09-22
        Me.pnl위내시경검사.Enabled = True          '2023-09-22

        Sub위암판정1.Enabled = True         '2023-09-22
        ToolFee.Enabled = True

        ' Both claim controls are emptied here. The load methods refill them only for the page
        ' they load.
        ToolClaim내시경.Clear()
        ToolClaim조영.Clear()

        ' The fee combo and check box are shared, so they are reset once here, not once for each
        ' page.
        ToolFee.CmbValue = ""
        ToolFee.ChkValue1 = "0"

        '위내시경 CLEAR
        Tool검진장소내시경.CmbValue = ""
        Tool검진일자내시경.YmdValue = ""
        ToolDoctors내시경.DoctorName = ""
        ToolDoctors내시경.DoctorNumber = ""
        ToolPanJeungGubun내시경.CmbValue1 = ""
        ToolPanJeungGubun내시경.TextValue = ""

        Tool조직검사내시경.CmbValue = ""
        Tool판정일자내시경.YmdValue = ""
        ToolPDoctors내시경.DoctorName = ""
        ToolPDoctors내시경.DoctorNumber = ""
        ToolPDoctors내시경.DoctorJumin = ""

        Tool장애인내시경.CmbValue = ""
        Tool병리의사내시경.DoctorName = ""
        Tool병리의사내시경.DoctorNumber = ""

        ToolAdvisory내시경.Value = ""

        ' The 조영 page's advisory text is reset here, inside the 내시경 block. The 조영 block below does
        ' not repeat it.
        ToolAdvisory조영.Value = ""

        Tool관찰소견내시경1.CmbValue = ""
        Tool관찰소견내시경1.CheckValue1 = "0"
        Tool관찰소견내시경1.CheckValue2 = "0"
        Tool관찰소견내시경1.CheckValue3 = "0"
        Tool관찰소견내시경1.CheckValue4 = "0"
        Tool관찰소견내시경1.CheckValue6 = "0"
        Tool관찰소견내시경1.CheckValue7 = "0"
        Tool관찰소견내시경1.CheckValue8 = "0"
        Tool관찰소견내시경1.CheckValue9 = "0"
        Tool관찰소견내시경2.CmbValue = ""
        Tool관찰소견내시경2.CheckValue1 = "0"
        Tool관찰소견내시경2.CheckValue2 = "0"
        Tool관찰소견내시경2.CheckValue3 = "0"
        Tool관찰소견내시경2.CheckValue4 = "0"
        Tool관찰소견내시경2.CheckValue6 = "0"
        Tool관찰소견내시경2.CheckValue7 = "0"
        Tool관찰소견내시경2.CheckValue8 = "0"
        Tool관찰소견내시경2.CheckValue9 = "0"
        Tool관찰소견내시경3.CmbValue = ""
        Tool관찰소견내시경3.CheckValue1 = "0"
        Tool관찰소견내시경3.CheckValue2 = "0"
        Tool관찰소견내시경3.CheckValue3 = "0"
        Tool관찰소견내시경3.CheckValue4 = "0"
        Tool관찰소견내시경3.CheckValue6 = "0"
        Tool관찰소견내시경3.CheckValue7 = "0"
        Tool관찰소견내시경3.CheckValue8 = "0"
        Tool관찰소견내시경3.CheckValue9 = "0"

        Tool관찰소견내시경기타.CheckValue1 = "0"
        Tool관찰소견내시경기타.CheckValue2 = "0"
        Tool관찰소견내시경기타.CheckValue3 = "0"
        Tool관찰소견내시경기타.CheckValue4 = "0"
        Tool관찰소견내시경기타.CheckValue6 = "0"
        Tool관찰소견내시경기타.CheckValue7 = "0"
        Tool관찰소견내시경기타.CheckValue8 = "0"
        Tool관찰소견내시경기타.CheckValueKita = "0"
        Tool관찰소견내시경기타.TextBoxKita = ""

        '위장조영 CLEAR
        Tool검진장소조영.CmbValue = ""
        Tool검진일자조영.YmdValue = ""
        ToolDoctors조영.DoctorName = ""
        ToolDoctors조영.DoctorNumber = ""

        ToolPanjeungGubun조영.CmbValue1 = ""
        ToolPanjeungGubun조영.TextValue = ""

        Tool검사방법조영.CmbValue = ""
        Tool판정일자조영.YmdValue = ""
        ToolPDoctors조영.DoctorName = ""
        ToolPDoctors조영.DoctorNumber = ""
        ToolPDoctors조영.DoctorJumin = ""

        Tool장애인조영.CmbValue = ""

        Tool조영제.CmbValue = ""
        Tool판독의뢰여부조영.CmbValue = ""

        Tool관찰소견조영1.CmbValue = ""
        Tool관찰소견조영1.CheckValue1 = "0"
        Tool관찰소견조영1.CheckValue2 = "0"
        Tool관찰소견조영1.CheckValue3 = "0"
        Tool관찰소견조영1.CheckValue4 = "0"
        Tool관찰소견조영1.CheckValue6 = "0"
        Tool관찰소견조영1.CheckValue7 = "0"
        Tool관찰소견조영1.CheckValue8 = "0"
        Tool관찰소견조영1.CheckValue9 = "0"
        Tool관찰소견조영2.CmbValue = ""
        Tool관찰소견조영2.CheckValue1 = "0"
        Tool관찰소견조영2.CheckValue2 = "0"
        Tool관찰소견조영2.CheckValue3 = "0"
        Tool관찰소견조영2.CheckValue4 = "0"
        Tool관찰소견조영2.CheckValue6 = "0"
        Tool관찰소견조영2.CheckValue7 = "0"
        Tool관찰소견조영2.CheckValue8 = "0"
        Tool관찰소견조영2.CheckValue9 = "0"
        Tool관찰소견조영3.CmbValue = ""
        Tool관찰소견조영3.CheckValue1 = "0"
        Tool관찰소견조영3.CheckValue2 = "0"
        Tool관찰소견조영3.CheckValue3 = "0"
        Tool관찰소견조영3.CheckValue4 = "0"
        Tool관찰소견조영3.CheckValue6 = "0"
        Tool관찰소견조영3.CheckValue7 = "0"
        Tool관찰소견조영3.CheckValue8 = "0"
        Tool관찰소견조영3.CheckValue9 = "0"

        Tool관찰소견조영기타.CheckValue1 = "0"
        Tool관찰소견조영기타.CheckValue2 = "0"
        Tool관찰소견조영기타.CheckValue3 = "0"
        Tool관찰소견조영기타.CheckValue4 = "0"
        Tool관찰소견조영기타.CheckValue6 = "0"
        Tool관찰소견조영기타.CheckValue7 = "0"
        Tool관찰소견조영기타.CheckValue8 = "0"
        Tool관찰소견조영기타.CheckValueKita = "0"
        Tool관찰소견조영기타.TextBoxKita = ""

        ' Resets the judgment control as well, since neither page block above touches it.
        Sub위암판정1.Clear(False)

    End Sub


    ''' <summary>
    ''' After loading, a disabled tab cannot be selected. Before _isLoaded, changes are never
    ''' cancelled.
    ''' </summary>
    Private Sub Tab위암_SelectedPageChanging(sender As Object, e As SelectedPageChangingEventArgs) Handles Tab위암.SelectedPageChanging

        ' Until _isLoaded is True, every page change is allowed, so setup code can select any
        ' page. After that, a move to a disabled page is cancelled, and the current page stays
        ' selected.
        If Me._isLoaded Then
            If Not e.Page.Enabled Then
                e.Cancel = True
                Return
            End If

        End If

    End Sub

End Class
