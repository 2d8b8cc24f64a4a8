' Defines the data shapes for exam records: a questionnaire row mapped to XML elements, an
' exception that carries an error response, and classes that bundle Injuk, Jupsu, status, order
' and GumJin records. CombinedSearchKind also builds these bundles from repository lookups and
' filters GumJin records by matching their Yuhyung against order records. AddOrderList starts from
' combined Injuk and Jupsu rows, fetches related GumJin, order and status records for each row,
' and wraps each set with GetModel.
Namespace Models

''' <summary>
'''  질문지 데이터 구조 정의
''' </summary>
Public Class QuestionnaireDto
    ' 질문 유형 코드
    <Xml.Serialization.XmlElement("HC_PTTN_SPCD")>
    Public Property PatternCode As String

    ' 하위 질문 코드
    <Xml.Serialization.XmlElement("HC_MELT_RSLT_SPCD")>
    Public Property SubPatternCode As String

    ' 상세 질문 코드
    <Xml.Serialization.XmlElement("MELQ_CD")>
    Public Property QuestionCode As String

    ' 상세 질문 텍스트
    <Xml.Serialization.XmlElement("MELT_STND_QUST_NM")>
    Public Property QuestionText As String

    ' 답안 코드
    <Xml.Serialization.XmlElement("MELQI_ANS_CODE")>
    Public Property AnswerCode As String

    ' 답안 값
    <Xml.Serialization.XmlElement("MELT_STND_ANS_VAL")>
    Public Property AnswerValue As String

    ' 답안 단위명
    <Xml.Serialization.XmlElement("MELT_STND_UNIT_NM")>
    Public Property UnitName As String
End Class

Public Class MyException
    Inherits Exception
    Public Property ErrorResponse As ErrorResponseDto
    ''' <summary>
    ''' Keeps the structured error next to the message so a catch block can read ErrorResponse
    ''' instead of parsing text.
    ''' </summary>
    Public Sub New(err As ErrorResponseDto, message As String)
        MyBase.New(message)
        ErrorResponse = err
    End Sub
End Class

Public Class CombinedInjukJupsu
    Public Property Injuk As ExamInjukModel
    Public Property SuGum As ExamSugumModel
    Public Property Jupsu As ExamJupsuModel
End Class

Public Class CombinedInjukJupsuGumJinList
    Public Property Injuk As ExamInjukModel
    Public Property Jupsu As ExamJupsuModel
    Public Property GumJinList As List(Of ExamGumJinModel)
End Class

Public Class CombinedSearchKind
    Public Property Injuk As ExamInjukModel
    Public Property Jupsu As ExamJupsuModel
    Public Property Status As ExamStatusModel
    ''' <summary>
    ''' Starts as an empty list, so a default-constructed instance has a non-null OrderList;
    ''' GetModel and GetInjukOfListModel replace it with whatever list they are passed.
    ''' </summary>
    Public Property OrderList As New List(Of ExamGumjinOrderModel)
    Public Property GumJinList As List(Of ExamGumJinModel)
    Public Property JupsuList As List(Of ExamJupsuModel)

    ''' <summary>
    ''' Uses no instance state and returns new objects. Each combined row costs three repository
    ''' lookups: GumJin and status by Injuk.Auto, and orders by Jupsu.Auto. An empty source list
    ''' gives an empty result.
    ''' </summary>
    Public Function AddOrderList(symd As String, eymd As String, saup As String, Optional dc As String = Nothing) As List(Of CombinedSearchKind)
        Dim InJupList = CombinedInJukJupsuRepository.GetCombinedInjukJupsuList(symd, eymd, saup, dc)

        Dim Result As New List(Of CombinedSearchKind)

        For Each IJ In InJupList

            Dim GumjinList = ExamGumJinRepository.FindByEiAuto(IJ.Injuk.Auto)
            Dim GumjinOrderList = ExamGumjinOrderRepository.FindGumJinOrderList(IJ.Jupsu.Auto)
            Dim SouceStaus = ExamStatusRepository.FindByEiAuto(IJ.Injuk.Auto)
            ' A row with no status gets a new status record, with only EiAuto set, saved right
            ' away. Calling this method can therefore write to the store, and the next call finds
            ' the saved record.
            If SouceStaus Is Nothing Then
                SouceStaus = New ExamStatusModel With {
                    .EiAuto = IJ.Injuk.Auto
                }
                ExamStatusRepository.Save(SouceStaus)
            End If
            Dim searchKind = IJ.GetModel(IJ.Injuk, IJ.Jupsu, SouceStaus, GumjinOrderList, GumjinList)
            Result.Add(searchKind)
        Next
        Return Result
    End Function

    ''' <summary>
    ''' Keeps only the GumJin records whose Yuhyung matches an order from FindByConditions. It also
    ''' changes each kept record, setting SebuCode to the first matching order's SebuYuhyung. For
    ''' example, orders {A1→X} and GumJin {A1, B2} return only A1, with SebuCode set to X.
    ''' </summary>
    Public Function JupsuGumjin(info As CombinedSearchKind) As List(Of ExamGumJinModel)
        Dim GumjinOrderList = ExamGumjinOrderRepository.FindByConditions(info.Jupsu.Auto)

        Dim GumjinList = ExamGumJinRepository.FindByEiAuto(info.Injuk.Auto).FindAll(Function(g)
                                                                                         Dim Orderd = GumjinOrderList.FirstOrDefault(Function(o) o.Yuhyung = g.Yuhyung)
                                                                                         If Orderd IsNot Nothing Then
                                                                                             g.SebuCode = Orderd.SebuYuhyung
                                                                                             Return True
                                                                                         Else
                                                                                             Return False
                                                                                         End If
                                                                                     End Function)

        Dim JupsuOrderList = GumjinList.GroupBy(Function(x) Left(x.Yuhyung, 1)).Select(Function(x) x(0)).ToList()

        Return GumjinList
    End Function

    ''' <summary>
    ''' Reads no repository and works only on lists already loaded into info, so GumJinList must be
    ''' set. It keeps GumJinList order and leaves the records unchanged.
    ''' </summary>
    Public Function FileJupsuOrder(info As CombinedSearchKind) As List(Of ExamGumJinModel)
        Return info.GumJinList.Where(Function(x) info.OrderList.Any(Function(y) y.Yuhyung = x.Yuhyung)).ToList()
    End Function

    ''' <summary>
    ''' Matches on Yuhyung like JupsuGumjin, but against the orders from FindByOrdercancel, and it
    ''' does not set SebuCode.
    ''' </summary>
    Public Function JupsuCancelGumjin(info As CombinedSearchKind) As List(Of ExamGumJinModel)
        Dim GumjinOrderList = ExamGumjinOrderRepository.FindByOrdercancel(info.Jupsu.Auto)
        Dim GumjinList = ExamGumJinRepository.FindByEiAuto(info.Injuk.Auto).Where(Function(x) GumjinOrderList.Any(Function(y) y.Yuhyung = x.Yuhyung)).ToList()
        Return GumjinList
    End Function

    ''' <summary>
    ''' Copies the arguments into a new instance and leaves JupsuList unset.
    ''' </summary>
    Public Function GetModel(ij As ExamInjukModel, ej As ExamJupsuModel, status As ExamStatusModel, OrderList As List(Of ExamGumjinOrderModel), GumJinList As List(Of ExamGumJinModel))
        Return New CombinedSearchKind() With {
            .Injuk = ij,
            .Jupsu = ej,
            .Status = status,
            .OrderList = OrderList,
            .GumJinList = GumJinList
        }
    End Function

    ''' <summary>
    ''' Counterpart of GetModel that sets JupsuList and leaves Status unset.
    ''' </summary>
    Public Function GetInjukOfListModel(ij As ExamInjukModel, jupsu As ExamJupsuModel, jupsuList As List(Of ExamJupsuModel), OrderList As List(Of ExamGumjinOrderModel), GumJinList As List(Of ExamGumJinModel))
        Return New CombinedSearchKind() With {
            .Injuk = ij,
            .Jupsu = jupsu,
            .JupsuList = jupsuList,
            .OrderList = OrderList,
            .GumJinList = GumJinList
        }
    End Function

End Class

Public Class CombinedIjEj
    Public Property Injuk As ExamInjukModel
    Public Property Jupsu As ExamJupsuModel
End Class
End Namespace
