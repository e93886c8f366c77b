Imports Xunit

' Jobs of ../shared/JOBS.md run from their menu items as their operator runs them (job 1 is in
' ProgramaTests): the session's lock and password (2), the local tables (19), the model
' information (31), the NF-e lookup (33), the dismantling reports (36) and the timing of the vehicle
' queries (43).
<Collection("Servidor")>
Public Class TrabalhosTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>Picks the item of that text in a prCombo's list, as the user does.</summary>
    Private Shared Sub Escolhe(ByVal combo As Control, ByVal sTexto As String)
        Dim lista = combo.Controls.OfType(Of ComboBox).Single()
        lista.SelectedIndex = lista.FindStringExact(sTexto)
    End Sub

    ''' <summary>The window a prOkCancelarAjuda's OK opens (the report preview, a notice).</summary>
    Private Function Ok(ByVal tela As Form) As Form
        Dim antes = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.ToList())
        Dim modal = moPrograma.Dispara(Sub() CType(Campo(Campo(tela, "btnOK"), "cmd"), Button).PerformClick())
        Return If(modal, moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.FirstOrDefault(Function(f) Not antes.Contains(f))))
    End Function

    ''' <summary>The rows of a report's preview, their cells joined.</summary>
    Private Shared Function Linhas(ByVal preview As Form) As String()
        Return Grade(preview).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).
            Select(Function(r) String.Join(" | ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue))).ToArray()
    End Function

    Private Function Barra() As String()
        Return moPrograma.NaTela(Function() moPrograma.MDI.MainMenuStrip.Items.Cast(Of ToolStripItem).Where(Function(i) i.Available).Select(Function(i) i.Name).ToArray())
    End Function

    ' Job 2: a locked session goes on with OK and ends with Cancelar, which takes the menus of the
    ' modules away until the operator logs on again; Trocar Senha answers with the sign-in's notice.
    <Fact>
    Public Sub Sessao_BloqueioContinuaOuEncerraELogonDeNovo()
        moPrograma.Entra(Operador.Credenciado)
        Try
            Dim bloqueio = moPrograma.Dispara(Sub() moPrograma.ItemMenu("mnuABloquearSessao").PerformClick())
            Assert.EndsWith("Sessão bloqueada", bloqueio.Text)
            Assert.Equal({"1001", "24001"}, moPrograma.NaTela(Function() ServidorFixture.Todos(bloqueio).OfType(Of TextBox).Select(Function(t) t.Text).ToArray()))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Contains("mnuEstoqueMenu", Barra())

            moPrograma.Dispara(Sub() moPrograma.ItemMenu("mnuABloquearSessao").PerformClick())
            Assert.Null(moPrograma.Responde("Cancelar"))
            Assert.False(NorteNix.Servidor.FunServ.getMTM.Logado)
            Assert.DoesNotContain("mnuEstoqueMenu", Barra())
            Assert.True(moPrograma.NaTela(Function() moPrograma.ItemMenu("mnuALogon").Available AndAlso Not moPrograma.ItemMenu("mnuATrocaSenha").Enabled))
        Finally
            If Not NorteNix.Servidor.FunServ.getMTM.Logado Then
                Assert.IsType(Of SELTETOR.FrmAvisos)(moPrograma.Dispara(Sub() moPrograma.ItemMenu("mnuALogon").PerformClick()))
                Assert.Null(moPrograma.Responde("Fechar"))
            End If
        End Try
        Assert.Contains("mnuEstoqueMenu", Barra())
        Assert.Equal("Logoff de OPERADOR DE TESTE", moPrograma.NaTela(Function() moPrograma.ItemMenu("mnuALogoff").Text))

        Dim senha = moPrograma.Dispara(Sub() moPrograma.ItemMenu("mnuATrocaSenha").PerformClick())
        Assert.Contains("senha", ServidorFixture.Mensagem(senha))
        Assert.Null(moPrograma.Responde("OK"))
    End Sub

    ' Job 19: Sim loads the vehicle types, the models of every brand and the active components of
    ' every type; loaded, the item asks no more.
    <Fact>
    Public Sub TabelasLocais_SimCarregaTiposModelosEComponentes()
        moPrograma.Entra(Operador.Credenciado)
        ' As in a new session (another test may have loaded them).
        moPrograma.Age(Sub() SELTETOR.ListasEstaticas.CarregamentoCompleto = False)
        Assert.IsType(Of SELTETOR.FrmAvisoCarga)(moPrograma.Menu("mnuTabelasLocais"))
        Assert.Null(moPrograma.Responde("Sim"))

        Assert.Superset(New HashSet(Of String) From {"AUTOMÓVEL", "MOTOCICLETA"}, SELTETOR.ListasEstaticas.ListaTiposVeiculo.Select(Function(t) t.txtDescricao).ToHashSet())
        Assert.Superset(New HashSet(Of String) From {"FIAT/UNO MILLE FIRE", "VOLKSWAGEN/GOL 1.0", "HONDA/CG 150 TITAN"},
                        SELTETOR.ListasEstaticas.ListaModelos.Select(Function(m) m.nomeMarca & "/" & m.nomeModelo).ToHashSet())
        Assert.Superset(New HashSet(Of String) From {"AUTOMÓVEL/MOTOR", "MOTOCICLETA/MOTOR", "MOTOCICLETA/TANQUE"},
                        SELTETOR.ListasEstaticas.ListaComponentes.Select(Function(c) c.descricaoTipoVeiculo & "/" & c.nomeReduzido).ToHashSet())
        Assert.Null(moPrograma.Menu("mnuTabelasLocais"))
    End Sub

    ' Job 31: the models whose name holds the term, with brand and type; "Começando com o termo"
    ' keeps only those whose name starts with it.
    <Fact>
    Public Sub InformacoesDeModelo_ContendoOuComecandoComOTermo()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuInfoModelo")
        Try
            Dim achados = moPrograma.NaTela(Function()
                                                Campo(tela, "txtNomeModelo").Text = "MILLE"
                                                CType(Campo(tela, "rbContem"), RadioButton).Checked = True
                                                CType(Campo(tela, "btnLocalizar"), Button).PerformClick()
                                                Dim g = Campo(tela, "dtgMarcaModelo")
                                                Return {Coluna(g, "tipoVeiculo"), Coluna(g, "nomeMarca"), Coluna(g, "nomeModelo")}
                                            End Function)
            Assert.Equal({({"AUTOMÓVEL"}), ({"FIAT"}), ({"UNO MILLE FIRE"})}, achados)

            moPrograma.Age(Sub() CType(Campo(tela, "rbComeca"), RadioButton).Checked = True)
            Dim aviso = moPrograma.Dispara(Sub() CType(Campo(tela, "btnLocalizar"), Button).PerformClick())
            Assert.NotNull(aviso)
            Assert.Contains("Nenhum modelo encontrado.", ServidorFixture.Mensagem(aviso))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Empty(moPrograma.NaTela(Function() Coluna(Campo(tela, "dtgMarcaModelo"), "nomeModelo")))
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    ' Job 33 (central administration): a key typed with spaces shows its NF-e, and the item picked
    ' its additional information.
    <Fact>
    Public Sub ConsultaNFe_ChaveMostraANotaEOItemSelecionadoSuaInformacao()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuConsultaNfe")
        Try
            moPrograma.Age(Sub()
                    Campo(tela, "txtChavePesquisa").Text = "4324 0377 8889 9900 0160 5500 1000 0010 0110 0001 0010"
                    CType(Campo(tela, "btnPesquisar"), Button).PerformClick()
                End Sub)
            ' The search runs on the form's BackgroundWorker; the button comes back when it ends.
            moPrograma.Espera(Function() Campo(tela, "btnPesquisar").Enabled)
            Assert.Equal({"1001", "SEGURADORA PAMPA S.A.", "DESMONTE CENTRAL LTDA"}, moPrograma.NaTela(Function() Textos(tela, "txtDanfeNumero", "txtDanfeIdentificacaoEmitente", "txtDestNome")))

            Dim item = moPrograma.NaTela(Function()
                                             Dim linha = CType(Campo(tela, "lvItens"), ListView).Items.Cast(Of ListViewItem).Single()
                                             linha.Selected = True
                                             Return {linha.SubItems(1).Text, Campo(tela, "txtInfAdicProd").Text}
                                         End Function)
            Assert.Equal({"FIAT UNO MILLE FIRE", "CHASSI 9BD15822AB1234567"}, item)
        Finally
            moPrograma.Fecha(tela)
            moPrograma.Entra(Operador.Credenciado)
        End Try
    End Sub

    ' Job 36: the components of mandatory dismantling of the type chosen, and a dealer's stock
    ' items that still hold coupled items, each in its report's preview.
    <Fact>
    Public Sub RelatoriosDeDesmonte_ComponentesDoTipoEItensDoCredenciado()
        moPrograma.Entra(Operador.Credenciado)
        Dim telas As New List(Of Form)
        Try
            telas.Add(moPrograma.Menu("mnuRelatorioDesmonteComponente"))
            moPrograma.Age(Sub() Escolhe(Campo(telas(0), "cbTipoVeiculo"), "AUTOMÓVEL"))
            telas.Add(Ok(telas(0)))
            Dim componentes = moPrograma.NaTela(Function() Linhas(telas(1)))
            Assert.Superset(New HashSet(Of String) From {"CONJUNTO CHASSI/MONOBLOCO | AUTOMÓVEL | S", "MOTOR COMPLETO | AUTOMÓVEL | S"}, componentes.ToHashSet())
            Assert.All(componentes, Sub(c) Assert.EndsWith(" | AUTOMÓVEL | S", c))

            telas.Add(moPrograma.Menu("mnuRelatorioDesmonteEstoque"))
            ' A dealer the box doesn't know sends none: the session's dealer sees only its own items.
            moPrograma.Age(Sub() Campo(telas(2), "cbCredenciado").Controls.OfType(Of ComboBox).Single().Text = "99999")
            telas.Add(Ok(telas(2)))
            Assert.Equal({"6 | MOTOR"}, moPrograma.NaTela(Function() Linhas(telas(3))))
            moPrograma.Age(Sub() Escolhe(Campo(telas(2), "cbCredenciado"), "24002"))
            telas.Add(Ok(telas(2)))
            Assert.Equal({"4 | MOTOR"}, moPrograma.NaTela(Function() Linhas(telas(4))))
        Finally
            moPrograma.Fecha(telas.ToArray())
        End Try
    End Sub

    ' Job 43 (support, client TELTALIX): a plate's state query and its brand/model query, timed.
    <Fact>
    Public Sub Performance_PlacaMostraMarcaModeloETempo()
        moPrograma.Entra(Operador.Suporte)
        Dim tela = moPrograma.Menu("mnuPerformance")
        Try
            Dim resultado = moPrograma.NaTela(Function()
                                                  Campo(tela, "prPlaca").Text = "IAB1C23"
                                                  CType(Campo(tela, "chkMarcaModelo"), CheckBox).Checked = True
                                                  CType(Campo(Campo(tela, "btnIniciar"), "cmd"), Button).PerformClick()
                                                  Return Campo(tela, "txtResult").Text.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
                                              End Function)
            Assert.Equal({"Consulta VEI Iniciada", "Consulta VEI Finalizada", "Consulta Marca / Modelo Iniciada", "Consulta Marca / Modelo Finalizada"},
                         resultado.Take(4).Select(Function(l) l.Substring(l.IndexOf(" - ") + 3)))
            Assert.Equal({"Marca: FIAT", "Modelo: UNO MILLE FIRE"}, resultado.Skip(4).Take(2))
            Assert.Matches("^Tempo de Execução: \d\d:\d\d:\d\d$", resultado.Last())
        Finally
            moPrograma.Fecha(tela)
            moPrograma.Entra(Operador.Credenciado)
        End Try
    End Sub
End Class
