Imports Xunit

' The register jobs of ../shared/JOBS.md (5-10, 12-15, 17, 18, 32, 38, 41), each opened from its menu
' in the running program (ServidorFixture) and acted on as the user does, the result read back from
' what the server stand-in stored.
<Collection("Servidor")>
Public Class CadastrosTests
    Private ReadOnly moPrograma As ServidorFixture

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
        Return moPrograma.Dispara(Sub() botao.PerformClick())
    End Function

    ''' <summary>Picks the row of the list whose column shows that text.</summary>
    Private Sub Escolhe(ByVal tela As Control, ByVal sLista As String, ByVal sColuna As String, ByVal sTexto As String)
        moPrograma.NaTela(Function() Seleciona(Campo(tela, sLista), Array.IndexOf(Coluna(Campo(tela, sLista), sColuna), sTexto)))
    End Sub

    ''' <summary>Types into a field, or checks a box or option (Boolean).</summary>
    Private Sub Preenche(ByVal tela As Control, ByVal sNome As String, ByVal valor As Object)
        moPrograma.NaTela(Function()
                              Dim c = Campo(tela, sNome)
                              If TypeOf valor Is Boolean Then CType(c, Object).Checked = valor Else c.Text = CStr(valor)
                              Return True
                          End Function)
    End Sub

    ''' <summary>Chooses the option of a combo (a ComboBox or a control holding one) by its text.</summary>
    Private Sub Opcao(ByVal tela As Control, ByVal sCombo As String, ByVal sTexto As String)
        moPrograma.NaTela(Function()
                              Dim c = Campo(tela, sCombo)
                              Dim cb = If(TryCast(c, ComboBox), ServidorFixture.Todos(c).OfType(Of ComboBox).First())
                              cb.SelectedIndex = cb.FindStringExact(sTexto)
                              Return True
                          End Function)
    End Sub

    Private Function Lista(ByVal tela As Control, ByVal sLista As String, ByVal sColuna As String) As String()
        Return moPrograma.NaTela(Function() Coluna(Campo(tela, sLista), sColuna))
    End Function

    Private Sub Fecha(ByVal ParamArray telas As Form())
        moPrograma.NaTela(Function()
                              For Each tela In telas.Where(Function(t) t IsNot Nothing)
                                  tela.Close()
                              Next
                              Return True
                          End Function)
    End Sub

    <Fact>
    Public Sub Job05_Peca_InaptaEAptaAReposicaoMudamDeLista()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuPeca")
        Try
            Assert.Null(Clica(tela, "btnLocalizar"))
            Assert.Contains("CABEÇOTE", Lista(tela, "dtgPecas", "nomeReduzido"))
            Escolhe(tela, "dtgPecas", "nomeReduzido", "CABEÇOTE")
            Assert.Contains("inaptas", ServidorFixture.Mensagem(Clica(tela, "mnuInapta")))
            Assert.Contains("sucesso", ServidorFixture.Mensagem(moPrograma.Responde("Yes")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.DoesNotContain("CABEÇOTE", Lista(tela, "dtgPecas", "nomeReduzido"))

            Preenche(tela, "rdoReposicaoInapta", True)
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgPecas", "nomeReduzido", "CABEÇOTE")
            Clica(tela, "mnuApta")
            moPrograma.Responde("Yes")
            moPrograma.Responde("OK")
            Assert.DoesNotContain("CABEÇOTE", Lista(tela, "dtgPecas", "nomeReduzido"))
        Finally
            Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job06_Marca_NovaInativadaEAtivada()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuMarca")
        Try
            Assert.Null(Clica(tela, "mnuPRLObjNovo"))
            Dim nova = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmMarca).Single())
            Preenche(nova, "txtMarca", "CHERY")
            Assert.Contains("Marca salva com sucesso.", ServidorFixture.Mensagem(Clica(nova, "btnOK")))
            moPrograma.Responde("OK")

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
        Finally
            Fecha(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job07_MarcaModeloRenavam_AssociadaAModeloNovoFicaValidada()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuMarcaModeloRenavam")
        Dim editar As Form = Nothing
        Try
            Preenche(tela, "rdoIndSitTodos", True)
            Preenche(tela, "txtCodigo", "106010")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgMarcaModeloRenavam", "codMarcaRenavam", "106010")
            editar = Clica(tela, "mnuPRLObjEditar")
            Opcao(editar, "cboMarca", "FIAT")
            Dim novo = Clica(editar, "btnNovoModelo")
            Preenche(novo, "prMarcaModelo", "ONIX 1.4")
            Opcao(novo, "cbModeloGenerico", "UNO")
            Assert.Null(Clica(novo, "btnOK"))
            Assert.Equal("ONIX 1.4", moPrograma.NaTela(Function() Campo(editar, "cboModelo").Text))

            Assert.Null(Clica(editar, "btnOK"))
            Assert.Equal({"FIAT", "ONIX 1.4", "UNO", "Validado"}, {"nomeMarca", "nomeModelo", "modeloGenerico", "registroValidado"}.Select(Function(c) Lista(tela, "dtgMarcaModeloRenavam", c).Single()))
        Finally
            Fecha(editar, tela)
        End Try
    End Sub

    <Fact>
    Public Sub Job08_ModeloGenerico_NovoAssociadoAoModelo()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuModeloGenerico")
        Dim editar As Form = Nothing
        Try
            Preenche(tela, "rbTodos", True)
            Preenche(tela, "txtModelo", "MAZDA3")
            Assert.Null(Clica(tela, "btnLocalizar"))
            Escolhe(tela, "dtgModeloGenerico", "nomeModelo", "MAZDA3 2.0")
            editar = Clica(tela, "mnuPRLObjEditar")
            Dim novo = Clica(editar, "btnNovoModeloGenerico")
            Preenche(novo, "txtModeloGenerico", "MAZDA3 SEDAN")
            Assert.Null(Clica(novo, "btnOK"))
            Assert.Equal("MAZDA3 SEDAN", moPrograma.NaTela(Function() Campo(editar, "cboModeloGenerico").Text))

            Assert.Contains("Modelo alterado com sucesso.", ServidorFixture.Mensagem(Clica(editar, "btnOK")))
            moPrograma.Responde("OK")
            Assert.Equal({"MAZDA3 SEDAN"}, Lista(tela, "dtgModeloGenerico", "modeloGenerico"))
        Finally
            Fecha(editar, tela)
        End Try
    End Sub
End Class
