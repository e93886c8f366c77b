Imports Xunit
Imports SELTETOR
Imports NorteNix.Servidor

' The web services through the program's own proxies and helpers, as its screens call them, against
' the server stand-in (ServidorFixture): one class per family of services.

<Collection("Servidor")>
Public Class PecaServicoTests
    <Fact>
    Public Sub Peca_IncluiAlteraListaEConsulta()
        Dim ws As CdvPecaSoapWS.PecaSoapClient = CCdvGen.CreateWS(GetType(CdvPecaSoapWS.PecaSoapClient))
        Dim peca = ws.inclui(New CdvPecaSoapWS.pecaED With {.nomeCompleto = "RETROVISOR EXTERNO DIREITO", .nomeReduzido = "RETROVISOR", .indDiversa = "N", .indConjunto = "N", .tpSituacao = "A"})
        Assert.True(peca.nroIntPeca > 8)
        peca.nomeReduzido = "RETROVISOR DD"
        ws.altera(peca)
        Assert.Equal("RETROVISOR DD", CCdvGen.consultaNomePeca(peca.nroIntPeca))

        Dim combo As New NorteNix.Controls.Gerais.prCombo
        CCdvGen.montaComboPeca(combo, False, tpIndSimNao.Nao, tpSituacao.Ativos)
        Dim nomes = combo.Items.Cast(Of CdvPecaSoapWS.pecaED).Select(Function(p) p.nomeReduzido).ToList()
        Assert.Equal(nomes.OrderBy(Function(n) n, StringComparer.Ordinal), nomes)
        Assert.Contains("RETROVISOR DD", nomes)
        Assert.DoesNotContain("RODA", nomes)

        Dim rn As CdvPecaWS.CdvPecaRNImplClient = FunServ.CreateObjWebService(GetType(CdvPecaWS.CdvPecaRNImplClient))
        Assert.Equal("RETROVISOR EXTERNO DIREITO", rn.consultaSimples(New CdvPecaWS.pecaED With {.nroIntPeca = peca.nroIntPeca, .nroIntPecaSpecified = True}).nomeCompleto)
    End Sub
End Class

<Collection("Servidor")>
Public Class MarcaServicoTests
    <Fact>
    Public Sub Marca_IncluiAlteraEListaComModelosETipos()
        Dim ws As CdvMarcaSoapWS.MarcaSoapClient = CCdvGen.CreateWS(GetType(CdvMarcaSoapWS.MarcaSoapClient))
        Dim auto As New CdvMarcaSoapWS.tipoVeiculoED With {.codTipoVeiculo = 6, .codTipoVeiculoSpecified = True}
        Dim marca = ws.inclui(New CdvMarcaSoapWS.marcaED With {.nomeMarca = "RENAULT", .tpSituacao = "A", .tipoVeiculoED = auto})
        marca.nomeMarca = "RENAULT DO BRASIL"
        ws.altera(marca)

        Assert.Equal({"FIAT", "MAZDA", "RENAULT DO BRASIL", "VOLKSWAGEN"}, CCdvGen.montaListaMarca(auto, tpSituacao.Ativos).Select(Function(m) m.nomeMarca))
        Assert.Equal("UNO MILLE FIRE", CCdvGen.montaListaModelo(New CdvMarcaSoapWS.marcaED With {.nroIntMarca = 1}, tpSituacao.Ativos).Single().nomeModelo)
        Assert.Equal({"AUTOMÓVEL", "CAMINHÃO", "MOTOCICLETA"}, CCdvGen.listaTipoVeiculo(tpSituacao.Ativos).Select(Function(t) t.txtDescricao))

        Dim rn As CdvMarcaWS.CdvMarcaRNImplClient = FunServ.CreateObjWebService(GetType(CdvMarcaWS.CdvMarcaRNImplClient))
        Assert.Equal("RENAULT DO BRASIL", rn.consultaSimples(New CdvMarcaWS.marcaED With {.nroIntMarca = marca.nroIntMarca, .nroIntMarcaSpecified = True}).nomeMarca)
    End Sub
