' An error-type StrException with a fixed message, which is also used as its details.
Namespace Exceptions
Public Class ExecGVPException
    Inherits StrException

    Public Sub New()
        MyBase.New("GVP sendo executado para atualização de versões!", StrException.TipoMensagem.MsgErro)
    End Sub

End Class
End Namespace
