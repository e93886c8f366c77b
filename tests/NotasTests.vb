Imports Xunit
Imports NorteNix.Controls.Listas

' The invoice jobs (purchase, return, sale, write-off certificate, pending items, integration
' report) run from their menus in the running program (ServidorFixture), as the user runs them,
' each checked by what the program reads back from the server stand-in.
<Collection("Servidor")>
Public Class NotasTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>Clicks a list action as the user does (its button, else its menu item) and gives
    ''' the modal window it opened, if any.</summary>
    Private Function Acao(ByVal lista As prDataGrid, ByVal sNome As String) As Form
        Dim item = moPrograma.NaTela(Function() lista.getItemMenu(sNome))
        Assert.True(moPrograma.NaTela(Function() item.Enabled), sNome & " desabilitado")
        Return moPrograma.Dispara(Sub()
                                      If item.oBotao IsNot Nothing AndAlso item.oBotao.Visible Then item.oBotao.PerformClick() Else item.oControle.PerformClick()
                                  End Sub)
    End Function

    Private Function Clica(ByVal tela As Control, ByVal sNome As String) As Form
        Dim c = moPrograma.NaTela(Function() Campo(tela, sNome))
        Return moPrograma.Dispara(Sub()
                                      Dim b = If(TryCast(c, Button), ServidorFixture.Todos(c).OfType(Of Button).Single())
                                      b.Focus()
                                      b.PerformClick()
                                  End Sub)
    End Function

    Private Function LinhaCom(ByVal c As Control, ByVal sColuna As String, ByVal sValor As String) As Integer
        Return moPrograma.NaTela(Function() Array.IndexOf(Coluna(c, sColuna), sValor))
    End Function

    ''' <summary>The affirmative button of a Yes/No message box.</summary>
    Private Function Sim(ByVal caixa As Form) As String
        Return moPrograma.NaTela(Function() ServidorFixture.Todos(caixa).OfType(Of Button).Select(Function(b) b.Text.Replace("&", "")).First(Function(t) t = "Sim" OrElse t = "Yes"))
    End Function

    Private Sub Fecha(ByVal ParamArray telas As Form())
        moPrograma.NaTela(Function()
                              For Each tela In telas.Where(Function(t) t IsNot Nothing AndAlso Not t.IsDisposed)
                                  tela.Close()
                              Next
                              Return True
                          End Function)
    End Sub

    <Fact>
    Public Sub NotaSaida_NovaComItemPesquisadoApareceNaListaEditaEExclui()
        moPrograma.Entra(Operador.Credenciado)
        Dim lista = moPrograma.Menu("mnuNotaFiscalSaida")
        Dim nota As Form = Nothing
        Try
            Dim grade = moPrograma.NaTela(Function() CType(Campo(lista, "dtgNotaFiscal"), prDataGrid))
            Assert.Null(Acao(grade, "mnuPRLObjNovo"))
            nota = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmNotaFiscalSaida).Single())

            ' Pesquisar opens the stock picker: the motor (code 6) is chosen.
            Dim seletor = Clica(nota, "btnPesquisar")
            ' (Clicked within the picker's own modal loop, so that OK answers the Pesquisar still pending.)
            Dim estoque = moPrograma.NaTela(Function()
                                                CType(Campo(seletor, "btnLocalizar"), Button).PerformClick()
                                                Return Campo(seletor, "dtgEstoque")
                                            End Function)
            moPrograma.NaTela(Function() Seleciona(estoque, Array.IndexOf(Coluna(estoque, "colCodEstoque"), "6")))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal({"6"}, moPrograma.NaTela(Function() Coluna(Campo(nota, "dtgNotaFiscal"), "colNroIntEstoque")))

            moPrograma.NaTela(Function()
                                  Campo(nota, "txtNotaNumero").Text = "777"
                                  Campo(nota, "txtNotaSerie").Text = "1"
                                  Campo(nota, "txtNotaDataEmissao").Text = "03/06/2024"
                                  CType(Campo(nota, "cbTipoOperacao"), NorteNix.Controls.Gerais.prCombo).Value = "V"
                                  Return True
                              End Function)
            Dim aviso = Clica(nota, "btnSalvar")
            Assert.Contains("Baixa realizada com sucesso", ServidorFixture.Mensagem(aviso))
            Dim etiquetas = moPrograma.Responde("OK")
            Fecha(etiquetas)

            ' Saved, the list searches again and shows it; Editar opens it with its item, and it
            ' saves again as it is.
            Dim iLinha = LinhaCom(grade, "colNumeroSerie", "777/1")
            Assert.True(iLinha >= 0)
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            Assert.Null(Acao(grade, "mnuPRLObjEditar"))
            nota = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmNotaFiscalSaida).Single())
            Assert.Equal({"6", "MOTOR COMPLETO"}, moPrograma.NaTela(Function() {Coluna(Campo(nota, "dtgNotaFiscal"), "colNroIntEstoque")(0), Coluna(Campo(nota, "dtgNotaFiscal"), "colComponente")(0)}))
            Assert.Contains("Baixa realizada com sucesso", ServidorFixture.Mensagem(Clica(nota, "btnSalvar")))
            Assert.Null(moPrograma.Responde("OK"))

            ' Excluir takes it off the list.
            iLinha = LinhaCom(grade, "colNumeroSerie", "777/1")
            moPrograma.NaTela(Function() Seleciona(grade, iLinha))
            Dim confirma = Acao(grade, "mnuPRLObjExcluir")
            Assert.Contains("Registro excluído", ServidorFixture.Mensagem(moPrograma.Responde(Sim(confirma))))
            Assert.Null(moPrograma.Responde("OK"))
            Assert.Equal(-1, LinhaCom(grade, "colNumeroSerie", "777/1"))
        Finally
            Fecha(nota, lista)
        End Try
    End Sub
    <Fact>
    Public Sub ItensNotaPendentes_ArquivosDetalhadoEResumidoComAsColunasDoCabecalho()
        moPrograma.Entra(Operador.Administracao)
        Dim tela = moPrograma.Menu("mnuRelatorioItensNfPendentes")
        Dim pasta = IO.Path.Combine(IO.Path.GetTempPath(), "pendentes" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(pasta)
        Try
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
            Assert.Equal({"24001", "IMT3K21", "1002", "1", "1002/1", "11/04/2024", CStr((Date.Today - #4/11/2024#).Days)}, linha.Take(7))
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
            Assert.Equal({"501"}, moPrograma.NaTela(Function() Coluna(lista, "numero")))
            moPrograma.NaTela(Function() Seleciona(lista, 0))
            Assert.Null(Acao(lista, "mnuPRLObjDetalhes"))
            detalhes = moPrograma.NaTela(Function() moPrograma.MDI.MdiChildren.OfType(Of PRACDVRPT.FrmNotaFiscalDetalhes).Single())
            Assert.Equal({"501", "1", "V", "24001", "02/05/2024", "02/05/2024"},
                         moPrograma.NaTela(Function() Textos(detalhes, "txtNotaNumero", "txtNotaSerie", "txtTipoOperacao", "codCredenciado").Concat(
                             {"txtNotaDataEmissao", "txtNotaDataAquisicao"}.Select(Function(n) CType(Campo(detalhes, n), NorteNix.Controls.Gerais.prDataHora).TextMask))))

            sucatas = moPrograma.Menu("mnuRelSucatasEstrangeiras")
            Assert.Contains("JM1BL1SF8A1234567", moPrograma.NaTela(Function()
                                                                      CType(Campo(sucatas, "btnLocalizar"), Button).PerformClick()
                                                                      Return Coluna(Campo(sucatas, "dtgSucatas"), "chassi")
                                                                  End Function))
        Finally
            Fecha(detalhes, sucatas, integracao)
        End Try
    End Sub
End Class