End Class

<Collection("Servidor")>
Public Class PessoaServicoTests
    <Fact>
    Public Sub Fornecedor_IncluiAlteraListaEConsulta()
        Dim ws As CdvPessoaSoapWS.PessoaSoapClient = CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
        Dim cred = ServidorFixture.CREDENCIADO
        Dim forn = ws.inclui(New CdvPessoaSoapWS.pessoaED With {.codCredenciadoCadastro = cred, .nomePessoa = "FERRO VELHO NORTE LTDA", .tpPessoa = "J",
                                                                  .nroCnpjcpf = "11444777000161", .indFornecedor = "S", .indCredenciado = "N", .nomeBairro = "CENTRO", .txtUf = "RS"})
        Assert.Equal("A", forn.tpSituacao)
        forn.nomeBairro = "NITERÓI"
        ws.altera(forn)

        Dim lista = ws.listaFornecedoresNaoCredenciados(New CdvPessoaSoapWS.pessoaED With {.codCredenciadoCadastro = cred, .tpSituacao = "A"})
        Assert.Equal({"FERRO VELHO NORTE LTDA", "JOÃO DA SILVA", "SEGURADORA PAMPA S.A."}, lista.Select(Function(p) p.nomePessoa).OrderBy(Function(n) n))

        Dim rn As CdvPessoaWS.CdvPessoaRNImplClient = FunServ.CreateObjWebService(GetType(CdvPessoaWS.CdvPessoaRNImplClient))
        Assert.Equal("NITERÓI", rn.consultaSimples(New CdvPessoaWS.pessoaED With {.nroIntPessoa = forn.nroIntPessoa, .nroIntPessoaSpecified = True}).nomeBairro)
        Assert.Equal("DESMONTE CENTRAL LTDA", rn.pesquisaCredenciado(New CdvPessoaWS.pessoaED With {.codCredenciado = cred}, Nothing).Single().nomePessoa)
    End Sub
End Class

