' Vehicle colour dropdown; it reuses the domain-loading combo base and only picks which domain
' list to load.
Imports NorteNix.Util
Imports NorteNix.Controls
Imports NorteNix.Util.Veiculos
Namespace Controls.Veiculos
Public Class VeiCor
    Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Protected Overrides ReadOnly Property Tipo() As NorteNix.Util.Veiculos.VeiDominios
        Get
            Return VeiDominios.Cor
        End Get
    End Property

End Class
End Namespace
