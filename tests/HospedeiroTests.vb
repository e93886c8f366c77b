Imports Xunit

' The jobs that rest on the host stand-ins: WMI (Preferências), PRD1LibC's interface screens and
' local-table database (the cities of a supplier's state), the -local services factory and the
' report viewer's label sheet; each job reached from its menu in the running program.
<Collection("Servidor")>
Public Class HospedeiroTests
    ''' <summary>
    ''' The fixture xUnit passes to every class of the "Servidor" collection. All steps drive the
    ''' one running program through it, so windows, menu state and saved settings a test leaves
    ''' behind are what the next test finds. That is why each test closes what it opened in Finally.
    ''' </summary>
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>The program's window of that type (and name), once the action opened it.</summary>
    Private Function Filha(Of F As Form)(Optional ByVal nome As String = Nothing) As F
        ' The search is a lambda so it can be run twice: while waiting, and once more for the
        ' result. A Nothing nome matches any window of type F, and LastOrDefault takes the last
        ' match in MdiChildren order.
        Dim busca = Function() moPrograma.MDI.MdiChildren.OfType(Of F).LastOrDefault(Function(j) nome Is Nothing OrElse j.Name = nome)
        ' The action that opens the window may still be running, so the wait polls until a match
        ' exists before NaTela repeats the search and returns it.
        moPrograma.Espera(Function() busca() IsNot Nothing)
        Return moPrograma.NaTela(busca)
    End Function

    Private Shared Function Modal() As Form
        ' Gives Nothing when no visible modal form is open. When dialogs are stacked, the last one
        ' in Application.OpenForms is taken, which is how the label test reaches the message box
        ' shown after the save dialogs close.
        Return Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
    End Function

    ''' <summary>Picks an action of the suppliers' context menu, as the user does; gives the modal window it opened.</summary>
    Private Function Acao(ByVal lista As Form, ByVal item As String) As Form
        ' The grid is looked up through Grade on each call, and the item is taken by its key from
        ' the grid's own ContextMenuStrip. A key missing from that strip gives Nothing, and the
        ' click then fails with an exception.
        Return moPrograma.Dispara(Sub() Grade(Campo(lista, "dtgFornecedor")).ContextMenuStrip.Items(item).PerformClick())
    End Function

    <Fact>
    Public Sub Preferencias_SobreAjudaExibirEJanela()
        moPrograma.Entra(Operador.Credenciado)
        ' Preferências lists the machine's printers after the default entry; its "Bancos de Dados"
        ' button opens the local database.
        Dim pref = moPrograma.Menu("mnuAPropriedades")
        ' A function, so the same two check boxes can be read again after Preferências reopens.
        ' escolhas is their negation, so saving it is certain to change both: read {True, False},
        ' saved {False, True}.
        Dim marcas = Function() moPrograma.NaTela(Function() {"chkImpPreview", "chkMenorAreaImp"}.Select(Function(c) CType(Campo(pref, c), CheckBox).Checked).ToArray())
        Dim escolhas = marcas().Select(Function(m) Not m).ToArray()
        ' A failure while Preferências is open answers Cancelar, closing it without saving, before
        ' the failure is rethrown, so the dialog is not left open for the later steps.
        Try
            Dim impressoras = moPrograma.NaTela(Function() CType(Campo(pref, "cboImpPadrao"), NorteNix.Controls.Gerais.prCombo).Items.Cast(Of NorteNix.MDI.Configuracoes.PreferenciasED).Select(Function(i) i.ImpNome).ToArray())
            ' One fixed first entry followed by the installed printers in the order
            ' PrinterSettings lists them; on a machine without printers only the first entry is
            ' expected.
            Assert.Equal({"Usar impressora padrão do Windows"}.Concat(Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String)), impressoras)
            Dim bancos = moPrograma.Dispara(Sub() Botao(pref, "btnMDBs").PerformClick())
            Assert.Equal("Bancos de Dados", bancos.Text)
            moPrograma.Fecha(bancos)
            moPrograma.NaTela(Function()
                                  ' The history count is read back after Preferências reopens, to
                                  ' show that OK stored it.
                                  CType(Campo(pref, "txtQuantHist"), NumericUpDown).Value = 7
                                  CType(Campo(pref, "chkImpPreview"), CheckBox).Checked = escolhas(0)
                                  CType(Campo(pref, "chkMenorAreaImp"), CheckBox).Checked = escolhas(1)
                                  ' Kept on so the first Localizar below leaves the criteria
                                  ' shown; it is turned off again after the reopening.
                                  CType(Campo(pref, "chkNaoOcultarCriterios"), CheckBox).Checked = True
                                  Return True
                              End Function)
            ' Nothing from Responde is taken to mean OK closed Preferências with no message or
            ' further window.
            Assert.Null(moPrograma.Responde("OK"))
        Catch
            moPrograma.Responde("Cancelar")
            Throw
        End Try
        ' Localizar collapses a list's criteria (Expandir opens them) unless Preferências keeps them open.
        Dim fornecedores = moPrograma.Menu("mnuFornecedor")
        Dim recolhidos = Function() moPrograma.NaTela(Function() Campo(fornecedores, "lblInfoMsg").Visible)
        Assert.Null(moPrograma.Dispara(Sub() Botao(fornecedores, "btnLocalizar").PerformClick()))
        Assert.False(recolhidos())
        ' OK saved them: Preferências opens with what was saved.
        pref = moPrograma.Menu("mnuAPropriedades")
        Assert.Equal(7D, moPrograma.NaTela(Function() CType(Campo(pref, "txtQuantHist"), NumericUpDown).Value))
        Assert.Equal(escolhas, marcas())
        ' With the option off and saved, the next Localizar collapses the criteria (lblInfoMsg
        ' shown), and btnRecolher, clicked while collapsed, shows them again.
        moPrograma.Age(Sub() CType(Campo(pref, "chkNaoOcultarCriterios"), CheckBox).Checked = False)
        Assert.Null(moPrograma.Responde("OK"))
        Assert.Null(moPrograma.Dispara(Sub() Botao(fornecedores, "btnLocalizar").PerformClick()))
        Assert.True(recolhidos())
        moPrograma.Dispara(Sub() Botao(fornecedores, "btnRecolher").PerformClick())
        Assert.False(recolhidos())
        moPrograma.Fecha(fornecedores)

        Dim sobre = moPrograma.Menu("mnuASobre")
        ' Configuração opens its own window, whose minimum-configuration text must name PRD1LibC.
        ' Both windows are closed by their own buttons rather than by Fecha.
        Dim requisitos = moPrograma.Dispara(Sub() Botao(sobre, "cmdConfiguracao").PerformClick())
        Assert.Contains("PRD1LibC", moPrograma.NaTela(Function() Campo(requisitos, "lblConfigMin").Text))
        moPrograma.Dispara(Sub() Botao(requisitos, "btnFechar").PerformClick())
        moPrograma.Dispara(Sub() Botao(sobre, "cmdOK").PerformClick())

        ' Tópicos de Ajuda: its Autorizações list the permissions of the program's menus.
        Dim ajuda = moPrograma.Menu("mnuATopicosAjuda")
        ' Autorizações opens as an MDI child named "Autorizacoes", not as a modal, so it is found
        ' with Filha rather than from what Dispara returns.
        moPrograma.Dispara(Sub() Botao(ajuda, "btnAutorizacoes").PerformClick())
        Dim autorizacoes = Filha(Of Form)("Autorizacoes")
        Try
            Assert.Contains("Fornecedor", moPrograma.NaTela(Function() Campo(autorizacoes, "txtControleAcesso").Text))
        Finally
            moPrograma.Fecha(autorizacoes, ajuda)
        End Try

        ' A list's Ajuda › Autorizações lists its menu items with their permissions.
        Dim grupos = moPrograma.Menu("mnuGrupo")
        moPrograma.Dispara(Sub() Botao(grupos, "btnAjuda").PerformClick())
        ' The list's Ajuda is its own MDI child named "Ajuda", apart from the one opened from the
        ' main menu.
        ajuda = Filha(Of Form)("Ajuda")
        moPrograma.Dispara(Sub() Botao(ajuda, "btnAutorizacoes").PerformClick())
        autorizacoes = Filha(Of Form)("Autorizacoes")
        Try
            Dim texto = moPrograma.NaTela(Function() Campo(autorizacoes, "txtControleAcesso").Text)
            ' Each line pairs a menu caption with its object, action and verdict; the Credenciado
            ' operator is expected to be authorized for both Novo and Editar of groups.
            Assert.Contains("Novo: CDV/GRUPO(INCLUIR)->Autorizado", texto)
            Assert.Contains("Editar: CDV/GRUPO(ALTERAR)->Autorizado", texto)
        Finally
            moPrograma.Fecha(autorizacoes, ajuda, grupos)
        End Try

        ' Exibir hides and shows the toolbar and the status bar.
        Dim barras = Function() moPrograma.NaTela(Function() {Campo(moPrograma.MDI, "tlbGID").Visible, Campo(moPrograma.MDI, "statusGID").Visible})
        ' barras reads the toolbar and status bar visibility as one pair. Each menu item toggles
        ' its bar, so these two clicks hide both and the two below show them again, leaving the
        ' bars as the last assertion requires.
        moPrograma.Menu("mnuShowToolBar")
        moPrograma.Menu("mnuShowStatusBar")
        Assert.Equal({False, False}, barras())
        moPrograma.Menu("mnuShowToolBar")
        moPrograma.Menu("mnuShowStatusBar")
        Assert.Equal({True, True}, barras())

        ' Janela: two screens, one over the other, cascade; then all close.
        For Each item In {"mnuFornecedor", "mnuSubGrupo"}
            ' Each screen is moved to the same point, so before organizing there is one distinct
            ' location.
            Dim tela = moPrograma.Menu(item)
            moPrograma.NaTela(Function()
                                  tela.Location = New Point(0, 0)
                                  Return True
                              End Function)
        Next
        ' After cascading, each screen has its own place, so two distinct locations are expected.
        ' The count holds only while these two are the only MDI children open.
        moPrograma.Menu("mnuJOrganizarJanelas")
        Assert.Equal(2, moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.Select(Function(f) f.Location).Distinct().Count()))
        moPrograma.Menu("mnuJFecharTodasJanelas")
        Assert.Empty(moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren))
    End Sub

    <Fact>
    Public Sub InterfaceVB6_BancosDeDadosAtualizacaoDeTabelasEMensagensRecebidas()
        moPrograma.Entra(Operador.Credenciado)
        ' The local database: its tables and, for the table picked, its rows.
        Dim bancos = moPrograma.Menu("mnuABancosDeDados")
        Try
            Dim municipios = moPrograma.NaTela(Function()
                                                   ' Single requires exactly one MUNICIPIO item.
                                                   ' Selecting it fills grdRegistros, and the rows are
                                                   ' read in this same NaTela call, so the grid must
                                                   ' fill during the selection itself.
                                                   Dim tabela = CType(Campo(bancos, "lvwTabelas"), ListView).Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "MUNICIPIO")
                                                   tabela.Selected = True
                                                   ' SubItems(1) is expected to read "4", matching the
                                                   ' four NOME_MUNICIPIO values that follow it in the
                                                   ' array.
                                                   Return {tabela.SubItems(1).Text}.Concat(Coluna(Campo(bancos, "grdRegistros"), "NOME_MUNICIPIO")).ToArray()
                                               End Function)
            Assert.Equal({"4", "CANOAS", "GRAVATAÍ", "PELOTAS", "PORTO ALEGRE"}, municipios)
        Finally
            moPrograma.Fecha(bancos)
        End Try

        ' The table update reads the tables again from their file.
        Dim atualizacao = moPrograma.Menu("mnuATabelasGDD")
        Try
            Dim depois = moPrograma.NaTela(Function()
                                               ' Atualizar is clicked inside NaTela and the label
                                               ' is read right after, so the reload must finish
                                               ' within the click.
                                               Botao(atualizacao, "btnAtualizar").PerformClick()
                                               Return {Campo(atualizacao, "lblBanco").Text, CType(Campo(atualizacao, "lvwTabelas"), ListView).Items(0).SubItems(1).Text}
                                           End Function)
            Assert.Contains("Tabelas atualizadas em " & Format(Today, "dd/MM/yyyy"), depois(0))
            Assert.Equal("4", depois(1))
        Finally
            moPrograma.Fecha(atualizacao)
        End Try

        Dim mensagens = moPrograma.Menu("mnuAMensagensRecebidas")
        Try
            Assert.StartsWith("Sessão aberta: operador 1001", moPrograma.NaTela(Function() CType(Campo(mensagens, "lvwMensagens"), ListView).Items(0).SubItems(1).Text))
        Finally
            moPrograma.Fecha(mensagens)
        End Try
    End Sub

    <Fact>
    Public Sub Fornecedor_NovoComEstadoLocalizaAtivaAlteraEDetalhaComSuaCidade()
        moPrograma.Entra(Operador.Credenciado)
        moPrograma.Menu("mnuFornecedor")
        Dim lista = Filha(Of MIVOVIA.FrmFornecedorLista)()
        Dim grade = moPrograma.NaTela(Function() Tela.Grade(Campo(lista, "dtgFornecedor")))
        Dim detalhes As Form = Nothing
        ' Saving and activating end searching the list again: wait for its new rows.
        Dim pesquisada = Function() moPrograma.NaTela(Function() grade.Rows.Cast(Of DataGridViewRow).FirstOrDefault())
        ' pesquisada gives the grid's current first row object, or Nothing. The wait ends only
        ' when the grid has rows and its first row is a different object from the one captured, so
        ' a refresh that kept the same row object would keep it waiting.
        Dim pesquisaDeNovo = Sub(antes As DataGridViewRow) moPrograma.Espera(Function() grade.Rows.Count > 0 AndAlso grade.Rows(0) IsNot antes)
        Try
            ' New: the state fills the city list from the local table; the city picked is saved.
            Dim novo = Acao(lista, "mnuPRLObjNovo")
            Dim cidades = moPrograma.NaTela(Function()
                                                CType(Campo(novo, "cboTpPessoa"), NorteNix.Controls.Gerais.prCombo).Value = "F"
                                                Campo(novo, "txtDocumento").Text = "52998224725"
                                                Campo(novo, "txtRazaoSocial").Text = "FORNECEDOR DO HOSPEDEIRO"
                                                ' Setting the state fills prCboMunicipio from the
                                                ' local table, so the city code set next can be
                                                ' found among its items.
                                                CType(Campo(novo, "prUF"), NorteNix.Controls.prBaseCombo).Value = "RS"
                                                Dim municipio = CType(Campo(novo, "prCboMunicipio"), NorteNix.Controls.Gerais.prCombo)
                                                ' This code is expected to select PELOTAS, the text
                                                ' that ends up as the last element of the array
                                                ' below.
                                                municipio.Value = 4314407
                                                ' Item names come first and the combo's Text last,
                                                ' so one array shows both the state's list and the
                                                ' chosen city.
                                                Return municipio.Items.Cast(Of NorteNix.Util.Enderecos.ED.MunicipioED).Select(Function(m) m.NomeMunicipio).Concat({municipio.Text}).ToArray()
                                            End Function)
            Assert.Equal({"CANOAS", "GRAVATAÍ", "PELOTAS", "PORTO ALEGRE", "PELOTAS"}, cidades)
            ' Captured before OK because saving starts a new search, and pesquisaDeNovo waits for
            ' its rows.
            Dim antes = pesquisada()
            Assert.Contains("Fornecedor incluído com sucesso.", ServidorFixture.Mensagem(moPrograma.Dispara(Sub() Botao(novo, "btnOK").PerformClick())))
            moPrograma.Responde("OK")
            pesquisaDeNovo(antes)

            ' Search by name, all situations; the new supplier is activated from the list.
            Dim linha = Function() moPrograma.NaTela(Function()
                                                         ' Each call of linha redoes the search with the name
                                                         ' filter and all situations, finds the supplier's
                                                         ' row by name, selects it and gives its situation. A
                                                         ' missing name gives -1, and the indexing then
                                                         ' fails.
                                                         Campo(lista, "txtNome").Text = "HOSPEDEIRO"
                                                         CType(Campo(lista, "rdoSituacaoTodos"), RadioButton).Checked = True
                                                         Botao(lista, "btnLocalizar").PerformClick()
                                                         Dim i = Array.IndexOf(Coluna(grade, "colNome"), "FORNECEDOR DO HOSPEDEIRO")
                                                         Seleciona(grade, i)
                                                         Return Coluna(grade, "colSituacao")(i)
                                                     End Function)
            Assert.Equal("Inativo", linha())
            antes = pesquisada()
            Assert.Contains("Registro(s) ativado(s) com sucesso!", ServidorFixture.Mensagem(Acao(lista, "mnuAtivar")))
            moPrograma.Responde("OK")
            pesquisaDeNovo(antes)
            Assert.Equal("Ativo", linha())

            ' Edit: another city of the state.
            Dim edicao = Acao(lista, "mnuPRLObjEditar")
            moPrograma.NaTela(Function()
                                  ' Another code of the same state; the details check below
                                  ' expects it to show as PORTO ALEGRE.
                                  CType(Campo(edicao, "prCboMunicipio"), NorteNix.Controls.Gerais.prCombo).Value = 4314902
                                  Return True
                              End Function)
            antes = pesquisada()
            Assert.Contains("Fornecedor alterado com sucesso.", ServidorFixture.Mensagem(moPrograma.Dispara(Sub() Botao(edicao, "btnOK").PerformClick())))
            moPrograma.Responde("OK")
            pesquisaDeNovo(antes)

            ' Details: the supplier's state brings its city list, with its city picked.
            linha()
            ' linha() above only searches and selects the row again. Details opens as an MDI
            ' child, not a modal, so Acao's result is ignored and Filha finds it.
            Acao(lista, "mnuPRLObjDetalhes")
            detalhes = Filha(Of MIVOVIA.FrmFornecedor)()
            ' The state, the city picked and "4" items show that the details screen loaded the
            ' state's cities and selected the saved one.
            Assert.Equal({"RS", "PORTO ALEGRE", "4"}, moPrograma.NaTela(Function()
                                                                          Dim municipio = CType(Campo(detalhes, "prCboMunicipio"), NorteNix.Controls.Gerais.prCombo)
                                                                          Return {Campo(detalhes, "prUF").Text, municipio.Text, CStr(municipio.Items.Count)}
                                                                      End Function))
        Finally
            moPrograma.Fecha(detalhes, lista)
        End Try
    End Sub

    <Fact>
    Public Sub Etiquetas_ContinuoFolhaAPartirDaTerceiraXmlECsv()
        moPrograma.Entra(Operador.Credenciado)
        Dim lista = moPrograma.Menu("mnuEstoque")
        Dim previas As New List(Of Form)
        ' The Guid in "N" form makes the base name unique per run. Each format adds its extension,
        ' and both files are deleted in Finally, where File.Delete does nothing for a file that
        ' was never written.
        Dim arquivo = IO.Path.Combine(IO.Path.GetTempPath(), "etiquetas_hospedeiro_" & Guid.NewGuid.ToString("N"))
        Dim grade = Function() Tela.Grade(Campo(lista, "dtgEstoque"))
        Try
            ' Items whose label was already issued, not coupled.
            moPrograma.NaTela(Function()
                                  CType(Campo(lista, "cbSituacaoEtiqueta"), NorteNix.Controls.Gerais.prCombo).Text = "Emitida"
                                  CType(Campo(lista, "cbAcoplado"), NorteNix.Controls.Gerais.prCombo).Text = "Não"
                                  Botao(lista, "btnLocalizar").PerformClick()
                                  Return True
                              End Function)
            ' Identificar on the first item it is enabled for: the options set, then OK. Each issue
            ' ends searching the list again (new rows).
            Dim codigo As String = Nothing
            ' Both are set by identifica: codigo is the item it identified, pesquisada the first
            ' row it saw, so the next call can wait for a newer search. pesquisada starts Nothing,
            ' so the first wait needs only rows.
            Dim pesquisada As DataGridViewRow = Nothing
            Dim identifica = Function(ajusta As Action(Of Form)) As Form
                                 moPrograma.Espera(Function() grade().Rows.Count > 0 AndAlso grade().Rows(0) IsNot pesquisada)
                                 codigo = moPrograma.NaTela(Function()
                                                                pesquisada = grade().Rows(0)
                                                                ' Selects rows from the top until Identificação
                                                                ' becomes enabled, leaving that row selected, and
                                                                ' takes its code. First throws if no row enables it.
                                                                Return grade().Rows.Cast(Of DataGridViewRow).First(Function(r)
                                                                                                                       Seleciona(Campo(lista, "dtgEstoque"), r.Index)
                                                                                                                       Return Botao(lista, "mnuPRLObjIdentificacao").Enabled
                                                                                                                   End Function).Cells("colCodEstoque").FormattedValue
                                                            End Function)
                                 Dim etiquetas = moPrograma.Dispara(Sub() Botao(lista, "mnuPRLObjIdentificacao").PerformClick())
                                 moPrograma.NaTela(Function()
                                                       ajusta(etiquetas)
                                                       Return True
                                                   End Function)
                                 ' Nothing when OK only issues to a preview; otherwise the window
                                 ' OK opened, such as the save dialog for files.
                                 Return moPrograma.Dispara(Sub() Botao(etiquetas, "btnOK").PerformClick())
                             End Function
            ' The preview the issue opens: the rows of its table (code, and whether a barcode shows).
            Dim previa = Function() As String()
                             ' A new preview is one not yet in previas. Adding it means the next
                             ' call sees only the newer one, and Finally closes them all.
                             ' SingleOrDefault throws if two new previews appear.
                             Dim nova = Function() moPrograma.MDI.MdiChildren.OfType(Of PRACDVRPT.FrmPreview).SingleOrDefault(Function(f) Not previas.Contains(f))
                             moPrograma.Espera(Function() nova() IsNot Nothing)
                             previas.Add(moPrograma.NaTela(nova))
                             Dim celula = Function(r As DataGridViewRow, coluna As String) r.Cells.Cast(Of DataGridViewCell).Single(Function(c) c.OwningColumn.DataPropertyName = coluna).FormattedValue
                             ' Cells are matched by DataPropertyName. Each row becomes
                             ' "code|barras", or "code|" without a barcode, so a blank label gives
                             ' "|".
                             Return moPrograma.NaTela(Function() Tela.Grade(previas.Last).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(celula(r, "nro_sequencial_cdv")) & "|" &
                                                                                                                               If(celula(r, "codigo_barras") Is Nothing, "", "barras")).ToArray())
                         End Function

            Assert.Null(identifica(Sub(f) CType(Campo(f, "rbContinuo"), RadioButton).Checked = True))
            Assert.Equal({codigo & "|barras"}, previa())
            ' Starting at the third position leaves two blank labels before the item's, so three
            ' rows are expected: "|", "|", then the code with its barcode.
            Assert.Null(identifica(Sub(f) Campo(f, "txtEtiquetaInicial").Text = "3"))
            Assert.Equal({"|", "|", codigo & "|barras"}, previa())

            For Each formato In {"XML", "CSV"}
                Dim salvar = identifica(Sub(f) CType(Campo(f, "rbArquivo"), RadioButton).Checked = True)
                moPrograma.NaTela(Function()
                                      ' Of the dialog's combos, the one listing "CSV" picks the
                                      ' format. The one of exactly type ComboBox without "CSV"
                                      ' takes the file name, which leaves derived combos out.
                                      Dim caixas = ServidorFixture.Todos(salvar).OfType(Of ComboBox).ToList()
                                      caixas.Single(Function(c) c.Items.Contains("CSV")).SelectedItem = formato
                                      caixas.Single(Function(c) c.GetType Is GetType(ComboBox) AndAlso Not c.Items.Contains("CSV")).Text = arquivo & "." & formato.ToLower
                                      Return True
                                  End Function)
                moPrograma.Dispara(Sub() CType(salvar.AcceptButton, Button).PerformClick())
                ' The file is written once the dialogs close, then the program says so.
                moPrograma.Espera(Function() If(Modal()?.GetType.Name.Contains("MessageBox"), False))
                ' The wait above gets Nothing from ?. while no modal is open, and If turns that
                ' into False. So it goes on until a message box is the last modal, which is then
                ' read here.
                Assert.Contains("Arquivo gerado com sucesso.", ServidorFixture.Mensagem(moPrograma.NaTela(Function() Modal())))
                moPrograma.Responde("OK")
                ' The code is left-padded with zeros to 16 characters ("123" becomes
                ' "0000000000000123") and must be followed by the closing tag in XML or by ";" in
                ' CSV.
                Assert.Contains(codigo.PadLeft(16, "0"c) & If(formato = "XML", "</CodigoBarra>", ";"), IO.File.ReadAllText(arquivo & "." & formato.ToLower))
            Next
            ' Each issue starts a new search of the list; this waits for the last one before the
            ' list is closed.
            moPrograma.Espera(Function() grade().Rows.Count > 0 AndAlso grade().Rows(0) IsNot pesquisada)
        Finally
            moPrograma.Fecha(previas.Concat({lista}).ToArray())
            IO.File.Delete(arquivo & ".xml")
            IO.File.Delete(arquivo & ".csv")
        End Try
    End Sub

    ''' <summary>
    ''' Suporte › Teste shows only when the program starts with -local in Ambiente 1, and the test host
    ''' can't give the program a command line: the test does what mdiPRP.EfetuaLogon does for -local
    ''' (local services, the menu shown), then uses the menu as the user does.
    ''' </summary>
    <Fact>
    Public Sub Teste_LocalChegaAoServidorEEscolheNotaPeloRaldalin()
        moPrograma.Entra(Operador.Credenciado)
        ' The support menu's visibility before the test, put back in Finally.
        Dim suporte = moPrograma.NaTela(Function() moPrograma.ItemMenu("mnuSuporte").Visible)
        Dim teste As Form = Nothing
        Try
            moPrograma.NaTela(Function()
                                  ' Set together inside NaTela: local services on and both menu
                                  ' items shown.
                                  SELTETOR.CCdvGen.bServicoLocal = True
                                  moPrograma.ItemMenu("mnuTeste").Visible = True
                                  moPrograma.ItemMenu("mnuSuporte").Visible = True
                                  Return True
                              End Function)
            ' MIVOVIA's test screen lists the stock through the local services factory: no error.
            Dim mivovia = moPrograma.Menu("mnuTeste")
            Assert.IsType(Of MIVOVIA.FrmTeste)(mivovia)
            ' Button2 lists the stock through the local services; Nothing means no error window
            ' opened.
            Assert.Null(moPrograma.Dispara(Sub() Botao(mivovia, "Button2").PerformClick()))
            ' Closed, the menu goes on to PRACDVDEBUG's test screen: its invoice picker is RALDALIN's.
            moPrograma.Fecha(mivovia)
            teste = Filha(Of PRACDVDEBUG.FrmTeste)()
            Dim selecao = moPrograma.Dispara(Sub() Botao(teste, "btnLocalizarNF").PerformClick())
            Assert.IsType(Of RALDALIN.frmNotaFiscalEntradaLista)(selecao)
            ' A supplier picked fills in its document; the document type then switched by hand drops
            ' that supplier, as its document no longer matches.
            Dim remetente = moPrograma.NaTela(Function()
                                                  ' The sender box wraps a single ComboBox; index 1 is
                                                  ' picked as the user would pick it.
                                                  Dim lista = Campo(selecao, "cbRemetente").Controls.OfType(Of ComboBox).Single()
                                                  lista.SelectedIndex = 1
                                                  ' Records the index and whether the document box got
                                                  ' filled, e.g. "1|True".
                                                  Dim antes = lista.SelectedIndex & "|" & (Campo(selecao, "txtCPFCNPJ").Text <> "")
                                                  ' Checks whichever of CPF and CNPJ is unchecked, so
                                                  ' the document type always changes; the sender is
                                                  ' then expected to drop to -1.
                                                  CType(Campo(selecao, If(CType(Campo(selecao, "rbCPF"), RadioButton).Checked, "rbCNPJ", "rbCPF")), RadioButton).Checked = True
                                                  Return antes & "|" & lista.SelectedIndex
                                              End Function)
            Assert.Equal("1|True|-1", remetente)
            Dim numero = moPrograma.NaTela(Function()
                                               Botao(selecao, "btnLocalizar").PerformClick()
                                               Seleciona(Campo(selecao, "dtgNotaFiscalEntrada"), 0)
                                               Return Coluna(Campo(selecao, "dtgNotaFiscalEntrada"), "NumeroSerie")(0)
                                           End Function)
            moPrograma.Responde("OK")
            moPrograma.Espera(Function() Not selecao.Modal)
            ' The label followed by "/" must start the number and series: numero "123/1" requires
            ' lblNFNumero "123".
            Assert.StartsWith(moPrograma.NaTela(Function() Campo(teste, "lblNFNumero").Text) & "/", numero)
        Finally
            moPrograma.Fecha(teste)
            moPrograma.NaTela(Function()
                                  ' Restores the local-services flag and both menu items, so later
                                  ' tests find the menu as before.
                                  SELTETOR.CCdvGen.bServicoLocal = False
                                  moPrograma.ItemMenu("mnuTeste").Visible = False
                                  moPrograma.ItemMenu("mnuSuporte").Visible = suporte
                                  Return True
                              End Function)
        End Try
    End Sub
End Class
