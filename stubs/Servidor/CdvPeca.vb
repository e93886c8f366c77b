' Part of the stand-in web-service server (see Servidor.vb): parts, vehicle types, brands,
' models, groups and subgroups, Renavam brand/model links, each dealer's favourite brands and
' vehicle types, incident windows and logs.

Public Class CdvPecaSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("peca")
    End Sub

    ''' <summary>The full name is unique: FrmPeca tests the marker in the message.</summary>
    Public Overrides Function inclui(obj As Object) As Object
        If Registros(Ent).Any(Function(r) String.Equals(CStr(Le(r, "nomeCompleto")), CStr(Le(obj, "nomeCompleto")), StringComparison.OrdinalIgnoreCase)) Then
            Throw New Exception("??CS_NOMECOMPLETO?? Já existe peça com este nome.")
        End If
        Return MyBase.inclui(obj)
    End Function

    ''' <summary>Parts other parts can come from: the assemblies (indConjunto) and those nroIntPecaOrigem
    ''' points at, whatever the "diversa" filter of the part combo that montaComboPeca passes on.</summary>
    Public Function listaOriginarias(criterio As Object) As Object
        Dim origens = Registros(Ent).Select(Function(r) Le(r, "nroIntPecaOrigem")).Where(Function(v) v IsNot Nothing AndAlso CLng(v) <> 0).ToList()
        Return Loja.Lista(Ent, criterio, "indDiversa").Where(Function(p) CStr(Le(p, "indConjunto")) = "S" OrElse origens.Contains(Le(p, "nroIntPeca"))).ToArray()
    End Function

    ''' <summary>Marks each listed part apt ("S") or not ("N") for replacement.</summary>
    Public Function alteraIndicadorReposicao(pecas As Object, status As String) As Boolean
        Marca(pecas, "indAptaReposicao", status)
        Return True
    End Function
End Class

Public Class CdvPeca
    Inherits CdvPecaSoap
End Class

Public Class CdvTipoVeiculoSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("tipoVeiculo")
    End Sub

    Private Function ComComponente(peca As Object) As List(Of Object)
        Dim k = Le(peca, "nroIntPeca")
        Return Registros("componente").Where(Function(c) Object.Equals(Le(Le(c, "pecaED"), "nroIntPeca"), k)).Select(Function(c) Le(Le(c, "tipoVeiculoED"), "codTipoVeiculo")).ToList()
    End Function

    Public Function listaTipoVeiculoComponentizado(peca As Object) As Object
        Dim t = ComComponente(peca)
        Return Loja.Lista(Ent, Nothing).Where(Function(x) t.Contains(Le(x, "codTipoVeiculo"))).ToArray()
    End Function

    Public Function listaTipoVeiculoNaoComponentizado(peca As Object) As Object
        Dim t = ComComponente(peca)
        Return Loja.Lista(Ent, Nothing).Where(Function(x) Not t.Contains(Le(x, "codTipoVeiculo"))).ToArray()
    End Function

    ''' <summary>The vehicle types a dealer may add the part to: its active favourites where the part is a component.</summary>
    Public Function listaTipoVeiculoComponentesAdicionais(peca As Object, codCredenciado As String) As Object
        Dim t = ChavesFavoritas("tipoVeiculoFavorito", "tipoVeiculo", "codTipoVeiculo", codCredenciado, "A").Intersect(ComComponente(peca)).ToList()
        Return Loja.Lista(Ent, Nothing).Where(Function(x) t.Contains(Le(x, "codTipoVeiculo"))).ToArray()
    End Function

    ''' <summary>The vehicle types the dealer added the part to.</summary>
    Public Function listaTipoVeiculoComponentesAdicionaisSalvos(peca As Object, codCredenciado As String) As Object
        Dim t = ComponenteAdicional.DoCredenciado(codCredenciado, CLng(Le(peca, "nroIntPeca"))).Select(Function(c) c.codTipoVeiculo).ToList()
        Return Loja.Lista(Ent, Nothing).Where(Function(x) t.Contains(CLng(Le(x, "codTipoVeiculo")))).ToArray()
    End Function

    ''' <summary>A vehicle type leaves a dealer's additional component without asking while it is among the dealer's favourites.</summary>
    Public Function testaExcluiComponenteAdicional(tipo As Object) As Boolean
        Return ChavesFavoritas("tipoVeiculoFavorito", "tipoVeiculo", "codTipoVeiculo", CStr(Le(tipo, "codCredenciado")), "A").Contains(Le(tipo, "codTipoVeiculo"))
    End Function

    Public Function listaFavoritos(criterio As Object) As Object
        Return Loja.Lista("tipoVeiculoFavorito", criterio)
    End Function

    ''' <summary>Active vehicle types that are none of the dealer's favourites.</summary>
    Public Function listaNaoFavoritos(criterio As Object) As Object
        Dim t = ChavesFavoritas("tipoVeiculoFavorito", "tipoVeiculo", "codTipoVeiculo", CStr(Le(criterio, "codCredenciado")))
        Return Loja.Lista(Ent, ATIVOS).Where(Function(x) Not t.Contains(Le(x, "codTipoVeiculo"))).ToArray()
    End Function

    Public Function incluiFavoritos(tipos As Object, codCredenciado As String) As Object
        Return NovasFavoritas("tipoVeiculoFavorito", "tipoVeiculo", tipos, codCredenciado)
    End Function

    Public Function consultaFavorito(criterio As Object) As Object
        Return Completa(Clona(Guardado("tipoVeiculoFavorito", criterio)))
    End Function
