Imports Xunit
Imports SELTETOR

' The dealer's stock jobs (../shared/JOBS.md 22, 25-29, 35, 37, 40), each run from its menu item
' as the dealer does, and checked on what the program stored or computed. Items are picked by
' their stock code (24001's seed items 1-7), never by position.
<Collection("Servidor")>
Public Class EstoqueTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ' --- what the dealer does on a screen ---

    Private Function Clica(ByVal tela As Control, ByVal nome As String) As Form
        Dim b = moPrograma.NaTela(Function() Botao(tela, nome))
        Assert.True(moPrograma.NaTela(Function() b.Enabled), nome & " desabilitado")
        Return moPrograma.Dispara(Sub() b.PerformClick())
    End Function

    ''' <summary>Chooses the item whose text starts so in a combo (a ComboBox or the one inside a prCombo).</summary>
    Private Sub Escolhe(ByVal tela As Control, ByVal nome As String, ByVal texto As String)
        moPrograma.NaTela(Function()
                              Dim c = Campo(tela, nome)
                              Dim cb = If(TryCast(c, ComboBox), ServidorFixture.Todos(c).OfType(Of ComboBox).First())
                              cb.SelectedIndex = cb.FindString(texto)
                              Return cb.SelectedIndex
                          End Function)
    End Sub

    Private Sub Digita(ByVal tela As Control, ByVal nome As String, ByVal texto As String)
        moPrograma.NaTela(Function()
                              Campo(tela, nome).Text = texto
                              Return True
                          End Function)
    End Sub

    ''' <summary>Picks the list's row whose column holds that value.</summary>
    Private Sub EscolheLinha(ByVal tela As Control, ByVal sColuna As String, ByVal valor As String)
        moPrograma.NaTela(Function()
                              Dim grid = Grade(Campo(tela, "dgvLista"))
                              Return Seleciona(grid, Array.IndexOf(Coluna(grid, sColuna), valor))
                          End Function)
    End Sub

    ''' <summary>Ticks the rows of those parts as a click on their box does.</summary>
    Private Sub Marca(ByVal tela As Control, ByVal ParamArray pecas As String())
        moPrograma.NaTela(Function()
                              Dim grid = Grade(Campo(tela, "dgvLista"))
                              For Each p In pecas
                                  grid.CurrentCell = grid.Rows(Array.IndexOf(Coluna(grid, "nomePeca"), p)).Cells(0)
                                  GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(0, grid.CurrentCell.RowIndex)})
                              Next
                              Return True
                          End Function)
    End Sub

    Private Function Celula(ByVal tela As Control, ByVal sChave As String, ByVal valor As String, ByVal sColuna As String) As String
        Return moPrograma.NaTela(Function()
                                     Dim grid = Grade(Campo(tela, "dgvLista"))
                                     Return Coluna(grid, sColuna)(Array.IndexOf(Coluna(grid, sChave), valor))
                                 End Function)
    End Function

    ''' <summary>The window as the one expected (else what the window opened instead says).</summary>
    Private Function Janela(Of T As Form)(ByVal f As Form) As T
        Assert.True(TypeOf f Is T, If(f Is Nothing, "Nenhuma janela aberta.", moPrograma.NaTela(Function() ServidorFixture.Mensagem(f))))
        Return CType(f, T)
    End Function

    ''' <summary>Answers a question box with its Yes button.</summary>
    Private Function Sim() As Form
        Dim b = moPrograma.NaTela(Function() ServidorFixture.Todos(Application.OpenForms.Cast(Of Form).Last(Function(f) f.Visible AndAlso f.Modal)).OfType(Of Button).First(Function(x) x.Text = "Yes" OrElse x.Text = "Sim").Text)
        Return moPrograma.Responde(b)
    End Function

    ''' <summary>The modal window an action on a worker thread opens later.</summary>
    Private Function AguardaModal() As Form
        Dim limite As Date = Now.AddSeconds(60)
        Do
            Dim f = moPrograma.NaTela(Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.Modal))
            If f IsNot Nothing Then Return f
            If Now > limite Then Throw New Sdk.XunitException("Nenhuma janela se abriu.")
            Threading.Thread.Sleep(100)
        Loop
    End Function

    ''' <summary>Finds the dealer's entry invoice of that code with the screen's invoice search.</summary>
    Private Sub EscolheNota(ByVal tela As Control, ByVal sCodigo As String)
        Dim busca = Janela(Of MIVOVIA.frmNotaFiscalEntradaLista)(Clica(tela, "btnLocalizarNF"))
        Digita(busca, "txtCodigo", sCodigo)
        moPrograma.NaTela(Function()
                              Botao(busca, "btnLocalizar").PerformClick()
                              Return Seleciona(Campo(busca, "dgvLista"), 0)
                          End Function)
        ' The picker's OK goes on in the screen that opened it (its plates): wait for that too.
        Assert.Null(moPrograma.Responde("OK"))
    End Sub

    Private Shared Function Estoque() As CdvEstoqueSoapWS.EstoqueSoapClient
        Return CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
    End Function

    ''' <summary>The grid a report preview shows, and the value of one of its parameters.</summary>
    Private Function Previas() As Form()
        Return moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of PRACDVRPT.FrmPreview).ToArray())
    End Function

    ''' <summary>A column of the report's data, by its name (the preview heads each column with it).</summary>
    Private Function Dados(ByVal previa As Form, ByVal sColuna As String) As String()
        Return moPrograma.NaTela(Function()
                                     Dim grid = Grade(previa)
                                     Dim col = grid.Columns.Cast(Of DataGridViewColumn).Single(Function(c) c.HeaderText = sColuna)
                                     Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(col.Index).FormattedValue)).ToArray()
                                 End Function)
    End Function

    Private Function Parametro(ByVal previa As Form, ByVal sNome As String) As Object
        Return moPrograma.NaTela(Function()
                                     Dim rpt = CType(previa.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer).Single().ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                                     Return rpt.DataDefinition.ParameterFields.Single(Function(p) p.Name = sNome).CurrentValue
                                 End Function)
    End Function

    ' --- the jobs ---

    ''' <summary>Opens the scrap of the invoice in the entry by scrap, giving the write-off certificate when asked.</summary>
    Private Function AbreSucata(ByVal sNota As String, ByVal sPlaca As String) As Form
        Dim tela = moPrograma.Menu("mnuEstoqueEntradaPorSucata")
        EscolheNota(tela, sNota)
        Escolhe(tela, "cboPlacas", sPlaca)
        Dim certidao = Clica(tela, "btnOK")
        If certidao IsNot Nothing Then
            Janela(Of FrmCertidaoBaixa)(certidao)
            Digita(certidao, "txtCertidao", "55501")
            Assert.Null(moPrograma.Responde("Salvar"))
        End If
        Return tela
    End Function

    ''' <summary>Saves the entry through its conference; gives the components it listed.</summary>
    Private Function SalvaSucata(ByVal tela As Form) As String()
        Dim conferencia = Janela(Of FrmEstoqueEntradaConferencia)(Clica(tela, "btnSalvar"))
        Dim nomes = moPrograma.NaTela(Function() Coluna(conferencia, "colNomeEstoque").Select(Function(n) n.Trim()).ToArray())
        Assert.Contains("Componente(s) incluído(s) com sucesso.", ServidorFixture.Mensagem(moPrograma.Responde("Salvar")))
        Assert.Null(moPrograma.Responde("OK"))
        Return nomes
    End Function

    Private Shared Function DoVeiculo(ByVal nroIntVeiculo As Long) As CdvEstoqueSoapWS.estoqueED()
        Return Estoque().lista(New CdvEstoqueSoapWS.estoquePesqED With {.codCredenciado = ServidorFixture.CREDENCIADO,
            .veiculoED = New CdvEstoqueSoapWS.veiculoED With {.nroIntVeiculo = nroIntVeiculo, .nroIntVeiculoSpecified = True}})
    End Function

    ''' <summary>Clicks the plus/minus icon of a row of the scrap's tree (the one that swaps its image).</summary>
    Private Sub Alterna(ByVal tela As Control, ByVal sLinha As String)
        moPrograma.Age(Sub()
                           Dim troca = GetType(CdvTVGSucata.TVGRow.TreeViewIcon).GetField("imgTrocaIcon", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                           Dim icone = ServidorFixture.Todos(Campo(tela, sLinha)).OfType(Of CdvTVGSucata.TVGRow.TreeViewIcon).Single(Function(i) troca.GetValue(i) IsNot Nothing)
                           GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(icone, {EventArgs.Empty})
                       End Sub)
    End Sub

    Private Function Visiveis(ByVal tela As Control, ByVal ParamArray linhas As String()) As Boolean()
        Return moPrograma.NaTela(Function() linhas.Select(Function(l) Campo(tela, l).Visible).ToArray())
    End Function

    <Fact>
    Public Sub EntradaPorSucata_ComponenteMarcadoEntraNoEstoqueDaSucata()
        moPrograma.Entra(Operador.Credenciado)
        ' The scrap IAB1C23, whose parts came in on invoice 1001/1, gets three wheel covers: two
        ' accepted and coupled to its saved chassis, one accepted and loose (its row's first two boxes).
        Dim tela = AbreSucata("1001/1", "IAB1C23")
        Try
            ' The motor collapsed, then the chassis: the head stays hidden under both, and when the
            ' chassis opens again the motor shows, still collapsed.
            Alterna(tela, "C_2")
            Alterna(tela, "C_1")
            Assert.Equal({False, False}, Visiveis(tela, "C_2", "C_3"))
            Alterna(tela, "C_1")
            Assert.Equal({True, False}, Visiveis(tela, "C_2", "C_3"))
            Alterna(tela, "C_2")
            Assert.Equal({True, True}, Visiveis(tela, "C_2", "C_3"))
            moPrograma.NaTela(Function()
                                  Dim caixas = ServidorFixture.Todos(Campo(tela, "C_14")).OfType(Of TextBox).OrderBy(Function(c) c.Parent.Left).ToArray()
                                  caixas(0).Text = "2"
                                  caixas(1).Text = "1"
                                  Return True
                              End Function)
            Assert.Equal({"CALOTA DE RODA", "CALOTA DE RODA"}, SalvaSucata(tela))
        Finally
            ' Closed, the modal screen is disposed here: left to Mono's finalizer, its drawing buffers are
            ' freed off the UI thread, which can hang the paints of screens opened later.
            moPrograma.Fecha(tela)
            moPrograma.Age(Sub() tela.Dispose())
        End Try
        Dim calotas = DoVeiculo(1).Where(Function(e) e.componenteED.nroIntComponente = 14).ToArray()
        Assert.Equal({"1|N", "1|S", "1|S"}, calotas.Select(Function(e) e.estoqueOrigem?.nroIntEstoque & "|" & e.indAcoplado).OrderBy(Function(x) x))
        Assert.All(calotas, Sub(e) Assert.Equal("1001/1|1", e.notaFiscalEntradaED.nroNumeroInformadoCdv & "|" & e.codSitPecaEstoque))
        ' The certificate given in the dialog is the scrap's own from then on.
        Dim veiculo = CType(CCdvGen.CreateWS(GetType(CdvVeiculoSoapWS.VeiculoSoapClient)), CdvVeiculoSoapWS.VeiculoSoapClient).lista(New CdvVeiculoSoapWS.veiculoED With {.nroIntVeiculo = 1, .nroIntVeiculoSpecified = True}).Single()
        Assert.Equal("55501", veiculo.txtCertidaoBaixa)

        ' A new scrap with its components: the motorcycle IMT3K21 of invoice 1002/1, its motor (the
        ' principal component) and its tank accepted and coupled to the chassis.
        tela = AbreSucata("1002/1", "IMT3K21")
        Try
            moPrograma.NaTela(Function()
                                  For Each linha In {"C_7", "C_8"}
                                      ServidorFixture.Todos(Campo(tela, linha)).OfType(Of CheckBox).OrderBy(Function(c) c.Parent.Left).First().CheckState = CheckState.Checked
                                  Next
                                  Return True
                              End Function)
            Assert.Equal({"CONJUNTO CHASSI", "MOTOR COMPLETO", "TANQUE DE COMBUSTÍVEL"}, SalvaSucata(tela))
        Finally
            moPrograma.Fecha(tela)
            moPrograma.Age(Sub() tela.Dispose())
        End Try
        Dim moto = DoVeiculo(5)
        Dim chassi = moto.Single(Function(e) e.componenteED.nroIntComponente = 10).nroIntEstoque
        Assert.Equal({"MOTOR COMPLETO|S", "TANQUE DE COMBUSTÍVEL|S"}, moto.Where(Function(e) If(e.estoqueOrigem?.nroIntEstoque, 0) = chassi).Select(Function(e) e.componenteED.nomeComponente & "|" & e.indAcoplado).OrderBy(Function(x) x))
    End Sub

    <Fact>
    Public Sub Estoque_ObservacaoNaListaEDetalhesComReservaEMovimentacao()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuEstoque")
        Dim detalhes As Form = Nothing
        Try
            ' The scrap's plate sets its make, listed once in the makes of its type.
            moPrograma.Age(Sub() Campo(tela, "cbVeiculoPlaca").Text = "IAB1C23")
            Assert.Equal(1, moPrograma.NaTela(Function()
                                                  Dim cb = ServidorFixture.Todos(Campo(tela, "cbVeiculoMarca")).OfType(Of ComboBox).First()
                                                  Return cb.Items.Cast(Of Object).Count(Function(m) cb.GetItemText(m) = "FIAT")
                                              End Function))
            ' Limpar picks the combos' blank entries: the search lists as it does by default.
            Assert.Null(Clica(tela, "btnLimpar"))
            Assert.Null(Clica(tela, "btnLocalizar"))
            EscolheLinha(tela, "colCodEstoque", "5")
            Dim obs = Clica(tela, "mnuPRLObjObs")
            Digita(obs, "txtTextoInformado", "BANCO COM RASGO NO ENCOSTO")
            Assert.Contains("Alteração realizada com sucesso.", ServidorFixture.Mensagem(moPrograma.Responde("Salvar")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal("BANCO COM RASGO NO ENCOSTO", Celula(tela, "colCodEstoque", "5", "Observacoes"))

            ' Item 2 is reserved for the NF-e of the seed (neither edited, written off nor noted), and came in on invoice 1001/1.
            EscolheLinha(tela, "colCodEstoque", "2")
            Assert.Equal({False, False, False}, {"mnuPRLObjEditar", "mnuPRLObjBaixar", "mnuPRLObjObs"}.Select(Function(n) moPrograma.NaTela(Function() Campo(tela, n).Enabled)))
            Assert.Null(Clica(tela, "mnuPRLObjDetalhes"))
            detalhes = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmEstoque).Single())
            Assert.Equal("43240511222333000181550010000005011000005010", moPrograma.NaTela(Function() Campo(detalhes, "txtChaveAcessoNfe").Text))
            Assert.Contains("1001/1", moPrograma.NaTela(Function() CType(Campo(detalhes, "lsvEstoqueMovimentacao"), ListView).Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()))
        Finally
            moPrograma.Fecha(detalhes, tela)
        End Try
    End Sub

    <Fact>
    Public Sub Estoque_DesmonteSegueOsFilhosDesacoplaERecondicionaComASituacaoEscolhida()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuEstoque")
        Try
            Assert.Null(Clica(tela, "btnLocalizar"))
            ' Dismantling a loose item needs a component with components of its own (the motor has the head).
            EscolheLinha(tela, "colCodEstoque", "6")
            Assert.True(moPrograma.NaTela(Function() Campo(tela, "mnuPRLObjDesmonte").Enabled))
            EscolheLinha(tela, "colCodEstoque", "5")
            Assert.False(moPrograma.NaTela(Function() Campo(tela, "mnuPRLObjDesmonte").Enabled))

            ' The headlight attached to the chassis is detached from it.
            EscolheLinha(tela, "colCodEstoque", "3")
            Dim confirma = Clica(tela, "mnuPRLObjDesmonte")
            Assert.Equal("Confirmar Desacoplamento", moPrograma.NaTela(Function() confirma.Text))
            Assert.Contains("Desacoplamento realizado com sucesso.", ServidorFixture.Mensagem(Sim()))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal("Não", Celula(tela, "colCodEstoque", "3", "Acoplado"))

            ' Desmonte takes the head off the motor: the head is no principal component, so the motor is not
            ' dismantled (it is still edited, written off and noted).
            EscolheLinha(tela, "colCodEstoque", "6")
            Dim desmonte = Clica(tela, "mnuPRLObjDesmonte")
            moPrograma.Age(Sub()
                               Dim cabecote = ServidorFixture.Todos(Campo(desmonte, "CdvTVGDesmonte")).OfType(Of CheckBox).Single(Function(c) c.Visible)
                               GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cabecote, {EventArgs.Empty})
                           End Sub)
            Dim confirmaDesmonte = Clica(desmonte, "btnOK")
            Assert.Equal("Confirmar Desmonte", moPrograma.NaTela(Function() confirmaDesmonte.Text))
            Assert.Contains("Desmonte realizado com sucesso.", ServidorFixture.Mensagem(Sim()))
            Assert.Null(moPrograma.Responde("OK"))
            moPrograma.Age(Sub() desmonte.Dispose())
            Assert.Equal("Não", Celula(tela, "colCodEstoque", "7", "Acoplado"))
            EscolheLinha(tela, "colCodEstoque", "6")
            Assert.Equal({True, True, True}, {"mnuPRLObjEditar", "mnuPRLObjBaixar", "mnuPRLObjObs"}.Select(Function(n) moPrograma.NaTela(Function() Campo(tela, n).Enabled)))

            ' Removing the headlight and the seat added to the chassis moves the motor added after them up
            ' by those two rows, to where the headlight was.
            EscolheLinha(tela, "colCodEstoque", "1")
            Dim remocao = Clica(tela, "mnuPRLObjMontagem")
            Dim linha = Function(cod As Long) ServidorFixture.Todos(remocao).OfType(Of CdvTVGRow).Single(Function(r) r.ItemED.nroSequencialCdv = cod)
            For Each cod In {"3", "5", "6"}
                Dim busca = Clica(remocao, "brtAdicionar")
                Assert.Null(Clica(busca, "btnLocalizar"))
                EscolheLinha(busca, "colCodEstoque", cod)
                Assert.Null(Clica(busca, "btnOk"))
                moPrograma.Espera(Function() ServidorFixture.Todos(remocao).OfType(Of CdvTVGRow).Any(Function(r) r.ItemED.nroSequencialCdv = CLng(cod)))
            Next
            Dim topoFarol = moPrograma.NaTela(Function() linha(3).Top)
            moPrograma.Age(Sub()
                               For Each cod In {3L, 5L}
                                   GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ServidorFixture.Todos(linha(cod)).OfType(Of CheckBox).Single(), {EventArgs.Empty})
                               Next
                           End Sub)
            Assert.Null(Clica(remocao, "btnRemover"))
            Assert.Equal(topoFarol, moPrograma.NaTela(Function() linha(6).Top))
            moPrograma.Fecha(remocao)

            ' Montagem couples each to its origin again (the headlight to the chassis, the head to the motor),
            ' picked in the stock the screen offers.
            For Each par In {New String() {"1", "3"}, New String() {"6", "7"}}
                EscolheLinha(tela, "colCodEstoque", par(0))
                Dim montagem = Clica(tela, "mnuPRLObjMontagem")
                Dim selecao = Clica(montagem, "brtAdicionar")
                Assert.Null(Clica(selecao, "btnLocalizar"))
                EscolheLinha(selecao, "colCodEstoque", par(1))
                Assert.Null(Clica(selecao, "btnOk"))
                ' Adicionar goes on after the picker closes: the part added enables OK.
                moPrograma.Espera(Function() Botao(montagem, "btnOK").Enabled)
                Dim confirmaMontagem = Clica(montagem, "btnOK")
                Assert.Equal("Confirmar Montagem", moPrograma.NaTela(Function() confirmaMontagem.Text))
                Assert.Contains("Montagem realizado com sucesso.", ServidorFixture.Mensagem(Sim()))
                Assert.Null(moPrograma.Responde("OK"))
                Assert.Equal("Sim", Celula(tela, "colCodEstoque", par(1), "Acoplado"))
            Next

            ' The seat (a part not fit for replacement) keeps the situation chosen.
            EscolheLinha(tela, "colCodEstoque", "5")
            Dim recond = Clica(tela, "mnuPRLObjRecond")
            Escolhe(recond, "cbStatusAvaliacao", "NÃO RECONDICIONADA")
            Assert.Contains("validado", ServidorFixture.Mensagem(Clica(recond, "btnConfirmar")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Null(Clica(tela, "btnLocalizar"))
            Assert.Equal("Não", Celula(tela, "colCodEstoque", "5", "colRecond"))
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub AvaliacaoEstoque_RTValidaOItemComAAvaliacaoEscolhida()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuAvaliacaoEstoque")
        Try
            ' Written off "Não", the default: the sale invoice's fields are locked from the start.
            Assert.False(moPrograma.NaTela(Function() Campo(Campo(tela, "CdvNotaFiscalVenda"), "txtNumero").Enabled))
            Assert.Null(Clica(tela, "btnLocalizar"))
            EscolheLinha(tela, "colCodEstoque", "7")
            Dim avaliacao = Clica(tela, "mnuPRLObjValidar")
            Escolhe(avaliacao, "cbStatusAvaliacao", "PASSÍVEL")
            Assert.Contains("O item de estoque selecionado foi validado.", ServidorFixture.Mensagem(Clica(avaliacao, "btnConfirmar")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal({"1001", "Passível de Reutilização"}, {Celula(tela, "colCodEstoque", "7", "colRgRt"), Celula(tela, "colCodEstoque", "7", "colValidacaoRT")})

            ' Validado RT: Sim lists the items a technician validated (7 now among them), Não the others.
            For Each sValidado In {"Sim", "Não"}
                moPrograma.NaTela(Function()
                                      Dim cb = ServidorFixture.Todos(Campo(tela, "cbValidadoRT")).OfType(Of ComboBox).Single()
                                      cb.SelectedIndex = cb.FindStringExact(sValidado)
                                      Return cb.SelectedIndex
                                  End Function)
                Assert.Null(Clica(tela, "btnLocalizar"))
                Dim colunas = moPrograma.NaTela(Function() {"colCodEstoque", "colRgRt"}.Select(Function(c) Coluna(Grade(Campo(tela, "dgvLista")), c)).ToArray())
                Assert.Equal(sValidado = "Sim", colunas(0).Contains("7"))
                Assert.All(colunas(1), Sub(rg) Assert.Equal(sValidado = "Sim", rg <> ""))
            Next
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub ExportarEstoque_ArquivoTrazAAvaliacaoDoRTEOPatio()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuExportarEstoque")
        ' The folder keeps the case it is typed in.
        Dim pasta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "posicao" & Guid.NewGuid.ToString("N"))).FullName
        Dim arquivo = IO.Path.Combine(pasta, "POSICAOESTOQUE.CSV")
        Try
            Assert.Contains("PÁTIO PRINCIPAL", moPrograma.NaTela(Function() ServidorFixture.Todos(Campo(tela, "cbPatio")).OfType(Of ComboBox).Single().Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()))
            Digita(tela, "prLocalArquivo", pasta)
            Digita(tela, "prNomeArquivo", "POSICAOESTOQUE")
            Assert.Contains("Arquivo gerado com sucesso!", ServidorFixture.Mensagem(Clica(tela, "btnOK")))
            Assert.Null(moPrograma.Responde("OK"))
            ' Item 1, the chassis the technician evaluated on 08/03/2024, in the main yard.
            Dim linha = IO.File.ReadAllLines(arquivo, Text.Encoding.Default).Single(Function(l) l.Contains(";1;06/03/2024;"))
            Assert.StartsWith("CONJ. CHASSI/MONOBLOCO;FIAT;UNO MILLE FIRE;2010;IAB1C23/9BD15822AB1234567;ACEITO;N;N;1;06/03/2024;1001/1;S;SIM;08/03/2024;", linha)
            ' Its accents as written (the pt-BR locale makes the default encoding UTF-8).
            Assert.EndsWith(";PÁTIO PRINCIPAL;", linha)
            ' Its calendar opens on a date typed past the last day the field allows (today).
            Digita(tela, "dthAte", "31/12/2099")
            Dim calendario = moPrograma.Dispara(Sub() Botao(Campo(tela, "dthAte"), "btnCalendario").PerformClick())
            Assert.Equal("SelecionaData", calendario.Name)
            moPrograma.Fecha(calendario)
        Finally
            moPrograma.Fecha(tela)
            IO.Directory.Delete(pasta, True)
        End Try
    End Sub

    <Fact>
    Public Sub Inventario_ObservacaoGravadaNoInventarioDaPeca()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuInventarioEstoque")
        Try
            Assert.Null(Clica(tela, "btnLocalizar"))
            ' The ticked parts take the note, not the highlighted row: one ticked offers its own note.
            Marca(tela, "PORTA DE")
            EscolheLinha(tela, "nomePeca", "BANCO D")
            Dim obs = Clica(tela, "mnuPRLObjObs")
            Assert.Equal("PORTA COM AMASSADO LEVE", moPrograma.NaTela(Function() Campo(obs, "txtTextoInformado").Text))
            Assert.Null(moPrograma.Responde("Não"))
            Marca(tela, "MOTOR")
            obs = Clica(tela, "mnuPRLObjObs")
            Digita(obs, "txtTextoInformado", "CONFERIDA NA PRATELEIRA B")
            Assert.Contains("Alteração realizada com sucesso.", ServidorFixture.Mensagem(moPrograma.Responde("Salvar")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal({"CONFERIDA NA PRATELEIRA B", "CONFERIDA NA PRATELEIRA B", ""}, {"MOTOR", "PORTA DE", "BANCO D"}.Select(Function(p) Celula(tela, "nomePeca", p, "txtObs")))

            ' A part in stock that has no inventory record yet takes its note as well.
            Digita(tela, "txtPeca", "FAROL")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Marca(tela, "FAROL DD")
            Digita(Clica(tela, "mnuPRLObjObs"), "txtTextoInformado", "FAROL SEM LENTE")
            Assert.Contains("Alteração realizada com sucesso.", ServidorFixture.Mensagem(moPrograma.Responde("Salvar")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal("FAROL SEM LENTE", Celula(tela, "nomePeca", "FAROL DD", "txtObs"))
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub TransferenciaEstoque_ItemDoCredenciadoDeOrigemPassaAoDaNota()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuTransferenciaDeEstoque")
        Try
            ' Invoice 3001/1 brings 24002's front door (its item 3) to the dealer.
            EscolheNota(tela, "3001/1")
            Escolhe(tela, "cbCredenciadoOrigem", "24002")
            Digita(tela, "txtCodigosEstoque", "3")
            Digita(tela, "TextBoxObservacoes", "PORTA PARA O PÁTIO PRINCIPAL")
            Assert.Null(Clica(tela, "btnOK"))
            Assert.Contains("Transferência agendada com sucesso.", ServidorFixture.Mensagem(AguardaModal()))
            Assert.Null(moPrograma.Responde("OK"))
        Finally
            moPrograma.Fecha(tela)
        End Try
        Dim item = Estoque().lista(New CdvEstoqueSoapWS.estoquePesqED With {.codCredenciado = ServidorFixture.CREDENCIADO,
            .notaFiscalEntradaED = New CdvEstoqueSoapWS.notaFiscalED With {.nroIntNotaFiscal = 8, .nroIntNotaFiscalSpecified = True}}).Single()
        Assert.Equal({"PORTA DIANTEIRA ESQUERDA", "IGH5J67"}, {item.componenteED.nomeComponente, item.veiculoED.txtPlaca})
    End Sub

    <Fact>
    Public Sub ApoioPorSucataEPorComponente_ArvoreDoTipoDaSucataEUmaLinhaPorUnidade()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuRelatoriosDeApoioSucata")
        Dim folhas As Form() = {}
        Try
            Escolhe(tela, "cbCredenciado", ServidorFixture.CREDENCIADO)
            Digita(tela, "txtNotaFiscal", "1002/1")
            Assert.Null(Clica(tela, "btnOK"))
            folhas = Previas()
            Assert.Equal(3, folhas.Length)
            Dim moto = folhas.Single(Function(f) CStr(Parametro(f, "descricao")).StartsWith("IMT3K21"))
            Assert.Equal({"Sucata Veicular", "Conj. Chassi", "MOTOR", "TANQUE"}, Dados(moto, "PecaNomeReduzido").Take(4))
        Finally
            moPrograma.Fecha(folhas.Concat({tela}).ToArray())
        End Try
        ' By component: one sheet for the invoice's two front doors, a row per unit.
        tela = moPrograma.Menu("mnuRelatoriosDeApoioComponente")
        Try
            Escolhe(tela, "cbCredenciado", ServidorFixture.CREDENCIADO)
            Digita(tela, "txtNotaFiscal", "1002/1")
            Assert.Null(Clica(tela, "btnOK"))
            folhas = Previas()
            Assert.Equal({"PORTA DE", "PORTA DE 1", "PORTA DE 2"}, Dados(folhas.Single(), "PecaNomeReduzido"))
        Finally
            moPrograma.Fecha(folhas.Concat({tela}).ToArray())
        End Try
    End Sub

    <Fact>
    Public Sub OrdenacaoComponentes_ArvoreDoTipoDeVeiculoEmOrdem()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuRelatorioDeOrdenacao")
        Dim folhas As Form() = {}
        Try
            Escolhe(tela, "cbTipoVeiculo", "MOTOCICLETA")
            Assert.Null(Clica(tela, "btnOK"))
            folhas = Previas()
            Dim previa = folhas.Single()
            Assert.Equal("MOTOCICLETA", Parametro(previa, "tipoVeiculo"))
            Assert.Equal({"CONJUNTO CHASSI|1", "MOTOR COMPLETO|2", "TANQUE DE COMBUSTÍVEL|2"},
                         Dados(previa, "nome_componente").Zip(Dados(previa, "nivel_hierarquico"), Function(n, h) n & "|" & h).Take(3))
        Finally
            moPrograma.Fecha(folhas.Concat({tela}).ToArray())
        End Try
    End Sub

    <Fact>
    Public Sub LaudoAvaliacao_PorSucataTrazOEstoqueDeCadaComponente()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuLaudoAvalicao")
        Dim folhas As Form() = {}
        Try
            ' The laudo is of the logged dealer's stock: the screen holds that dealer, unchangeable.
            Assert.Equal({ServidorFixture.CREDENCIADO, "False"}, moPrograma.NaTela(Function() {Campo(tela, "cbCredenciado").Text, CType(Campo(tela, "cbCredenciado"), Object).Enabled.ToString}))
            moPrograma.NaTela(Function()
                                  CType(Campo(tela, "rbSucata"), RadioButton).Checked = True
                                  Return True
                              End Function)
            Digita(tela, "txtPlaca", "IAB1C23")
            ' Items not yet evaluated by the technician ask whether to go on.
            If Clica(tela, "btnOK") IsNot Nothing Then Assert.Null(Sim())
            folhas = Previas()
            Dim laudo = folhas.Single()
            Dim chassi = Array.IndexOf(Dados(laudo, "NomeComponente"), "Conj. Chassi/Monobloco")
            Assert.Equal({"0000100000000001", "S", "1001"}, {"CodEstoque", "TpValidacaoRT", "MatriculaAprovador"}.Select(Function(c) Dados(laudo, c)(chassi)))
            Assert.Equal(ServidorFixture.CREDENCIADO, Parametro(laudo, "codCredenciado"))
        Finally
            moPrograma.Fecha(folhas.Concat({tela}).ToArray())
        End Try
    End Sub
End Class
