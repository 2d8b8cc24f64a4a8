' Passes clear, validate, create and load requests for a model of type T to each registered
' ISetModel listener, in the order the listeners were added. Validation, creation and loading stop
' at the first listener that reports failure, so later listeners are not consulted.
Namespace Models
Public Class SetModelObserver(Of T As New)
    Implements ISetModelObserver(Of T)
    Private _listeners As New List(Of ISetModel(Of T))
    Public Sub AddListener(listener As ISetModel(Of T)) Implements ISetModelObserver(Of T).AddListener
        _listeners.Add(listener)
    End Sub
    Public Sub Clear() Implements ISetModelObserver(Of T).Clear
        For Each listener As ISetModel(Of T) In _listeners
            listener.Clear()
        Next
    End Sub

    Public Function ValidateModel(model As T, errorCallback As Action(Of Control)) As Boolean Implements ISetModelObserver(Of T).ValidateModel
        For Each listener As ISetModel(Of T) In _listeners
            If Not listener.ValidModel(model, errorCallback) Then
                Return False
            End If
        Next
        Return True
    End Function
    Public Function CreateModel() As T Implements ISetModelObserver(Of T).CreateModel
        Dim Model As New T
        For Each listener As ISetModel(Of T) In _listeners
            ' One failed listener discards the partly filled instance and returns Nothing instead.
            If Not listener.SetModel(Model) Then Return Nothing
        Next
        Return Model
    End Function
    ''' <summary>
    ''' Declared Private, so it can be called only through an ISetModelObserver(Of T) reference.
    ''' </summary>
    Private Function LoadModel(Model As T) As Boolean Implements ISetModelObserver(Of T).LoadModel
        For Each listener As ISetModel(Of T) In _listeners
            If Not listener.LoadModel(Model) Then Return False
        Next
        Return True
    End Function
End Class
End Namespace
