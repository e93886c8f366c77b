''' <summary>
''' The support sheets of FrmRelApoio by component (gerarRelatorioApoioComponente).
''' </summary>
Public Class FrmRelApoioEstoque
    Inherits FrmRelApoio

    Public Sub New()
        MyBase.New(SELTETOR.tpRelatorioApoio.PorComponente)
        Me.Text = "Relatório de Apoio por Componente"
    End Sub

End Class
