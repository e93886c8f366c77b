' Part of the stand-in web-service server (see Servidor.vb): stock. An entry (estoqueEntrada)
' records what came in on a purchase invoice; each entered unit becomes a stock item (estoque)
' numbered per dealer (nroSequencialCdv). Items hang from the item they were taken off
' (estoqueOrigem, indAcoplado "S" while still attached); a sale or write-off sets
' notaFiscalSaidaED; reservations, transfers and deletions change the item's state.

Public Class CdvEstoqueSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("estoque")
    End Sub

    Private Shared Function K(o As Object) As Object
        Return Le(o, "nroIntEstoque")
    End Function

    Private Shared Function Origem(e As Object) As Object
        Return Le(Le(e, "estoqueOrigem"), "nroIntEstoque")
    End Function

    ''' <summary>The dealer's item of that number.</summary>
    Private Function PorNumero(codCredenciado As Object, nroSequencialCdv As Object) As Object
        Return Registros(Ent).FirstOrDefault(Function(e) CStr(Le(e, "codCredenciado")) = CStr(codCredenciado) AndAlso Object.Equals(Le(e, "nroSequencialCdv"), nroSequencialCdv))
    End Function

    ''' <summary>The dealer's next item number.</summary>
    Private Function Proximo(codCredenciado As String) As Long
        Return Registros(Ent).Where(Function(x) CStr(Le(x, "codCredenciado")) = codCredenciado).Select(Function(x) CLng(Le(x, "nroSequencialCdv"))).DefaultIfEmpty(0).Max() + 1
    End Function

    ''' <summary>Items that match: number, entry, typing and issue ranges; written-off ones as the filter asks.</summary>
    Public Overrides Function lista(criterio As Object) As Object
        Return Loja.Lista(Ent, criterio).Where(Function(e) Faixa(e, criterio, "nroSequencialCdv", "nroSequencialCdvIni", "nroSequencialCdvFim") AndAlso
            Faixa(e, criterio, "dtEntrada", "dtEntradaIni", "dtEntradaFim") AndAlso Faixa(e, criterio, "ctrDthInc", "dtDigitacaoIni", "dtDigitacaoFim") AndAlso
            Faixa(e, criterio, "dthValidacaoRT", "dtValidacaoRTIni", "dtValidacaoRTFim") AndAlso
            (Not Preenchido(criterio, "indResponsavelTecnico") OrElse Preenchido(e, "nroRgRT") = (CStr(Le(criterio, "indResponsavelTecnico")) = "S")) AndAlso
            (Preenchido(criterio, "notaFiscalSaidaED") OrElse Baixados(Le(criterio, "indBuscaBaixados"), Le(e, "notaFiscalSaidaED") IsNot Nothing)) AndAlso
            (Not Preenchido(criterio, "nroIntCredenciadoPatio") OrElse Object.Equals(Le(Le(e, "credenciadoPatioED"), "nroIntCredenciadoPatio"), Le(criterio, "nroIntCredenciadoPatio")))).ToArray()
    End Function

    ''' <summary>The screens' written-off filter: "S" only those written off, "" (Todos) all, "N" or none sent those in stock.</summary>
    Private Shared Function Baixados(indBuscaBaixados As Object, baixado As Boolean) As Boolean
        If indBuscaBaixados Is Nothing Then Return Not baixado
        Return CStr(indBuscaBaixados) = "" OrElse baixado = (CStr(indBuscaBaixados) = "S")
    End Function

    Public Function conta(criterio As Object) As Long
        Return CType(lista(criterio), Object()).Length
    End Function

    Public Function contaEstoque(criterio As Object) As Long
        Return conta(criterio)
    End Function

    ''' <summary>The list's view of each item: its notes (txtObs), its yard and whether its component has components of its own.</summary>
    Public Function listaEstoqueNovo(criterio As Object) As Object
        Return CType(lista(criterio), Object()).Select(Function(e)
                                                          Dim v = Para(e, GetType(SELTETOR.CdvEstoqueSoapWS.estoqueVO))
                                                          Define(v, "observacao", Le(e, "txtObs"))
                                                          Define(v, "txtPatio", Le(Le(e, "credenciadoPatioED"), "txtDescricaoPatio"))
                                                          Define(v, "componenteTemFilhos", Registros("componente").Any(Function(c) Object.Equals(Le(Le(c, "componenteED1"), "nroIntComponente"), Le(Le(e, "componenteED"), "nroIntComponente"))))
                                                          Return v
                                                      End Function).ToArray()
    End Function

    Public Function listaEstoqueRelatorio(criterio As Object) As Object
        Return CType(lista(criterio), Object()).Select(Function(e) New Dictionary(Of String, Object) From {
            {"nroSequencialCdv", Le(e, "nroSequencialCdv")}, {"nomeReduzido", Le(Le(e, "componenteED"), "nomeReduzido")},
            {"nomeMarca", Le(Le(Le(e, "modeloED"), "marcaED"), "nomeMarca")}, {"nomeModelo", Le(Le(e, "modeloED"), "nomeModelo")}, {"ano", Le(Le(e, "modeloAno"), "ano")},
            {"txtPlaca", Le(Le(e, "veiculoED"), "txtPlaca")}, {"txtChassi", Le(Le(e, "veiculoED"), "txtChassi")}, {"codSitPeca", Le(e, "codSitPecaEstoque")},
            {"indAcoplado", Le(e, "indAcoplado")}, {"indBaixado", If(Le(e, "notaFiscalSaidaED") Is Nothing, "N", "S")},
            {"dtEntrada", CDate(If(Le(e, "dtEntrada"), Date.MinValue)).ToString("dd/MM/yyyy")}, {"notaEntrada", Le(Le(e, "notaFiscalEntradaED"), "nroNumeroInformadoCdv")},
            {"patio", Le(Le(e, "credenciadoPatioED"), "txtDescricaoPatio")}, {"validadoRT", If(Preenchido(e, "nroRgRT"), "S", "N")},
            {"avaliacaoRT", AVALIACOES_RT.FirstOrDefault(Function(a) a.Key = CStr(Le(e, "tpValidacaoRT"))).Value},
            {"dataAvaliacaoRT", If(Preenchido(e, "dthValidacaoRT"), CDate(Le(e, "dthValidacaoRT")).ToString("dd/MM/yyyy"), Nothing)}}).ToArray()
    End Function

    ' The technician's evaluations (tpValidacaoRT), as the evaluation screen names them.
    Private Shared ReadOnly AVALIACOES_RT As New Dictionary(Of String, String) From {
        {"S", "SIM"}, {"R", "REUTILIZÁVEL"}, {"P", "PASSÍVEL DE REUTILIZAÇÃO"}, {"N", "NÃO REUTILIZÁVEL"}}

    Public Function contaEtiquetaPendente(criterio As Object) As Integer
        Return CType(lista(criterio), Object()).Count(Function(e) CStr(Le(e, "indImpressaoEtiqueta")) <> "S")
    End Function

    Public Function contaFilhosAcoplados(item As Object) As Long
        Return Registros(Ent).LongCount(Function(e) Object.Equals(Origem(e), K(item)) AndAlso CStr(Le(e, "indAcoplado")) = "S")
    End Function

    Public Function alteraEstoque(obj As Object) As Object
        Return altera(obj)
    End Function

    Public Function alteraEstoqueRT(itens As Object) As Boolean
        For Each i In If(itens, New Object() {})
            Define(i, "dthValidacaoRT", Date.Now)
            altera(i)
        Next
        Return True
    End Function

    Public Function alteraEstoqueRecond(itens As Object) As Boolean
        For Each i In If(itens, New Object() {})
            altera(i)
        Next
        Return True
    End Function

    ''' <summary>The item with the items attached to it, recursively.</summary>
    Private Function Arvore(e As Object, Optional nivel As Integer = 8) As Object
        If nivel = 0 Then Return e
        Define(e, "listaFilhos", Loja.Lista(Ent, Nothing).Where(Function(f) Object.Equals(Origem(f), K(e)) AndAlso Not Object.Equals(K(f), K(e))).Select(Function(f) Arvore(f, nivel - 1)).ToArray())
        Return e
    End Function

    Public Function consultaHierarquicaEstoque(item As Object, somenteAcoplados As Boolean) As Object
        Return Arvore(consulta(item))
    End Function

    ''' <summary>The items as stored, each attached one with what taking it off (a dismantling, a sale)
    ''' makes of its coupling: the write-off's messages (txtMensagemBaixa and its short form) and, for a
    ''' principal component, the dismantling of its origin (txtMensagemDesmonte).</summary>
    Public Function preparaDesmonte(itens As Object) As Object
        Return CType(If(itens, New Object() {}), IEnumerable).Cast(Of Object).Select(Function(i) Mensagens(Arvore(consulta(i)))).ToArray()
    End Function

    Private Function Mensagens(e As Object) As Object
        If CStr(Le(e, "indAcoplado")) <> "S" OrElse Origem(e) Is Nothing Then Return e
        Dim o = Guardado(Ent, Le(e, "estoqueOrigem"))
        Dim desmonte = If(Principal(e), "O item " & Descricao(o) & " ficará desmontado totalmente.", Nothing)
        Define(e, "txtMensagemBaixa", "O item " & Descricao(e) & " será desacoplado do item " & Descricao(o) & "." & If(desmonte Is Nothing, "", " " & desmonte))
        Define(e, "txtMensagemBaixaReduzida", "Desacoplado do item " & CStr(Le(o, "nroSequencialCdv")))
        Define(e, "txtMensagemDesmonte", desmonte)
        Return e
    End Function

    ''' <summary>The item's number and part, as the messages name it: "7 (CABEÇOTE)".</summary>
    Private Shared Function Descricao(e As Object) As String
        Return CStr(Le(e, "nroSequencialCdv")) & " (" & CStr(Le(Componente(e), "nomeReduzido")) & ")"
    End Function

    Private Shared Function Componente(e As Object) As Object
        Return PorChave("componente", If(Le(Le(e, "componenteED"), "nroIntComponente"), 0L))
    End Function

    ''' <summary>Only a principal component (indComponentePrincipal) taken off its origin dismantles the origin totally.</summary>
    Private Shared Function Principal(e As Object) As Boolean
        Return CStr(Le(Componente(e), "indComponentePrincipal")) = "S"
    End Function

    Private Sub Desacopla(r As Object)
        Define(r, "indAcoplado", "N")
        If Principal(r) Then Define(Guardado(Ent, Le(r, "estoqueOrigem")), "indDesmontado", "S")
    End Sub

    ''' <summary>Detaches each listed item from the item it was attached to (the origins the screen lists with them stay as they are).</summary>
    Public Function desmontaEstoque(itens As Object) As Boolean
        For Each i In If(itens, New Object() {})
            Dim r = Guardado(Ent, i)
            If CStr(Le(r, "indAcoplado")) <> "S" Then Continue For
            Desacopla(r)
        Next
        Return True
    End Function

    ''' <summary>Attaches the items to the assembled one; no answer is success (CdvTVGMontagem reads each item
    ''' answered as a message for its row).</summary>
    Public Function montaEstoque(principal As Object, itens As Object) As Object
        Dim p = Guardado(Ent, principal)
        Define(p, "indMontado", "S")
        For Each i In If(itens, New Object() {})
            Dim r = Guardado(Ent, i)
            If r Is p Then Continue For
            Define(r, "estoqueOrigem", New Dictionary(Of String, Object) From {{"nroIntEstoque", K(p)}})
            Define(r, "indAcoplado", "S")
        Next
        Return Nothing
    End Function

    Public Function isAceitoComDerivadosNaoAceito(item As Object) As Boolean
        Dim r = Guardado(Ent, item)
        Return CLng(Le(r, "codSitPecaEstoque")) = SELTETOR.tpCodSitPecaEstoque.Aceito AndAlso Registros(Ent).Any(Function(f) Object.Equals(Origem(f), K(r)) AndAlso CLng(Le(f, "codSitPecaEstoque")) = SELTETOR.tpCodSitPecaEstoque.NaoAceito)
    End Function

    ''' <summary>Items not dismantled that still hold coupled parts; a dealer's session whose criteria name no dealer sees its own.</summary>
    Public Function gerarRelatorioItensEstoqueDesmontar(criterio As Object) As Object
        Dim org = Organizacao()
        If Not Preenchido(criterio, "codCredenciado") AndAlso Credenciado(org) IsNot Nothing Then Define(criterio, "codCredenciado", org)
        Return CType(lista(criterio), Object()).Where(Function(e) CStr(Le(e, "indDesmontado")) <> "S" AndAlso contaFilhosAcoplados(e) > 0).ToArray()
    End Function

    ''' <summary>The invoice's key (Nothing when it has none).</summary>
    Private Shared Function NroNf(nf As Object) As Object
        Dim k = CLng(If(Le(nf, "nroIntNotaFiscal"), 0L))
        Return If(k > 0, CObj(k), Nothing)
    End Function

    ''' <summary>The key of the invoice sent: altered when it has one, else stored as new.</summary>
    Private Shared Function Cabecalho(nota As Object) As Object
        If nota Is Nothing Then Return Nothing
        If NroNf(nota) IsNot Nothing Then Return NroNf(Loja.Altera("notaFiscal", nota))
        Define(nota, "nroIntNotaFiscal", Nothing)
        Return NroNf(Loja.Inclui("notaFiscal", nota))
    End Function

    Private Shared Function Saida(e As Object) As Object
        Return NroNf(Le(e, "notaFiscalSaidaED"))
    End Function

    ''' <summary>Each item leaves stock on the invoice kNf (else on the one it carries, else its
    ''' write-off is undone); an item out on another invoice is refused. Returns the items that left now.</summary>
    Private Function Baixa(itens As Object, kNf As Object) As Object
        Dim lista = CType(If(itens, New Object() {}), IEnumerable).Cast(Of Object).Select(Function(i) Tuple.Create(i, Guardado(Ent, i), If(kNf, Saida(i)))).ToList()
        Dim outro = lista.FirstOrDefault(Function(x) x.Item3 IsNot Nothing AndAlso Saida(x.Item2) IsNot Nothing AndAlso Not Object.Equals(Saida(x.Item2), x.Item3))
        If outro IsNot Nothing Then Throw New Exception("O item " & CStr(Le(outro.Item2, "nroSequencialCdv")) & " já foi baixado.")
        Dim l As New List(Of Object)
        For Each x In lista
            If x.Item3 IsNot Nothing AndAlso Saida(x.Item2) Is Nothing Then l.Add(x.Item2)
            Define(x.Item2, "notaFiscalSaidaED", If(x.Item3 Is Nothing, Nothing, New Dictionary(Of String, Object) From {{"nroIntNotaFiscal", x.Item3}}))
            If Le(x.Item1, "txtMensagemBaixa") IsNot Nothing Then Define(x.Item2, "txtMensagemBaixa", Le(x.Item1, "txtMensagemBaixa"))
        Next
        Return l.Select(Function(r) Completa(Clona(r))).ToArray()
    End Function

    ''' <summary>Write-off of items (FrmEstoqueBaixa) on the invoice given, stored first.</summary>
    Public Function baixaItensEstoque(itens As Object, confirma As Boolean, nota As Object) As Object
        Return Baixa(itens, Cabecalho(nota))
    End Function

    ''' <summary>A sale invoice with its items (FrmNotaFiscalSaida): the header stored, the items
    ''' taken off it released, the ones listed written off on it; an attached one sold leaves the item
    ''' it was attached to, as preparaDesmonte told the screen.</summary>
    Public Function baixarEstoque(itens As Object, nota As Object, confirma As Boolean) As Object
        Dim kNf = Cabecalho(nota)
        Dim ficam = CType(If(itens, New Object() {}), IEnumerable).Cast(Of Object).Select(Function(i) Le(i, "nroIntEstoque")).ToList()
        For Each e In Registros(Ent).Where(Function(x) Object.Equals(Saida(x), kNf) AndAlso Not ficam.Contains(K(x)))
            Define(e, "notaFiscalSaidaED", Nothing)
        Next
        Dim saem = CType(Baixa(itens, kNf), Object())
        For Each e In saem.Where(Function(x) CStr(Le(x, "indAcoplado")) = "S")
            Desacopla(Guardado(Ent, e))
            Define(e, "indAcoplado", "N")
        Next
        Return saem
    End Function

    Public Sub excluirEstoqueLista(itens As Object, observacao As String)
        For Each i In If(itens, New Object() {})
            Dim r = Guardado(Ent, i)
            Define(r, "tpSituacao", "E")
            Define(r, "txtObs", observacao)
        Next
    End Sub

    Public Sub reativarEstoque(itens As Object)
        Marca(itens, "tpSituacao", "A")
    End Sub

    ' --- entries ---

    Public Function consultaEstoqueEntrada(criterio As Object) As Object
        Return Completa(Clona(Guardado("estoqueEntrada", criterio)))
    End Function

    ''' <summary>Entries that match; a vehicle given by its key is that vehicle, whatever else the request says of it.</summary>
    Private Function Entradas(criterio As Object) As Object()
        Dim porChave = Preenchido(Le(criterio, "veiculo"), "nroIntVeiculo")
        Return Loja.Lista("estoqueEntrada", criterio, If(porChave, {"veiculo"}, {})).Where(Function(e) Faixa(e, criterio, "dthInclusao", "dtDigitacaoIni", "dtDigitacaoFim") AndAlso
            (Not porChave OrElse Object.Equals(Le(Le(e, "veiculo"), "nroIntVeiculo"), Le(Le(criterio, "veiculo"), "nroIntVeiculo")))).ToArray()
    End Function

    Public Function contaEstoqueEntrada(criterio As Object) As Long
        Return Entradas(criterio).Length
    End Function

    ''' <summary>The entries with the state of the stock items they made: attached, dismantled,
    ''' reserved, and how many of them (and on which invoice) left stock.</summary>
    Public Function listaEstoqueEntradaReduzida(criterio As Object) As Object
        Return Entradas(criterio).Select(Function(e)
                                             Dim itens = Registros(Ent).Where(Function(x) Object.Equals(Le(Le(x, "estoqueEntrada"), "nroIntEstoqueEntrada"), Le(e, "nroIntEstoqueEntrada")) AndAlso
                                                                                  Object.Equals(Le(Le(x, "componenteED"), "nroIntComponente"), Le(Le(e, "componente"), "nroIntComponente"))).ToList()
                                             Dim v = Para(e, GetType(SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO))
                                             Define(v, "indAcopladoEstoque", Le(itens.FirstOrDefault(), "indAcoplado"))
                                             Define(v, "indDesmontado", Le(itens.FirstOrDefault(), "indDesmontado"))
                                             Define(v, "indReservado", Le(itens.FirstOrDefault(), "indReservado"))
                                             Define(v, "qtdSaida", itens.LongCount(Function(x) Le(x, "notaFiscalSaidaED") IsNot Nothing))
                                             Define(v, "nroIntNFSaida", Le(itens.Select(Function(x) Le(x, "notaFiscalSaidaED")).FirstOrDefault(Function(n) n IsNot Nothing), "nroIntNotaFiscal"))
                                             Return v
                                         End Function).ToArray()
    End Function

    Public Function listaPadraoEstoqueEntradaReduzida(criterio As Object) As Object
        Return Entradas(criterio)
    End Function

    Public Function buscaMaxGrupo(criterio As Object) As Integer
        Return CInt(Entradas(criterio).Select(Function(e) CLng(If(Le(e, "nroGrupoComponente"), 0L))).DefaultIfEmpty(0).Max())
    End Function

    Public Function buscaUltimaObs(nroIntVeiculo As Long) As String
        Return CStr(Loja.Lista("estoqueEntrada", Nothing).Where(Function(e) Object.Equals(Le(Le(e, "veiculo"), "nroIntVeiculo"), nroIntVeiculo) AndAlso Preenchido(e, "txtObs")).
            OrderBy(Function(e) Le(e, "nroIntEstoqueEntrada")).Select(Function(e) Le(e, "txtObs")).LastOrDefault())
    End Function

    ''' <summary>An entry goes with its stock items, unless one of them already left stock.</summary>
    Public Function excluiEstoqueEntrada(entrada As Object) As Boolean
        Dim r = Guardado("estoqueEntrada", entrada)
        Dim itens = Registros(Ent).Where(Function(e) Object.Equals(Le(Le(e, "estoqueEntrada"), "nroIntEstoqueEntrada"), Le(r, "nroIntEstoqueEntrada"))).ToList()
        If itens.Any(Function(e) Le(e, "notaFiscalSaidaED") IsNot Nothing) Then Throw New Exception("Não é possível excluir a entrada: há itens baixados.")
        itens.ForEach(Sub(e) Registros(Ent).Remove(e))
        Registros("estoqueEntrada").Remove(r)
        Return True
    End Function

    ''' <summary>Saves entries (with their attached children) and creates one stock item per unit; returns the items created.</summary>
    Public Function salvarPorComponente(entradas As Object, codCredenciado As String) As Integer
        Dim n = 0
        For Each e In If(entradas, New Object() {})
            n += Entra(e, codCredenciado, Nothing)
        Next
        Return n
    End Function

    ''' <summary>Stock entry by scrap vehicle: the scrap's entries, saved as the component entry saves them.</summary>
    Public Function salvar(entradas As Object, codCredenciado As String) As Integer
        Return salvarPorComponente(entradas, codCredenciado)
    End Function

    Public Function salvarPorComponenteEstoquePassivo(entradas As Object, codCredenciado As String) As Integer
        Return salvarPorComponente(entradas, codCredenciado)
    End Function

    Private Function Entra(e As Object, codCredenciado As String, pai As Object) As Integer
        ' An entry added to a saved one comes at the top, naming the saved entry (CdvTVGSucata.copiaLinhaParaEstoque).
        If pai Is Nothing AndAlso Preenchido(Le(e, "estoqueEntradaOrigem"), "nroIntEstoqueEntrada") Then pai = Le(e, "estoqueEntradaOrigem")
        If Not Preenchido(e, "codCredenciado") Then Define(e, "codCredenciado", codCredenciado)
        Define(e, "dthInclusao", Date.Now)
        If Not Preenchido(e, "tpSituacao") Then Define(e, "tpSituacao", "A")
        ' The origin by its key only: the parent sent holds this entry among its children.
        If pai IsNot Nothing Then Define(e, "estoqueEntradaOrigem", New Dictionary(Of String, Object) From {{"nroIntEstoqueEntrada", Le(pai, "nroIntEstoqueEntrada")}})
        ' A component enters a vehicle at most qtdMaxPermitida times.
        Dim comp = PorChave("componente", If(Le(Le(e, "componente"), "nroIntComponente"), 0L))
        Dim max = CLng(If(Le(comp, "qtdMaxPermitida"), 0L)), kVei = Le(Le(e, "veiculo"), "nroIntVeiculo")
        If max > 0 AndAlso kVei IsNot Nothing AndAlso CLng(kVei) <> 0 Then
            Dim ja = Registros(Ent).LongCount(Function(x) Object.Equals(Le(Le(x, "veiculoED"), "nroIntVeiculo"), kVei) AndAlso Object.Equals(Le(Le(x, "componenteED"), "nroIntComponente"), Le(comp, "nroIntComponente")))
            If ja + Math.Max(1L, CLng(If(Le(e, "qtdInformada"), 1L))) > max Then Throw New Exception("Limite de componentes excedido: " & CStr(Le(comp, "nomeComponente")) & " admite " & max & " por veículo.")
        End If
        Dim entrada = Loja.Inclui("estoqueEntrada", e)
        Dim cod = CStr(Le(entrada, "codCredenciado"))
        Dim n = 0
        For u = 1 To Math.Max(1L, CLng(If(Le(e, "qtdInformada"), 1L)))
            Dim origem = If(pai Is Nothing, Nothing, Registros(Ent).LastOrDefault(Function(x) Object.Equals(Le(Le(x, "estoqueEntrada"), "nroIntEstoqueEntrada"), Le(pai, "nroIntEstoqueEntrada"))))
            Loja.Inclui(Ent, New Dictionary(Of String, Object) From {
                {"codCredenciado", cod}, {"componenteED", Le(e, "componente")}, {"veiculoED", Le(e, "veiculo")}, {"modeloED", Le(e, "modelo")}, {"modeloAno", Le(e, "modeloAno")},
                {"notaFiscalEntradaED", Le(e, "notaFiscalEntrada")}, {"estoqueEntrada", entrada}, {"codSitPecaEstoque", Le(e, "codSitPecaEstoque")},
                {"indAcoplado", If(origem Is Nothing, "N", If(Le(e, "indAcoplada"), "S"))}, {"estoqueOrigem", origem}, {"indEstrangeiro", Le(e, "indEstrangeiro")},
                {"dtEntrada", Date.Now}, {"tpSituacao", "A"}, {"indDesmontado", "N"}, {"indImpressaoEtiqueta", "N"}, {"indReservado", "N"}, {"indRecond", "N"}, {"txtObs", Le(e, "txtObs")},
                {"nroSequencialCdv", Registros(Ent).Where(Function(x) CStr(Le(x, "codCredenciado")) = cod).Select(Function(x) CLng(Le(x, "nroSequencialCdv"))).DefaultIfEmpty(0).Max() + 1}})
            n += 1
        Next
        For Each f In If(TryCast(Le(e, "listaFilhos"), IEnumerable), New Object() {})
            n += Entra(f, codCredenciado, entrada)
        Next
        Return n
    End Function

    ' --- invoices, reservations, transfers ---

    Public Function listaEstoqueNotaFiscal(criterio As Object) As Object
        Dim kNf = Le(Le(criterio, "notaFiscalED"), "nroIntNotaFiscal")
        Return Loja.Lista(Ent, Le(criterio, "estoqueED")).Where(Function(e) {"notaFiscalEntradaED", "notaFiscalSaidaED", "notaFiscalRetornoED"}.Any(Function(c) Object.Equals(Le(Le(e, c), "nroIntNotaFiscal"), kNf))).ToArray()
    End Function

    Private Function Reservas(cod As String, k As Object) As IEnumerable(Of Object)
        Return Loja.Lista("estoqueReserva", Nothing).Where(Function(r) CStr(Le(r, "tpSituacao")) = "A" AndAlso (String.IsNullOrEmpty(cod) OrElse CStr(Le(Le(r, "estoqueED"), "codCredenciado")) = cod) AndAlso
                                                               (k Is Nothing OrElse CLng(k) = 0 OrElse Object.Equals(Le(Le(r, "estoqueED"), "nroIntEstoque"), k)))
    End Function

    Public Function contaEstoqueReserva(pesq As Object) As Long
        Return Reservas(CStr(Le(pesq, "codCredenciado")), Le(pesq, "nroIntEstoque")).LongCount()
    End Function

    Public Function listaReservados(pesq As Object) As Object
        Return Reservas(CStr(Le(pesq, "codCredenciado")), Le(pesq, "nroIntEstoque")).ToArray()
    End Function

    ''' <summary>The invoices the item went through (entry, return, exit), oldest first.</summary>
    Public Function listaEstoqueMovimentacao(pesq As Object) As Object
        Dim e = consulta(Le(pesq, "estoqueED"))
        Return {"notaFiscalEntradaED", "notaFiscalRetornoED", "notaFiscalSaidaED"}.Select(Function(c) Le(e, c)).Where(Function(nf) nf IsNot Nothing).
            OrderBy(Function(nf) CDate(If(Le(nf, "dthEmissao"), Date.MinValue))).
            Select(Function(nf) New Dictionary(Of String, Object) From {{"estoqueED", e}, {"notaFiscalED", nf}, {"tpSituacao", Le(nf, "tpSituacao")}}).ToArray()
    End Function

    Public Function listaPendentesConfirmacao(codCredenciado As String) As Object
        Return Reservas(codCredenciado, Nothing).GroupBy(Function(r) CStr(Le(r, "nroChaveAcessoNFe"))).Select(Function(g) New Dictionary(Of String, Object) From {
            {"nroChaveAcessoNFe", g.Key}, {"qtdadeItens", CLng(g.Count())}, {"dataInclusaoReserva", g.Min(Function(r) CDate(Le(r, "dthInclusaoReserva")))}}).ToArray()
    End Function

    ''' <summary>Moves the origin dealer's items with the given numbers to the dealer of the entry
    ''' invoice, on that invoice, with the destination's next numbers and apart from the item they
    ''' came off; none moves when one is missing.</summary>
    Public Function transferirEstoque(itens As Object) As Boolean
        Dim pares = CType(If(itens, New Object() {}), IEnumerable).Cast(Of Object).Select(Function(t) Tuple.Create(t, PorNumero(Le(t, "codCredenciadoOrigem"), Le(t, "nroSequencialCdv")))).ToList()
        Dim falta = pares.FirstOrDefault(Function(p) p.Item2 Is Nothing)
        If falta IsNot Nothing Then Throw New Exception("Item de estoque " & CStr(Le(falta.Item1, "nroSequencialCdv")) & " não encontrado no credenciado " & CStr(Le(falta.Item1, "codCredenciadoOrigem")) & ".")
        For Each p In pares
            Dim destino = CStr(Le(p.Item1, "codCredenciadoDestino"))
            Define(p.Item2, "nroSequencialCdv", Proximo(destino))
            Define(p.Item2, "codCredenciado", destino)
            Define(p.Item2, "notaFiscalEntradaED", New Dictionary(Of String, Object) From {{"nroIntNotaFiscal", Le(p.Item1, "nroIntNotaFiscal")}})
            Define(p.Item2, "credenciadoPatioED", Nothing)
            Define(p.Item2, "estoqueOrigem", Nothing)
            Define(p.Item2, "indAcoplado", "N")
            Loja.Inclui("estoqueTransferencia", p.Item1)
        Next
        Return True
    End Function

    ' --- inventory ---

    ''' <summary>The dealer's active stock counted per part (loose, attached, total), with the part's
    ''' last inventory record, for the parts whose name holds the text searched; a part listed without one
    ''' gets an empty record, which its notes go to (alteraObservacoesInventario takes only the key).</summary>
    Public Function listaEstoqueInventario(codCredenciado As String, pesquisaPeca As String) As Object
        Dim ativos = Loja.Lista(Ent, Nothing).Where(Function(e) CStr(Le(e, "codCredenciado")) = codCredenciado AndAlso CStr(Le(e, "tpSituacao")) = "A" AndAlso Le(e, "notaFiscalSaidaED") Is Nothing)
        Dim peca = Function(e As Object) Le(Le(e, "componenteED"), "pecaED")
        Return ativos.GroupBy(Function(e) Le(peca(e), "nroIntPeca")).Where(Function(g) CStr(Le(peca(g.First()), "nomeReduzido")).IndexOf(If(pesquisaPeca, ""), StringComparison.OrdinalIgnoreCase) >= 0).
            Select(Function(g)
                       Dim k = g.Key
                       Dim inv = Registros("estoqueInventario").Where(Function(r) Object.Equals(Le(r, "nroIntPeca"), k) AndAlso (Not Preenchido(r, "codCredenciado") OrElse CStr(Le(r, "codCredenciado")) = codCredenciado)).
                           OrderBy(Function(r) CDate(Le(r, "dthInventario"))).LastOrDefault()
                       If inv Is Nothing Then inv = Loja.Inclui("estoqueInventario", New Dictionary(Of String, Object) From {{"nroIntPeca", k}, {"nomePeca", Le(peca(g.First()), "nomeReduzido")}, {"tpSituacao", "A"}})
                       Dim soltos = g.LongCount(Function(e) CStr(Le(e, "indAcoplado")) <> "S")
                       Dim v As New Dictionary(Of String, Object) From {{"nroIntPeca", k}, {"nomePeca", Le(peca(g.First()), "nomeReduzido")}, {"qtdAvulsas", soltos}, {"qtdAcopladas", g.LongCount() - soltos}, {"qtdTotal", g.LongCount()}}
                       For Each c In {"nroIntEstoqueInventario", "dthInventario", "qtdAvulsaRevisao", "qtdAcopladaRevisao", "ctrUsu", "txtObs", "tpSituacao"}
                           v(c) = If(Preenchido(inv, c), Le(inv, c), Nothing)
                       Next
                       Return v
                   End Function).OrderBy(Function(v) CStr(v("nomePeca"))).ToArray()
    End Function

    Public Function alteraObservacoesInventario(nroIntEstoqueInventario As Long, txtObs As String) As Object
        Dim r = PorChave("estoqueInventario", nroIntEstoqueInventario)
        If r Is Nothing Then Throw New Exception("Registro não encontrado.")
        Define(r, "txtObs", txtObs)
        Return Clona(r)
    End Function

    ''' <summary>Takes in the items transferred to the dealer on the invoice: they change dealer and number.</summary>
    Public Function importaNotaTransferida(pesq As Object) As Integer
        Dim destino = CStr(Le(pesq, "codCredenciado"))
        Dim n = 0
        For Each t In Registros("estoqueTransferencia").Where(Function(x) CStr(Le(x, "tpSituacao")) = "P" AndAlso CStr(Le(x, "codCredenciadoDestino")) = destino AndAlso
                                                                 (Not Preenchido(pesq, "nroIntNotaFiscal") OrElse Object.Equals(Le(x, "nroIntNotaFiscal"), Le(pesq, "nroIntNotaFiscal"))))
            Dim item = PorNumero(Le(t, "codCredenciadoOrigem"), Le(t, "nroSequencialCdv"))
            If item Is Nothing Then Continue For
            Define(item, "nroSequencialCdv", Proximo(destino))
            Define(item, "codCredenciado", destino)
            Define(t, "tpSituacao", "A")
            n += 1
        Next
        Return n
    End Function
End Class

Public Class CdvEstoque
    Inherits CdvEstoqueSoap
End Class
