' Builds the overall judgment panel of a general health exam from check boxes in four numbered
' groups (2_x, 3_x, 4_x, 5_x), each under a header box, plus free-text note boxes. Panjeong takes
' a model with an EiAuto, clears the group boxes, loads the person record, questionnaire and exam
' code, then ticks boxes from questionnaire answers and measured values. Each tick fires
' CheckedChanged handlers that set the group header and enable or empty the note panels. Header
' handlers clear their group when unchecked, but only after Load has set _isLoaded. Save writes
' every box back to the model as "1"/"0", and the ISetModel members route to Clear, Save and
' LoadpanJeong.
Option Strict Off
Imports tallaLia.Models
Imports cspModCommon
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions


Partial Public Class Tool종합판정
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ISetModel(Of ExamGeneralModel)

    ''' <summary>
    ''' Signature of TotalPanjeongClick, which carries the group's custom-button arguments through
    ''' unchanged.
    ''' </summary>
    Public Delegate Sub TotalPanjeongClickEventHandler(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs)

    Public Event TotalPanjeongClick As TotalPanjeongClickEventHandler

    ''' <summary>
    ''' Only reset to 0 by Clear among the members shown here.
    ''' </summary>
    Private _eiAuto As Integer

    Friend WithEvents txt의심질환 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txt기타 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents pnlText생활습관 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt생활습관관리 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmb기타질환관리2_10 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents chk골다공증관리2_8 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' pnlOne to pnlFour hold the child boxes of groups 2, 3, 4 and 5 in that order, and the child
    ''' handlers scan them with isCheckControls to set each header box.
    ''' </summary>
    Friend WithEvents pnlOne As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlTwo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlFour As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlThree As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt기타질환3_10 As DevExpressLib.TextEditL.TextEditCst

    ''' <summary>
    ''' Each box becomes "1" when checked and "0" otherwise. The three panel-backed notes are
    ''' written only while their panel is enabled, otherwise as an empty string, so text left in a
    ''' disabled panel is not saved. The result is True boxed as Object, which SetModel hands back
    ''' as its Boolean.
    ''' </summary>
    Public Function Save(general As ExamGeneralModel) As Object
        general.P_ANormal = If(chk정상1.Checked = True, "1", "0")
        general.P_BNormal = If(chk정상b2.Checked = True, "1", "0")
        general.P_B1 = If(chk비만2_1.Checked, "1", "0")
        general.P_B2 = If(chk혈압2_2.Checked, "1", "0")
        general.P_B3 = If(chk이상지질혈증2_3.Checked, "1", "0")
        general.P_B4 = If(chk간기능2_4.Checked, "1", "0")
        general.P_B5 = If(chk당뇨2_5.Checked, "1", "0")
        general.P_B6 = If(chk신장기능2_6.Checked, "1", "0")
        general.P_B7 = If(chk빈혈2_7.Checked, "1", "0")
        general.P_B8 = If(chk골다공증관리2_8.Checked, "1", "0")
        general.P_B9 = If(chk비활동성폐결핵2_9.Checked, "1", "0")
        general.P_B10 = If(chk기타질환관리2_10.Checked, "1", "0")
        ' Whatever the combo holds is written even when 2_10 is unchecked; unchecking 2_10 after
        ' Load resets the combo to 0.
        general.P_B10kita = cmb기타질환관리2_10.GetValue
        general.P_R1NormalConcern = If(chk일반질환의심3.Checked, "1", "0")
        general.P_R1_1 = If(chk폐결핵3_1.Checked, "1", "0")
        general.P_R1_2 = If(chk기타흉부질환3_2.Checked, "1", "0")
        general.P_R1_3 = If(chk이상지질혈증3_3.Checked, "1", "0")
        general.P_R1_4 = If(chk간질환3_4.Checked, "1", "0")
        general.P_R1_5 = If(chk신장질환3_5.Checked, "1", "0")
        general.P_R1_6 = If(chk빈혈증3_6.Checked, "1", "0")
        general.P_R1_7 = If(chk골다공증3_7.Checked, "1", "0")
        general.P_R1_8 = If(chk난청3_8.Checked, "1", "0")
        general.P_R1_9 = If(chk비만3_9.Checked, "1", "0")
        general.P_R1_10 = If(chk기타질환3_10.Checked, "1", "0")
        ' Free text for 3_10; unchecking 3_10 after Load empties it.
        general.P_R1KitaText = txt기타질환3_10.EditValue
        general.P_R2HyperDiabetesConcern = If(chk고혈압당뇨병질환의심4.Checked, "1", "0")
        general.P_R2Hyper = If(chk고혈압4_1.Checked, "1", "0")
        general.P_R2Diabetes = If(chk당뇨병4_2.Checked, "1", "0")
        general.P_DYouConcern = If(chk유질환5.Checked, "1", "0")
        general.P_D1 = If(chk고혈압5_1.Checked, "1", "0")
        general.P_D2 = If(chk당뇨5_2.Checked, "1", "0")
        general.P_D3 = If(chk이상지질혈증5_3.Checked, "1", "0")
        general.P_D4 = If(chk폐결핵5_4.Checked, "1", "0")
        general.P_TNormalConcern = If(pnlText의심질환.Enabled, txt의심질환.EditValue, "")
        general.P_TNormalYouConcern = If(pnlText유질환.Enabled, txt유질환.EditValue, "")
        general.P_TLifestylePanJeong = If(pnlText생활습관.Enabled, txt생활습관관리.EditValue, "")
        ' The other-note text has no panel gate and is always copied.
        general.P_TKita = txt기타.EditValue
        Return True
    End Function

    ''' <summary>
    ''' Unchecking boxes here fires the child handlers, which have no _isLoaded guard, so headers
    ''' and note panels are recomputed on each change. The explicit panel disables at the end leave
    ''' all three panels off whatever order those handlers ran in.
    ''' </summary>
    Public Sub Clear()
        _eiAuto = 0
        chk정상1.Checked = False
        chk정상b2.Checked = False
        chk비만2_1.Checked = False
        chk혈압2_2.Checked = False
        chk이상지질혈증2_3.Checked = False
        chk간기능2_4.Checked = False
        chk당뇨2_5.Checked = False
        chk신장기능2_6.Checked = False
        chk빈혈2_7.Checked = False
        chk골다공증관리2_8.Checked = False
        chk비활동성폐결핵2_9.Checked = False
        chk기타질환관리2_10.Checked = False
        cmb기타질환관리2_10.SetValue(0)
        chk일반질환의심3.Checked = False
        chk폐결핵3_1.Checked = False
        chk기타흉부질환3_2.Checked = False
        chk이상지질혈증3_3.Checked = False
        chk간질환3_4.Checked = False
        chk신장질환3_5.Checked = False
        chk빈혈증3_6.Checked = False
        chk골다공증3_7.Checked = False
        chk난청3_8.Checked = False
        chk비만3_9.Checked = False
        chk기타질환3_10.Checked = False
        txt기타질환3_10.EditValue = ""
        chk고혈압당뇨병질환의심4.Checked = False
        chk고혈압4_1.Checked = False
        chk당뇨병4_2.Checked = False
        chk유질환5.Checked = False
        chk고혈압5_1.Checked = False
        chk당뇨5_2.Checked = False
        chk이상지질혈증5_3.Checked = False
        chk폐결핵5_4.Checked = False
        txt의심질환.EditValue = ""
        txt유질환.EditValue = ""
        txt생활습관관리.EditValue = ""
        txt기타.EditValue = ""

        pnlText의심질환.Enabled = False
        pnlText유질환.Enabled = False
        pnlText생활습관.Enabled = False
    End Sub


    ''' <summary>
    ''' Unchecks group 2's children but not its header or combo. Panjeong calls it before judging,
    ''' and the group-2 header handler calls it when that header is unchecked.
    ''' </summary>
    Public Sub Clear정상B()
        chk비만2_1.Checked = False
        chk혈압2_2.Checked = False
        chk이상지질혈증2_3.Checked = False
        chk간기능2_4.Checked = False
        chk당뇨2_5.Checked = False
        chk신장기능2_6.Checked = False
        chk빈혈2_7.Checked = False
        chk골다공증관리2_8.Checked = False
        chk비활동성폐결핵2_9.Checked = False
        chk기타질환관리2_10.Checked = False
    End Sub

    ''' <summary>
    ''' Same as Clear정상B for group 3's ten children; the 3_10 text is left as it is.
    ''' </summary>
    Public Sub Clear일반질환의심R1()
        chk폐결핵3_1.Checked = False
        chk기타흉부질환3_2.Checked = False
        chk이상지질혈증3_3.Checked = False
        chk간질환3_4.Checked = False
        chk신장질환3_5.Checked = False
        chk빈혈증3_6.Checked = False
        chk골다공증3_7.Checked = False
        chk난청3_8.Checked = False
        chk비만3_9.Checked = False
        chk기타질환3_10.Checked = False
    End Sub
    ''' <summary>
    ''' Unchecks the two children of group 4.
    ''' </summary>
    Public Sub Clear질환의심R2()
        chk고혈압4_1.Checked = False
        chk당뇨병4_2.Checked = False
    End Sub
    ''' <summary>
    ''' Unchecks the four children of group 5.
    ''' </summary>
    Public Sub Clear유질환()
        chk고혈압5_1.Checked = False
        chk당뇨5_2.Checked = False
        chk이상지질혈증5_3.Checked = False
        chk폐결핵5_4.Checked = False
    End Sub


    ''판정리스트 불러오기
    Public Sub Panjeong(general As ExamGeneralModel)

        ' An EiAuto of 0 or less returns before anything is cleared, so the boxes keep their
        ' current state.
        If general.EiAuto <= 0 Then Return
        '부가적인 점검 체킹을 위해 문진표 및 인적사항 데이터 확인
        'Ex) 폐결핵 3-1 체킹은 5-4 폐결핵 의심소견에 따라 결정되므로 두 정보가 필요함.
        '일단 초기화 진행
        Clear정상B()
        ' The groups are cleared before the lookups, so a missing record or questionnaire below
        ' still leaves them empty.
        Clear일반질환의심R1()
        ' The header boxes are not touched directly; the child handlers fired by these clears
        ' update them.
        Clear질환의심R2()
        ' Group 5 is cleared here too, so its boxes come only from the questionnaire flags set
        ' below.
        Clear유질환()

        ' Only Sex is read from this record; it picks the male or female thresholds below.
        Dim examInfo = ExamInjukRepository.FindByAuto(general.EiAuto)
        If examInfo Is Nothing Then
            modCommon.Msg("환자 정보가 없습니다.", MessageBoxButtons.OK, 1, "")
            Return
        End If

        ' Without a questionnaire no flag can be read, so judgment stops after the message.
        Dim genQ = ExamGenQuestionnaireRepository.FindByEiAuto(general.EiAuto)
        If genQ Is Nothing Then
            modCommon.Msg("작성된 문진표가 없습니다.", MessageBoxButtons.OK, 1, "")
            Return
        End If

        ' May be Nothing; the lipid and bone checks run only inside the IsNot Nothing block
        ' further down.
        Dim gumJinCode = ExamGumJinRepository.FindGumJinCodeZZ(general.EiAuto)


        '---------------------------------------------------------------------------
        '일반건강검진 판정 할겨
        '--------------------------------여자 남자 공통 조건문------------------------------------


        Dim injukM As Boolean = (examInfo.Sex = "M")
        ' A questionnaire answer of "1" sets isB1 to isB4, and each flag ticks one box of group 5
        ' (5_1, 5_2, 5_3, 5_4). Where a flag is set, the matching measured-value check is skipped;
        ' the lipid check is skipped too, though 5_3 is assigned outside that check.
        Dim isB1 As Boolean = (genQ.Dis1_3 = "1")
        Dim isB2 As Boolean = (genQ.Dis1_4 = "1")
        Dim isB3 As Boolean = (genQ.Dis1_5 = "1")
        Dim isB4 As Boolean = (genQ.Dis1_6 = "1")


        '-------------------------------------폐결핵 판정-------------------------------------------   : "은 종결" "진단에 따른 조치"

        If isB4 = True Then
            ' Ticking a group-5 child makes its handler tick header 5 and enable the 유질환 note.
            chk폐결핵5_4.Checked = isB4
        Else
            ' Reached only with isB4 False. "03" or "07" ticks 2_9; "02", "11" or an empty result
            ' ticks nothing; any other code ticks 3_2. The 3_1 assignment receives isB4, which is
            ' False on this branch, so 3_1 stays unchecked.
            Select Case general.F_Pandogresult
                Case "03", "07"
                    chk비활동성폐결핵2_9.Checked = True
                    Exit Select
                Case "02", "11", ""
                    Exit Select

                Case Else
                    chk폐결핵3_1.Checked = isB4
                    chk기타흉부질환3_2.Checked = True
                    Exit Select
            End Select
        End If


        '------------------------------------------------------------------------------------------


        '--------------------------------고혈압 판정 할겨----------------------------------
        If isB1 = True Then
            ' A reported condition from the questionnaire takes the place of the blood-pressure
            ' reading.
            chk고혈압5_1.Checked = isB1
        Else
            ' The high test runs first, so a high value wins over a borderline one. For example,
            ' 150/85 checks 4_1 because 150 is 140 or more. 2_2 needs systolic 120–139 or
            ' diastolic 80–89 with neither value high. 0/0 checks nothing.
            If general.A_PressureMax >= 140 OrElse general.A_PressureMin >= 90 Then
                chk고혈압4_1.Checked = True
            ElseIf (general.A_PressureMax >= 120 AndAlso general.A_PressureMax <= 139) OrElse (general.A_PressureMin >= 80 AndAlso general.A_PressureMin <= 89) Then
                chk혈압2_2.Checked = True
            End If
        End If
        '------------------------------------------------------------------------------------------

        '-----------------------------------비만 판정 할겁니다------------------------------------
        Dim bmiFloat As Double = general.A_Bmi

        ' Any Sex other than "M" gets the 85 limit. For a woman with BMI 22 and waist 87, the
        ' normal test fails because 87 ≥ 85, and the ElseIf ticks 3_9.
        Dim waistSpec As Decimal = If(injukM, 90, 85)

        'bmiFloat에 숫자 값이 들어있지 않으면 체크하지 않습니다.
        If bmiFloat = 0 Then
        Else
            'bmiFloat에 숫자 값이 들어있다면
            If (bmiFloat >= 18.5 AndAlso bmiFloat <= 24.9) AndAlso general.A_Waist < waistSpec Then
                '정상 체크 할 것
            Else
                ' Reached when BMI is outside 18.5–24.9 or the waist is at or above the limit.
                ' For a man, BMI 27 with waist 80 or 95 checks 2_1. BMI 16 also checks 2_1.
                ' Anything not caught here, such as BMI 30+ or a normal BMI with a waist at or
                ' above the limit, checks 3_9.
                If bmiFloat < 18.5 OrElse (general.A_Bmi >= 25 AndAlso bmiFloat <= 29.9) Then
                    chk비만2_1.Checked = True
                ElseIf general.A_Bmi >= 30 OrElse general.A_Waist >= waistSpec Then
                    chk비만3_9.Checked = True
                End If
            End If
        End If

        '-------------------------------------------------------------------------------------------

        '----------------------------------빈혈 판정 할겁니다---------------------------------------
        If injukM = True Then
            '남성일 경우
            If general.C_Hemoglobin >= 12 AndAlso general.C_Hemoglobin <= 12.9 Then
                ' Men: 12–12.9 checks 2_7, below 12 checks 3_6, and 13 or more or 0 checks neither.
                chk빈혈2_7.Checked = True
            ElseIf general.C_Hemoglobin <> 0 AndAlso general.C_Hemoglobin < 12 Then
                ' A zero reading is treated as not entered, so it cannot count as below 12.
                chk빈혈증3_6.Checked = True
            End If
        Else
            '여성일 경우
            '여성으로 판정했는데 hemoglobin을 입력하지 않았다면
            If general.C_Hemoglobin <> 0 Then
                ' Women: 10–11.9 ticks 2_7, below 10 ticks 3_6, 12 or more ticks neither. For
                ' example, 9.5 ticks 3_6, and a blank reading of 0 skips the whole check.
                If general.C_Hemoglobin >= 10 AndAlso general.C_Hemoglobin <= 11.9 Then
                    chk빈혈2_7.Checked = True
                ElseIf general.C_Hemoglobin < 10 Then
                    chk빈혈증3_6.Checked = True
                End If
            End If
        End If
        '------------------------------------------------------------------------------------------

        '---------------------------------------당뇨 판정 할겨-------------------------------------
        If isB2 = True Then
            ' A reported condition replaces the glucose reading.
            chk당뇨5_2.Checked = isB2
        Else
            '공복혈당 사항에 따른 판정
            If general.C_FastingGlucose <> 0 Then
                ' 0 means not entered. 100–125 ticks 2_5 and 126 or more ticks 4_2, so 110 ticks
                ' 2_5 and 130 ticks 4_2; ticking 4_2 also makes its handler tick header 4.
                If general.C_FastingGlucose >= 100 AndAlso general.C_FastingGlucose <= 125 Then
                    chk당뇨2_5.Checked = True
                ElseIf general.C_FastingGlucose >= 126 Then
                    chk당뇨병4_2.Checked = True
                End If
            Else

            End If
        End If
        '--------------------------------------------------------------------------------------


        '-----------------------------------이상지질혈증 판정 할겨--------------------------------------------

        '추정a   1.유질환 5번 문항에 해당하지 않으며,
        '2.21년 2월 종합판정GRP11번 검사여부에 '완료(종결)'이면서 '이상지질혈증 대상자인 경우

        chk이상지질혈증5_3.Checked = isB3
        '이상지질혈증 대상자이면서 이상지질혈증 문항을 하나라도 체크하지 않은 경우
        If (gumJinCode IsNot Nothing) Then

            ' Needs the exam code's lipid flag and no lipid answer on the questionnaire. A total
            ' cholesterol of 0 skips the test even if HDL, triglyceride or LDL values are present.
            If gumJinCode.이상지질대상 AndAlso isB3 = False Then
                '계산된 값이 0이면 값을 입력하지 않았다는 것이므로, 체크하지 않는다.
                If general.C_TotalCholesterol <> 0 Then
                    ' The borderline bands are tested first, so any one borderline value picks 2_3
                    ' even when another value is high. For example, total 210 with LDL 170 ticks
                    ' 2_3, because 210 is within 200–239 and the ElseIf is never reached.
                    If (general.C_TotalCholesterol >= 200 AndAlso general.C_TotalCholesterol <= 239) OrElse (general.C_Hdl >= 40 AndAlso general.C_Hdl <= 59) OrElse (general.C_NeutralFat >= 150 AndAlso general.C_NeutralFat <= 199) OrElse (general.C_Ldl >= 130 AndAlso general.C_Ldl <= 159) Then
                        chk이상지질혈증2_3.Checked = True
                    ElseIf general.C_TotalCholesterol >= 240 OrElse general.C_Hdl < 40 OrElse general.C_NeutralFat >= 200 OrElse general.C_Ldl >= 160 Then
                        chk이상지질혈증3_3.Checked = True
                    End If
                End If
            End If


            '골다공증
            '추정a 1. 21년 종합판정GRP9번 검사여부에 '저체중'으로 판정인 경우
            '추정b 2. 21년 종합판정GRP9번 검사여부에 '골감소증' 이거나 '골다공증'으로 판정인 경우
            If gumJinCode.골밀도대상 Then
                ' Runs only when the exam code's bone flag is set. "2" ticks 2_8, "3" ticks 3_7,
                ' and any other result ticks nothing.
                If general.G_Boneresult = "2" Then
                    chk골다공증관리2_8.Checked = True
                ElseIf general.G_Boneresult = "3" Then
                    chk골다공증3_7.Checked = True
                End If
            End If
        End If

        '--------------------------------------------------------------------------------------------------------------


        '---------------------------간기능 판정 할겨------------------------------------------
        If injukM = True Then
            '남자일 경우 with 아스파라긴산아미노전달효소 / 알라닌 아미노전달효소 / 감마 글루타밀전달효소
            If general.C_Ast <> 0 OrElse general.C_Alt <> 0 OrElse general.C_Gtp <> 0 Then
                ' Men: the borderline bands are tested first, so AST 45 with ALT 50 ticks 2_4,
                ' because AST falls within 41–50 before ALT 46 or more is checked. The check runs
                ' if any one of the three values is non-zero.
                If (general.C_Ast >= 41 AndAlso general.C_Ast <= 50) OrElse (general.C_Alt >= 36 AndAlso general.C_Alt <= 45) OrElse (general.C_Gtp >= 64 AndAlso general.C_Gtp <= 77) Then
                    chk간기능2_4.Checked = True
                ElseIf general.C_Ast >= 51 OrElse general.C_Alt >= 46 OrElse general.C_Gtp >= 78 Then
                    chk간질환3_4.Checked = True
                End If
            End If
        Else
            '여자일 경우
            If general.C_Ast <> 0 OrElse general.C_Alt <> 0 OrElse general.C_Gtp <> 0 Then
                ' Women use the same AST and ALT bands, but GTP uses 36–45 for 2_4 and 46 or more
                ' for 3_4, against 64–77 and 78 or more for men.
                If (general.C_Ast >= 41 AndAlso general.C_Ast <= 50) OrElse (general.C_Alt >= 36 AndAlso general.C_Alt <= 45) OrElse (general.C_Gtp >= 36 AndAlso general.C_Gtp <= 45) Then
                    chk간기능2_4.Checked = True
                ElseIf general.C_Ast >= 51 OrElse general.C_Alt >= 46 OrElse general.C_Gtp >= 46 Then
                    chk간질환3_4.Checked = True
                End If
            End If
        End If
        '-------------------------------------------------------------------------------------------

        '----------------------------------신장기능 판정할겁니다---------------------------------------


        If general.B_Yodanbaeg = "2" OrElse general.B_Yodanbaeg = "" Then
        Else
            ' Runs only when B_Yodanbaeg is neither "2" nor empty. Either a creatinine of at most
            ' 1.5 or a GFR of at least 60 ticks 2_6. For example, creatinine 1.8 with GFR 65 ticks
            ' 2_6, while creatinine 1.8 with GFR 55 ticks 3_5.
            If general.C_SerumCreatinine <= 1.5 OrElse general.C_GfrValue >= 60 Then
                '정상
                chk신장기능2_6.Checked = True
            Else
                chk신장질환3_5.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the 2_10 combo with four entries keyed "1" to "4"; the key is what GetValue and
    ''' SetValue work with.
    ''' </summary>
    Private Sub AddComboBoxItems()
        cmb기타질환관리2_10.AddItem("1", "1. 혈색소과다", "혈색소과다")
        cmb기타질환관리2_10.AddItem("2", "2. 저체중", "저체중")
        cmb기타질환관리2_10.AddItem("3", "3. 시력저하", "시력저하")
        cmb기타질환관리2_10.AddItem("4", "4. 기타", "기타")
    End Sub

    Private Sub btn의심질환_Click(sender As Object, e As EventArgs) Handles btn의심질환.Click
        ' The second code pairs with the text box passed: "01" for txt의심질환, "02" for txt유질환, "03"
        ' for txt생활습관관리 and "04" for txt기타.
        FormCallerModule.CallerAppointmentCode("01", "01", txt의심질환)
    End Sub

    Private Sub btnAdd의심질환_Click(sender As Object, e As EventArgs) Handles btnAdd의심질환.Click
        ' Each Add button passes the current note text with the same group number, written without
        ' the leading zero: "1" to "4".
        FormCallerModule.AddCallCodeRegsiter("1", "1", txt의심질환.Text)
    End Sub

    Private Sub btn유질환_Click(sender As Object, e As EventArgs) Handles btn유질환.Click
        FormCallerModule.CallerAppointmentCode("01", "02", txt유질환)
    End Sub


    Private Sub btnAdd유질환_Click(sender As Object, e As EventArgs) Handles btnAdd유질환.Click
        FormCallerModule.AddCallCodeRegsiter("1", "2", txt유질환.Text)
    End Sub

    Private Sub btn생활습관관리_Click(sender As Object, e As EventArgs) Handles btn생활습관관리.Click
        FormCallerModule.CallerAppointmentCode("01", "03", txt생활습관관리)
    End Sub

    Private Sub btnAdd생활습관_Click(sender As Object, e As EventArgs) Handles btnAdd생활습관.Click
        FormCallerModule.AddCallCodeRegsiter("1", "3", txt생활습관관리.Text)
    End Sub

    Private Sub btn기타_Click_1(sender As Object, e As EventArgs) Handles btn기타.Click
        FormCallerModule.CallerAppointmentCode("01", "04", txt기타)
    End Sub

    Private Sub btnAdd기타_Click_1(sender As Object, e As EventArgs) Handles btnAdd기타.Click
        FormCallerModule.AddCallCodeRegsiter("1", "4", txt기타.Text)
    End Sub

    ''' <summary>
    ''' Checking header 2 unchecks chk정상1. Unchecking it clears the group's children, and their
    ''' handler keeps the header unchecked because no child remains checked.
    ''' </summary>
    Private Sub chk정상b2_CheckedChanged(sender As Object, e As EventArgs) Handles chk정상b2.CheckedChanged
        If Not _isLoaded Then Return

        Dim isChk As Boolean = CType(sender, CheckEdit).Checked '컨트롤 체킹 됫나 안됫나 여부 확인

        If isChk Then
            chk정상1.Checked = Not isChk
        End If
        If Not isChk Then
            Clear정상B()
        End If
        CheckedJeungSag()
    End Sub

    ''' <summary>
    ''' Header 3 follows the same pattern: unchecking clears the 3_x children, and checking unchecks
    ''' chk정상1.
    ''' </summary>
    Private Sub chk일반질환의심3_CheckedChanged(sender As Object, e As EventArgs) Handles chk일반질환의심3.CheckedChanged
        If Not _isLoaded Then Return

        Dim isChk As Boolean = CType(sender, CheckEdit).Checked '컨트롤 체킹 됫나 안됫나 여부 확인
        If Not isChk Then
            Clear일반질환의심R1()
        End If
        If isChk Then
            chk정상1.Checked = Not isChk
        End If
        CheckedJeungSag()
    End Sub

    ''' <summary>
    ''' Header 4: unchecking clears 4_1 and 4_2, whose handler may then disable the shared note
    ''' panel if group 3 is also empty.
    ''' </summary>
    Private Sub chk고혈압당뇨병질환의심4_CheckedChanged(sender As Object, e As EventArgs) Handles chk고혈압당뇨병질환의심4.CheckedChanged
        If Not _isLoaded Then Return

        Dim isChk As Boolean = CType(sender, CheckEdit).Checked '컨트롤 체킹 됫나 안됫나 여부 확인
        If Not isChk Then
            Clear질환의심R2()
        End If
        If isChk Then
            chk정상1.Checked = Not isChk
        End If
        CheckedJeungSag()
    End Sub

    ''' <summary>
    ''' Header 5: unchecking clears the 5_x children, whose handler then disables and empties the
    ''' 유질환 note.
    ''' </summary>
    Private Sub chk유질환5_CheckedChanged(sender As Object, e As EventArgs) Handles chk유질환5.CheckedChanged
        If Not _isLoaded Then Return

        Dim isChk As Boolean = CType(sender, CheckEdit).Checked '컨트롤 체킹 됫나 안됫나 여부 확인
        If Not isChk Then
            Clear유질환()
        End If
        If isChk Then
            chk정상1.Checked = Not isChk
        End If
        CheckedJeungSag()
    End Sub

    ''' <summary>
    ''' 2_10 also triggers the group-2 child handler, so both handlers run. This one enables the
    ''' combo only while the box is checked and resets it to 0 when it is unchecked.
    ''' </summary>
    Private Sub chk기타질환관리2_10_CheckedChanged(sender As Object, e As EventArgs) Handles chk기타질환관리2_10.CheckedChanged
        If Not _isLoaded Then Return

        Dim isChk = CType(sender, CheckEdit).Checked
        cmb기타질환관리2_10.Enabled = isChk
        If Not isChk Then
            cmb기타질환관리2_10.SetValue(0)
        End If
    End Sub

    ''' <summary>
    ''' The 3_10 text box can be edited only while 3_10 is checked, and it is emptied when 3_10 is
    ''' unchecked.
    ''' </summary>
    Private Sub chk기타질환3_10_CheckedChanged(sender As Object, e As EventArgs) Handles chk기타질환3_10.CheckedChanged
        If Not _isLoaded Then Return

        Dim isChk = CType(sender, CheckEdit).Checked
        txt기타질환3_10.Enabled = isChk

        If Not isChk Then
            txt기타질환3_10.EditValue = ""
        End If
    End Sub


    '폼 불러와지면 이제 이벤트 돌아가게 하기
    Private Sub Tool종합판정_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Before this point the header handlers and the 2_10 and 3_10 handlers ignore changes. The
        ' child-box handlers have no such guard.
        _isLoaded = True
    End Sub

    ''' <summary>
    ''' Header 2 follows the isCheckControls result for pnlOne after every child change, whether the
    ''' change came from the user, Panjeong or a Clear routine.
    ''' </summary>
    Private Sub chk비만2_1_CheckedChanged(sender As Object, e As EventArgs) Handles chk비만2_1.CheckedChanged, chk혈압2_2.CheckedChanged, chk이상지질혈증2_3.CheckedChanged, chk간기능2_4.CheckedChanged, chk당뇨2_5.CheckedChanged, chk신장기능2_6.CheckedChanged, chk빈혈2_7.CheckedChanged, chk골다공증관리2_8.CheckedChanged, chk비활동성폐결핵2_9.CheckedChanged, chk기타질환관리2_10.CheckedChanged
        Dim isChecks As Boolean = DevExpressModule.isCheckControls(pnlOne, True)
        chk정상b2.Checked = isChecks
    End Sub

    ''' <summary>
    ''' Groups 3 and 4 share txt의심질환 and its panel. Each handler keeps the panel enabled and the
    ''' note kept while either group has a checked box.
    ''' </summary>
    Private Sub chk일반질환의심_CheckedChanged(sender As Object, e As EventArgs) Handles chk폐결핵3_1.CheckedChanged, chk기타흉부질환3_2.CheckedChanged, chk이상지질혈증3_3.CheckedChanged, chk간질환3_4.CheckedChanged, chk신장질환3_5.CheckedChanged, chk빈혈증3_6.CheckedChanged, chk골다공증3_7.CheckedChanged, chk난청3_8.CheckedChanged, chk비만3_9.CheckedChanged, chk기타질환3_10.CheckedChanged
        ' Header 3 follows the isCheckControls result for pnlTwo.
        Dim isChecks As Boolean = DevExpressModule.isCheckControls(pnlTwo, True)
        chk일반질환의심3.Checked = isChecks
        Dim isNote As Boolean = isChecks OrElse DevExpressModule.isCheckControls(pnlThree, True)
        pnlText의심질환.Enabled = isNote

        If isNote = False Then
            txt의심질환.EditValue = ""
        End If
        ' Focus moves to the note only when this group has a ticked box and the note is still
        ' empty.
        If isChecks AndAlso StringModule.IsEmpty(txt의심질환.EditValue) Then
            txt의심질환.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the group-3 handler with pnlTwo and pnlThree swapped, so both groups agree on the
    ''' shared panel's state.
    ''' </summary>
    Private Sub chk고혈압당뇨병질환의심_CheckedChanged(sender As Object, e As EventArgs) Handles chk고혈압4_1.CheckedChanged, chk당뇨병4_2.CheckedChanged
        Dim isChecks As Boolean = DevExpressModule.isCheckControls(pnlThree, True)
        chk고혈압당뇨병질환의심4.Checked = isChecks
        Dim isNote As Boolean = isChecks OrElse DevExpressModule.isCheckControls(pnlTwo, True)
        pnlText의심질환.Enabled = isNote

        If isNote = False Then
            txt의심질환.EditValue = ""
        End If
        If isChecks AndAlso StringModule.IsEmpty(txt의심질환.EditValue) Then
            txt의심질환.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Group 5 has its own panel and note, so only pnlFour decides whether the 유질환 note stays
    ''' enabled or is emptied.
    ''' </summary>
    Private Sub chk고혈압5_1_CheckedChanged(sender As Object, e As EventArgs) Handles chk고혈압5_1.CheckedChanged, chk당뇨5_2.CheckedChanged, chk이상지질혈증5_3.CheckedChanged, chk폐결핵5_4.CheckedChanged
        Dim isChecks As Boolean = DevExpressModule.isCheckControls(pnlFour, True)
        chk유질환5.Checked = isChecks
        pnlText유질환.Enabled = isChecks

        If isChecks = False Then
            txt유질환.EditValue = ""
        End If
        If isChecks AndAlso StringModule.IsEmpty(txt유질환.EditValue) Then
            txt유질환.Focus()
        End If
    End Sub

    Private Sub grp종합판정_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles grp종합판정.CustomButtonClick
        ' Forwards the original sender and button arguments to TotalPanjeongClick subscribers.
        RaiseEvent TotalPanjeongClick(sender, e)
    End Sub

    Private Sub ISetModel_Clear() Implements ISetModel(Of ExamGeneralModel).Clear
        Clear()
    End Sub

    Public Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel
        ' The model and errorCallback are not used; the result comes from ValidTotalPanJeung
        ' alone.
        Return ValidTotalPanJeung()
    End Function

    Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel
        ' Save's boxed True is converted to Boolean under Option Strict Off.
        Return Save(general)
    End Function

    Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of Models.ExamGeneralModel).LoadModel
        ' Always reports success; any loading of the model's values is done by LoadpanJeong.
        LoadpanJeong(general)
        Return True
    End Function

    Private Sub txt의심질환_Properties_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt의심질환.KeyPress

    End Sub
End Class
