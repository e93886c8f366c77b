Imports Xunit
Imports NorteNix.Controls.Listas

' The invoice jobs (purchase, return, sale, write-off certificate, pending items, integration
' report) run from their menus in the running program (ServidorFixture), as the user runs them,
' each checked by what the program reads back from the server stand-in.
<Collection("Servidor")>
Public Class NotasTests
    ''' <summary>
    ''' xUnit passes the one "Servidor" collection fixture here too, so windows left open are what
    ''' the next test finds; each test closes its screens in Finally.
    ''' </summary>
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>Clicks a list action as the user does (its button, else its menu item) and gives
    ''' the modal window it opened, if any.</summary>
    Private Function Acao(ByVal lista As prDataGrid, ByVal sNome As String) As Form
        ' getItemMenu gives the action's item with its button and menu control. The Enabled check
        ' fails with the action's name, so a disabled action is reported before any click.
        Dim item = moPrograma.NaTela(Function() lista.getItemMenu(sNome))
        Assert.True(moPrograma.NaTela(Function() item.Enabled), sNome & " desabilitado")
        Return moPrograma.Dispara(Sub()
                                      ' The button is used only when present and visible, as a
                                      ' user can click only a shown button; otherwise the menu
                                      ' control is clicked.
                                      If item.oBotao IsNot Nothing AndAlso item.oBotao.Visible Then item.oBotao.PerformClick() Else item.oControle.PerformClick()
                                  End Sub)
    End Function

    Private Function Clica(ByVal tela As Control, ByVal sNome As String) As Form
        ' The control is looked up inside NaTela; the click runs inside Dispara, so the window it
        ' opens is returned.
        Dim c = moPrograma.NaTela(Function() Campo(tela, sNome))
        Return moPrograma.Dispara(Sub()
                                      ' A name may belong to a container rather than a button.
                                      ' Then its only descendant Button is clicked, and Single
                                      ' throws if there is none or more than one.
                                      Dim b = If(TryCast(c, Button), ServidorFixture.Todos(c).OfType(Of Button).Single())
                                      ' Focusing first moves focus off the last edited field, as a
                                      ' real click would, so that field's leave and validation
                                      ' handling runs before the click.
                                      b.Focus()
                                      b.PerformClick()
                                  End Sub)
    End Function

    Private Function LinhaCom(ByVal c As Control, ByVal sColuna As String, ByVal sValor As String) As Integer
        ' -1 when no row holds the value; the tests use this to show a deleted invoice is off the
        ' list.
        Return moPrograma.NaTela(Function() Array.IndexOf(Coluna(c, sColuna), sValor))
    End Function

    ''' <summary>The button of a message box that answers with one of these texts (Mono's boxes are in English).</summary>
    Private Function Botao(ByVal caixa As Form, ByVal ParamArray textos As String()) As String
        ' Mnemonic ampersands are stripped before comparing, so "&Sim" matches "Sim". The first
        ' button whose text is among textos is returned, and First throws when none matches.
        Return moPrograma.NaTela(Function() ServidorFixture.Todos(caixa).OfType(Of Button).Select(Function(b) b.Text.Replace("&", "")).First(Function(t) textos.Contains(t)))
    End Function

    ''' <summary>Picks the item of that text in a combo (on the UI thread), as the user's choice does.</summary>
    Private Shared Sub Escolhe(ByVal combo As Control, ByVal sTexto As String)
        ' Same lookup as Clica: the control itself if it is a ComboBox, else its single descendant
        ' ComboBox.
        Dim c = If(TryCast(combo, ComboBox), ServidorFixture.Todos(combo).OfType(Of ComboBox).Single())
        c.Focus()
        ' Items are matched by their displayed text through GetItemText, so object items work too.
        ' Setting SelectedIndex raises the change events a user's pick would, and First throws
        ' when no item shows that text.
        c.SelectedIndex = Enumerable.Range(0, c.Items.Count).First(Function(i) c.GetItemText(c.Items(i)) = sTexto)
    End Sub

    ''' <summary>Asserts that no window opened (a message or an error would say why).</summary>
    Private Sub Nenhuma(ByVal janela As Form)
        ' The failure text is built only when a window did open: its message followed by the text
        ' of all its text boxes, so an error window explains itself in the test output.
        Assert.True(janela Is Nothing, If(janela Is Nothing, "", moPrograma.NaTela(Function() ServidorFixture.Mensagem(janela) & String.Join(" ", ServidorFixture.Todos(janela).OfType(Of TextBox).Select(Function(t) t.Text)))))
    End Sub

    ''' <summary>Closes the windows a test opened, and any message or dialog it left open.</summary>
    Private Sub Fecha(ByVal ParamArray telas As Form())
        moPrograma.NaTela(Function()
                              ' Open modals come first, newest first, then the given screens.
                              ' ToList fixes the set before closing changes OpenForms, and Nothing
                              ' or disposed entries are skipped, so a Finally can pass screens
                              ' that never opened.
                              For Each tela In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).Reverse().Concat(telas).ToList()
                                  If tela IsNot Nothing AndAlso Not tela.IsDisposed Then tela.Close()
                              Next
                              Return True
                          End Function)
    End Sub

    ''' <summary>Fills the new purchase invoice of that number (from SEGURADORA PAMPA S.A., issued before
    ''' origin documents were required) and saves it: gives the question that follows its message.</summary>
    Private Function Inclui(ByVal nota As Form, ByVal sNumero As String) As Form
        moPrograma.NaTela(Function()
                              Escolhe(Campo(nota, "txtRemetenteNomeRazaoSocial"), "SEGURADORA PAMPA S.A.")
                              Campo(nota, "txtNotaNumero").Text = sNumero
                              ' Number and code get the same value, so the list's codNotaFiscal
                              ' column finds the invoice by "4321".
                              Campo(nota, "txtNotaCodigo").Text = sNumero
                              Campo(nota, "txtNotaSerie").Text = "1"
                              Campo(nota, "txtNotaDataEmissao").Text = "01/06/2020"
                              ' Escolhe runs within this NaTela call, as its summary requires.
                              Escolhe(Campo(nota, "cbTipoNota"), "Entrada")
                              Return True
                          End Function)
        ' OK gives the success message; answering it gives the question that follows, which the
        ' caller answers.
        Assert.Contains("incluída com sucesso", ServidorFixture.Mensagem(Clica(nota, "btnOK")))
        Return moPrograma.Responde("OK")
    End Function

    <Fact>
    Public Sub NotaCompra_NovaEditadaComAnexosEExcluida()
        moPrograma.Entra(Operador.Credenciado)
        Dim lista = moPrograma.Menu("mnuNotaFiscalEntrada")
        Try
            Dim grade = moPrograma.NaTela(Function() CType(Campo(lista, "dtgNotaFiscalEntrada"), prDataGrid))
            Dim nota = Acao(grade, "mnuPRLObjNovo")
            ' The returned question asks whether to include items.
            Dim itens = Inclui(nota, "4321")
            Assert.Contains("incluir itens", ServidorFixture.Mensagem(itens))
            ' Its scrap: the plate fills type, brand, model and year from the vehicle base (no write-off
            ' certificate asked before CdvDataExigeCertidao); saved, its documents are shown and the screen closes.
            itens = moPrograma.Responde(Botao(itens, "Sim", "Yes"))
            Assert.IsType(Of MIVOVIA.FrmItensNotaFiscalCompra)(itens)
            ' The plate control is found by its type name and holds a single TextBox for the
            ' plate.
            Dim placa = moPrograma.NaTela(Function() ServidorFixture.Todos(itens).First(Function(c) c.GetType.Name = "PlacaCtrl").Controls.OfType(Of TextBox).Single())
            ' Typing the plate starts the lookup in the vehicle base; Nenhuma fails with the text
            ' of any error window it opens.
            Nenhuma(moPrograma.Dispara(Sub()
                                           placa.Focus()
                                           placa.Text = "IPQ4R56"
                                       End Sub))
            Assert.Equal({"AUTOMÓVEL", "FIAT", "UNO MILLE FIRE", "2011"}, moPrograma.NaTela(Function() ServidorFixture.Todos(itens).OfType(Of ComboBox).Take(4).Select(Function(c) c.Text.Trim()).ToArray()))
            Dim documentos = Clica(itens, "btnSalvar")
            ' The documents screen lists the scrap as plate, slash, chassis.
            Assert.Equal("IPQ4R56 / 9BD15822AC7654321", moPrograma.NaTela(Function() CType(Campo(documentos, "ListViewSucatas"), ListView).Items(0).Text))
            ' Closing with fewer than two attachments asks first. Sim then asks to confirm the
            ' plate, and Sim again saves.
            Dim fechar = moPrograma.Responde("Fechar")
            Assert.Contains("menos de dois anexos", ServidorFixture.Mensagem(fechar))
            Dim confirma = moPrograma.Responde(Botao(fechar, "Sim", "Yes"))
            Assert.Contains("IPQ4R56", ServidorFixture.Mensagem(confirma))
            Assert.Contains("Registros Salvos com Sucesso.", ServidorFixture.Mensagem(moPrograma.Responde(Botao(confirma, "Sim", "Yes"))))
            Nenhuma(moPrograma.Responde("OK"))
            ' The invoice screen goes on once its items screen closed: it reloads the list and closes (hidden, as a dialog).
            moPrograma.Espera(Function() Not nota.Visible)
            ' The series is read from the row of code "4321": the new invoice lists as "4321/1".
            Assert.Equal("4321/1", moPrograma.NaTela(Function() Coluna(grade, "NumeroSerie")(Array.IndexOf(Coluna(grade, "codNotaFiscal"), "4321"))))

            ' Editar: the series changes and reads back in the list.
            Dim iLinha = LinhaCom(grade, "codNotaFiscal", "4321")
            ' The row is found again before each action, since saving reloads the list.
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            nota = Acao(grade, "mnuPRLObjEditar")
            moPrograma.NaTela(Function()
                                  Campo(nota, "txtNotaSerie").Text = "2"
                                  Return True
                              End Function)
            Assert.Contains("alterada com sucesso", ServidorFixture.Mensagem(Clica(nota, "btnOK")))
            ' Nothing means OK led to no further window.
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal("4321/2", moPrograma.NaTela(Function() Coluna(grade, "NumeroSerie")(Array.IndexOf(Coluna(grade, "codNotaFiscal"), "4321"))))

            ' Anexos of the new invoice: the scrap saved with it; of 1001/1: its scrap and the document attached to it.
            iLinha = LinhaCom(grade, "codNotaFiscal", "4321")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            Dim anexos = Acao(grade, "mnuPRLObjDocOrigem")
            Assert.Equal("IPQ4R56", moPrograma.NaTela(Function() Campo(anexos, "lblItensNf").Text))
            Nenhuma(moPrograma.Responde("Fechar"))
            iLinha = LinhaCom(grade, "codNotaFiscal", "1001/1")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            anexos = Acao(grade, "mnuPRLObjDocOrigem")
            ' The attachment list fills after the window opens, so the wait comes before reading
            ' it.
            moPrograma.Espera(Function() CType(Campo(anexos, "ListViewAnexos"), ListView).Items.Count > 0)
            Assert.Equal({"IAB1C23", "certidao_IAB1C23.pdf"}, moPrograma.NaTela(Function() {Campo(anexos, "lblItensNf").Text, CType(Campo(anexos, "ListViewAnexos"), ListView).Items(0).SubItems(1).Text}))
            Nenhuma(moPrograma.Responde("Fechar"))

            ' Vincular › Sucatas of 1001/1, its scraps saved: closed, the list goes on and Novo opens.
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            ' iLinha still holds the row of 1001/1 found above.
            Assert.IsType(Of MIVOVIA.FrmItensNotaFiscalCompra)(Acao(grade, "mnuPRLObjVincularItemNotaFiscal"))
            Nenhuma(moPrograma.Responde("Fechar"))
            Assert.IsType(Of MIVOVIA.frmNotaFiscalEntrada)(Acao(grade, "mnuPRLObjNovo"))
            ' No screens are given, so only the open Novo dialog and any message are closed; the
            ' list stays open.
            Fecha()

            ' 3001/1 asks for its origin document before Vincular › Sucatas; attached, it lists under the
            ' invoice (no plate) and Vincular goes on to its scraps.
            iLinha = LinhaCom(grade, "codNotaFiscal", "3001/1")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            ' Vincular on an invoice lacking its origin document gives a message instead of the
            ' scraps screen.
            Assert.Contains("Anexe o documento de origem da NF", ServidorFixture.Mensagem(Acao(grade, "mnuPRLObjVincularItemNotaFiscal")))
            Nenhuma(moPrograma.Responde("OK"))
            anexos = Acao(grade, "mnuPRLObjDocOrigem")
            ' btnAnexar becomes enabled only once the screen has loaded, so the wait comes before
            ' the click.
            moPrograma.Espera(Function() CType(Campo(anexos, "btnAnexar"), Button).Enabled)
            Dim anexar = Clica(anexos, "btnAnexar")
            Dim arquivo = IO.Path.Combine(IO.Path.GetTempPath(), "origem_nf_3001.pdf")
            ' The same file is attached again to 4321 further down.
            IO.File.WriteAllText(arquivo, "%PDF-1.4")
            moPrograma.Age(Sub() Campo(anexar, "txtArquivo").Text = arquivo)
            Nenhuma(moPrograma.Responde("Anexar"))
            moPrograma.Espera(Function() CType(Campo(anexos, "ListViewAnexos"), ListView).Items.Count > 0)
            ' The indexed Where keeps subitems 0, 1 and 3: kind, file name and a plate that is
            ' empty, since an origin document belongs to the invoice rather than to a scrap.
            Assert.Equal({"Doc. de origem", "origem_nf_3001.pdf", ""}, moPrograma.NaTela(Function() CType(Campo(anexos, "ListViewAnexos"), ListView).Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Where(Function(x, i) {0, 1, 3}.Contains(i)).Select(Function(x) x.Text).ToArray()))
            Nenhuma(moPrograma.Responde("Fechar"))
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            Dim sucatas = Acao(grade, "mnuPRLObjVincularItemNotaFiscal")
            Assert.IsType(Of MIVOVIA.FrmItensNotaFiscalCompra)(sucatas)
            Fecha(sucatas)

            ' Excluir takes the new invoice, its origin document attached, off the list; the next new
            ' invoice lists none of that document.
            iLinha = LinhaCom(grade, "codNotaFiscal", "4321")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            anexos = Acao(grade, "mnuPRLObjDocOrigem")
            moPrograma.Espera(Function() CType(Campo(anexos, "btnAnexar"), Button).Enabled)
            anexar = Clica(anexos, "btnAnexar")
            ' The inner dialog's Anexar button is waited for before the path is set.
            moPrograma.Espera(Function() CType(Campo(anexar, "btnAnexar"), Button).Enabled)
            moPrograma.Age(Sub() Campo(anexar, "txtArquivo").Text = arquivo)
            Nenhuma(moPrograma.Responde("Anexar"))
            Nenhuma(moPrograma.Responde("Fechar"))
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            ' Excluir runs on 4321 while its origin document is attached.
            confirma = Acao(grade, "mnuPRLObjExcluir")
            Assert.Contains("Exclusão efetuada", ServidorFixture.Mensagem(moPrograma.Responde(Botao(confirma, "Sim", "Yes"))))
            Nenhuma(moPrograma.Responde("OK"))
            Assert.Equal(-1, LinhaCom(grade, "codNotaFiscal", "4321"))
            nota = Acao(grade, "mnuPRLObjNovo")
            ' "Não" to the items question, so 4322 is saved without items.
            Nenhuma(moPrograma.Responde(Botao(Inclui(nota, "4322"), "Não", "No")))
            moPrograma.Espera(Function() Not nota.Visible)
            iLinha = LinhaCom(grade, "codNotaFiscal", "4322")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            anexos = Acao(grade, "mnuPRLObjDocOrigem")
            moPrograma.Espera(Function() CType(Campo(anexos, "btnAnexar"), Button).Enabled)
            ' The new invoice lists no attachments, so the deleted invoice's document did not
            ' carry over.
            Assert.Equal(0, moPrograma.NaTela(Function() CType(Campo(anexos, "ListViewAnexos"), ListView).Items.Count))
            Nenhuma(moPrograma.Responde("Fechar"))
        Finally
            ' Fecha also closes any message or dialog still open, so a failing step leaves nothing
            ' behind.
            Fecha(lista)
        End Try
    End Sub

    <Fact>
    Public Sub NotaRetorno_EditadaLeDeVoltaEExcluida()
        moPrograma.Entra(Operador.Credenciado)
        Dim lista = moPrograma.Menu("mnuNotaFiscalRetorno")
        Try
            Dim grade = moPrograma.NaTela(Function()
                                              ' Localizar runs in the same call before the grid is
                                              ' returned, so the grid holds search results.
                                              CType(Campo(lista, "btnLocalizar"), Button).PerformClick()
                                              Return CType(Campo(lista, "dtgNotaFiscalRetorno"), prDataGrid)
                                          End Function)
            ' Editar 2003/1 (return from repair): its note and sale invoice read back in the list.
            Dim iLinha = LinhaCom(grade, "codNotaFiscal", "2003/1")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            Dim nota = Acao(grade, "mnuPRLObjEditar")
            moPrograma.NaTela(Function()
                                  Campo(nota, "txtObs").Text = "RETORNO DE CONSERTO DO MOTOR"
                                  Return True
                              End Function)
            Assert.Contains("alterada com sucesso", ServidorFixture.Mensagem(Clica(nota, "btnOK")))
            Assert.Null(moPrograma.Responde("OK"))
            ' The edited note and the linked sale invoice are read from the row of 2003/1 after
            ' the list reloads.
            Assert.Equal({"RETORNO DE CONSERTO DO MOTOR", "502/1"}, moPrograma.NaTela(Function()
                                                                                  Dim i = Array.IndexOf(Coluna(grade, "codNotaFiscal"), "2003/1")
                                                                                  Return {Coluna(grade, "Observacao")(i), Coluna(grade, "NotaFiscalSaida")(i)}
                                                                              End Function))

            ' Editar 2001/1 (a devolution): its sender is one the sender box offers.
            iLinha = LinhaCom(grade, "codNotaFiscal", "2001/1")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            nota = Acao(grade, "mnuPRLObjEditar")
            ' Saved with no change, the success message shows the stored sender is one the sender
            ' box offers.
            Assert.Contains("alterada com sucesso", ServidorFixture.Mensagem(Clica(nota, "btnOK")))
            Assert.Null(moPrograma.Responde("OK"))

            ' Excluir takes 2002/1 (a refusal not yet finalized) off the list.
            iLinha = LinhaCom(grade, "codNotaFiscal", "2002/1")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            Dim confirma = Acao(grade, "mnuPRLObjExcluir")
            ' The confirmation box answers with "Sim" or "Yes", depending on the language its
            ' buttons show.
            Assert.Contains("Exclusão efetuada", ServidorFixture.Mensagem(moPrograma.Responde(Botao(confirma, "Sim", "Yes"))))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal(-1, LinhaCom(grade, "codNotaFiscal", "2002/1"))
        Finally
            Fecha(lista)
        End Try
    End Sub

    <Fact>
    Public Sub CertidaoBaixa_VinculadaAoVeiculoApareceNaLista()
        moPrograma.Entra(Operador.Credenciado)
        Dim lista = moPrograma.Menu("mnuVeiculoCertidao")
        Try
            Dim grade = moPrograma.NaTela(Function()
                                              CType(Campo(lista, "btnLocalizar"), Button).PerformClick()
                                              Return CType(Campo(lista, "dtgVeiculos"), prDataGrid)
                                          End Function)
            Dim iLinha = LinhaCom(grade, "placaVeiculo", "IXY9Z87")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            Dim certidao = Acao(grade, "mnuCertidao")
            Assert.Contains("IXY9Z87", moPrograma.NaTela(Function() Campo(certidao, "lblVeiculo").Text))
            moPrograma.NaTela(Function()
                                  Campo(certidao, "txtCertidao").Text = "77701"
                                  Return True
                              End Function)
            ' Nothing means Salvar closed the screen with no message; the list then shows the new
            ' number.
            Assert.Null(moPrograma.Responde("Salvar"))
            Assert.Equal("77701", moPrograma.NaTela(Function() Coluna(grade, "NumCertidao")(Array.IndexOf(Coluna(grade, "placaVeiculo"), "IXY9Z87"))))
        Finally
            Fecha(lista)
        End Try
    End Sub

    <Fact>
    Public Sub NotaSaida_NovaComItemPesquisadoApareceNaListaEditaEExclui()
        moPrograma.Entra(Operador.Credenciado)
        Dim lista = moPrograma.Menu("mnuNotaFiscalSaida")
        Dim nota As Form = Nothing
        Try
            Dim grade = moPrograma.NaTela(Function() CType(Campo(lista, "dtgNotaFiscal"), prDataGrid))
            ' Novo opens the sale invoice as an MDI child, not a modal, so Acao gives Nothing and
            ' the screen is found among MdiChildren. Single throws if another one is open.
            Assert.Null(Acao(grade, "mnuPRLObjNovo"))
            nota = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmNotaFiscalSaida).Single())

            ' Pesquisar opens the stock picker: the motor (code 6) is chosen.
            ' The customer by CPF: JOÃO DA SILVA, registered by the dealer, is found, not registered again.
            moPrograma.NaTela(Function()
                                  CType(Campo(nota, "rbTpDocumento_CPF"), RadioButton).Checked = True
                                  Campo(nota, "txtClienteCPFCNPJ").Text = "12345678909"
                                  ' OnKeyUp is protected, so it is invoked by reflection with the
                                  ' key of the last digit. That raises the key-up handling that
                                  ' looks the customer up, which setting Text alone is not relied
                                  ' on to do.
                                  GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Campo(nota, "txtClienteCPFCNPJ"), {New KeyEventArgs(Keys.D9)})
                                  Return True
                              End Function)
            Assert.Equal("JOÃO DA SILVA", moPrograma.NaTela(Function() Campo(nota, "txtClienteNome").Text))

            ' The motor's code 6, typed into the grid's blank row and left with Tab, brings the item in.
            Dim g = moPrograma.NaTela(Function() CType(Campo(nota, "dtgNotaFiscal"), DataGridView))
            Dim digita = Sub(sCodigo As String)
                             ' Making the blank row's code cell current is expected to open its
                             ' editor; otherwise EditingControl is Nothing.
                             g.CurrentCell = g.Rows(g.NewRowIndex).Cells(1)
                             g.EditingControl.Text = sCodigo
                             ' ProcessDialogKey with Tab commits the edit and leaves the cell as a
                             ' Tab keystroke would, which brings the item in.
                             GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {Keys.Tab})
                         End Sub
            moPrograma.NaTela(Function()
                                  g.Focus()
                                  digita("6")
                                  Return True
                              End Function)
            Assert.Equal({"6", "MOTOR COMPLETO"}, moPrograma.NaTela(Function() {g.Rows(0).Cells(1).FormattedValue, g.Rows(0).Cells(2).FormattedValue}))
            ' The seat 5 typed below it, ticked and removed as the last item, leaves the motor alone with the blank row.
            moPrograma.NaTela(Function()
                                  digita("5")
                                  ' The tick in column 0 marks the seat for removal; making that
                                  ' cell current moves the grid off the code cell just edited.
                                  g.Rows(1).Cells(0).Value = True
                                  g.CurrentCell = g.Rows(1).Cells(0)
                                  Return True
                              End Function)
            Assert.Equal({"6", "5"}, moPrograma.NaTela(Function() Coluna(g, "colNroIntEstoque")))
            Assert.Null(Clica(nota, "btnRemover"))
            Assert.Equal({"6"}, moPrograma.NaTela(Function() Coluna(g, "colNroIntEstoque")))
            ' Two grid rows against one bound item: the blank new row is in the grid but not in
            ' the BindingSource.
            Assert.Equal({2, 1}, moPrograma.NaTela(Function() {g.Rows.Count, CType(g.DataSource, BindingSource).Count}))
            ' Then Pesquisar brings the front seat 8, coupled to the chassis 1: its row's Mensagem tells how its coupling changes.
            Dim seletor = Clica(nota, "btnPesquisar")
            ' (Clicked within the picker's own modal loop, so that OK answers the Pesquisar still pending.)
            Dim estoque = moPrograma.NaTela(Function()
                                                CType(Campo(seletor, "btnLocalizar"), Button).PerformClick()
                                                Return Campo(seletor, "dtgEstoque")
                                            End Function)
            moPrograma.NaTela(Function() Seleciona(estoque, Array.IndexOf(Coluna(estoque, "colCodEstoque"), "8")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal({"6", "8"}, moPrograma.NaTela(Function() Coluna(g, "colNroIntEstoque")))
            ' The coupling message is the cell's ToolTipText, the array's last element; the
            ' formatted value is read but not compared.
            Assert.Equal("O item 8 (BANCO D) será desacoplado do item 1 (Conj. Chassi/Monobloco).", moPrograma.NaTela(Function() {g.Rows(1).Cells(7).FormattedValue, g.Rows(1).Cells(7).ToolTipText}.Last()))

            moPrograma.NaTela(Function()
                                  Campo(nota, "txtNotaNumero").Text = "777"
                                  Campo(nota, "txtNotaSerie").Text = "1"
                                  Campo(nota, "txtNotaDataEmissao").Text = "03/06/2024"
                                  Escolhe(Campo(nota, "cbTipoOperacao"), "Venda")
                                  Return True
                              End Function)
            ' Saving asks first; saved, the seat is no longer coupled.
            Dim pergunta = Clica(nota, "btnSalvar")
            ' Saving a new invoice asks a "Confirmar Baixa" question first.
            Assert.Equal("Confirmar Baixa", moPrograma.NaTela(Function() pergunta.Text))
            Dim aviso = moPrograma.Responde(Botao(pergunta, "Sim", "Yes"))
            Assert.Contains("Baixa realizada com sucesso", ServidorFixture.Mensagem(aviso))
            ' OK after the success message opens a labels window, which is closed right away.
            Dim etiquetas = moPrograma.Responde("OK")
            Fecha(etiquetas)
            ' Asks the stock service directly for item 13. The Specified flag must be set for the
            ' optional number to be sent.
            Dim wsEstoque = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)), SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)
            Assert.Equal("N", wsEstoque.consulta(New SELTETOR.CdvEstoqueSoapWS.estoqueED With {.nroIntEstoque = 13, .nroIntEstoqueSpecified = True}).indAcoplado)

            ' Saved, the list searches again and shows it; Editar opens it with its item, and it
            ' saves again as it is.
            Dim iLinha = LinhaCom(grade, "colNumeroSerie", "777/1")
            ' The save searched the list again, so the invoice must be found by its number/series.
            Assert.True(iLinha >= 0)
            Assert.Equal("JOÃO DA SILVA", moPrograma.NaTela(Function() Coluna(grade, "colNome")(iLinha)))
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            ' Editar also opens an MDI child, not a modal.
            Assert.Null(Acao(grade, "mnuPRLObjEditar"))
            nota = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmNotaFiscalSaida).Single())
            Assert.Equal({"6", "MOTOR COMPLETO", "03/06/2024"}, moPrograma.NaTela(Function() {Coluna(Campo(nota, "dtgNotaFiscal"), "colNroIntEstoque")(0), Coluna(Campo(nota, "dtgNotaFiscal"), "colComponente")(0),
                                                                                  CType(Campo(nota, "txtNotaDataEmissao"), NorteNix.Controls.Gerais.prDataHora).TextMask}))
            ' Saving an existing invoice shows the success message directly, with no "Confirmar
            ' Baixa" question.
            Assert.Contains("Baixa realizada com sucesso", ServidorFixture.Mensagem(Clica(nota, "btnSalvar")))
            Assert.Null(moPrograma.Responde("OK"))

            ' Excluir takes it off the list.
            iLinha = LinhaCom(grade, "colNumeroSerie", "777/1")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            Dim confirma = Acao(grade, "mnuPRLObjExcluir")
            Assert.Contains("Registro excluído", ServidorFixture.Mensagem(moPrograma.Responde(Botao(confirma, "Sim", "Yes"))))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal(-1, LinhaCom(grade, "colNumeroSerie", "777/1"))
        Finally
            ' nota may be the edit screen or Nothing; Fecha skips Nothing.
            Fecha(nota, lista)
        End Try
    End Sub
    <Fact>
    Public Sub ItensNotaPendentes_ArquivosDetalhadoEResumidoComAsColunasDoCabecalho()
        ' The Administracao operator, unlike the other tests here.
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuRelatorioItensNfPendentes")
        ' A unique folder per run, deleted with its contents in Finally.
        Dim pasta = IO.Path.Combine(IO.Path.GetTempPath(), "pendentes" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(pasta)
        Try
            ' Both kinds write the same PENDENTES.CSV, so each call reads what that call wrote;
            ' only the detailed kind sets the dealer.
            Dim gera = Function(bDetalhado As Boolean) As String()
                           moPrograma.NaTela(Function()
                                                 CType(Campo(tela, If(bDetalhado, "rbDetalhado", "rbResumido")), RadioButton).Checked = True
                                                 If bDetalhado Then Campo(tela, "cbCredenciado").Text = ServidorFixture.CREDENCIADO
                                                 Campo(tela, "prLocalArquivo").Text = pasta
                                                 Campo(tela, "prNomeArquivo").Text = "PENDENTES"
                                                 Return True
                                             End Function)
                           Assert.Contains("Arquivo gerado com sucesso", ServidorFixture.Mensagem(Clica(tela, "btnOK")))
                           Assert.Null(moPrograma.Responde("OK"))
                           Return IO.File.ReadAllLines(IO.Path.Combine(pasta, "PENDENTES.CSV"))
                       End Function
            ' Vehicles 1002/1 bought without their stock entered: dealer, plate, number, series,
            ' code, inclusion date, days overdue, items registered.
            Dim detalhado = gera(True)
            Assert.Equal("[CREDENCIADO];[PLACA];[NUMERO];[SERIE];[CODIGO];[DATA INCLUSAO];[DIAS EM ATRASO];[ITENS CADASTRADOS]", detalhado(0))
            Dim linha = detalhado.Single(Function(l) l.Contains(";IMT3K21;")).Split(";"c)
            ' Days overdue are today minus the inclusion date on the test's clock, so thirty days
            ' after it the column must read "30". The VB date literal is month first and the
            ' column text day first; both name the same day.
            Assert.Equal({"24001", "IMT3K21", "1002", "1", "1002/1", "11/04/2024", CStr((Date.Today - #4/11/2024#).Days)}, linha.Take(7))
            ' The summary's single line counts every data line of the detailed file, header left
            ' out, so a detailed file of 4 lines gives "24001;3".
            Assert.Equal({"[CREDENCIADO];[ITENS EM ATRASO];", "24001;" & (detalhado.Length - 1)}, gera(False).Take(2))
        Finally
            Fecha(tela)
            IO.Directory.Delete(pasta, True)
        End Try
    End Sub

    <Fact>
    Public Sub IntegracaoNotas_UltimaDoCredenciadoComDetalhesESucatasEstrangeiras()
        moPrograma.Entra(Operador.Administracao)
        Dim integracao = moPrograma.Menu("mnuIntegracaoNotasFiscais")
        Dim detalhes As Form = Nothing, sucatas As Form = Nothing
        Try
            Dim lista = moPrograma.NaTela(Function()
                                              Campo(integracao, "txtCnpj").Text = "11.222.333/0001-81"
                                              CType(Campo(integracao, "btnLocalizar"), Button).PerformClick()
                                              Return CType(Campo(integracao, "dtgNotasFiscais"), prDataGrid)
                                          End Function)
            ' The CNPJ given with its punctuation keeps only its digits in this numeric box.
            Assert.Equal("11222333000181", moPrograma.NaTela(Function() Campo(integracao, "txtCnpj").Text))
            ' A single invoice is expected for that CNPJ.
            Assert.Equal({"501"}, moPrograma.NaTela(Function() Coluna(lista, "numero")))
            moPrograma.NaTela(Function() Seleciona(lista, 0))
            ' Details opens as an MDI child, found by its type below.
            Assert.Null(Acao(lista, "mnuPRLObjDetalhes"))
            detalhes = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of PRACDVRPT.FrmNotaFiscalDetalhes).Single())
            ' Textos reads the text fields in the order given; the two dates are read through
            ' TextMask.
            Assert.Equal({"501", "1", "V", "24001", "0960123456", "02/05/2024", "02/05/2024"},
                         moPrograma.NaTela(Function() Textos(detalhes, "txtNotaNumero", "txtNotaSerie", "txtTipoOperacao", "codCredenciado", "txtInscEstadual").Concat(
                             {"txtNotaDataEmissao", "txtNotaDataAquisicao"}.Select(Function(n) CType(Campo(detalhes, n), NorteNix.Controls.Gerais.prDataHora).TextMask))))

            sucatas = moPrograma.Menu("mnuRelSucatasEstrangeiras")
            ' After Localizar, the foreign scraps report must list this chassis.
            Assert.Contains("JM1BL1SF8A1234567", moPrograma.NaTela(Function()
                                                                      CType(Campo(sucatas, "btnLocalizar"), Button).PerformClick()
                                                                      Return Coluna(Campo(sucatas, "dtgSucatas"), "chassi")
                                                                  End Function))
        Finally
            ' Fecha skips screens that stayed Nothing.
            Fecha(detalhes, sucatas, integracao)
        End Try
    End Sub
End Class
