''' <summary>
''' Names the columns of the cancer-information table as string constants: a fee and a prior column
''' for each of seven exam areas, plus one extra daejang column. ExamCancerInfoRepository matches
''' incoming column names against these in SaveOne, so each value must equal the real column name.
''' </summary>
Public Class CiField
    Public Const WI_FEE As String = "ci_wi_fee"
    Public Const WI_PRIOR As String = "ci_wi_prior"
    Public Const GANUP_FEE As String = "ci_ganup_fee"
    Public Const GANUP_PRIOR As String = "ci_ganup_prior"
    Public Const GANDOWN_FEE As String = "ci_gandown_fee"
    Public Const GANDOWN_PRIOR As String = "ci_gandown_prior"
    Public Const DAEJANG_FEE As String = "ci_daejang_fee"
    Public Const DAEJANG_PRIOR As String = "ci_daejang_prior"
    Public Const DAEJANG_CHEONGGU As String = "ci_daejang_cheonggu"
    Public Const YUBANG_FEE As String = "ci_yubang_fee"
    Public Const YUBANG_PRIOR As String = "ci_yubang_prior"
    Public Const WOMB_FEE As String = "ci_womb_fee"
    Public Const WOMB_PRIOR As String = "ci_womb_prior"
    Public Const PYE_FEE As String = "ci_pye_fee"
    Public Const PYE_PRIOR As String = "ci_pye_prior"

End Class
