' Turns a PesoErr into an error-type StrException. The short message becomes the exception
' message, while the full message, method, user-error value and originating class go into
' Detalhes.
Imports NorteNix.Servidor.Peso
Namespace Exceptions
Public Class PesoExecMetodoException
    Inherits StrException

    Public Sub New(ByVal erroPeso As PesoErr)
        MyBase.New("Erro: " + erroPeso.msgResumida(), StrException.TipoMensagem.MsgErro, _
            "Erro: " + erroPeso.msg + vbNewLine + "Método: " + erroPeso.metodo + vbNewLine + _
            "Erro de Usuário: " + erroPeso.errUser.ToString() + vbNewLine + _
            "Classe de Origem: " + erroPeso.classe)
    End Sub

End Class
End Namespace
