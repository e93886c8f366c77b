Option Strict Off

Namespace Controls
''' <summary>
''' Controles que expõem o texto formatado pela sua máscara (usado na impressão de formulários).
''' </summary>
Public Interface IprTextMask

    Property TextMask() As String

End Interface
End Namespace