End Class

Public Class CdvTipoVeiculo
    Inherits CdvTipoVeiculoSoap
End Class

Public Class CdvMarcaSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("marca")
    End Sub

    ''' <summary>A new brand is active.</summary>
    Public Overrides Function inclui(obj As Object) As Object
        If Not Preenchido(obj, "tpSituacao") Then Define(obj, "tpSituacao", "A")
        Return MyBase.inclui(obj)
    End Function

    ''' <summary>A grouper sent unflagged ("A MESMA", FrmMarca) leaves the brand as its own site grouper.</summary>
    Public Overrides Function altera(obj As Object) As Object
        If Not Preenchido(obj, "nroIntMarcaAgrupadorSite") Then Define(Guardado(Ent, obj), "nroIntMarcaAgrupadorSite", Nothing)
        Return MyBase.altera(obj)
    End Function

    ''' <summary>The brands with the name of their site grouper: their own where they group as themselves.</summary>
    Public Overrides Function lista(criterio As Object) As Object
        Return CType(MyBase.lista(criterio), List(Of Object)).Select(AddressOf ComAgrupador).ToArray()
    End Function

    ''' <summary>The brand with the name of its site grouper, as the list gives it (FrmMarca shows an inactive one).</summary>
    Public Overrides Function consulta(criterio As Object) As Object
        Return ComAgrupador(MyBase.consulta(criterio))
    End Function

    Private Function ComAgrupador(m As Object) As Object
        Define(m, "nomeMarcaAgrupadorSite", Le(If(PorChave(Ent, Le(m, "nroIntMarcaAgrupadorSite")), m), "nomeMarca"))
        Return m
    End Function

    ''' <summary>The brands of the criterion: a vehicle type that carries only the dealer's code filters none.</summary>
    Public Function listaReduzida(criterio As Object, codCredenciado As String) As Object
        If Not Preenchido(Le(criterio, "tipoVeiculoED"), "codTipoVeiculo") Then Define(criterio, "tipoVeiculoED", Nothing)
        Return lista(criterio)
    End Function

    ''' <summary>The dealer's favourite brands (by brand name when asked).</summary>
    Public Function listaFavoritos(criterio As Object) As Object
        Return Loja.Lista("marcaFavorito", criterio)
    End Function

    ''' <summary>Active brands that are none of the dealer's favourites.</summary>
    Public Function listaReduzidaNaoFavoritos(criterio As Object) As Object
        Dim f = ChavesFavoritas("marcaFavorito", "marcaED", "nroIntMarca", CStr(Le(criterio, "codCredenciado")))
        Return Loja.Lista(Ent, ATIVOS).Where(Function(m) Not f.Contains(Le(m, "nroIntMarca"))).ToArray()
    End Function

    Public Function incluiFavoritos(marcas As Object, codCredenciado As String) As Object
        Return NovasFavoritas("marcaFavorito", "marcaED", marcas, codCredenciado)
    End Function

    Public Function ativaFavoritos(favoritos As Object) As Object
        Return SituacaoFavoritos(favoritos, "A")
    End Function

    Public Function inativaFavoritos(favoritos As Object) As Object
        Return SituacaoFavoritos(favoritos, "I")
    End Function

    Private Shared Function SituacaoFavoritos(favoritos As Object, situacao As String) As Object
        Dim l As New List(Of Object)
        For Each f In If(favoritos, New Object() {})
            Dim r = Guardado("marcaFavorito", f)
            Define(r, "tpSituacao", situacao)
            l.Add(Completa(Clona(r)))
        Next
        Return l.ToArray()
    End Function
End Class

Public Class CdvMarca
    Inherits CdvMarcaSoap
End Class

''' <summary>Each dealer's favourite brands (marcaFavorito) and vehicle types (tipoVeiculoFavorito).</summary>
Public Module Favoritas
    Public ReadOnly ATIVOS As New Dictionary(Of String, Object) From {{"tpSituacao", "A"}}

    ''' <summary>The keys (field.chave) of the dealer's favourites, in that situation or in any.</summary>
    Public Function ChavesFavoritas(ent As String, campo As String, chave As String, codCredenciado As String, Optional situacao As String = Nothing) As List(Of Object)
        Return Loja.Lista(ent, New Dictionary(Of String, Object) From {{"codCredenciado", codCredenciado}, {"tpSituacao", situacao}}).Select(Function(f) Le(Le(f, campo), chave)).ToList()
    End Function

    ''' <summary>One active favourite of the dealer for each item.</summary>
    Public Function NovasFavoritas(ent As String, campo As String, itens As Object, codCredenciado As String) As Object
        Dim l As New List(Of Object)
        For Each i In If(itens, New Object() {})
            l.Add(Loja.Inclui(ent, New Dictionary(Of String, Object) From {{"codCredenciado", codCredenciado}, {campo, i}, {"tpSituacao", "A"}}))
        Next
        Return l.ToArray()
    End Function
