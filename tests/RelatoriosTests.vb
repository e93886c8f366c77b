Imports Xunit

<Collection("Servidor")>
Public Class RelatoriosTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    <Fact>
    Public Sub PreviewRelOrdenacaoComponente_MostraRelatorioComDadosEParametro()
        moPrograma.MDI.Invoke(
            Sub()
                Dim ds As New SELTETOR.OrdenacaoComponenteDS
                ds.OrdenacaoComponente.Rows.Add(10, "Motor", 1, 1)
                CType(NorteNix.Util.FunGen.getManutAM.PegaAutoModulo("PRACDVRPT"), PRACDVRPT.Geral).PreviewRelOrdenacaoComponente(ds, "AUTOMÓVEL")

                Dim preview As Form = moPrograma.MDI.MdiChildren.OfType(Of PRACDVRPT.FrmPreview).Single
                Dim viewer = preview.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer).Single
                Dim rpt = Assert.IsType(Of PRACDVRPT.RelOrdenacaoComponente)(viewer.ReportSource)
                Assert.Equal("tipoVeiculo", rpt.DataDefinition.ParameterFields(0).Name)
                Assert.Equal("AUTOMÓVEL", rpt.DataDefinition.ParameterFields(0).CurrentValue)
                Assert.Equal("Relatório Ordenação de Componentes", preview.Text)
                preview.Close()
            End Sub)
    End Sub
End Class
