Option Strict Off

Namespace Controls
''' <summary>
''' Controles que podem ser colocados em modo somente leitura (ver FunGen.SetaReadOnlyForm).
''' </summary>
Public Interface IprReadOnly

    Property [ReadOnly]() As Boolean

End Interface
End Namespace
