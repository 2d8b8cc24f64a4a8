' Pairs an observer that registers ISetModel listeners with the listeners themselves; both share
' Clear, LoadModel and a validation step that reports offending Controls through a callback and
' returns Boolean.
Namespace Models
    Public Interface ISetModelObserver(Of T)
        Sub AddListener(listener As ISetModel(Of T))
        Sub Clear()
        Function CreateModel() As T
        Function ValidateModel(model As T, errorCallback As Action(Of Control)) As Boolean
        Function LoadModel(Model As T) As Boolean
    End Interface

    Public Interface ISetModel(Of T)
        Sub Clear()
        Function ValidModel(model As T, errorCallback As Action(Of Control)) As Boolean
        Function SetModel(model As T) As Boolean
        Function LoadModel(model As T) As Boolean
    End Interface

End Namespace
