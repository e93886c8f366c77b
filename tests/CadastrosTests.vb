Imports Xunit

' The register jobs of ../shared/JOBS.md (5-10, 12-15, 17, 18, 32, 38, 41), each opened from its menu
' in the running program (ServidorFixture) and acted on as the user does, the result read back from
' what the server stand-in stored.
<Collection("Servidor")>
Public Class CadastrosTests
    ''' <summary>
    ''' The one fixture that drives the running program. Every test in this class acts through it,
    ''' so stored data and open windows left by one test are what the next test finds.
    ''' </summary>
    Private ReadOnly moPrograma As ServidorFixture

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test and passes the fixture in, so nothing
    ''' but the fixture carries state between tests.
    ''' </summary>
    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>Clicks a button of the screen (a list's Localizar or action, a composite OK) and gives
    ''' the modal window it opened, or Nothing.</summary>
    Private Function Clica(ByVal tela As Control, ByVal sNome As String) As Form
        Dim botao = moPrograma.NaTela(Function()
                                          Dim c = tela.Controls.Find(sNome, True).First()
                                          Return If(TryCast(c, Button), ServidorFixture.Todos(c).OfType(Of Button).First())
                                      End Function)
        ' The click goes through Dispara, so the test gets the modal window it opened. Tests
        ' assert Nothing where a click must finish without any dialog.
        Return moPrograma.Dispara(Sub() botao.PerformClick())
    End Function

    ''' <summary>Picks the row of the list whose column shows that text.</summary>
    Private Sub Escolhe(ByVal tela As Control, ByVal sLista As String, ByVal sColuna As String, ByVal sTexto As String)
        ' The row index is the position of sTexto among the column's values, found with
        ' Array.IndexOf and plain string equality. The text must therefore match the cell exactly,
        ' case and accents included.
        moPrograma.NaTela(Function() Seleciona(Campo(tela, sLista), Array.IndexOf(Coluna(Campo(tela, sLista), sColuna), sTexto)))
    End Sub

    ''' <summary>Types into a field, or checks a box or option (Boolean).</summary>
    Private Sub Preenche(ByVal tela As Control, ByVal sNome As String, ByVal valor As Object)
        moPrograma.NaTela(Function()
                              Dim c = Campo(tela, sNome)
                              ' Checked is reached late-bound through Object, so any control with
                              ' a Checked property works, whether radio button or check box. The
                              ' choice depends on the runtime type of valor: the string "True"
                              ' would be typed as Text instead.
                              If TypeOf valor Is Boolean Then CType(c, Object).Checked = valor Else c.Text = CStr(valor)
                              ' Every NaTela call in this class takes a Function, so actions with
                              ' no result return True only to give it a value.
                              Return True
                          End Function)
    End Sub

    ''' <summary>Chooses the option of a combo (a ComboBox or a control holding one) by its text.</summary>
    Private Sub Opcao(ByVal tela As Control, ByVal sCombo As String, ByVal sTexto As String)
        moPrograma.NaTela(Function()
                              Dim c = Campo(tela, sCombo)
                              Dim cb = If(TryCast(c, ComboBox), ServidorFixture.Todos(c).OfType(Of ComboBox).First())
                              ' FindStringExact returns -1 when no item's text matches, and
                              ' SelectedIndex = -1 only clears the selection. A misspelled option
                              ' therefore fails at a later assertion rather than here.
                              cb.SelectedIndex = cb.FindStringExact(sTexto)
                              Return True
                          End Function)
    End Sub

    ''' <summary>The window of that type the last action opened in the program (an MDI child).</summary>
    Private Function Aberta(Of F As Form)() As F
        ' Last throws when no MDI child of type F is open. An action that did not open the window
        ' fails here with that error.
        Return moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of F).Last())
    End Function

    ''' <summary>The vehicle types a list box shows (by abbreviation, as it draws them).</summary>
    Private Function Tipos(ByVal tela As Control, ByVal sLista As String) As String()
        ' Each item is one of the program's objects whose txtAbreviatura is read late-bound. The
        ' result lists abbreviations, not whatever text the list box draws.
        Return moPrograma.NaTela(Function() CType(Campo(tela, sLista), ListBox).Items.Cast(Of Object).Select(Function(t) CStr(CType(t, Object).txtAbreviatura)).ToArray())
    End Function

    Private Sub EscolheTipo(ByVal tela As Control, ByVal sLista As String, ByVal sTipo As String)
        ' The index is looked up by one NaTela call and set by a second. It is -1 when the type is
        ' not in the list, which leaves the list box with nothing selected.
        Dim i = Array.IndexOf(Tipos(tela, sLista), sTipo)
        moPrograma.NaTela(Function()
                              CType(Campo(tela, sLista), ListBox).SelectedIndex = i
                              Return True
                          End Function)
    End Sub

    ''' <summary>Saves through the Save As dialog: the file name typed, then Save.</summary>
    Private Function Salva(ByVal dialogo As Form, ByVal sArquivo As String) As Form
        moPrograma.NaTela(Function()
                              ' The file-name box is taken as the last control whose exact type is
                              ' ComboBox. Derived combo types are skipped because of the Is
                              ' comparison.
                              ServidorFixture.Todos(dialogo).Where(Function(c) c.GetType() Is GetType(ComboBox)).Last().Text = sArquivo
                              Return True
                          End Function)
        ' Pressing Save returns whatever window follows, the message box that callers read with
        ' ServidorFixture.Mensagem.
        Return moPrograma.Responde("Save")
    End Function

    Private Function Lista(ByVal tela As Control, ByVal sLista As String, ByVal sColuna As String) As String()
        ' Values come back as the strings Coluna gives for that column, in row order. Tests
        ' compare them as whole arrays when the search leaves a known set of rows.
        Return moPrograma.NaTela(Function() Coluna(Campo(tela, sLista), sColuna))
    End Function

    <Fact>
    Public Sub Job05_Peca_InaptaEAptaAReposicaoMudamDeLista()
        ' Each test logs in first with the operator profile its menus need, either administration
        ' or dealer.
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuPeca")
        Dim peca As Form = Nothing
        Try
            ' The default search lists the part. After it is marked unfit it leaves this list, so
            ' the default search shows only parts fit for replacement.
            Assert.Null(Clica(tela, "btnLocalizar"))
            Assert.Contains("CABEÇOTE", Lista(tela, "dtgPecas", "nomeReduzido"))
            Escolhe(tela, "dtgPecas", "nomeReduzido", "CABEÇOTE")
            ' Marking a part unfit asks for confirmation first. Yes gives the success message, and
            ' OK ends the sequence with no further window.
            Assert.Contains("inaptas", ServidorFixture.Mensagem(Clica(tela, "mnuInapta")))
            Assert.Contains("sucesso", ServidorFixture.Mensagem(moPrograma.Responde("Yes")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.DoesNotContain("CABEÇOTE", Lista(tela, "dtgPecas", "nomeReduzido"))

            ' The unfit option is switched on and the part is marked fit again, so it leaves the
            ' unfit list. This puts the part back where the seed had it.
            Preenche(tela, "rdoReposicaoInapta", True)
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgPecas", "nomeReduzido", "CABEÇOTE")
            Clica(tela, "mnuApta")
            moPrograma.Responde("Yes")
            moPrograma.Responde("OK")
            Assert.DoesNotContain("CABEÇOTE", Lista(tela, "dtgPecas", "nomeReduzido"))

            ' A new part with a short name already in use: answering No keeps the form open with its data.
            peca = Clica(tela, "mnuPRLObjNovo")
            ' The full name differs from the stored part, but the short name is the same, which
            ' triggers the similar-name warning.
            Preenche(peca, "txtNomeCompleto", "CABEÇOTE DO MOTOR")
            Preenche(peca, "txtNomeReduzido", "CABEÇOTE")
            Assert.Contains("nome semelhante", ServidorFixture.Mensagem(Clica(peca, "btnOK")))
            Assert.Null(moPrograma.Responde("No"))
            ' The lambda returns Nothing if the form has closed, so a closed form fails the
            ' comparison instead of having a field of a gone form read.
            Assert.Equal("CABEÇOTE DO MOTOR", moPrograma.NaTela(Function() If(peca.Visible, Campo(peca, "txtNomeCompleto").Text, Nothing)))
        Finally
            ' peca is declared before the Try so the Finally can hand it to Fecha at whatever step
            ' the test stopped.
            moPrograma.Fecha(peca, tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job06_Marca_NovaInativadaEAtivada()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuMarca")
        Try
            ' The new-brand form is an MDI child, not a modal dialog, so the click returns
            ' Nothing. Single then checks that exactly one such form is open.
            Assert.Null(Clica(tela, "mnuPRLObjNovo"))
            Dim nova = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmMarca).Single())
            Preenche(nova, "txtMarca", "CHERY")
            Opcao(nova, "cboAgrupador", "FIAT")
            Assert.Contains("Marca salva com sucesso.", ServidorFixture.Mensagem(Clica(nova, "btnOK")))
            moPrograma.Responde("OK")

            ' Searching by the new name leaves one row, so the situation column can be compared as
            ' a one-element array after each change.
            Preenche(tela, "txtMarca", "CHERY")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgMarca", "nomeMarca", "CHERY")
            Clica(tela, "mnuPRLObjInativar")
            moPrograma.Responde("OK")
            Assert.Equal({"Inativo"}, Lista(tela, "dtgMarca", "tpSituacao"))
            Escolhe(tela, "dtgMarca", "nomeMarca", "CHERY")
            Clica(tela, "mnuPRLObjAtivar")
            moPrograma.Responde("OK")
            Assert.Equal({"Ativo"}, Lista(tela, "dtgMarca", "tpSituacao"))

            ' Its site grouper shows in the list, kept through the situation changes; "A MESMA" makes it its own.
            Assert.Equal({"FIAT"}, Lista(tela, "dtgMarca", "nomeMarcaAgrupadorSite"))
            Escolhe(tela, "dtgMarca", "nomeMarca", "CHERY")
            Dim edita = Clica(tela, "mnuPRLObjEditar")
            ' The "A MESMA" option makes the brand its own grouper, which is why the column then
            ' shows the brand's own name.
            Opcao(edita, "cboAgrupador", "A MESMA")
            Assert.Contains("Marca salva com sucesso.", ServidorFixture.Mensagem(Clica(edita, "btnOK")))
            moPrograma.Responde("OK")
            Assert.Equal({"CHERY"}, Lista(tela, "dtgMarca", "nomeMarcaAgrupadorSite"))

            ' A brand renamed while its grouper is inactive keeps that grouper.
            Clica(tela, "mnuPRLObjNovo")
            ' This time the form is found with Aberta, because the earlier edit form of the same
            ' type may still be listed among the children.
            nova = Aberta(Of MIVOVIA.FrmMarca)()
            Preenche(nova, "txtMarca", "CHERY TIGGO")
            ' The second brand takes the first as its grouper. The first is then inactivated
            ' before the second is renamed, so the rename happens while the grouper is inactive.
            Opcao(nova, "cboAgrupador", "CHERY")
            Clica(nova, "btnOK")
            moPrograma.Responde("OK")
            Escolhe(tela, "dtgMarca", "nomeMarca", "CHERY")
            Clica(tela, "mnuPRLObjInativar")
            moPrograma.Responde("OK")
            Escolhe(tela, "dtgMarca", "nomeMarca", "CHERY TIGGO")
            edita = Clica(tela, "mnuPRLObjEditar")
            Preenche(edita, "txtMarca", "CHERY TIGGO 7")
            Clica(edita, "btnOK")
            moPrograma.Responde("OK")
            ' The name filter typed earlier still holds, and both brands show in the list, each
            ' with the first brand as grouper.
            Assert.Equal({"CHERY", "CHERY"}, Lista(tela, "dtgMarca", "nomeMarcaAgrupadorSite"))
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job07_MarcaModeloRenavam_AssociadaAModeloNovoFicaValidada()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuMarcaModeloRenavam")
        Dim editar As Form = Nothing
        Try
            ' Choosing every situation lets records that still await validation show in the
            ' search.
            Preenche(tela, "rdoIndSitTodos", True)
            Preenche(tela, "txtCodigo", "106010")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgMarcaModeloRenavam", "codMarcaRenavam", "106010")
            editar = Clica(tela, "mnuPRLObjEditar")
            ' The record's inclusion shows; it was never updated.
            Assert.Equal({"02/04/2024 - 00:00:00", ""}, moPrograma.NaTela(Function() Textos(editar, "txtDataHoraInc", "txtDataHoraAtu")))
            Opcao(editar, "cboMarca", "FIAT")
            Dim novo = Clica(editar, "btnNovoModelo")
            Preenche(novo, "prMarcaModelo", "ONIX 1.4")
            Opcao(novo, "cbModeloGenerico", "UNO")
            ' The new-model dialog closes on OK with no message, and the edit form's model combo
            ' then holds the new model.
            Assert.Null(Clica(novo, "btnOK"))
            Assert.Equal("ONIX 1.4", moPrograma.NaTela(Function() Campo(editar, "cboModelo").Text))

            Assert.Null(Clica(editar, "btnOK"))
            ' The code filter leaves one row, so Single reads each column of that row. A second
            ' match would fail the test here.
            Assert.Equal({"FIAT", "ONIX 1.4", "UNO", "Validado"}, {"nomeMarca", "nomeModelo", "modeloGenerico", "registroValidado"}.Select(Function(c) Lista(tela, "dtgMarcaModeloRenavam", c).Single()))
            ' The validation's last change names the operator with his organization.
            Escolhe(tela, "dtgMarcaModeloRenavam", "codMarcaRenavam", "106010")
            editar = Clica(tela, "mnuPRLObjEditar")
            ' The last-change field must hold the operator's organization and registration number
            ' joined by a slash.
            Assert.Equal("CALMETEC/2001", moPrograma.NaTela(Function() Textos(editar, "txtCliOperAtu").Single()))
            ' The edit form is closed before editar is reused, because the Finally only closes the
            ' form the variable holds at the end.
            moPrograma.Fecha(editar)

            ' The other link awaiting validation, to a model already registered.
            Preenche(tela, "txtCodigo", "105002")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgMarcaModeloRenavam", "codMarcaRenavam", "105002")
            editar = Clica(tela, "mnuPRLObjEditar")
            Opcao(editar, "cboMarca", "VOLKSWAGEN")
            Opcao(editar, "cboModelo", "GOL 1.6")
            Assert.Null(Clica(editar, "btnOK"))
            Assert.Equal({"VOLKSWAGEN", "GOL 1.6", "Validado"}, {"nomeMarca", "nomeModelo", "registroValidado"}.Select(Function(c) Lista(tela, "dtgMarcaModeloRenavam", c).Single()))

            ' A link whose model vehicles already use is not moved to another model.
            Preenche(tela, "txtCodigo", "105001")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgMarcaModeloRenavam", "codMarcaRenavam", "105001")
            editar = Clica(tela, "mnuPRLObjEditar")
            Opcao(editar, "cboMarca", "FIAT")
            Opcao(editar, "cboModelo", "UNO MILLE FIRE")
            ' Moving this link to another model is refused while vehicles use its model. After OK,
            ' the list still shows the link's old model.
            Assert.Contains("já está em uso", ServidorFixture.Mensagem(Clica(editar, "btnOK")))
            moPrograma.Responde("OK")
            Assert.Equal({"GOL 1.0"}, Lista(tela, "dtgMarcaModeloRenavam", "nomeModelo"))
        Finally
            moPrograma.Fecha(editar, tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job08_ModeloGenerico_NovoAssociadoAoModelo()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuModeloGenerico")
        Dim editar As Form = Nothing
        Try
            ' The default search: the models awaiting their generic model, which open for the association.
            Assert.Null(Clica(tela, "btnLocalizar"))
            Assert.Contains("GOL 1.6", Lista(tela, "dtgModeloGenerico", "nomeModelo"))
            Assert.All(Lista(tela, "dtgModeloGenerico", "modeloGenerico"), Sub(g) Assert.Equal("", g))
            ' The first row is picked by position; any model of that list must open the
            ' generic-model association form.
            moPrograma.NaTela(Function() Seleciona(Campo(tela, "dtgModeloGenerico"), 0))
            editar = Clica(tela, "mnuPRLObjEditar")
            ' If the click opened anything else, such as a message box, that window's text becomes
            ' the assertion's failure message.
            Assert.True(TypeOf editar Is MIVOVIA.FrmModeloGenericoEditar, ServidorFixture.Mensagem(editar))
            moPrograma.Fecha(editar)

            ' Widening to every model lets a model that already has a generic model be found by
            ' name.
            Preenche(tela, "rbTodos", True)
            Preenche(tela, "txtModelo", "MAZDA3")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgModeloGenerico", "nomeModelo", "MAZDA3 2.0")
            editar = Clica(tela, "mnuPRLObjEditar")
            Dim novo = Clica(editar, "btnNovoModeloGenerico")
            Preenche(novo, "txtModeloGenerico", "MAZDA3 SEDAN")
            ' The new generic model is created in its own dialog. Closing it with OK opens nothing
            ' further and puts the new entry in the edit form's combo.
            Assert.Null(Clica(novo, "btnOK"))
            Assert.Equal("MAZDA3 SEDAN", moPrograma.NaTela(Function() Campo(editar, "cboModeloGenerico").Text))

            Assert.Contains("Modelo alterado com sucesso.", ServidorFixture.Mensagem(Clica(editar, "btnOK")))
            moPrograma.Responde("OK")
            Assert.Equal({"MAZDA3 SEDAN"}, Lista(tela, "dtgModeloGenerico", "modeloGenerico"))
        Finally
            moPrograma.Fecha(editar, tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job09_Componente_ArvoreDoTipoEExigenciaDeRT()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuComponente")
        Dim editar As Form = Nothing
        Try
            Opcao(tela, "cboTipoVeiculo", "AUTOMÓVEL")
            ' With ordering on, the list comes as the type's component tree, and the
            ' chassis/monobloc component is the first row.
            Preenche(tela, "rdoOrdenacaoSim", True)
            Assert.Null(Clica(tela, "btnLocalizar"))
            Dim arvore = Lista(tela, "dtgComponentes", "nomeReduzido")
            Assert.Equal("Conj. Chassi/Monobloco", arvore(0))
            ' RT reads both columns again on each call, so it follows the list after each refresh.
            ' The column name exiteRT is used as the grid defines it.
            Dim RT = Function() Lista(tela, "dtgComponentes", "exiteRT")(Array.IndexOf(Lista(tela, "dtgComponentes", "nomeReduzido"), "MOTOR"))
            Assert.Equal("Sim", RT())
            ' ativaRT turns the technical-responsible requirement back on through the dialog that
            ' mnuExigeRT opens. This brings the component back to its starting state after each
            ' change.
            Dim ativaRT = Sub()
                              Escolhe(tela, "dtgComponentes", "nomeReduzido", "MOTOR")
                              Clica(Clica(tela, "mnuExigeRT"), "btnAtivar")
                              moPrograma.Responde("OK")
                              Assert.Equal("Sim", RT())
                          End Sub

            Escolhe(tela, "dtgComponentes", "nomeReduzido", "MOTOR")
            ' The same dialog has an Inativar button. Its success message is the one asserted, and
            ' the list then shows the requirement off.
            Assert.Contains("Componentes alterados com sucesso!", ServidorFixture.Mensagem(Clica(Clica(tela, "mnuExigeRT"), "btnInativar")))
            moPrograma.Responde("OK")
            Assert.Equal("Não", RT())
            ativaRT()

            ' Editing the component from the list saves it and the list shows the change.
            Escolhe(tela, "dtgComponentes", "nomeReduzido", "MOTOR")
            ' Editar opens an MDI child, not a modal dialog, so the form is found with Aberta
            ' after a click that returns Nothing.
            Assert.Null(Clica(tela, "mnuPRLObjEditar"))
            editar = Aberta(Of MIVOVIA.FrmComponente)()
            Preenche(editar, "rdoRTNao", True)
            Assert.Contains("Alteração realizada com sucesso.", ServidorFixture.Mensagem(Clica(editar, "btnOK")))
            moPrograma.Responde("OK")
            Assert.Equal("Não", RT())
            ativaRT()
        Finally
            moPrograma.Fecha(editar, tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job10_ComponenteAdicional_PecaDiversaGanhaComponenteNoTipo()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuComponenteAdicional")
        Try
            ' Peça Origem offers the parts others come from; left blank, the type's chassis is the origin.
            Assert.Contains("MOTOR", moPrograma.NaTela(Function() ServidorFixture.Todos(Campo(tela, "cboOriginaria")).OfType(Of ComboBox).Single().Items.Cast(Of Object).Select(Function(p) CStr(CType(p, Object).nomeReduzido)).ToArray()))
            Opcao(tela, "cboPeca", "ANTENA")
            ' Before the change, the vehicle type is in the non-componentized list for this part.
            Assert.DoesNotContain("AUTO", Tipos(tela, "lstTiposVeiculoComponentizado"))
            EscolheTipo(tela, "lstTiposVeiculoNaoComponentizado", "AUTO")
            ' Adicionar only moves the type between the lists on screen. Nothing is stored until
            ' the conference dialog that OK opens is saved.
            Assert.Null(Clica(tela, "btnAdicionar"))
            Dim conferencia = Clica(tela, "btnOK")
            ' The first conference row is read in cells 0 and 2, trimmed. It must pair the type's
            ' abbreviation with the chassis/monobloc origin, since the origin combo was left
            ' blank.
            Assert.Equal({"AUTO", "CONJUNTO CHASSI/MONOBLOCO"}, moPrograma.NaTela(Function() {0, 2}.Select(Function(i) CStr(Grade(Campo(conferencia, "dtgConfere")).Rows(0).Cells(i).Value).Trim()).ToArray()))
            Assert.Contains("Registro(s) atualizado(s) com sucesso.", ServidorFixture.Mensagem(moPrograma.Responde("Salvar")))
            moPrograma.Responde("OK")
            Dim componentes As SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient))
            ' The Specified flags must be True, or XmlSerializer leaves the matching numeric
            ' fields out of the request.
            Assert.Equal("Conj. Chassi/Monobloco", componentes.consulta(New SELTETOR.CdvComponenteSoapWS.componenteED With {
                .pecaED = New SELTETOR.CdvComponenteSoapWS.pecaED With {.nroIntPeca = 12, .nroIntPecaSpecified = True},
                .tipoVeiculoED = New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED With {.codTipoVeiculo = 6, .codTipoVeiculoSpecified = True}}).componenteED1.nomeReduzido)

            ' Choosing another part and then this one again reloads both lists, so they show what
            ' was stored rather than what the screen moved.
            Opcao(tela, "cboPeca", "CALOTA")
            Opcao(tela, "cboPeca", "ANTENA")
            Assert.Contains("AUTO", Tipos(tela, "lstTiposVeiculoComponentizado"))
            Assert.DoesNotContain("AUTO", Tipos(tela, "lstTiposVeiculoNaoComponentizado"))
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job12_Credenciado_ExigenciaDeRTComVersaoELiberacaoManual()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuCredenciado")
        ' Every form opened in this test is collected here, so the Finally can close all of them,
        ' including the ones Edita opens.
        Dim abertas As New List(Of Form)
        Try
            Preenche(tela, "txtCredenciado", "24002")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Dim Edita = Function()
                            Escolhe(tela, "dtgCredenciados", "codCredenciado", "24002")
                            Clica(tela, "mnuPRLObjEditar")
                            abertas.Add(Aberta(Of MIVOVIA.FrmCredenciado)())
                            Return abertas.Last()
                        End Function
            ' Two edit windows are opened on the same dealer before either saves, so both hold the
            ' same version of the record.
            Dim primeira = Edita(), segunda = Edita()
            ' The option chosen is the opposite of the current value, so the first save is a real
            ' change whatever an earlier run left stored.
            Dim rt = If(Lista(tela, "dtgCredenciados", "exigeRT").Single() = "Sim", "rbRtNao", "rbRtSim")
            Preenche(primeira, rt, True)
            Assert.Null(Clica(primeira, "btnOK"))
            Assert.Null(Clica(tela, "btnLocalizar"))
            Assert.Equal(If(rt = "rbRtSim", "Sim", "Não"), Lista(tela, "dtgCredenciados", "exigeRT").Single())
            ' The second screen read the dealer before the first saved it: its version is stale.
            Preenche(segunda, "rbRtSim", True)
            ' The second window still holds the version from before the first save, so its save is
            ' refused with the message about another user's change.
            Assert.Contains("alterado por outro usuário", ServidorFixture.Mensagem(Clica(segunda, "btnOK")))
            moPrograma.Responde("OK")

            Escolhe(tela, "dtgCredenciados", "codCredenciado", "24002")
            Clica(tela, "mnuLiberacao")
            Dim liberacao = Aberta(Of MIVOVIA.FrmLiberacaoManual)()
            abertas.Add(liberacao)
            Opcao(liberacao, "cboTipoLiberacao", "VEÍCULO DE OUTRA UNIDADE DA FEDERAÇÃO")
            Preenche(liberacao, "txtPlacas", "IGH5J67")
            ' The expiry date is typed as text into the date field.
            Preenche(liberacao, "dthVencimento", "31/12/2030")
            Preenche(liberacao, "txtMotivo", "VEÍCULO EMPLACADO EM SC")
            Assert.Contains("Liberação incluída com sucesso.", ServidorFixture.Mensagem(Clica(liberacao, "btnOK")))
            moPrograma.Responde("OK")

            Escolhe(tela, "dtgCredenciados", "codCredenciado", "24002")
            Clica(tela, "mnuPRLObjDetalhes")
            abertas.Add(Aberta(Of MIVOVIA.FrmCredenciado)())
            ' Each row of the releases grid is joined as type|plate, so one Contains checks both
            ' columns of the new release together.
            Dim liberacoes = moPrograma.NaTela(Function() Grade(Campo(abertas.Last(), "dtgLiberacoes")).Rows.Cast(Of DataGridViewRow).
                                                   Select(Function(r) CStr(r.Cells("tipoPermissao").Value) & "|" & CStr(r.Cells("notaPlaca").Value)).ToArray())
            Assert.Contains("VEÍCULO DE OUTRA UNIDADE DA FEDERAÇÃO|IGH5J67", liberacoes)
        Finally
            ' The list screen is placed after the forms opened from it, so Fecha gets the children
            ' first.
            moPrograma.Fecha(abertas.Concat({tela}).ToArray())
        End Try
    End Sub

    <Fact>
    Public Sub Job13_JanelaIncidente_NovaComDadosDoIncidenteEInativada()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuJanela")
        Dim nova As Form = Nothing
        Try
            ' Filtered by its occurrence date, 7001 edited in its description keeps its times.
            Preenche(tela, "txtDtOcorrencia", "20/04/2024")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgJanelaIncidente", "nroIncidente", "7001")
            Assert.Null(Clica(tela, "mnuPRLObjEditar"))
            nova = Aberta(Of MIVOVIA.FrmJanelaIncidente)()
            Preenche(nova, "txtDescricao", "INDISPONIBILIDADE DO SERVIÇO DE NF-e E NFC-e")
            Assert.Contains("Janela de Incidente salva com sucesso.", ServidorFixture.Mensagem(Clica(nova, "btnOK")))
            moPrograma.Responde("OK")
            ' The edit changed only the description. The number and both times must read the same
            ' as before the save.
            Assert.Equal({"7001", "20/04/2024 08:00", "20/04/2024 12:30"}, {"nroIncidente", "dataInicial", "dataFinal"}.Select(Function(c) Lista(tela, "dtgJanelaIncidente", c).Single()))
            ' The occurrence-date filter is cleared so it does not restrict the searches that
            ' follow.
            Preenche(tela, "txtDtOcorrencia", "")

            Assert.Null(Clica(tela, "mnuPRLObjNovo"))
            nova = Aberta(Of MIVOVIA.FrmJanelaIncidente)()
            Preenche(nova, "txtNroIncidente", "7003")
            ' Typing into Text does not raise Leave, so the protected OnLeave is called through
            ' reflection. This makes the form react as if focus left the number field, and it
            ' fills the incident's data from the number.
            moPrograma.NaTela(Function() GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Campo(nova, "txtNroIncidente"), {EventArgs.Empty}))
            ' The description and occurrence date must come from the incident record. The date
            ' field's Text is read with no separators.
            Assert.Equal({"FALHA NA GRAVAÇÃO DE NOTAS DE ENTRADA", "03062024"}, moPrograma.NaTela(Function() Textos(nova, "txtDescricao", "dtOcorrencia")))
            Preenche(nova, "dthInicial", "03/06/2024")
            Preenche(nova, "dthFinal", "31/12/2099")
            Assert.Contains("Janela de Incidente salva com sucesso.", ServidorFixture.Mensagem(Clica(nova, "btnOK")))
            moPrograma.Responde("OK")

            Dim Situacao = Function() Lista(tela, "dtgJanelaIncidente", "situacao")(Array.IndexOf(Lista(tela, "dtgJanelaIncidente", "nroIncidente"), "7003"))
            Assert.Equal("Ativo", Situacao())
            Escolhe(tela, "dtgJanelaIncidente", "nroIncidente", "7003")
            Clica(tela, "mnuPRLObjInativar")
            moPrograma.Responde("OK")
            ' Inactivating the new window changes only its situation, which Situacao reads again
            ' from the refreshed list.
            Assert.Equal("Inativo", Situacao())

            ' A date-only Data Início finds the windows that start that day, whatever the hour (7002 at 14:00).
            Preenche(tela, "txtDtInicio", "13/05/2024")
            Assert.Null(Clica(tela, "btnLocalizar"))
            ' Only the window starting that day is listed. The start filter compares the date
            ' alone, not the time.
            Assert.Equal({"7002"}, Lista(tela, "dtgJanelaIncidente", "nroIncidente"))
        Finally
            moPrograma.Fecha(nova, tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job14_ExtratoSupervisaoTecnica_ArquivoDoCredenciado()
        moPrograma.Entra(Operador.Administracao)
        ' A fresh folder named with a Guid keeps runs from reading each other's files. The Finally
        ' deletes it with everything inside.
        Dim pasta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "extrato" & Guid.NewGuid.ToString("N"))).FullName
        Dim tela = moPrograma.Menu("mnuExtratoST")
        Try
            Opcao(tela, "cbCredenciado", "24001")
            Preenche(tela, "prLocalArquivo", pasta)
            Preenche(tela, "prNomeArquivo", "extrato")
            Preenche(tela, "dthSupervisao", "10/06/2024")
            Assert.Contains("Arquivo gerado com sucesso!", ServidorFixture.Mensagem(Clica(tela, "btnOK")))
            moPrograma.Responde("OK")
            ' The file is read as EXTRATO.TXT even though "extrato" was typed, so the program must
            ' write it under that exact name.
            Dim linhas = IO.File.ReadAllLines(IO.Path.Combine(pasta, "EXTRATO.TXT"))
            Assert.StartsWith("Credenciado: 24001 - ", linhas(0))
            Assert.EndsWith(": 10/06/2024", linhas(0))
            Assert.StartsWith("Itens em estoque: ", linhas(1))
        Finally
            moPrograma.Fecha(tela)
            IO.Directory.Delete(pasta, True)
        End Try
    End Sub

    <Fact>
    Public Sub Job15_Favoritos_MarcaETipoDeVeiculoIncluidosEAtivados()
        moPrograma.Entra(Operador.Credenciado)
        Dim marcas = moPrograma.Menu("mnuFavoritoMarca")
        Dim tipos As Form = Nothing, detalhes As Form = Nothing
        Try
            ' On this screen Novo adds the brand chosen in the combo at once, with no form, and
            ' shows the result as a message.
            Opcao(marcas, "cboNaoFavorita", "MAZDA")
            Assert.Contains("Marca favorita incluída com sucesso.", ServidorFixture.Mensagem(Clica(marcas, "mnuPRLObjNovo")))
            moPrograma.Responde("OK")
            Assert.Contains("MAZDA", Lista(marcas, "dtgFavoritos", "nomeMarca"))
            ' Once added, the brand is no longer offered among the non-favorite brands.
            Assert.DoesNotContain("MAZDA", moPrograma.NaTela(Function() ServidorFixture.Todos(Campo(marcas, "cboNaoFavorita")).OfType(Of ComboBox).First().Items.Cast(Of Object).Select(Function(m) CStr(CType(m, Object).nomeMarca)).ToArray()))
            ' Ativar goes to the ticked brands.
            moPrograma.NaTela(Function()
                                  ' Seleciona gives the row it selected. Its first cell, the tick
                                  ' box, is set, because Ativar acts on the ticked rows.
                                  Seleciona(Campo(marcas, "dtgFavoritos"), Array.IndexOf(Coluna(Campo(marcas, "dtgFavoritos"), "nomeMarca"), "HONDA")).Cells(0).Value = True
                                  Return True
                              End Function)
            Clica(marcas, "mnuPRLObjAtivar")
            moPrograma.Responde("OK")
            Assert.Equal("Ativo", Lista(marcas, "dtgFavoritos", "tpSituacao")(Array.IndexOf(Lista(marcas, "dtgFavoritos", "nomeMarca"), "HONDA")))

            tipos = moPrograma.Menu("mnuFavoritoTpVeiculo")
            Opcao(tipos, "cboNaoFavorito", "MOTOCICLETA")
            Assert.Contains("incluído com sucesso", ServidorFixture.Mensagem(Clica(tipos, "mnuPRLObjNovo")))
            moPrograma.Responde("OK")
            Escolhe(tipos, "dtgFavoritos", "txtDescricao", "MOTOCICLETA")
            detalhes = Clica(tipos, "mnuPRLObjDetalhes")
            ' The details window must show the logged-in dealer's code, the type and its active
            ' situation.
            Assert.Equal({"24001", "MOTOCICLETA", "ATIVO"}, moPrograma.NaTela(Function() Textos(detalhes, "txtCredenciado", "txtDescricao", "txtSituacao")))
        Finally
            moPrograma.Fecha(detalhes, tipos, marcas)
        End Try
    End Sub

    <Fact>
    Public Sub Job17_GrupoESubgrupo_NumeradoNoGrupoEFiltradoPorTipo()
        moPrograma.Entra(Operador.Credenciado)
        Dim subgrupos = moPrograma.Menu("mnuSubGrupo")
        Dim grupos As Form = Nothing, novo As Form = Nothing
        Try
            Opcao(subgrupos, "cboGrupo", "MECÂNICA")
            Assert.Null(Clica(subgrupos, "btnLocalizar"))
            ' The expected code is the group's highest subgroup code plus one: codes 1, 2 and 3
            ' would give 4. CInt fails if a listed code is not a number.
            Dim proximo = Lista(subgrupos, "dtgSubGrupos", "codigoSubGrupo").Max(Function(c) CInt(c)) + 1
            Clica(subgrupos, "mnuPRLObjNovo")
            novo = Aberta(Of MIVOVIA.FrmSubGrupo)()
            Opcao(novo, "cboGrupo", "MECÂNICA")
            Preenche(novo, "txtNomeSubgrupo", "INJEÇÃO")
            Assert.Contains("Registro(s) atualizado(s) com sucesso.", ServidorFixture.Mensagem(Clica(novo, "btnOK")))
            moPrograma.Responde("OK")
            Assert.Null(Clica(subgrupos, "btnLocalizar"))
            Assert.Equal(CStr(proximo), Lista(subgrupos, "dtgSubGrupos", "codigoSubGrupo")(Array.IndexOf(Lista(subgrupos, "dtgSubGrupos", "nomeSubGrupo"), "INJEÇÃO")))
            ' Deleted, it leaves the list.
            Escolhe(subgrupos, "dtgSubGrupos", "nomeSubGrupo", "INJEÇÃO")
            ' Excluir is reached through the grid's own item menu rather than by a control name,
            ' and it must be enabled for the selected row.
            Dim excluir = moPrograma.NaTela(Function() CType(Campo(subgrupos, "dtgSubGrupos"), NorteNix.Controls.Listas.prDataGrid).getItemMenu("mnuPRLObjExcluir"))
            Assert.True(moPrograma.NaTela(Function() excluir.Enabled))
            Assert.Contains("excluído com sucesso", ServidorFixture.Mensagem(moPrograma.Dispara(Sub() excluir.oControle.PerformClick())))
            moPrograma.Responde("OK")
            Assert.DoesNotContain("INJEÇÃO", Lista(subgrupos, "dtgSubGrupos", "nomeSubGrupo"))

            grupos = moPrograma.Menu("mnuGrupo")
            Opcao(grupos, "cboTipoVeiculo", "CAMINHÃO")
            ' The truck type has no groups, so the search answers with a message instead of
            ' filling the list.
            Assert.Contains("Nenhum grupo encontrado.", ServidorFixture.Mensagem(Clica(grupos, "btnLocalizar")))
            moPrograma.Responde("OK")
            Opcao(grupos, "cboTipoVeiculo", "AUTOMÓVEL")
            Assert.Null(Clica(grupos, "btnLocalizar"))
            ' The automobile groups must come back as exactly these two, in this order.
            Assert.Equal({"CARROCERIA", "MECÂNICA"}, Lista(grupos, "dtgGrupos", "nomeGrupo"))
        Finally
            moPrograma.Fecha(novo, grupos, subgrupos)
        End Try
    End Sub

    <Fact>
    Public Sub Job18_ComponentesAdicionais_TipoIncluidoERemovido()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuComponentesAdicionais")
        Try
            Opcao(tela, "cboPeca", "CALOTA")
            EscolheTipo(tela, "lstTiposVeiculo", "AUTO")
            Assert.Null(Clica(tela, "btnAdicionar"))
            ' Saving stores the type added on screen. The selected list is then read back to see
            ' it kept.
            Assert.Contains("Registro(s) atualizado(s) com sucesso.", ServidorFixture.Mensagem(Clica(tela, "btnSalvar")))
            moPrograma.Responde("OK")
            Assert.Contains("AUTO", Tipos(tela, "lstTiposSelecionados"))

            EscolheTipo(tela, "lstTiposSelecionados", "AUTO")
            ' Removing only moves the type on screen. The second save stores that, and the type
            ' returns to the available list.
            Assert.Null(Clica(tela, "btnRemover"))
            Clica(tela, "btnSalvar")
            moPrograma.Responde("OK")
            Assert.DoesNotContain("AUTO", Tipos(tela, "lstTiposSelecionados"))
            Assert.Contains("AUTO", Tipos(tela, "lstTiposVeiculo"))
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job32_ConsultaVeiculo_PelaCaixaDeCambio()
        moPrograma.Entra(Operador.Credenciado)
        Dim tela = moPrograma.Menu("mnuInfoVeiculo")
        Try
            moPrograma.NaTela(Function()
                                  ' The search criterion is chosen by position, not by text, so a
                                  ' change in the combo's item order changes what this test
                                  ' searches by.
                                  CType(Campo(tela, "cboCriterio"), NorteNix.Controls.prBaseCombo).SelectedIndex = 3
                                  Return True
                              End Function)
            Preenche(tela, "txtPesqCaixa", "MQ200765432")
            Assert.Null(Clica(tela, "btnOK"))
            ' The plate and both gearbox fields come from the answer to the search, so the screen
            ' must fill all three.
            Assert.Equal({"IXY9Z87", "MQ200765432", "MQ200765432"}, moPrograma.NaTela(Function() Textos(tela, "txtPlaca", "txtCxCambio", "txtCxCambio2")))
        Finally
            moPrograma.Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job38_ValidacaoMarcaModelo_DoUsuarioNoPeriodoExportada()
        moPrograma.Entra(Operador.Credenciado)
        ' The dealer has this report but not the foreign scraps one, so no separator is left above that item.
        Assert.False(moPrograma.NaTela(Function() moPrograma.ItemMenu("mnuRelatorio").DropDownItems("mnuSeparadorIntegracaoNFeSucatasEstr").Available))
        ' A Guid in the file name keeps parallel or repeated runs apart. The Finally deletes the
        ' file.
        Dim arquivo = IO.Path.Combine(IO.Path.GetTempPath(), "validacao" & Guid.NewGuid.ToString("N") & ".csv")
        Dim tela = moPrograma.Menu("mnuValidacaoMarcaModelo")
        Try
            ' The dates are typed as bare digits, day, month and year, with no separators.
            Preenche(tela, "txtDtInicio", "01012024")
            Preenche(tela, "txtDtFim", "31032024")
            Preenche(tela, "txtMatricula", "2001")
            Assert.Null(Clica(tela, "btnLocalizar"))
            ' The period and registration filter must leave exactly these two codes, in this
            ' order.
            Assert.Equal({"101001", "109003"}, Lista(tela, "dtgMarcaModeloRenavam", "codMarcaRenavam"))
            Assert.Equal({"FIAT", "UNO MILLE FIRE", "AUTOMÓVEL", "UNO", "2001"}, {"nomeMarca", "nomeModelo", "tipoVeiculo", "nomeModeloGenerico", "usuarioInclusao"}.Select(Function(c) Lista(tela, "dtgMarcaModeloRenavam", c)(0)))

            Assert.Contains("Arquivo exportado com sucesso!", ServidorFixture.Mensagem(Salva(Clica(tela, "mnuPRLObjExportar"), arquivo)))
            moPrograma.Responde("OK")
            ' Only the start of a line is checked, its semicolon-separated fields up to the
            ' generic model, so later columns may differ.
            Assert.Contains(IO.File.ReadAllLines(arquivo), Function(l) l.StartsWith("109003;HONDA/CG 150 TITAN;MOTOCICLETA;3;HONDA;3;CG 150 TITAN;MOTOCICLETA;3;CG;"))
        Finally
            moPrograma.Fecha(tela)
            IO.File.Delete(arquivo)
        End Try
    End Sub

    <Fact>
    Public Sub Job41_CertificadoCredenciamento_ArquivoDoCredenciado()
        moPrograma.Entra(Operador.Credenciado)
        Dim arquivo = IO.Path.Combine(IO.Path.GetTempPath(), "certificado" & Guid.NewGuid.ToString("N") & ".pdf")
        Dim tela = moPrograma.Menu("mnuCertificadoCredenciamento")
        Try
            Opcao(tela, "cbCredenciado", "24001")
            ' OK opens the save dialog first. The success message only follows once the file name
            ' is saved.
            Assert.Contains("Certificado emitido com sucesso.", ServidorFixture.Mensagem(Salva(Clica(tela, "btnOK"), arquivo)))
            moPrograma.Responde("OK")
            ' A file that begins with the %PDF signature is taken as a PDF the program wrote.
            Assert.StartsWith("%PDF", IO.File.ReadAllText(arquivo))

            ' A dealer the register holds no certificate for.
            Opcao(tela, "cbCredenciado", "24002")
            ' A different path is used so the failed emission does not touch the file saved above.
            Assert.Contains("Não foi possível emitir o certificado", ServidorFixture.Mensagem(Salva(Clica(tela, "btnOK"), arquivo & "2")))
            moPrograma.Responde("OK")
        Finally
            moPrograma.Fecha(tela)
            ' File.Delete raises no error when the file is missing, so the cleanup also runs when
            ' the test failed before saving.
            IO.File.Delete(arquivo)
        End Try
    End Sub
End Class
