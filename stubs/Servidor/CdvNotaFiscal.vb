' Part of the stand-in web-service server (see Servidor.vb): invoices (notaFiscal), their items
' (notaFiscalItem: a scrapped vehicle or a component bought), the origin documents attached to
' items and their evaluation.

Public Class CdvNotaFiscalSoap
    Inherits Servico
    Private ReadOnly moConteudos As New Dictionary(Of Long, String)

    Public Sub New()
        MyBase.New("notaFiscal")
    End Sub

    Private Shared Function Nf(k As Object) As Func(Of Object, Boolean)
        Return Function(x) Object.Equals(Le(Le(x, "notaFiscalCompra"), "nroIntNotaFiscal"), CLng(k))
    End Function

    ''' <summary>Invoices that match, within the issue and typing date ranges.</summary>
    Public Overrides Function lista(criterio As Object) As Object
        Return Loja.Lista(Ent, criterio).Where(Function(n) Faixa(n, criterio, "dthEmissao", "dtEmissaoIni", "dtEmissaoFim") AndAlso Faixa(n, criterio, "ctrDthInc", "dtDigitacaoIni", "dtDigitacaoFim")).ToArray()
    End Function

    Public Overloads Function inclui(obj As Object, nroIntVpd As Long) As Object
        If Not Preenchido(obj, "tpSituacao") Then Define(obj, "tpSituacao", "A")
        Return inclui(obj)
    End Function

    ''' <summary>A new invoice comes with key 0 (flagged as sent): the server gives it one. It keeps
    ''' its person's name and document, as the lists show them.</summary>
    Public Overrides Function inclui(obj As Object) As Object
        If CLng(If(Le(obj, "nroIntNotaFiscal"), 0L)) <= 0 Then Define(obj, "nroIntNotaFiscal", Nothing)
        Completa(obj)
        For Each c In {"nomePessoa", "nroCnpjcpf"}.Where(Function(x) Not Preenchido(obj, x))
            Define(obj, c, Le(Le(obj, "pessoa"), c))
        Next
        Return MyBase.inclui(obj)
    End Function

    Private Sub ExcluiNota(obj As Object)
        Dim k = Le(Guardado(Ent, obj), "nroIntNotaFiscal")
        If Registros("estoque").Any(Function(e) Object.Equals(Le(Le(e, "notaFiscalEntradaED"), "nroIntNotaFiscal"), k)) Then
            Throw New Exception("Não é possível excluir a nota fiscal: há itens de estoque vinculados a ela.")
        End If
        Registros("notaFiscalItem").RemoveAll(Function(i) Nf(k)(i))
        For Each e In Registros("estoque").Where(Function(x) Object.Equals(Le(Le(x, "notaFiscalSaidaED"), "nroIntNotaFiscal"), k) OrElse Object.Equals(Le(Le(x, "notaFiscalRetornoED"), "nroIntNotaFiscal"), k))
            If Object.Equals(Le(Le(e, "notaFiscalSaidaED"), "nroIntNotaFiscal"), k) Then Define(e, "notaFiscalSaidaED", Nothing)
            If Object.Equals(Le(Le(e, "notaFiscalRetornoED"), "nroIntNotaFiscal"), k) Then Define(e, "notaFiscalRetornoED", Nothing)
        Next
        exclui(obj)
    End Sub

    Public Sub excluiNotaCompra(obj As Object)
        ExcluiNota(obj)
    End Sub

    Public Sub excluiNotaRetorno(obj As Object)
        ExcluiNota(obj)
    End Sub

    Public Sub excluiNotaSaida(obj As Object)
        ExcluiNota(obj)
    End Sub

    Public Function listaNotaFiscalItem(criterio As Object) As Object
        Return Loja.Lista("notaFiscalItem", criterio)
    End Function

    ''' <summary>Saves an item (its vehicle too); a vehicle already on another invoice is refused.</summary>
    Public Function salvarItemNotaFiscal(item As Object, nroIntVpdList As Object) As Object
        Dim kNf = Le(Le(item, "notaFiscalCompra"), "nroIntNotaFiscal")
        Dim vei = Le(item, "veiculo")
        If Preenchido(vei, "txtPlaca") OrElse Preenchido(vei, "txtChassi") Then
            Dim mesmo = Function(v As Object) (Preenchido(vei, "txtPlaca") AndAlso String.Equals(CStr(Le(v, "txtPlaca")), CStr(Le(vei, "txtPlaca")), StringComparison.OrdinalIgnoreCase)) OrElse
                                             (Preenchido(vei, "txtChassi") AndAlso String.Equals(CStr(Le(v, "txtChassi")), CStr(Le(vei, "txtChassi")), StringComparison.OrdinalIgnoreCase))
            If Loja.Lista("notaFiscalItem", Nothing).Any(Function(i) Not Nf(kNf)(i) AndAlso Le(i, "veiculo") IsNot Nothing AndAlso mesmo(Le(i, "veiculo"))) Then
                Throw New Exception("Este veiculo já está salvo em outra Nota Fiscal.")
            End If
            Dim guardado = Registros("veiculo").FirstOrDefault(Function(v) mesmo(v))
            Define(item, "veiculo", If(guardado, Loja.Inclui("veiculo", vei)))
        End If
        If Not Preenchido(item, "tpSituacao") Then Define(item, "tpSituacao", "A")
        Dim salvo = If(Preenchido(item, "nroIntNotaFiscalItem"), Loja.Altera("notaFiscalItem", item), Loja.Inclui("notaFiscalItem", item))
        For Each vpd In If(CType(nroIntVpdList, IEnumerable), New Object() {})
            Dim d = PorChave("documentoOrigem", vpd)
            If d Is Nothing Then Continue For
            ' Attached before the item was saved (FrmDocOrigemSucatas), in the invoice's slot: now the item's, with its plate.
            Define(d, "nroIntNotaFiscalItem", Le(salvo, "nroIntNotaFiscalItem"))
            Define(d, "txtPlaca", Le(Le(salvo, "veiculo"), "txtPlaca")) : Define(d, "txtChassi", Le(Le(salvo, "veiculo"), "txtChassi"))
        Next
        Return Loja.Lista("notaFiscalItem", Nothing).Where(Nf(kNf)).ToArray()
    End Function

    ''' <summary>An item whose stock was already entered cannot go.</summary>
    Public Sub excluiItemNF(item As Object)
        Dim r = Guardado("notaFiscalItem", item)
        If CStr(Le(r, "indEstoqueIncluido")) = "S" Then Throw New Exception("Não é possível remover os itens que já possuem estoque incluído.")
        Registros("notaFiscalItem").Remove(r)
    End Sub

    ' The invoice's own document (FrmDocOrigemAnexar, ORIGEM_NF) carries the invoice in the item slot.
    Private Shared Function DaPropriaNota(d As Object) As Boolean
        Return CLng(If(Le(d, "tipoOrigem"), 0)) = SELTETOR.moduloVpdEnum.ORIGEM_NF
    End Function

    Private Function DocumentosDaNota(nroIntNotaFiscal As Long) As List(Of Object)
        Dim itens = Registros("notaFiscalItem").Where(Nf(nroIntNotaFiscal)).Select(Function(i) Le(i, "nroIntNotaFiscalItem")).ToList()
        Return Loja.Lista("documentoOrigem", Nothing).Where(Function(d) If(DaPropriaNota(d), CLng(Le(d, "nroIntNotaFiscalItem")) = nroIntNotaFiscal, itens.Contains(Le(d, "nroIntNotaFiscalItem")))).ToList()
    End Function

    Public Function adicionaDocumento(conteudoBase64 As String, nomeArquivo As String, observacao As String, nroIntNfItem As Long, tipoOrigem As Long) As Long
        Dim item = If(tipoOrigem = SELTETOR.moduloVpdEnum.ORIGEM_NF, Nothing, PorChave("notaFiscalItem", nroIntNfItem))
        Dim vei = Le(Completa(Clona(If(item, New Object()))), "veiculo")
        Dim d = Loja.Inclui("documentoOrigem", New Dictionary(Of String, Object) From {{"nomeArquivo", nomeArquivo}, {"historicoObservacao", observacao},
            {"nroIntNotaFiscalItem", nroIntNfItem}, {"tipoOrigem", tipoOrigem}, {"txtPlaca", Le(vei, "txtPlaca")}, {"txtChassi", Le(vei, "txtChassi")}})
        Dim k = CLng(Le(d, "nroIntDocProcVpd"))
        Define(PorChave("documentoOrigem", k), "nroProcessoVpd", k)
        moConteudos(k) = conteudoBase64
        Return k
    End Function

    Public Function abrirDocumento(nroProcesso As String, nroIntModulo As Long, nroIntDocProc As Long) As String
        If Not moConteudos.ContainsKey(nroIntDocProc) Then Throw New Exception("Documento não encontrado.")
        Return moConteudos(nroIntDocProc)
    End Function

    Public Sub excluirDocumento(nroIntVpd As Long)
        Registros("documentoOrigem").Remove(Guardado("documentoOrigem", New Dictionary(Of String, Object) From {{"nroIntDocProcVpd", nroIntVpd}}))
        moConteudos.Remove(nroIntVpd)
    End Sub

    Public Function listaDocumentos(nroIntNotaFiscal As Long) As Object
        Return DocumentosDaNota(nroIntNotaFiscal).ToArray()
    End Function

    Public Function quantidadeAnexos(nroIntNotaFiscal As Long, txtPlaca As String, txtChassi As String) As Integer
        Return DocumentosDaNota(nroIntNotaFiscal).Where(Function(d) (String.IsNullOrEmpty(txtPlaca) OrElse CStr(Le(d, "txtPlaca")) = txtPlaca) AndAlso (String.IsNullOrEmpty(txtChassi) OrElse CStr(Le(d, "txtChassi")) = txtChassi)).Count()
    End Function

    ''' <summary>The invoice's origin document is required while it has none (its callers then attach one to the invoice).</summary>
    Public Function exigirDocumentoOrigem(nroIntNf As Long) As Boolean
        ' Scrap of an invoice issued before 3 Nov 2021 needs no document (FrmItensNotaFiscalCompra saves it without).
        If CDate(Le(PorChave(Ent, nroIntNf), "dthEmissao")) < #11/3/2021# Then Return False
        Return Not DocumentosDaNota(nroIntNf).Any(Function(d) DaPropriaNota(d))
    End Function

    Public Function listaPlacaChassisNotaFiscal(nroIntNotaFiscal As Long) As Object
        Return Loja.Lista("notaFiscalItem", Nothing).Where(Nf(nroIntNotaFiscal)).Where(Function(i) Le(i, "veiculo") IsNot Nothing).Select(Function(i) New Dictionary(Of String, Object) From {
            {"codTipoItem", CStr(Le(i, "codTipoItem"))}, {"nroIntNotaFiscalItem", Le(i, "nroIntNotaFiscalItem")},
            {"placaChassi", If(Preenchido(Le(i, "veiculo"), "txtPlaca"), Le(Le(i, "veiculo"), "txtPlaca"), Le(Le(i, "veiculo"), "txtChassi"))}}).ToArray()
    End Function

    ' Evaluation of an invoice's documents: indAprovado on each document and one record per invoice.
    Private Sub Avalia(nroIntNotaFiscal As Long, nroIntItem As Long, indAprovado As String, txtObservacao As String)
        For Each d In DocumentosDaNota(nroIntNotaFiscal).Where(Function(x) nroIntItem = 0 OrElse Object.Equals(Le(x, "nroIntNotaFiscalItem"), nroIntItem))
            Dim r = PorChave("documentoOrigem", Le(d, "nroIntDocProcVpd"))
            Define(r, "indAprovado", indAprovado)
            Define(r, "avaliacaoObservacao", txtObservacao)
        Next
        Registros("avaliacao").RemoveAll(Function(a) Object.Equals(Le(a, "nroIntNotaFiscal"), nroIntNotaFiscal))
        Loja.Inclui("avaliacao", New Dictionary(Of String, Object) From {{"nroIntNotaFiscal", nroIntNotaFiscal}, {"avaliacao", indAprovado}, {"avaliador", Sessao.Operador}})
    End Sub

    Public Sub avaliarNotaFiscal(nroIntNotaFiscal As Long, indAprovado As String, txtObservacao As String, enviarEmail As Boolean)
        Avalia(nroIntNotaFiscal, 0, indAprovado, txtObservacao)
    End Sub

    Public Sub avaliarSucata(nroIntNotaFiscal As Long, indAprovado As String, txtObservacao As String, enviarEmail As Boolean)
        Avalia(nroIntNotaFiscal, 0, indAprovado, txtObservacao)
    End Sub

    Public Sub avaliarEstrangeiro(nroIntNotaFiscal As Long, nroIntNotaFiscalItem As Long, indAprovado As String, txtObservacao As String, enviarEmail As Boolean)
        Avalia(nroIntNotaFiscal, nroIntNotaFiscalItem, indAprovado, txtObservacao)
    End Sub

    Public Function consultaAvaliacao(nroIntNotaFiscal As Long) As Object
        ' An invoice not yet evaluated gives an evaluation without result (the list's Anexos and Avaliador cells empty).
        Return If(Avaliacao(nroIntNotaFiscal), New Dictionary(Of String, Object) From {{"nroIntNotaFiscal", nroIntNotaFiscal}})
    End Function

    Private Shared Function Avaliacao(nroIntNotaFiscal As Long) As Object
        Return Loja.Lista("avaliacao", Nothing).FirstOrDefault(Function(a) Object.Equals(Le(a, "nroIntNotaFiscal"), nroIntNotaFiscal))
    End Function

    ''' <summary>Entry is blocked for a vehicle whose documents were rejected.</summary>
    Public Function bloqueioAvaliacao(nroIntNotaFiscal As Long, txtChassi As String) As Boolean
        Return DocumentosDaNota(nroIntNotaFiscal).Any(Function(d) CStr(Le(d, "indAprovado")) = "N" AndAlso (String.IsNullOrEmpty(txtChassi) OrElse CStr(Le(d, "txtChassi")) = txtChassi))
    End Function

    Private Function NotasCom(codCredenciado As String, teste As Func(Of List(Of Object), Boolean)) As Object()
        Return Loja.Lista(Ent, Nothing).Where(Function(n) (codCredenciado Is Nothing OrElse CStr(Le(n, "codCredenciado")) = codCredenciado) AndAlso teste(DocumentosDaNota(CLng(Le(n, "nroIntNotaFiscal"))))).ToArray()
    End Function

    Public Function listaNotasAnexosReprovados(codCredenciado As String) As Object
        Return NotasCom(codCredenciado, Function(d) d.Any(Function(x) CStr(Le(x, "indAprovado")) = "N"))
    End Function

    Public Function listaNFPendenteEstrangeiro() As Object
        Return NotasCom(Nothing, Function(d) d.Any(Function(x) Not Preenchido(x, "indAprovado")))
    End Function

    ''' <summary>
    ''' The dealer's vehicles bought on its invoices whose stock entry is not done, one line each in
    ''' the columns the export writes: dealer;plate;number;series;code;inclusion date;days overdue;
    ''' items registered (the components already in stock from the vehicle; empty: pending).
    ''' </summary>
    Public Function listaPlacaControladoPendente(codCredenciado As String) As Object
        Dim l As New List(Of String)
        For Each n In Loja.Lista(Ent, Nothing).Where(Function(x) CStr(Le(x, "codCredenciado")) = codCredenciado)
            Dim inclusao = CDate(If(Le(n, "ctrDthInc"), Le(n, "dthEmissao"))).Date
            For Each i In Loja.Lista("notaFiscalItem", Nothing).Where(Nf(Le(n, "nroIntNotaFiscal"))).Where(Function(x) CStr(Le(x, "indEstoqueIncluido")) <> "S" AndAlso Preenchido(Le(x, "veiculo"), "txtPlaca"))
                Dim kVei = Le(Le(i, "veiculo"), "nroIntVeiculo")
                Dim itens = Loja.Lista("estoque", Nothing).Where(Function(e) Object.Equals(Le(Le(e, "veiculoED"), "nroIntVeiculo"), kVei)).Select(Function(e) CStr(Le(Le(e, "componenteED"), "nomeReduzido")))
                l.Add(String.Join(";", {codCredenciado, CStr(Le(Le(i, "veiculo"), "txtPlaca")), CStr(Le(n, "nroNumero")), CStr(Le(n, "nroSerie")), CStr(Le(n, "nroNumeroInformadoCdv")),
                                        inclusao.ToString("dd/MM/yyyy"), CStr((Date.Today - inclusao).Days), String.Join(", ", itens)}))
            Next
        Next
        Return l.ToArray()
    End Function

    ''' <summary>Each dealer (the one given, or all) with its count of pending vehicles: dealer;count.</summary>
    Public Function listaCredenciadoControladoPendente(codCredenciado As String) As Object
        Return Loja.Lista("pessoa", Nothing).Where(Function(p) CStr(Le(p, "indCredenciado")) = "S" AndAlso (String.IsNullOrEmpty(codCredenciado) OrElse CStr(Le(p, "codCredenciado")) = codCredenciado)).
            Select(Function(p) CStr(Le(p, "codCredenciado")) & ";" & CType(listaPlacaControladoPendente(CStr(Le(p, "codCredenciado"))), String()).Length).Where(Function(s) Not s.EndsWith(";0")).ToArray()
    End Function

    ''' <summary>Operators with the permission to evaluate origin documents.</summary>
    Public Function listarAvaliadores() As Object
        Return Registros("permissao").Cast(Of Permissao)().Where(Function(p) p.objeto = "DOCUMENTOORIGEM" AndAlso p.acao = "AVALIAR").Select(Function(p) New Dictionary(Of String, Object) From {
            {"organizacao", p.organizacao}, {"matricula", p.matricula}}).ToArray()
    End Function

    ''' <summary>Invoices that match, narrowed to those holding the stock item asked for when the screen
    ''' fills more of it than the dealer it always sends, with their evaluations.</summary>
    Public Function pesquisaNotaFiscal(estoque As Object, pesq As Object) As Object
        Dim notas = CType(lista(pesq), Object())
        If estoque IsNot Nothing AndAlso Not Vazio(estoque, "codCredenciado") Then
            Dim itens = Loja.Lista("estoque", estoque)
            notas = notas.Where(Function(n) itens.Any(Function(e) {"notaFiscalEntradaED", "notaFiscalSaidaED", "notaFiscalRetornoED"}.Any(Function(c) Object.Equals(Le(Le(e, c), "nroIntNotaFiscal"), Le(n, "nroIntNotaFiscal"))))).ToArray()
        End If
        Return New Dictionary(Of String, Object) From {{"notasFiscais", notas}, {"documentoOrigemAvaliacoes", notas.Select(Function(n) Avaliacao(CLng(Le(n, "nroIntNotaFiscal")))).Where(Function(a) a IsNot Nothing).ToArray()}}
    End Function

    ' --- NF-e: the authorized XML of an invoice and the reports built on invoices ---

    Private Shared Function Digitos(s As String) As String
        Return New String(If(s, "").Where(AddressOf Char.IsDigit).ToArray())
    End Function

    ''' <summary>The nfeProc of the stored invoice with that access key: issuer and recipient (the
    ''' dealer and the invoice's person, by direction), the items bought on it or the stock items that
    ''' left on it, the total and the authorization protocol.</summary>
    Private Function XmlNota(chave As String, tipo As String) As String
        Dim n = Loja.Lista(Ent, Nothing).FirstOrDefault(Function(x) CStr(Le(x, "nroChaveAcessoNFe")) = chave)
        If n Is Nothing Then Throw New Exception(tipo & " não encontrada para a chave " & chave & ".")
        Dim saida = CStr(Le(n, "tpNotaFiscal")) = "S"
        Dim parte = Function(tag As String, p As Object) New XElement(tag, New XElement(If(CStr(Le(p, "tpPessoa")) = "F", "CPF", "CNPJ"), Le(p, "nroCnpjcpf")),
            New XElement("xNome", Le(p, "nomePessoa")), New XElement(If(tag = "emit", "enderEmit", "enderDest"),
                {"xLgr|nomeLogradouro", "nro|nroNumero", "xBairro|nomeBairro", "xMun|nomeMunicipio", "UF|txtUf", "CEP|nroCep", "fone|nroTelefone"}.Select(Function(c) New XElement(c.Split("|"c)(0), Le(p, c.Split("|"c)(1))))),
            New XElement("IE", Le(p, "nroInscEstadual")))
        Dim k = CLng(Le(n, "nroIntNotaFiscal"))
        Dim itens = Loja.Lista("notaFiscalItem", Nothing).Where(Nf(k)).Select(Function(i) Tuple.Create(CStr(Le(i, "nroIntNotaFiscalItem")),
                        If(Le(i, "veiculo") Is Nothing, CStr(Le(Le(i, "componente"), "nomeComponente")), CStr(Le(Le(Le(i, "modelo"), "marcaED"), "nomeMarca")) & " " & CStr(Le(Le(i, "modelo"), "nomeModelo"))),
                        CLng(If(Le(i, "qtdInformada"), 1L)), CStr(Le(Le(i, "veiculo"), "txtChassi")))).
            Concat(Loja.Lista("estoque", Nothing).Where(Function(e) Object.Equals(Le(Le(e, "notaFiscalSaidaED"), "nroIntNotaFiscal"), k)).Select(Function(e) Tuple.Create(CStr(Le(e, "nroSequencialCdv")),
                        CStr(Le(Le(e, "componenteED"), "nomeComponente")), 1L, CStr(Le(Le(e, "veiculoED"), "txtChassi")))))
        Dim valor = CDbl(If(Le(n, "valorNotaFiscal"), 0.0)).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        Dim xml As New XElement("nfeProc", New XAttribute("versao", "4.00"),
            New XElement("NFe", New XElement("infNFe", New XAttribute("Id", "NFe" & chave),
                New XElement("ide", New XElement("natOp", If(saida, "VENDA", "COMPRA")), New XElement("mod", chave.Substring(20, 2)), New XElement("serie", Le(n, "nroSerie")),
                    New XElement("nNF", Le(n, "nroNumero")), New XElement("dhEmi", CDate(Le(n, "dthEmissao")).ToString("s")), New XElement("tpNF", If(saida, "1", "0")), New XElement("procEmi", "0")),
                parte("emit", If(saida, Credenciado(Le(n, "codCredenciado")), Le(n, "pessoa"))),
                parte("dest", If(saida, Le(n, "pessoa"), Credenciado(Le(n, "codCredenciado")))),
                itens.Select(Function(i, nr) New XElement("soldaren", New XAttribute("nItem", nr + 1),
                    New XElement("prod", New XElement("cProd", i.Item1), New XElement("xProd", i.Item2), New XElement("CFOP", Le(n, "nroCfop")), New XElement("uCom", "UN"), New XElement("qCom", i.Item3)),
                    If(String.IsNullOrEmpty(i.Item4), Nothing, New XElement("infAdProd", "CHASSI " & i.Item4)))),
                New XElement("total", New XElement("ICMSTot", New XElement("vProd", valor), New XElement("vNF", valor))),
                New XElement("infAdic", New XElement("infCpl", Le(n, "txtObs"))))),
            New XElement("protNFe", New XElement("infProt", New XElement("chNFe", chave), New XElement("nProt", Le(n, "nroProtocoloNFe")))))
        Return xml.ToString(SaveOptions.DisableFormatting)
    End Function

    Public Function consultaXmlNFe(chave As String) As String
        Return XmlNota(chave, "NF-e")
    End Function

    Public Function consultaXmlNFCe(chave As String) As String
        Return XmlNota(chave, "NFC-e")
    End Function

    ''' <summary>Lines of the support sheets: the items of the dealer's invoice (by its informed
    ''' number) of the given kinds, with their vehicle, model and component.</summary>
    Private Function Apoio(pesq As Object, ParamArray tipos As Long()) As Object
        Dim n = Loja.Lista(Ent, Nothing).FirstOrDefault(Function(x) CStr(Le(x, "codCredenciado")) = CStr(Le(pesq, "codCredenciado")) AndAlso
                                                            String.Equals(CStr(Le(x, "nroNumeroInformadoCdv")), CStr(Le(pesq, "nroInformadoCdv")), StringComparison.OrdinalIgnoreCase))
        If n Is Nothing Then Throw New Exception("Nota fiscal não encontrada.")
        Return Loja.Lista("notaFiscalItem", Nothing).Where(Nf(Le(n, "nroIntNotaFiscal"))).Where(Function(i) tipos.Contains(CLng(If(Le(i, "codTipoItem"), 0L)))).Select(Function(i)
            Dim v = Le(i, "veiculo"), m = Le(i, "modelo"), c = Le(i, "componente"), t = Le(i, "tipoVeiculoED")
            Return New Dictionary(Of String, Object) From {
                {"codCredenciado", Le(n, "codCredenciado")}, {"nroInformadoCdv", Le(n, "nroNumeroInformadoCdv")}, {"nroIntNotaFiscalCompra", Le(n, "nroIntNotaFiscal")},
                {"nroIntNotaFiscalItem", Le(i, "nroIntNotaFiscalItem")}, {"qtdInformada", Le(i, "qtdInformada")}, {"indGenerico", Le(i, "indGenerico")},
                {"codTipoVeiculo", If(Le(t, "codTipoVeiculo"), Le(Le(c, "tipoVeiculoED"), "codTipoVeiculo"))}, {"txtAbreviatura", Le(t, "txtAbreviatura")},
                {"nroIntVeiculo", Le(v, "nroIntVeiculo")}, {"txtPlaca", Le(v, "txtPlaca")}, {"txtChassi", Le(v, "txtChassi")}, {"txtCor", Le(v, "txtCor")}, {"anoModelo", Le(v, "anoModelo")},
                {"nroIntModelo", Le(m, "nroIntModelo")}, {"nomeModelo", Le(m, "nomeModelo")}, {"nroIntMarca", Le(Le(m, "marcaED"), "nroIntMarca")}, {"nomeMarca", Le(Le(m, "marcaED"), "nomeMarca")},
                {"ano", Le(Le(i, "modeloAno"), "ano")}, {"nroIntComponente", Le(c, "nroIntComponente")}, {"nomeReduzido", Le(c, "nomeReduzido")}}
        End Function).ToArray()
    End Function

    Public Function gerarRelatorioApoioSucata(pesq As Object) As Object
        Return Apoio(pesq, 1, 5)
    End Function

    Public Function gerarRelatorioApoioComponente(pesq As Object) As Object
        Return Apoio(pesq, 2)
    End Function

    ''' <summary>Foreign scrapped vehicles (items of kind 5) by dealer, chassis, invoice number and issue period.</summary>
    Public Function listaRelatorioSucatasEstrangeiras(pesq As Object) As Object
        Dim casa = Function(c As String, v As Object) Not Preenchido(pesq, c) OrElse String.Equals(CStr(Le(pesq, c)), CStr(v), StringComparison.OrdinalIgnoreCase)
        Return Loja.Lista("notaFiscalItem", Nothing).Where(Function(i) CLng(If(Le(i, "codTipoItem"), 0L)) = 5).Select(Function(i) Tuple.Create(Le(i, "notaFiscalCompra"), Le(Le(i, "veiculo"), "txtChassi"))).
            Where(Function(x) casa("codCredenciado", Le(x.Item1, "codCredenciado")) AndAlso casa("chassi", x.Item2) AndAlso casa("nroNotaEntrada", Le(x.Item1, "nroNumero")) AndAlso
                              Faixa(x.Item1, pesq, "dthEmissao", "dataPeriodoIni", "dataPeriodoFim")).
            Select(Function(x) New Dictionary(Of String, Object) From {{"chassi", x.Item2}, {"codCredenciado", Le(x.Item1, "codCredenciado")}, {"data", Le(x.Item1, "dthEmissao")}, {"numero", Le(x.Item1, "nroNumero")}}).ToArray()
    End Function

    ''' <summary>Invoices that went through the NF-e integration (with an access key) of the dealer
    ''' with that CNPJ (any dealer without one): those issued in the period, or else each dealer's last;
    ''' authorized when the integration stored them; the state registration is the invoice's, else the dealer's.</summary>
    Public Function listaUltimaNotaCredenciados(pesq As Object, periodo As Boolean) As Object
        Dim cnpj = Digitos(CStr(Le(pesq, "cnpj")))
        Dim notas = Loja.Lista(Ent, Nothing).Where(Function(n) Preenchido(n, "nroChaveAcessoNFe") AndAlso (cnpj = "" OrElse Digitos(CStr(Le(Credenciado(Le(n, "codCredenciado")), "nroCnpjcpf"))) = cnpj))
        notas = If(periodo, notas.Where(Function(n) Faixa(n, pesq, "dthEmissao", "dataPeriodoIni", "dataPeriodoFim")),
                            notas.GroupBy(Function(n) CStr(Le(n, "codCredenciado"))).Select(Function(g) g.OrderBy(Function(n) CDate(Le(n, "dthEmissao"))).Last()))
        Return notas.Select(Function(n) New Dictionary(Of String, Object) From {
            {"chave", Le(n, "nroChaveAcessoNFe")}, {"codCredenciado", Le(n, "codCredenciado")}, {"dthEmissao", Le(n, "dthEmissao")}, {"numero", Le(n, "nroNumero")},
            {"serie", Le(n, "nroSerie")}, {"tpOperacao", Le(n, "tpOperacao")}, {"tpSituacao", Le(n, "tpSituacao")}, {"valor", Le(n, "valorNotaFiscal")},
            {"inscricaoEstadual", If(Le(n, "nroInscEstadual"), If(Le(Credenciado(Le(n, "codCredenciado")), "nroInscEstadual"), ""))}, {"dthAutorizacao", If(Le(n, "ctrDthInc"), Le(n, "dthEmissao"))},
            {"indDestinatarioCdv", If(CStr(Le(n, "tpNotaFiscal")) = "E", "S", "N")}}).ToArray()
    End Function
End Class

Public Class CdvNotaFiscal
    Inherits CdvNotaFiscalSoap
End Class

Public Module Faixas
    ''' <summary>True when the record's date/number lies within the criterion's [ini, fim] (either may be unset).</summary>
    Public Function Faixa(r As Object, criterio As Object, campo As String, ini As String, fim As String) As Boolean
        Dim v = Le(r, campo)
        If Preenchido(criterio, ini) AndAlso (v Is Nothing OrElse Comparer(Of Object).Default.Compare(v, Le(criterio, ini)) < 0) Then Return False
        If Preenchido(criterio, fim) Then
            Dim f = Le(criterio, fim)
            If TypeOf f Is Date Then f = CDate(f).Date.AddDays(1).AddTicks(-1)
            If v Is Nothing OrElse Comparer(Of Object).Default.Compare(v, f) > 0 Then Return False
        End If
        Return True
    End Function
End Module
