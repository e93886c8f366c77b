' Declares an empty control class that adds nothing to prBaseControl.
Imports NorteNix.Servidor
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Servidor.Utf8

Namespace Controls.Habilitacao
Public Class BaseHab
    Inherits NorteNix.Controls.prBaseControl

End Class
End Namespace