<Collection("Servidor")>
Public Class NotaFiscalServicoTests
    <Fact>
    Public Sub NotaFiscal_IncluiComItemAlteraListaEConsulta()
        Dim ws As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
        Dim nf = ws.inclui(New CdvNotaFiscalSoapWS.notaFiscalED With {.codCredenciado = ServidorFixture.CREDENCIADO, .tpNotaFiscal = "E", .tpOperacao = "C",
            .nroNumero = 1003, .nroNumeroSpecified = True, .nroSerie = "1", .nroNumeroInformadoCdv = "1003/1", .dthEmissao = #6/3/2024#, .dthEmissaoSpecified = True,
            .valorNotaFiscal = 1200, .valorNotaFiscalSpecified = True, .pessoa = New CdvNotaFiscalSoapWS.pessoaED With {.nroIntPessoa = 3, .nroIntPessoaSpecified = True}}, 0)
        Dim itens = ws.salvarItemNotaFiscal(New CdvNotaFiscalSoapWS.notaFiscalItemED With {.codTipoItem = 1, .codTipoItemSpecified = True, .qtdInformada = 1, .qtdInformadaSpecified = True,
            .notaFiscalCompra = New CdvNotaFiscalSoapWS.notaFiscalED With {.nroIntNotaFiscal = nf.nroIntNotaFiscal, .nroIntNotaFiscalSpecified = True},
            .veiculo = New CdvNotaFiscalSoapWS.veiculoED With {.txtPlaca = "IBC4D56", .txtChassi = "9BD15822AB7654321"},
            .modelo = New CdvNotaFiscalSoapWS.modeloED With {.nroIntModelo = 1, .nroIntModeloSpecified = True},
            .tipoVeiculoED = New CdvNotaFiscalSoapWS.tipoVeiculoED With {.codTipoVeiculo = 1, .codTipoVeiculoSpecified = True}}, New Long() {})
        Assert.Equal("IBC4D56", itens.Single().veiculo.txtPlaca)
        nf.valorNotaFiscal = 1500
        ws.altera(nf)

        Dim notas = ws.lista(New CdvNotaFiscalSoapWS.notaFiscalPesqED With {.codCredenciado = ServidorFixture.CREDENCIADO, .tpNotaFiscal = "E",
                                                                             .dtEmissaoIni = #6/1/2024#, .dtEmissaoIniSpecified = True, .dtEmissaoFim = #6/30/2024#, .dtEmissaoFimSpecified = True})
        Assert.Equal("1003/1", notas.Single().nroNumeroInformadoCdv)
        Dim consultada = ws.consulta(New CdvNotaFiscalSoapWS.notaFiscalED With {.nroIntNotaFiscal = nf.nroIntNotaFiscal, .nroIntNotaFiscalSpecified = True})
        Assert.Equal(1500.0, consultada.valorNotaFiscal)
        Assert.Equal("JOÃO DA SILVA", consultada.pessoa.nomePessoa)

        ' The support sheet of the new invoice (005 FrmRelApoio) lists the vehicle just saved on it.
        Dim apoio = ws.gerarRelatorioApoioSucata(New CdvNotaFiscalSoapWS.relatorioApoioVO With {.codCredenciado = ServidorFixture.CREDENCIADO, .nroInformadoCdv = "1003/1"}).Single()
        Assert.Equal({"IBC4D56", "FIAT", "UNO MILLE FIRE"}, {apoio.txtPlaca, apoio.nomeMarca, apoio.nomeModelo})

        Dim rn As CdvNotaFiscalWS.CdvNotaFiscalRNImplClient = FunServ.CreateObjWebService(GetType(CdvNotaFiscalWS.CdvNotaFiscalRNImplClient))
        Assert.Equal(1003L, rn.consultaSimples(New CdvNotaFiscalWS.notaFiscalED With {.nroIntNotaFiscal = nf.nroIntNotaFiscal, .nroIntNotaFiscalSpecified = True}).nroNumero)
    End Sub

    <Fact>
    Public Sub NotaFiscal_XmlDaNFeERelatorios()
        Dim ws As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
        ' 003 FrmNotaFiscalConsulta: the sale invoice 501 of the dealer, read back by the program's nfeProc.
        Dim nfe As New nfeProc(ws.consultaXmlNFe("43240511222333000181550010000005011000005010"))
        Assert.Equal({"501", "DESMONTE CENTRAL LTDA", "MARIA SOUZA", "1- Saída", "143240000000501"},
                     {nfe.DanfeNumero, nfe.DanfeIdentificacaoEmitente, nfe.DestNome, nfe.DanfeEntradaSaida, nfe.DanfeProtocoloAutorizacao})
        Assert.Equal(450D, Decimal.Parse(nfe.ImpValTotNota, Globalization.CultureInfo.CurrentUICulture))
        Assert.Equal("PARA-CHOQUE DIANTEIRO", nfe.Itens.Single().xProd)

        ' 005: components of invoice 1002/1, foreign scrap vehicles, each dealer's last integrated invoice.
        Dim comp = ws.gerarRelatorioApoioComponente(New CdvNotaFiscalSoapWS.relatorioApoioVO With {.codCredenciado = ServidorFixture.CREDENCIADO, .nroInformadoCdv = "1002/1"}).Single()
        Assert.Equal({"PORTA DE", "2"}, {comp.nomeReduzido, CStr(comp.qtdInformada)})
        Dim estrangeira = ws.listaRelatorioSucatasEstrangeiras(New CdvNotaFiscalSoapWS.pesquisaRelSucatasEstrangeirasVO With {.codCredenciado = ServidorFixture.CREDENCIADO}).Single()
        Assert.Equal({"JM1BL1SF8A1234567", "1002"}, {estrangeira.chassi, CStr(estrangeira.numero)})
        Dim ultima = ws.listaUltimaNotaCredenciados(New CdvNotaFiscalSoapWS.pesquisaIntegracaoNotasFiscaisVO With {.cnpj = "11.222.333/0001-81"}, False).Single()
        Assert.Equal({"501", "V", "N"}, {CStr(ultima.numero), ultima.tpOperacao, ultima.indDestinatarioCdv})
    End Sub
End Class

<Collection("Servidor")>
Public Class EstoqueServicoTests
    <Fact>
    Public Sub Estoque_EntradaListaAlteraEConsulta()
        Dim ws As CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
        Dim veiculo As New CdvEstoqueSoapWS.veiculoED With {.nroIntVeiculo = 2, .nroIntVeiculoSpecified = True}
        Dim entrada As New CdvEstoqueSoapWS.estoqueEntradaED With {.qtdInformada = 1, .qtdInformadaSpecified = True, .codSitPecaEstoque = 1, .codSitPecaEstoqueSpecified = True, .veiculo = veiculo,
            .componente = New CdvEstoqueSoapWS.componenteED With {.nroIntComponente = 4, .nroIntComponenteSpecified = True},
            .modelo = New CdvEstoqueSoapWS.modeloED With {.nroIntModelo = 2, .nroIntModeloSpecified = True},
            .notaFiscalEntrada = New CdvEstoqueSoapWS.notaFiscalED With {.nroIntNotaFiscal = 2, .nroIntNotaFiscalSpecified = True}}
        Assert.Equal(1, ws.salvarPorComponente({entrada}, ServidorFixture.CREDENCIADO))

        Dim item = ws.lista(New CdvEstoqueSoapWS.estoquePesqED With {.codCredenciado = ServidorFixture.CREDENCIADO, .veiculoED = veiculo}).Single()
        Assert.Equal({"PORTA DIANTEIRA ESQUERDA", "IXY9Z87", "1002/1"}, {item.componenteED.nomeComponente, item.veiculoED.txtPlaca, item.notaFiscalEntradaED.nroNumeroInformadoCdv})
        Assert.Equal(8L, item.nroSequencialCdv)
        item.codSitPecaEstoque = 2
        ws.alteraEstoque(item)
        Assert.Equal(2L, ws.consulta(New CdvEstoqueSoapWS.estoqueED With {.nroIntEstoque = item.nroIntEstoque, .nroIntEstoqueSpecified = True}).codSitPecaEstoque)
    End Sub
End Class

<Collection("Servidor")>
Public Class VeiculoServicoTests
    <Fact>
    Public Sub Veiculo_BasesEstadualENacional()
        ' By engine number: circulating in the state base, written off in the national one (dadosBIN).
        Dim vei = CCdvGen.sisConsultaVeiSOAP(New SisVeiculoSoapWS.veiculoPedido With {.motor = "CCR123456"}, True)
        Assert.Equal({"IXY9Z87", "3"}, {vei.placa, CStr(vei.codSituacao)})

        ' 003 FrmConsultaVeiculo: a gearbox number gives the chassis; a vehicle of another state is only in the national base.
        Dim json = CCdvGen.consultaVeiculoPorCaixaDeCambio("C510A123456")
        Dim chassi = XElement.Load(Runtime.Serialization.Json.JsonReaderWriterFactory.CreateJsonReader(Text.Encoding.UTF8.GetBytes(json), Xml.XmlDictionaryReaderQuotas.Max)).Element("chassi").Value
        Assert.Equal("9BD15822AB1234567", chassi)
        Dim pedido As New SisVeiculoSoapWS.veiculoPedido With {.placa = "MZZ4E56"}
        Assert.Null(CCdvGen.sisConsultaVeiSOAP(pedido, True, True))
        pedido.dadosBIN = True : pedido.dadosBINSpecified = True
        Assert.Equal("SC", CCdvGen.sisConsultaVeiSOAP(pedido, True, True).ufPlaca)
    End Sub
End Class
