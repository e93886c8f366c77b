Imports System.Reflection
Imports Xunit
Imports SELTETOR

' Jobs 11 (vehicles) and 23 (stock entry by components) run from their menu items, and the mends
' of the program's own code they and other jobs rest on: a list row picked enables its actions,
' the administration's Relatório menu, fields keeping what they hold, the configuration texts.
<Collection("Servidor")>
Public Class ProgramaCodigoTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>Clicks a button (or a prButton / prOkCancelarAjuda's OK) and gives the modal window it opened.</summary>
    Private Function Clica(ByVal tela As Form, ByVal sBotao As String) As Form
        Return moPrograma.Dispara(Sub() Botao(tela, sBotao).PerformClick())
    End Function

    ''' <summary>Searches the vehicle list by plate.</summary>
    Private Sub Localiza(ByVal lista As Form, ByVal sPlaca As String)
        moPrograma.Age(Sub() Campo(lista, "cbVeiculoPlaca").Text = sPlaca)
        Assert.Null(Clica(lista, "btnLocalizar"))
    End Sub

    Private Function Nova(ByVal antes As Form()) As Form
        Return moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.First(Function(f) Not antes.Contains(f)))
    End Function

    ' Job 11: the administration finds a vehicle by plate, edits its notes, and registers a new one
    ' from the state register's data (plate, chassis, brand/model, years and colour filled in).
    <Fact>
    Public Sub Veiculo_PesquisaEdicaoENovo()
        moPrograma.Entra(Operador.Administracao)
        Dim lista = moPrograma.Menu("mnuCadVeiculo")
        Dim telas As New List(Of Form) From {lista}
        Try
            Localiza(lista, "IXY9Z87")
            Dim grade = moPrograma.NaTela(Function() Campo(lista, "dtgVeiculos"))
            Assert.Equal({"VOLKSWAGEN/GOL 1.0"}, moPrograma.NaTela(Function() Coluna(grade, "marcaModeloVeiculo")))

            Dim antes = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren)
            moPrograma.Age(Sub() Seleciona(grade, 0))
            Assert.Null(Clica(lista, "mnuPRLObjEditar"))
            Dim edicao = Nova(antes)
            telas.Add(edicao)
            moPrograma.Age(Sub() Campo(edicao, "txtObservacao").Text = "PARA-CHOQUE AMASSADO, 2 PORTAS")
            Assert.Contains("alterado com sucesso", ServidorFixture.Mensagem(Clica(edicao, "btnOK")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal({"PARA-CHOQUE AMASSADO, 2 PORTAS"}, moPrograma.NaTela(Function() Coluna(grade, "Coluna7")))

            antes = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren)
            Assert.Null(Clica(lista, "mnuPRLObjNovo"))
            Dim novo = Nova(antes)
            telas.Add(novo)
            moPrograma.Age(Sub() Campo(novo, "cbPlaca").Text = "IJK2L34")
            Dim confirma = Clica(novo, "btnOK")
            Assert.Contains("Confirma a inclusão", ServidorFixture.Mensagem(confirma))
            ' Yes, its first button, in the message box's own words.
            Dim sim = moPrograma.NaTela(Function() ServidorFixture.Todos(confirma).OfType(Of Button).First().Text)
            Assert.Contains("salvo com sucesso", ServidorFixture.Mensagem(moPrograma.Responde(sim)))
            Assert.Null(moPrograma.Responde("OK"))
            Localiza(lista, "IJK2L34")
            Assert.Equal({"9BWAA05U8DP334455", "VOLKSWAGEN/GOL 1.0", "2013", "PRETA"},
                         moPrograma.NaTela(Function() {"chassiVeiculo", "marcaModeloVeiculo", "anoModeloVeiculo", "corVeiculo"}.Select(Function(c) Coluna(grade, c).Single()).ToArray()))
        Finally
            moPrograma.Fecha(telas.ToArray())
        End Try
    End Sub

    ' Job 23: the dealer types the purchase invoice's code and the vehicle's plate into the
    ' component grid (giving the write-off certificate it asks for), picks a component, marks one
    ' accepted loose unit and saves (attaching the invoice's origin document when asked for it): the
    ' stock gets the item. Then a second round on the same screen.
    <Fact>
    Public Sub EntradaPorComponente_NotaPlacaEComponenteGravamOItem()
        moPrograma.Entra(Operador.Credenciado)
        Dim estoque As CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
        Dim doVeiculo = Function() estoque.lista(New CdvEstoqueSoapWS.estoquePesqED With {.codCredenciado = ServidorFixture.CREDENCIADO}).
            Where(Function(e) e.notaFiscalEntradaED?.nroIntNotaFiscal = 2 AndAlso e.veiculoED?.txtPlaca = "IXY9Z87").Select(Function(e) e.componenteED?.nomeComponente).ToList()
        ' A component the vehicle's stock does not hold yet (each enters a vehicle once).
        Dim componente = {"FAROL DIANTEIRO DIREITO", "PARA-CHOQUE DIANTEIRO", "PORTA DIANTEIRA ESQUERDA"}.First(Function(c) Not doVeiculo().Contains(c))
        Dim tela = moPrograma.Menu("mnuEstoquePorComponente")
        Dim telas As New List(Of Form) From {tela}
        Try
            ' Salvar on the untouched row has nothing to save.
            Assert.Null(Clica(tela, "btnSalvar"))
            Dim linha = moPrograma.NaTela(Function() ServidorFixture.Todos(tela).OfType(Of CdvTVGComponentePassivo.TVGRow).First())
            Dim nf = moPrograma.NaTela(Function() linha.Controls(2).Controls(0))
            For i = 1 To 6
                Dim parte = "1002/1".Substring(0, i)
                Assert.Null(moPrograma.Dispara(Sub() nf.Text = parte))
            Next
            Dim certidao = moPrograma.Dispara(Sub() linha.Controls(3).Controls(0).Text = "IXY9Z87")
            If certidao IsNot Nothing Then
                moPrograma.Age(Sub() Campo(certidao, "txtCertidao").Text = "CB2024000123")
                Assert.Null(moPrograma.Responde("Salvar"))
            End If
            Assert.Equal({"AUTOMÓVEL", "VOLKSWAGEN", "GOL 1.0", "2012"}, moPrograma.NaTela(Function() {4, 6, 7, 8}.Select(Function(i) linha.Controls(i).Controls(0).Text).ToArray()))
            Assert.Null(moPrograma.Dispara(Sub()
                                               Dim combo = ServidorFixture.Todos(linha.Controls(9)).OfType(Of ComboBox).Single()
                                               combo.SelectedIndex = combo.FindStringExact(componente)
                                           End Sub))
            ' The first visible quantity: accepted, loose.
            Assert.Null(moPrograma.Dispara(Sub() ServidorFixture.Todos(linha.Controls(11)).OfType(Of TextBox).Single().Text = "1"))

            Dim janela = Clica(tela, "btnSalvar"), aviso As String = ""
            Do While janela IsNot Nothing
                Dim j = janela
                Select Case j.GetType.Name
                    Case "FrmDocOrigemAnexar"
                        Dim arquivo = IO.Path.Combine(IO.Path.GetTempPath(), "origem_nf_1002.pdf")
                        IO.File.WriteAllText(arquivo, "%PDF-1.4")
                        moPrograma.Age(Sub()
                                Campo(j, "txtArquivo").Text = arquivo
                                Campo(j, "txtDescricao").Text = "FATURA DO LEILÃO"
                            End Sub)
                        janela = moPrograma.Responde("Anexar")
                    Case "FrmEstoqueEntradaConferencia"
                        Assert.Equal({"1002/1 | IXY9Z87 | VOLKSWAGEN / GOL 1.0 / 2012 | " & componente & " | Aceito | 1"},
                                     moPrograma.NaTela(Function() Grade(j).Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" | ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue))).ToArray()))
                        janela = moPrograma.Responde("Salvar")
                    Case Else
                        aviso = ServidorFixture.Mensagem(j)
                        janela = moPrograma.Responde("OK")
                End Select
            Loop
            Assert.Contains("incluído(s) com sucesso", aviso)
            Assert.Contains(componente, doVeiculo())

            ' A second round: after rows copied and added and then taken away by Limpar, the fresh
            ' row asks for IMT3K21's certificate once; stored, a new row of it asks no more.
            For Each sBotao In {"btnCopiar", "btnAdicionar", "btnCopiar", "btnAdicionar", "btnLimpar", "btnOK"}
                Assert.Null(Clica(tela, sBotao))
            Next
            Dim placa = Function() moPrograma.Dispara(Sub()
                                                         Dim nova = ServidorFixture.Todos(tela).OfType(Of CdvTVGComponentePassivo.TVGRow).Last()
                                                         nova.Controls(2).Controls(0).Text = "1002/1"
                                                         nova.Controls(3).Controls(0).Text = "IMT3K21"
                                                     End Sub)
            certidao = placa()
            Assert.IsType(Of FrmCertidaoBaixa)(certidao)
            moPrograma.Age(Sub() Campo(certidao, "txtCertidao").Text = "CB2024000456")
            Assert.Null(moPrograma.Responde("Salvar"))
            Assert.Null(Clica(tela, "btnAdicionar"))
            Assert.Null(placa())
        Finally
            moPrograma.Fecha(telas.ToArray())
        End Try
    End Sub

    ' A row picked in a list screen enables the actions that need one (FrmVeiculoLista's
    ' Detalhes and Editar), and none picked disables them.
    <Fact>
    Public Sub Lista_LinhaEscolhidaHabilitaSuasAcoes()
        moPrograma.Entra(Operador.Administracao)
        Dim lista = moPrograma.Menu("mnuCadVeiculo")
        Try
            Localiza(lista, "IAB1C23")
            Dim acoes = Function() moPrograma.NaTela(Function() {"mnuPRLObjDetalhes", "mnuPRLObjEditar"}.Select(Function(n) Campo(lista, n).Enabled).ToArray())
            moPrograma.Age(Sub() Grade(Campo(lista, "dtgVeiculos")).ClearSelection())
            Assert.Equal({False, False}, acoes())
            moPrograma.Age(Sub() Seleciona(Campo(lista, "dtgVeiculos"), 0))
            Assert.Equal({True, True}, acoes())
        Finally
            moPrograma.Fecha({lista})
        End Try
    End Sub

    ' The administration's report items (pending invoice items, integration) are in a Relatório
    ' menu it can see.
    <Fact>
    Public Sub Relatorio_MenuVisivelComOsItensDaAdministracao()
        moPrograma.Entra(Operador.Administracao)
        Assert.Equal({True, True, True}, moPrograma.NaTela(Function() {"mnuRelatorio", "mnuRelatorioItensNfPendentes", "mnuIntegracaoNotasFiscais"}.Select(Function(n) moPrograma.ItemMenu(n).Available).ToArray()))
    End Sub

    ' The vehicle's details keep what its fields hold: plate and chassis with their digits, the
    ' model's name with its spaces, the notes (Letras, Numeros and LetrasNumeros fields).
    <Fact>
    Public Sub Veiculo_DetalhesMostramOQueOsCamposGuardam()
        moPrograma.Entra(Operador.Administracao)
        Dim veiculo = New CdvVeiculoSoapWS.veiculoED With {.txtPlaca = "IGH5J67", .txtChassi = "9BWAB05U2CT112244", .txtRenavam = "00456789123",
            .anoModelo = 2012, .txtCor = "PRETA", .txtObs = "FAROL DIREITO QUEBRADO, 2ª VIA DO CRV",
            .modelo = New CdvVeiculoSoapWS.modeloED With {.nomeModelo = "GOL 1.0", .marcaED = New CdvVeiculoSoapWS.marcaED With {.nomeMarca = "VOLKSWAGEN"}}}
        Dim tela = moPrograma.NaTela(Function()
                                         Dim f As New MIVOVIA.FrmVeiculo(tpAcaoTela.Pesquisa, veiculo) With {.MdiParent = moPrograma.MDI}
                                         f.Show()
                                         Return f
                                     End Function)
        Try
            Assert.Equal({"IGH5J67", "9BWAB05U2CT112244", "00456789123", "GOL 1.0", "2012", "PRETA", "FAROL DIREITO QUEBRADO, 2ª VIA DO CRV"},
                         moPrograma.NaTela(Function() Textos(tela, "txtPlaca", "txtChassi", "txtRenavam", "txtModelo", "txtAnoModelo", "txtCor", "txtObservacao")))
        Finally
            moPrograma.Fecha({tela})
        End Try
    End Sub

    ' Ajuda › Sobre › Configuração shows the minimum and recommended configuration.
    <Fact>
    Public Sub Requisitos_MostraAsConfiguracoes()
        moPrograma.Entra(Operador.Credenciado)
        Dim sobre = moPrograma.Menu("mnuASobre")
        Try
            Dim requisitos = Clica(sobre, "cmdConfiguracao")
            Dim configuracoes = moPrograma.NaTela(Function() Textos(requisitos, "lblConfigMin", "lblConfigRec"))
            Assert.All(configuracoes, Sub(t) Assert.Contains(".NET Framework", t))
            Assert.Contains("1024 x 768", configuracoes(0))
            Assert.Null(moPrograma.Responde("Fechar"))
            Assert.Null(moPrograma.Responde("Fechar"))
        Finally
            moPrograma.Fecha({sobre})
        End Try
    End Sub
End Class
