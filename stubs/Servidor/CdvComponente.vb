' Part of the stand-in web-service server (see Servidor.vb): components (a part on a vehicle
' type, componenteED1 = the component it hangs from), their exclusions, and the "diversa" parts each
' dealer added as components (componenteAdicional).

Public Class CdvComponenteSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("componente")
    End Sub

    Private Shared Function Pai(c As Object) As Object
        Return Le(Le(c, "componenteED1"), "nroIntComponente")
    End Function

    ''' <summary>The component with its children, recursively (listaFilhos).</summary>
    Private Function Arvore(c As Object, todos As List(Of Object), Optional nivel As Integer = 8) As Object
        Dim k = Le(c, "nroIntComponente")
        If nivel > 0 Then Define(c, "listaFilhos", todos.Where(Function(f) Object.Equals(Pai(f), k) AndAlso Not Object.Equals(Le(f, "nroIntComponente"), k)).Select(Function(f) Arvore(f, todos, nivel - 1)).ToArray())
        Return c
    End Function

    ''' <summary>The matching components at the top of the tree (or all when the criterion names a component or part), each with its children.</summary>
    Private Function Hierarquia(criterio As Object) As Object()
        Dim todos = Loja.Lista(Ent, Nothing)
        Dim raizes = Loja.Lista(Ent, criterio, "componenteED1").Where(Function(c) Pai(c) Is Nothing OrElse CLng(Pai(c)) = 0 OrElse Preenchido(criterio, "nroIntComponente") OrElse Preenchido(Le(criterio, "pecaED"), "nroIntPeca"))
        Return raizes.Select(Function(c) Arvore(c, todos)).ToArray()
    End Function

    Public Function consultaHierarquicaComponenteReduzido(criterio As Object) As Object
        Return Arvore(consulta(criterio), Loja.Lista(Ent, Nothing))
    End Function

    Public Function consultaHierarquicaDesc(criterio As Object) As Object
        Return consultaHierarquicaComponenteReduzido(criterio)
    End Function

    ''' <summary>The vehicle type's tree: its first top component, any other top components joining its children.</summary>
    Public Function listaHierarquicaComponentes(criterio As Object) As Object
        Dim raizes = Hierarquia(criterio).OrderBy(Function(c) CLng(If(Le(c, "nroOrdenacaoComponente"), 0L))).ToList()
        If raizes.Count = 0 Then Return Nothing
        Define(raizes(0), "listaFilhos", CType(Le(raizes(0), "listaFilhos"), IEnumerable).Cast(Of Object).Concat(raizes.Skip(1)).ToArray())
        Return raizes(0)
    End Function

    ''' <summary>The scrap vehicle's tree; for a vehicle type with none, an empty tree (no components).</summary>
    Public Function listaHierarquicaSucataVeicular(criterio As Object) As Object
        Return If(listaHierarquicaComponentes(criterio), New Dictionary(Of String, Object))
    End Function

    ''' <summary>The flat list: every component that matches, children too.</summary>
    Public Function listaHierarquicaDescReduzida(criterio As Object) As Object
        Return lista(criterio)
    End Function

    Public Function listaReduzida(criterio As Object) As Object
        Return lista(criterio)
    End Function

    ''' <summary>The vehicle type's components for a dealer (tipoVeiculoED.codCredenciado): those of
    ''' "diversa" parts only where the dealer added them.</summary>
    Public Function listaComponenteCredenciado(criterio As Object, buscaMotor As Boolean) As Object
        Dim adicionais = ComponenteAdicional.DoCredenciado(CStr(Le(Le(criterio, "tipoVeiculoED"), "codCredenciado")))
        Return Loja.Lista(Ent, criterio).Where(Function(c) CStr(Le(Le(c, "pecaED"), "indDiversa")) <> "S" OrElse adicionais.Any(Function(a) a.nroIntPeca = CLng(Le(Le(c, "pecaED"), "nroIntPeca")) AndAlso
                                                                                                              a.codTipoVeiculo = CLng(Le(Le(c, "tipoVeiculoED"), "codTipoVeiculo")))).ToArray()
    End Function

    Public Function gerarRelatorioComponentesObrigatoriosDesmonte(criterio As Object) As Object
        Return Loja.Lista(Ent, criterio).Where(Function(c) CStr(Le(c, "indDesmonteObrigatorio")) = "S").ToArray()
    End Function

    Public Function alteraExigenciaRT(itens As Object, status As String) As Boolean
        Marca(itens, "indExigeRT", status)
        Return True
    End Function

    Public Function alteraRespeitaBloqueio(itens As Object, status As String) As Boolean
        Marca(itens, "indRespeitaBloqueio", status)
        Return True
    End Function

    ''' <summary>One component of the part per vehicle type it has none for yet, hanging from the
    ''' component of its origin part (nroIntPecaOrigem) on that type, else from the type's chassis
    ''' (FrmComponenteAdicaoConferencia.buscaChassi shows it as the origin).</summary>
    Public Function incluiComponente(peca As Object, tipos As Object) As Object
        Dim p = Guardado("peca", peca)
        Dim l As New List(Of Object)
        For Each t In If(tipos, New Object() {})
            Dim cod = Le(t, "codTipoVeiculo")
            Dim noTipo = Function(c As Object, k As Object) Object.Equals(Le(Le(c, "pecaED"), "nroIntPeca"), k) AndAlso Object.Equals(Le(Le(c, "tipoVeiculoED"), "codTipoVeiculo"), cod)
            If Registros(Ent).Any(Function(c) noTipo(c, Le(p, "nroIntPeca"))) Then Continue For
            l.Add(Loja.Inclui(Ent, New Dictionary(Of String, Object) From {
                {"pecaED", p}, {"tipoVeiculoED", t}, {"componenteED1", If(Registros(Ent).FirstOrDefault(Function(c) noTipo(c, Le(peca, "nroIntPecaOrigem"))), Loja.Primeiro(Ent, New Dictionary(Of String, Object) From {
                    {"pecaED", New Dictionary(Of String, Object) From {{"nomeReduzido", "Chassi"}}}, {"tipoVeiculoED", t}}))},
                {"nomeComponente", Le(p, "nomeCompleto")}, {"nomeReduzido", Le(p, "nomeReduzido")}, {"tpSituacao", "A"},
                {"indDesmonteObrigatorio", "N"}, {"indExigeRT", "N"}, {"indRespeitaBloqueio", "N"}, {"qtdMaxPermitida", 1L}}))
        Next
        Return l.ToArray()
    End Function

    ''' <summary>A dealer's vehicle types for a "diversa" part (each type carries codCredenciado; a
    ''' type without code stands for none): they replace the ones it chose before.</summary>
    Public Function incluiComponenteAdicional(peca As Object, tipos As Object) As Boolean
        Dim itens = CType(tipos, IEnumerable).Cast(Of Object)().ToList()
        Dim cod = CStr(Le(itens.FirstOrDefault(), "codCredenciado")), k = CLng(Le(peca, "nroIntPeca"))
        Registros("componenteAdicional").RemoveAll(Function(a) CType(a, ComponenteAdicional).codCredenciado = cod AndAlso CType(a, ComponenteAdicional).nroIntPeca = k)
        For Each t In itens.Where(Function(x) Preenchido(x, "codTipoVeiculo"))
            Registros("componenteAdicional").Add(New ComponenteAdicional With {.codCredenciado = cod, .nroIntPeca = k, .codTipoVeiculo = CLng(Le(t, "codTipoVeiculo"))})
        Next
        Return True
    End Function

    ''' <summary>The pairs of one component (side A, the one edited) replace all its stored pairs, on
    ''' either side; a pair without side B stands for none left.</summary>
    Public Function incluiExcludentes(itens As Object) As Integer
        Dim l = CType(If(itens, New Object() {}), IEnumerable).Cast(Of Object)().ToList()
        Dim k = Le(Le(l.FirstOrDefault(), "componenteEDA"), "nroIntComponente")
        Registros("componenteExcludente").RemoveAll(Function(x) k IsNot Nothing AndAlso (Object.Equals(Le(Le(x, "componenteEDA"), "nroIntComponente"), k) OrElse Object.Equals(Le(Le(x, "componenteEDB"), "nroIntComponente"), k)))
        Dim n = 0
        For Each i In l.Where(Function(x) Le(x, "componenteEDB") IsNot Nothing)
            Loja.Inclui("componenteExcludente", i)
            n += 1
        Next
        Return n
    End Function

    ''' <summary>The components that exclude the given one (either side of the pair).</summary>
    Public Function listaExcludente(criterio As Object) As Object
        Dim k = Le(criterio, "nroIntComponente")
        Return Loja.Lista("componenteExcludente", Nothing).Select(Function(x)
                                                                      If Object.Equals(Le(Le(x, "componenteEDA"), "nroIntComponente"), k) Then Return Le(x, "componenteEDB")
                                                                      If Object.Equals(Le(Le(x, "componenteEDB"), "nroIntComponente"), k) Then Return Le(x, "componenteEDA")
                                                                      Return Nothing
                                                                  End Function).Where(Function(x) x IsNot Nothing).ToArray()
    End Function
End Class

Public Class CdvComponente
    Inherits CdvComponenteSoap

    Public Function incluirComponenteAdicional(peca As Object, tipos As Object) As Boolean
        Return incluiComponenteAdicional(peca, tipos)
    End Function
End Class

''' <summary>A "diversa" part a dealer added, as a component, to one vehicle type (seed entity componenteAdicional).</summary>
Public Class ComponenteAdicional
    Public Property codCredenciado As String
    Public Property nroIntPeca As Long
    Public Property codTipoVeiculo As Long

    ''' <summary>The dealer's additional components (of that part only, when given).</summary>
    Public Shared Function DoCredenciado(cod As String, Optional nroIntPeca As Long = 0) As List(Of ComponenteAdicional)
        Return Registros("componenteAdicional").Cast(Of ComponenteAdicional)().Where(Function(a) a.codCredenciado = cod AndAlso (nroIntPeca = 0 OrElse a.nroIntPeca = nroIntPeca)).ToList()
    End Function
End Class
