' Controls that implement this take a Permissao and report their permission information as text.
Option Strict Off

Imports NorteNix.Servidor.Permissoes

Namespace Controls
Public Interface IprControleComPermissao

    Sub SetaPermissao(ByVal permissoes As Permissao)
    Function InfoPermissao() As String

End Interface
End Namespace
