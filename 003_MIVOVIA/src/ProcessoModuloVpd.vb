''' <summary>
''' Mutable data holder with only public fields and an empty constructor, so numbers start at zero
''' and strings at Nothing.
''' </summary>
Public Class ProcessoModuloVpd
    Public NroIntDocProc As Long
    Public NroProcessoVpd As String
    Public TipoOrigem As Integer
    Public NroIntNotaFiscalItem As Long
    Public Observacao As String
    Public TxtPlaca As String
    Public TxtChassi As String

    Public Sub New()

    End Sub

End Class
