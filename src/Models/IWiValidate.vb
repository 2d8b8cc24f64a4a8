' Two SetValidate overloads let one implementer accept a key from either enum.
Namespace Models
    Public Interface IWiValidate
        Sub SetValidate(type As WiJoyeongType)
        Sub SetValidate(type As WiNaesigyeongType)
    End Interface
End Namespace
