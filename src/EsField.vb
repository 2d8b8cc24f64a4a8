''' <summary>
''' 설문지 관련 Field
''' </summary>
Public Class EsField

    '종합
    Public Const GENERAL_QN As String = "es_gen_qn"     '문진
    ''' <summary>
    ''' Each section here that has a questionnaire column pairs it with a prescription column, named
    ''' as es_, a section abbreviation, then _qn or _pr.
    ''' </summary>
    Public Const GENERAL_PR As String = "es_gen_pr"     '처방
    ''' <summary>
    ''' Only the general section adds a third column, for the examination, beside its questionnaire
    ''' and prescription pair.
    ''' </summary>
    Public Const GENERAL_GUMSA As String = "es_gen_gumsa"     '검사

    '우울증   
    Public Const DEPRESS_QN As String = "es_dep_qn"     '문진
    Public Const DEPRESS_PR As String = "es_dep_pr"     '처방

    '인지기능선별
    Public Const COGLMP_QN As String = "es_cog_qn"     '문진
    Public Const COGLMP_PR As String = "es_cog_pr"     '처방

    '생활습관
    Public Const LIFESTYLE_QN As String = "es_ls_qn"     '문진
    Public Const LIFESTYLE_PR As String = "es_ls_pr"     '처방
    ''' <summary>
    ''' The lifestyle section adds five topics (smoking, alcohol, exercise, nutrition and
    ''' overweight), each followed by a partner column whose name puts rx before the topic.
    ''' </summary>
    Public Const LIFESTYLE_SMOKING As String = "es_ls_smoking"
    Public Const LIFESTYLE_RXSMOKING As String = "es_ls_rxsmoking"
    Public Const LIFESTYLE_ALCOHOL As String = "es_ls_alcohol"
    Public Const LIFESTYLE_RXALCOHOL As String = "es_ls_rxalcohol"
    Public Const LIFESTYLE_EXERCISE As String = "es_ls_exercise"
    Public Const LIFESTYLE_RXEXERCISE As String = "es_ls_rxexercise"
    Public Const LIFESTYLE_NUTRITION As String = "es_ls_nutrition"
    Public Const LIFESTYLE_RXNUTRITION As String = "es_ls_rxnutrition"
    Public Const LIFESTYLE_OVERWEIGHT As String = "es_ls_overweight"
    Public Const LIFESTYLE_RXOVERWEIGHT As String = "es_ls_rxoverweight"
    ''' <summary>
    ''' These three doctor columns close the lifestyle section and, unlike the topics above, have no
    ''' rx partner.
    ''' </summary>
    Public Const LIFESTYLE_DOCTORNAME As String = "es_ls_doctorname"
    Public Const LIFESTYLE_DOCTORMEONHEO As String = "es_ls_doctormeonheo"
    Public Const LIFESTYLE_DOCTORJUMIN As String = "es_ls_doctorjumin"

    '구강
    Public Const ORAL_QN As String = "es_oral_qn"     '문진
    Public Const ORAL_PR As String = "es_oral_pr"     '처방

    '암
    Public Const CANCER_QN As String = "es_cancer_qn"     '문진
    Public Const CANCER_PR As String = "es_cancer_pr"     '처방

    '위
    Public Const WI_JOYEONG As String = "es_wi_joyeong"         '위장조영
    ''' <summary>
    ''' From here through the lung group, the exam areas carry no questionnaire or prescription
    ''' pair; each lists one or two columns per exam type.
    ''' </summary>
    Public Const WI_NAESIGYEONG As String = "es_wi_naesigyeong" '내시경

    '간
    Public Const GAN_UP As String = "es_gan_up"
    ''' <summary>
    ''' The gan area splits into up and down columns, the same split CiField uses for its ganup and
    ''' gandown fee and prior columns.
    ''' </summary>
    Public Const GAN_DOWN As String = "es_gan_down"

    '대장
    Public Const DAEGANG_BUNBYEON As String = "es_daegang_Bunbyeon"
    Public Const DAEGANG_NAESIGYEONG As String = "es_daegang_naesigyeong"

    '유방
    Public Const YUBANG As String = "es_yubang"

    '자궁
    Public Const WOMB As String = "es_womb"

    '폐
    Public Const PYE_CT As String = "es_pye_ct"
    Public Const PYE_SANGDAM As String = "es_pye_sangdam"

    '소아청소년 발달력
    Public Const INFANT_QN As String = "es_infant_qn"     '문진
    ''' <summary>
    ''' The infant section returns to the plain questionnaire and prescription pair.
    ''' </summary>
    Public Const INFANT_PR As String = "es_infant_pr"     '처방

End Class
