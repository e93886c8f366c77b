Imports Xunit

Public Class RelatoriosTests
    <Fact>
    Public Sub PreviewRelOrdenacaoComponente_MostraRelatorioComDadosEParametro()
        Dim ds As New SELTETOR.OrdenacaoComponenteDS
        ds.OrdenacaoComponente.Rows.Add(10, "Motor", 1, 1)
        Dim geral As New PRACDVRPT.Geral
        geral.PreviewRelOrdenacaoComponente(ds, "AUTOMÓVEL")

        Dim preview As Form = Application.OpenForms.OfType(Of PRACDVRPT.FrmPreview).Single
        Try
            Dim viewer = preview.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer).Single
            Dim rpt = Assert.IsType(Of PRACDVRPT.RelOrdenacaoComponente)(viewer.ReportSource)
            Assert.Equal("tipoVeiculo", rpt.DataDefinition.ParameterFields(0).Name)
            Assert.Equal("AUTOMÓVEL", rpt.DataDefinition.ParameterFields(0).CurrentValue)
            Assert.Equal("Relatório Ordenação de Componentes", preview.Text)
        Finally
            preview.Close()
        End Try
    End Sub
End Class