End Module

Public Class CdvModeloSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("modelo")
    End Sub

    ''' <summary>A new model is active, so the model lists offer it.</summary>
    Public Overrides Function inclui(obj As Object) As Object
        If Not Preenchido(obj, "tpSituacao") Then Define(obj, "tpSituacao", "A")
        Return MyBase.inclui(obj)
    End Function

    Public Function listaReduzida(criterio As Object) As Object
        Return lista(criterio)
    End Function

    Public Function incluiModeloAno(obj As Object) As Object
        Return Loja.Inclui("modeloAno", obj)
    End Function

    Public Function listaModeloAno(criterio As Object) As Object
        Return Loja.Lista("modeloAno", criterio)
    End Function

    Public Function listaModeloGenerico(criterio As Object) As Object
        Return Loja.Lista("modeloGenerico", criterio)
    End Function

    Public Function consultaModeloGenerico(criterio As Object) As Object
        Return Completa(Clona(Guardado("modeloGenerico", criterio)))
    End Function

    Public Function inlcuiModeloGenerico(obj As Object) As Object
        Return Loja.Inclui("modeloGenerico", obj)
    End Function

    Public Function alteraModeloGenerico(obj As Object) As Object
        Return Loja.Altera("modeloGenerico", obj)
    End Function
End Class

Public Class CdvModelo
    Inherits CdvModeloSoap
End Class

Public Class CdvMarcaModeloRenavamSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("marcaModeloRenavam")
    End Sub

    ''' <summary>Links the Renavam brand/model to a model of the program: the link is validated by the operator.</summary>
    Public Function associaMarcaModelo(obj As Object) As Object
        Define(obj, "registroValidado", "S")
        Define(obj, "ctrOrgAtu", Organizacao())
        Define(obj, "ctrUsuAtu", Matricula())
        Return altera(obj)
    End Function

    ''' <summary>True when the model is in use: a vehicle or a stock item names it.</summary>
    Public Function validarUsoModelo(modelo As Object) As Boolean
        Dim k = Le(modelo, "nroIntModelo")
        Return Registros("veiculo").Any(Function(v) Object.Equals(Le(Le(v, "modelo"), "nroIntModelo"), k)) OrElse
               Registros("estoque").Any(Function(e) Object.Equals(Le(Le(e, "modeloED"), "nroIntModelo"), k))
    End Function

    ''' <summary>The links validated in the period (by the operator asked for): the validation is the
    ''' last change of a validated link, else its inclusion.</summary>
    Public Function geraRelatorioValidacao(pesquisa As Object) As Object
        Dim l As New List(Of Object)
        For Each r In Loja.Lista(Ent, New Dictionary(Of String, Object) From {{"registroValidado", "S"}})
            Dim quando = If(Preenchido(r, "ctrDthAtu"), "ctrDthAtu", "ctrDthInc")
            Dim quem = Le(r, If(Preenchido(r, "ctrUsuAtu"), "ctrUsuAtu", "ctrUsuInc"))
            If Not Faixa(r, pesquisa, quando, "dataPeriodoIni", "dataPeriodoFim") OrElse (Preenchido(pesquisa, "matricula") AndAlso Not Object.Equals(quem, Le(pesquisa, "matricula"))) Then Continue For
            Dim m = Le(r, "modeloED"), ma = Le(m, "marcaED"), g = Le(m, "modeloGenericoED")
            l.Add(New Dictionary(Of String, Object) From {
                {"codMarcaRenavam", Le(r, "codMarcaRenavam")}, {"nomeMarcaRenavam", Le(r, "nomeMarcaRenavam")}, {"tipoVeiculoRenavam", Le(PorChave("tipoVeiculo", Le(r, "codTipoVeiculo")), "txtDescricao")},
                {"nroMarca", Le(ma, "nroIntMarca")}, {"nomeMarca", Le(ma, "nomeMarca")}, {"nroAgrupadorSite", Le(ma, "nroIntMarcaAgrupadorSite")}, {"nomeAgrupadorSite", Le(ma, "nomeMarcaAgrupadorSite")},
                {"nroModelo", Le(m, "nroIntModelo")}, {"nomeModelo", Le(m, "nomeModelo")}, {"tipoVeiculo", Le(Le(m, "tipoVeiculoED"), "txtDescricao")},
                {"nroModeloGenerico", Le(g, "nroIntModeloGenerico")}, {"nomeModeloGenerico", Le(g, "nomeModeloGenerico")}, {"dataInclusao", Le(r, quando)}, {"usuarioInclusao", CStr(quem)}})
        Next
        Return l.ToArray()
    End Function
End Class

Public Class CdvMarcaModeloRenavam
    Inherits CdvMarcaModeloRenavamSoap
End Class

Public Class CdvGrupoSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("grupo")
    End Sub

    ' A group keeps its components in grupoComponente and its subgroups in subgrupo.
    Private Function ComListas(g As Object) As Object
        Dim k = Le(g, "nroIntGrupo")
        Define(g, "listaComponentes", Loja.Lista("grupoComponente", Nothing).Where(Function(x) Object.Equals(Le(Le(x, "grupoED"), "nroIntGrupo"), k)).ToArray())
        Define(g, "listaSubgrupo", Loja.Lista("subgrupo", Nothing).Where(Function(x) Object.Equals(Le(Le(x, "grupoED"), "nroIntGrupo"), k)).ToArray())
        Return g
    End Function

    Private Sub GravaListas(obj As Object, g As Object)
        Dim k = Le(g, "nroIntGrupo")
        Dim comps = TryCast(Le(obj, "listaComponentes"), IEnumerable)
        If comps IsNot Nothing Then
            Registros("grupoComponente").RemoveAll(Function(x) Object.Equals(Le(Le(x, "grupoED"), "nroIntGrupo"), k))
            For Each c In comps
                Dim n = Clona(c)
                Define(n, "grupoED", New Dictionary(Of String, Object) From {{"nroIntGrupo", k}})
                Define(n, "nroIntGrupoComponente", Nothing)
                Loja.Inclui("grupoComponente", n)
            Next
        End If
        For Each s In If(TryCast(Le(obj, "listaSubgrupo"), IEnumerable), New Object() {})
            Define(s, "grupoED", New Dictionary(Of String, Object) From {{"nroIntGrupo", k}})
            If Preenchido(s, "nroIntSubgrupo") Then Loja.Altera("subgrupo", s) Else Loja.Inclui("subgrupo", s)
        Next
    End Sub

    Public Function incluiGrupo(obj As Object) As Object
        If Not Preenchido(obj, "nroSequencialGrupo") Then
            Define(obj, "nroSequencialGrupo", Registros(Ent).Where(Function(x) Object.Equals(Le(x, "codCredenciado"), Le(obj, "codCredenciado"))).Select(Function(x) CLng(Le(x, "nroSequencialGrupo"))).DefaultIfEmpty(0).Max() + 1)
        End If
        Dim g = Loja.Inclui(Ent, obj)
        GravaListas(obj, g)
        Return ComListas(g)
    End Function

    Public Function alteraGrupo(obj As Object) As Object
        Dim g = Loja.Altera(Ent, obj)
        GravaListas(obj, g)
        Return ComListas(g)
    End Function

    Public Function consultaGrupo(criterio As Object) As Object
        Return ComListas(consulta(criterio))
    End Function

    Public Overrides Sub exclui(obj As Object)
        Dim k = Le(obj, "nroIntGrupo")
        Registros("grupoComponente").RemoveAll(Function(x) Object.Equals(Le(Le(x, "grupoED"), "nroIntGrupo"), k))
        Registros("subgrupo").RemoveAll(Function(x) Object.Equals(Le(Le(x, "grupoED"), "nroIntGrupo"), k))
        MyBase.exclui(obj)
    End Sub

    ''' <summary>The dealer's groups; by component or vehicle type, those that hold it or one of its components.</summary>
    Public Function listaGrupo(pesq As Object) As Object
        Dim l = Loja.Lista(Ent, pesq, "codTipoVeiculo", "nroIntComponente").Select(Function(g) ComListas(g))
        If Preenchido(pesq, "nroIntComponente") Then
            l = l.Where(Function(g) CType(Le(g, "listaComponentes"), IEnumerable).Cast(Of Object).Any(Function(c) Object.Equals(Le(Le(c, "componenteED"), "nroIntComponente"), Le(pesq, "nroIntComponente"))))
        End If
        If Preenchido(pesq, "codTipoVeiculo") Then
            l = l.Where(Function(g) CType(Le(g, "listaComponentes"), IEnumerable).Cast(Of Object).Any(Function(c) DoTipo(Le(c, "componenteED"), pesq)))
        End If
        Return l.ToArray()
    End Function

    ''' <summary>The group's components (of the vehicle type, when asked).</summary>
    Public Function listaComponentesGrupo(pesq As Object) As Object
        Dim k = Le(pesq, "nroIntGrupo")
        Return Loja.Lista("grupoComponente", Nothing).Where(Function(x) Object.Equals(Le(Le(x, "grupoED"), "nroIntGrupo"), k)).Select(Function(x) Le(x, "componenteED")).Where(Function(c) DoTipo(c, pesq)).ToArray()
    End Function

    ''' <summary>True when the criterion asks for no vehicle type or the component is of its type.</summary>
    Private Shared Function DoTipo(componente As Object, pesq As Object) As Boolean
        Return Not Preenchido(pesq, "codTipoVeiculo") OrElse CLng(Le(Le(componente, "tipoVeiculoED"), "codTipoVeiculo")) = CLng(Le(pesq, "codTipoVeiculo"))
    End Function

    ''' <summary>Components of the vehicle type that none of the dealer's groups holds yet.</summary>
    Public Function listaComponentesDisponiveis(tipo As Object) As Object
        Dim grupos = Registros(Ent).Where(Function(g) Object.Equals(Le(g, "codCredenciado"), Le(tipo, "codCredenciado"))).Select(Function(g) Le(g, "nroIntGrupo")).ToList()
        Dim usados = Registros("grupoComponente").Where(Function(x) grupos.Contains(Le(Le(x, "grupoED"), "nroIntGrupo"))).Select(Function(x) Le(Le(x, "componenteED"), "nroIntComponente")).ToList()
        Return Loja.Lista("componente", Nothing).Where(Function(c) DoTipo(c, tipo) AndAlso Not usados.Contains(Le(c, "nroIntComponente"))).ToArray()
    End Function
End Class

Public Class CdvSubgrupoSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("subgrupo")
    End Sub

    ''' <summary>A new subgroup takes the next number within its group.</summary>
    Public Function incluiSubgrupo(obj As Object) As Object
        Dim g = Le(Le(obj, "grupoED"), "nroIntGrupo")
        If Not Preenchido(obj, "nroSequencialSubgrupo") Then
            Define(obj, "nroSequencialSubgrupo", Registros(Ent).Where(Function(x) Object.Equals(Le(Le(x, "grupoED"), "nroIntGrupo"), g)).Select(Function(x) CLng(Le(x, "nroSequencialSubgrupo"))).DefaultIfEmpty(0).Max() + 1)
        End If
        Return inclui(obj)
    End Function

    Public Function consultaSubgrupo(criterio As Object) As Object
        Return consulta(criterio)
    End Function

    Public Function alteraSubgrupo(obj As Object) As Object
        Return altera(obj)
    End Function

    Public Sub excluiSubgrupo(obj As Object)
        exclui(obj)
    End Sub

    Public Function listaSubgrupo(criterio As Object) As Object
        Return lista(criterio)
    End Function
End Class

Public Class CdvJanelaIncidenteSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("janelaIncidente")
    End Sub

    Public Function consultaJanelaIncidente(criterio As Object) As Object
        Return consulta(criterio)
    End Function

    ''' <summary>The service desk's incident of that number (incidente); Nothing when it has none.</summary>
    Public Function consultaIncidente(nroIncidente As Long) As Object
        Return Clona(PorChave("incidente", nroIncidente))
    End Function

    Public Function alteraJanelaIncidente(obj As Object) As Object
        Return altera(obj)
    End Function

    Public Function listaJanelas(criterio As Object) As Object
        Return lista(criterio)
    End Function
End Class

Public Class CdvLogSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("log")
    End Sub

    Public Function listaLogs(criterio As Object) As Object
        Return lista(criterio)
    End Function

    ''' <summary>The earliest log entry that matches (its ctrDthInc is the first date).</summary>
    Public Function primeiraDataNotaEntrada(criterio As Object) As Object
        Return Loja.Lista(Ent, criterio).OrderBy(Function(r) Le(r, "ctrDthInc")).FirstOrDefault()
    End Function
End Class
