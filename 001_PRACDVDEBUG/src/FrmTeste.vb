''' <summary>
''' Host form for CdvTVGNFSearch, with no logic of its own.
''' </summary>
Public Class FrmTeste

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
