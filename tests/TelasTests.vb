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

    ''' <summary>Runs on the program's UI thread. A modal window (a message, an error) would hold the
    ''' test: past the deadline it is closed and the test fails naming it.</summary>
    Private Function NaTela(Of T)(ByVal acao As Func(Of T)) As T
        Dim r = moPrograma.MDI.BeginInvoke(acao)
        If Not r.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)) Then
            Dim abertas = String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType.Name & " '" & f.Text & "'" & If(f.Modal, " (modal: " & String.Join(" | ", f.Controls.OfType(Of TextBox).Select(Function(c) c.Text)) & ")", "")))
            moPrograma.MDI.BeginInvoke(New Func(Of String)(AddressOf FechaModais))
            Throw New Sdk.XunitException("A tela não respondeu; janelas abertas: " & abertas)
        End If
        Return CType(moPrograma.MDI.EndInvoke(r), T)
    End Function

    Private Shared Function FechaModais() As String
        Dim modais = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
        modais.ForEach(Sub(f) f.Close())
        Return String.Join(", ", modais.Select(Function(f) f.Text))
    End Function

    Private Function Abre(Of F As Form)(ByVal tela As F) As F
        tela.MdiParent = moPrograma.MDI
        tela.Show()
        Return tela
    End Function

    Private Sub Fecha(ByVal ParamArray telas As Form())
        NaTela(Function()
                   FechaModais()
                   For Each tela In telas
                       tela.Close()
                   Next
                   Return True
               End Function)
    End Sub

    Private Shared Function Campo(ByVal tela As Form, ByVal nome As String) As Control
        Return tela.Controls.Find(nome, True).Single()
    End Function

    Private Shared Function Textos(ByVal tela As Form, ByVal ParamArray nomes As String()) As String()
        Return nomes.Select(Function(n) Campo(tela, n).Text).ToArray()
    End Function

    <Fact>
    Public Sub ConsultaVeiculo_CriterioMostraSuaCaixaEPlacaPreencheAsDuasBases()
        Dim tela = NaTela(Function() Abre(New MIVOVIA.FrmConsultaVeiculo))
        Try
            Dim criterio = CType(NaTela(Function() Campo(tela, "cboCriterio")), NorteNix.Controls.prBaseCombo)
            Dim visiveis = NaTela(Function()
                                      criterio.SelectedIndex = 1
                                      Return {"txtPesqPlaca", "txtPesqChassi", "txtPesqMotor", "txtPesqCaixa"}.Where(Function(n) Campo(tela, n).Visible).ToArray()
                                  End Function)
            Assert.Equal({"txtPesqChassi"}, visiveis)

            Dim dados = NaTela(Function()
                                   criterio.SelectedIndex = 0
                                   Campo(tela, "txtPesqPlaca").Text = "IXY9Z87"
                                   CType(Campo(tela, "btnOK"), IButtonControl).PerformClick()
                                   Return Textos(tela, "txtPlaca", "txtCor", "txtSituacao", "txtInfoRestricao", "txtPlaca2", "txtSituacao2")
                               End Function)
            ' The boxes keep letters and digits only (Tipo Alfanumerico): the restriction and the
            ' national base's status are checked by their start.
            Assert.Equal({"IXY9Z87", "BRANCA", "CIRCULACAO", "IXY9Z87"}, {dados(0), dados(1), dados(2), dados(4)})
            Assert.StartsWith("ALIENA", dados(3))
            Assert.StartsWith("BX", dados(5))
        Finally
            Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub NotaFiscalConsulta_ChaveMostraANotaEOItemSelecionadoSuaInformacao()
        Dim tela = NaTela(Function() Abre(New MIVOVIA.FrmNotaFiscalConsulta))
        Try
            NaTela(Function()
                       Campo(tela, "txtChavePesquisa").Text = "4324 0377 8889 9900 0160 5500 1000 0010 0110 0001 0010"
                       CType(Campo(tela, "btnPesquisar"), Button).PerformClick()
                       Return True
                   End Function)
            ' The search runs on the form's BackgroundWorker; the button comes back when it ends.
            Dim limite As Date = Now.AddSeconds(60)
            Do Until NaTela(Function() Campo(tela, "btnPesquisar").Enabled)
                If Now > limite Then Throw New Sdk.XunitException("A pesquisa da nota não terminou.")
                Threading.Thread.Sleep(100)
            Loop
            Assert.Equal({"1001", "SEGURADORA PAMPA S.A.", "DESMONTE CENTRAL LTDA"}, NaTela(Function() Textos(tela, "txtDanfeNumero", "txtDanfeIdentificacaoEmitente", "txtDestNome")))

            Dim item = NaTela(Function()
                                  Dim linha = CType(Campo(tela, "lvItens"), ListView).Items.Cast(Of ListViewItem).Single()
                                  linha.Selected = True
                                  Return {linha.SubItems(1).Text, Campo(tela, "txtInfAdicProd").Text}
                              End Function)
            Assert.Equal({"FIAT UNO MILLE FIRE", "CHASSI 9BD15822AB1234567"}, item)
        Finally
            Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Componente_DuploCliqueNaDerivadaAbreOsSeusDetalhes()
        Dim monobloco As New SELTETOR.CdvComponenteSoapWS.componenteED With {.nroIntComponente = 1, .nroIntComponenteSpecified = True}
        Dim tela = NaTela(Function() Abre(New MIVOVIA.FrmComponente(monobloco, SELTETOR.tpAcaoTela.Visualizar)))
        Dim detalhes As Form() = {}
        Try
            detalhes = NaTela(Function()
                                  Dim derivadas = CType(Campo(tela, "lsvDerivadas"), ListView)
                                  CType(derivadas.Parent.Parent, TabControl).SelectedTab = CType(derivadas.Parent, TabPage)
                                  derivadas.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "PORTA DE").Selected = True
                                  GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(derivadas, {EventArgs.Empty})
                                  Return moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmComponente).Where(Function(f) f IsNot tela).ToArray()
                              End Function)
            Assert.Equal({"Detalhes Componente [4]"}, detalhes.Select(Function(f) f.Text))
        Finally
            Fecha(detalhes.Concat({tela}).ToArray())
        End Try
    End Sub
End Class
