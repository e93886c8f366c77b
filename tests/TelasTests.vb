Imports System.Reflection
Imports Xunit

' The handlers of 003_MIVOVIA's screens joined to their events: each screen opened in the running
' program (ServidorFixture), its event raised as the user would, the result read from its controls,
' with the server stand-in answering the queries.
<Collection("Servidor")>
Public Class TelasTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>
    ''' Setting MdiParent before Show makes the screen a child of the program's window, where the
    ''' tests find it among MdiChildren; call it inside NaTela so the form lives on the UI thread.
    ''' </summary>
    Private Function Abre(Of F As Form)(ByVal tela As F) As F
        tela.MdiParent = moPrograma.MDI
        tela.Show()
        Return tela
    End Function

    <Fact>
    Public Sub ConsultaVeiculo_CriterioMostraSuaCaixaEPlacaPreencheAsDuasBases()
        ' The form is built inside the lambda, so it is created on the UI thread that runs its
        ' messages.
        Dim tela = moPrograma.NaTela(Function() Abre(New MIVOVIA.FrmConsultaVeiculo))
        Try
            Dim criterio = CType(moPrograma.NaTela(Function() Campo(tela, "cboCriterio")), NorteNix.Controls.prBaseCombo)
            Dim visiveis = moPrograma.NaTela(Function()
                                      criterio.SelectedIndex = 1
                                      Return {"txtPesqPlaca", "txtPesqChassi", "txtPesqMotor", "txtPesqCaixa"}.Where(Function(n) Campo(tela, n).Visible).ToArray()
                                  End Function)
            ' Criterion 1 leaves only the chassis box visible and hides the plate, engine and
            ' gearbox boxes.
            Assert.Equal({"txtPesqChassi"}, visiveis)

            Dim dados = moPrograma.NaTela(Function()
                                   criterio.SelectedIndex = 0
                                   Campo(tela, "txtPesqPlaca").Text = "IXY9Z87"
                                   ' The fields are read in the same UI call right after the
                                   ' click, so the query must have filled them before the click
                                   ' returns.
                                   CType(Campo(tela, "btnOK"), IButtonControl).PerformClick()
                                   Return Textos(tela, "txtPlaca", "txtCor", "txtSituacao", "txtInfoRestricao", "txtPlaca2", "txtSituacao2")
                               End Function)
            ' The restriction and the national base's status are checked by their start.
            Assert.Equal({"IXY9Z87", "BRANCA", "CIRCULACAO", "IXY9Z87"}, {dados(0), dados(1), dados(2), dados(4)})
            ' Index 3 is the restriction text and index 5 the national base's status.
            Assert.StartsWith("ALIENA", dados(3))
            Assert.StartsWith("BX", dados(5))
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Componente_DuploCliqueNaDerivadaAbreOsSeusDetalhes()
        ' The Specified flag set to True makes the SOAP serializer send the component number,
        ' which it omits otherwise.
        Dim monobloco As New SELTETOR.CdvComponenteSoapWS.componenteED With {.nroIntComponente = 1, .nroIntComponenteSpecified = True}
        Dim tela = moPrograma.NaTela(Function() Abre(New MIVOVIA.FrmComponente(monobloco, SELTETOR.tpAcaoTela.Visualizar)))
        ' Starting empty lets Finally close only the main screen when the double click fails.
        Dim detalhes As Form() = {}
        Try
            detalhes = moPrograma.NaTela(Function()
                                  Dim derivadas = CType(Campo(tela, "lsvDerivadas"), ListView)
                                  ' The list's tab page is selected first, so the list is shown as
                                  ' a user would see it.
                                  CType(derivadas.Parent.Parent, TabControl).SelectedTab = CType(derivadas.Parent, TabPage)
                                  derivadas.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "PORTA DE").Selected = True
                                  ' OnDoubleClick is protected, so it is called through reflection
                                  ' to raise the DoubleClick event.
                                  GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(derivadas, {EventArgs.Empty})
                                  Return moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmComponente).Where(Function(f) f IsNot tela).ToArray()
                              End Function)
            ' Exactly one new details window opens, titled with the derived component's number.
            Assert.Equal({"Detalhes Componente [4]"}, detalhes.Select(Function(f) f.Text))
        Finally
            moPrograma.Fecha(detalhes.Concat({tela}).ToArray())
        End Try
    End Sub
End Class
