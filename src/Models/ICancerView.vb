' Contract letting a view receive the CancerController that drives it.
Namespace Models
    Public Interface ICancerView
        Sub SetController(controller As CancerController)
    End Interface
End Namespace
