Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models

    ''' <summary>
    ''' 수검자별 비용 모델
    ''' </summary>
    Public Class ExamCostModel
        ''' <summary>
        ''' Exam 자동번호
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_auto")>
        Public Overloads Property Auto As Integer

        ''' <summary>
        ''' Exam 외래키 컬럼
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_eiauto")>
        Public Overloads Property Eiauto As Integer

        ''' <summary>
        ''' 유형 Yuhyung
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_yuhyung")>
        Public Overloads Property Yuhyung As String = ""

        ''' <summary>
        ''' 세부유형
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_sebuyuhyung")>
        Public Overloads Property SebuYuhyung As String = ""

        ''' <summary>
        ''' 총비용
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_total")>
        Public Overloads Property Total As Integer? = 0

        ''' <summary>
        ''' 진료비
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_jinlyo")>
        Public Overloads Property Jinlyo As Integer? = 0

        ''' <summary>
        ''' 건진비
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_cheonggu")>
        Public Overloads Property Cheonggu As Integer? = 0

        ''' <summary>
        ''' 검진비
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_bogeon")>
        Public Overloads Property Bogeon As Integer? = 0

        ''' <summary>
        ''' 본인부담금
        ''' </summary>
        ''' <returns></returns>
        <Column("ct_bonin")>
        Public Overloads Property Bonin As Integer? = 0

        ''' <summary>
        ''' Compares two cost records by their stored values. Auto and Jinlyo are not compared, so
        ''' records that differ only in those still count as equal.
        ''' </summary>
        Public Function IsEqual(cost As ExamCostModel) As Boolean
            ' A missing argument gives False instead of throwing, so a lookup result can be passed
            ' straight in.
            If cost Is Nothing Then
                Return False
            Else
                ' The amounts use Equals instead of = because = on Nullable values yields Nothing
                ' when either side is Nothing. Equals treats two Nothing values as equal and
                ' Nothing versus 0 as different. The strings use VB =, where Nothing and ""
                ' compare equal.
                Return Eiauto = cost.Eiauto AndAlso
                       Yuhyung = cost.Yuhyung AndAlso
                       SebuYuhyung = cost.SebuYuhyung AndAlso
                       Total.Equals(cost.Total) AndAlso
                       Cheonggu.Equals(cost.Cheonggu) AndAlso
                       Bogeon.Equals(cost.Bogeon) AndAlso
                       Bonin.Equals(cost.Bonin)
            End If
        End Function

    End Class


    ''' <summary>
    ''' 검진대상자 하위 테이블
    ''' </summary>
    Public Class ExamGumJinModel

        ''' <summary>
        ''' 검진대상자 자동번호
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_auto")>
        Public Overloads Property Auto As Integer

        ''' <summary>
        ''' 검진대상자 외래키 컬럼
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_eiauto")>
        Public Overloads Property Eiauto As Integer

        ''' <summary>
        ''' 검진년도
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_yyyy")>
        Public Overloads Property Yyyy As String = ""

        ''' <summary>
        ''' 유형번호
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_yuhyung")>
        Public Overloads Property Yuhyung As String = ""

        ''' <summary>
        ''' 유형이름
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_yuhyung_name")>
        Public Overloads Property YuhyungName As String = ""

        ''' <summary>
        ''' 1차/2차
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_pyam_pay_pttn_cd")>
        Public Overloads Property PyamPayPttnCd As String = ""

        ''' <summary>
        ''' 실시율 수검/대상자
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_sba_rat_cd")>
        Public Overloads Property SbaRatCd As String = ""

        ''' <summary>
        ''' 수검여부 (수검제외 N)
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_sugumyn")>
        Public Overloads Property Sugumyn As String = ""

        ''' <summary>
        ''' 수검기간 시작일
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_symd")>
        Public Overloads Property Symd As String = ""

        ''' <summary>
        ''' 수검기간 종료일
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_eymd")>
        Public Overloads Property Eymd As String = ""

        ''' <summary>
        ''' 검진기관명
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_health_center_name")>
        Public Overloads Property HealthCenterName As String = ""

        ''' <summary>
        ''' 비용부담
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_limit_yn")>
        Public Overloads Property LimitYn As String = ""

        ''' <summary>
        ''' 진행상태
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_progress")>
        Public Overloads Property Progress As String = ""

        ''' <summary>
        ''' 문진표 회수 여부
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_question")>
        Public Overloads Property Question As Boolean

        ''' <summary>
        ''' 검진종류 ctype
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_ctype")>
        Public Overloads Property [Ctype] As String = ""

        ''' <summary>
        ''' 부가검사 btype
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_btype")>
        Public Overloads Property Btype As String = ""

        ''' <summary>
        ''' 이상지질대상
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a101")>
        Public Overloads Property A101 As String = ""

        ''' <summary>
        ''' Each eligibility flag in this class is True only when its column holds exactly "1".
        ''' Values such as "", Nothing, "Y" or " 1" all read as False.
        ''' </summary>
        Public ReadOnly Property 이상지질대상 As Boolean
            Get
                ' A101 starts as "", so a new instance reports not eligible until the column is
                ' loaded.
                Return (A101 = "1")
            End Get
        End Property

        ''' <summary>
        ''' B형간염대상
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a102")>
        Public Overloads Property A102 As String = ""

        ''' <summary>
        ''' Same rule, reading A102.
        ''' </summary>
        Public ReadOnly Property B형간염대상 As Boolean
            Get
                Return (A102 = "1")
            End Get
        End Property

        ''' <summary>
        ''' 골밀도대상
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a103")>
        Public Overloads Property A103 As String = ""

        ''' <summary>
        ''' Same rule, reading A103.
        ''' </summary>
        Public ReadOnly Property 골밀도대상 As Boolean
            Get
                Return (A103 = "1")
            End Get
        End Property

        ''' <summary>
        ''' 인지기능대상
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a104")>
        Public Overloads Property A104 As String = ""

        ''' <summary>
        ''' Same rule, reading A104.
        ''' </summary>
        Public ReadOnly Property 인지기능대상 As Boolean
            Get
                Return (A104 = "1")
            End Get
        End Property

        ''' <summary>
        ''' 우울증대상
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a105")>
        Public Overloads Property A105 As String = ""

        ''' <summary>
        ''' Same rule, reading A105.
        ''' </summary>
        Public ReadOnly Property 우울증대상 As Boolean
            Get
                Return (A105 = "1")
            End Get
        End Property

        ''' <summary>
        ''' 생활습관대상
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a106")>
        Public Overloads Property A106 As String = ""

        ''' <summary>
        ''' Same rule, reading A106. Unlike IsLifestyle, this does not check Yuhyung.
        ''' </summary>
        Public ReadOnly Property 생활습관평가대상 As Boolean
            Get
                Return (A106 = "1")
            End Get
        End Property

        ''' <summary>
        ''' 노인신체기능대상
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a107")>
        Public Overloads Property A107 As String = ""

        ''' <summary>
        ''' Same rule, reading A107.
        ''' </summary>
        Public ReadOnly Property 노인신체기능대상 As Boolean
            Get
                Return (A107 = "1")
            End Get
        End Property

        ''' <summary>
        ''' 구강검진대상 
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a108")>
        Public Overloads Property A108 As String = ""

        ''' <summary>
        ''' Same rule, reading A108.
        ''' </summary>
        Public ReadOnly Property 치면세균대상 As Boolean
            Get
                Return (A108 = "1")
            End Get
        End Property

        ''' <summary>
        ''' C형간염대상
        ''' </summary>
        ''' <returns></returns>
        <Column("eg_a109")>
        Public Overloads Property A109 As String = ""

        ''' <summary>
        ''' Same rule, reading A109.
        ''' </summary>
        Public ReadOnly Property C형간염대상 As Boolean
            Get
                Return (A109 = "1")
            End Get
        End Property

        ''' <summary>
        ''' 생활습관 클릭쌓는 숫자 값을 임시로 담아두는 용도
        ''' </summary>
        ''' <returns></returns>
        Public Overloads Property SebuCode As String = ""

        ''' <summary>
        ''' Both conditions must hold: screening type "ZZ" and A106 equal to "1". With A106 = "1"
        ''' under any other type, this gives False while 생활습관평가대상 gives True.
        ''' </summary>
        Public ReadOnly Property IsLifestyle As Boolean
            Get
                Return (Yuhyung = "ZZ" AndAlso A106 = "1")
            End Get
        End Property
    End Class


    ''' <summary>
    ''' 검진 수검자별 오더정보
    ''' </summary>
    Public Class ExamGumjinOrderModel

        ''' <summary>
        ''' go_auto
        ''' </summary>
        ''' <returns></returns>
        <Column("go_auto")>
        Public Property Auto As Integer

        ''' <summary>
        ''' go_eiauto
        ''' </summary>
        ''' <returns></returns>
        <Column("go_eiauto")>
        Public Property EiAuto As Integer

        ''' <summary>
        ''' go_ejauto
        ''' </summary>
        ''' <returns></returns>
        <Column("go_ejauto")>
        Public Property EjAuto As Integer

        ''' <summary>
        ''' go_yuhyung
        ''' </summary>
        ''' <returns></returns>
        <Column("go_yuhyung")>
        Public Property Yuhyung As String = ""

        ''' <summary>
        ''' go_sebuyuhyung
        ''' </summary>
        ''' <returns></returns>
        <Column("go_sebuyuhyung")>
        Public Property SebuYuhyung As String = ""

        ''' <summary>
        ''' go_dc
        ''' </summary>
        ''' <returns></returns>
        <Column("go_dc")>
        Public Property Dc As String = ""

        ''' <summary>
        ''' go_dcuser
        ''' </summary>
        ''' <returns></returns>
        <Column("go_dcuser")>
        Public Property DcUser As String = ""

        ''' <summary>
        ''' go_dcdate
        ''' </summary>
        ''' <returns></returns>
        <Column("go_dcdate")>
        Public Property DcDate As String = ""

        ''' <summary>
        ''' go_inuser
        ''' </summary>
        ''' <returns></returns>
        <Column("go_inuser")>
        Public Property InUser As String = ""

        ''' <summary>
        ''' go_indate
        ''' </summary>
        ''' <returns></returns>
        <Column("go_indate")>
        Public Property InDate As String = ""

        ''' <summary>
        ''' go_upuser
        ''' </summary>
        ''' <returns></returns>
        <Column("go_upuser")>
        Public Property UpUser As String = ""

        ''' <summary>
        ''' go_update
        ''' </summary>
        ''' <returns></returns>
        <Column("go_update")>
        Public Property UpdateDate As String = ""

    End Class

End Namespace
