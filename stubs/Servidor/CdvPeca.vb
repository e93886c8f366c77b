' Part of the stand-in web-service server (see Servidor.vb): parts, vehicle types, brands,
' models, groups and subgroups, Renavam brand/model links, incident windows and logs.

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

    ''' <summary>Parts that other parts came from (nroIntPecaOrigem points at them).</summary>
    Public Function listaOriginarias(criterio As Object) As Object
        Dim origens = Registros(Ent).Select(Function(r) Le(r, "nroIntPecaOrigem")).Where(Function(v) v IsNot Nothing AndAlso CLng(v) <> 0).ToList()
        Return Loja.Lista(Ent, criterio).Where(Function(p) origens.Contains(Le(p, "nroIntPeca"))).ToArray()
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

    ''' <summary>Vehicle types where the part may still be added as a component.</summary>
    Public Function listaTipoVeiculoComponentesAdicionais(peca As Object, codCredenciado As String) As Object
        Return listaTipoVeiculoNaoComponentizado(peca)
    End Function

    Public Function listaTipoVeiculoComponentesAdicionaisSalvos(peca As Object, codCredenciado As String) As Object
        Return listaTipoVeiculoComponentizado(peca)
    End Function

    ''' <summary>An added component may go while no stock item uses that vehicle type's component.</summary>
    Public Function testaExcluiComponenteAdicional(tipo As Object) As Boolean
        Dim k = Le(tipo, "codTipoVeiculo")
        Return Not Loja.Lista("estoque", Nothing).Any(Function(e) Object.Equals(Le(Le(Le(e, "componenteED"), "tipoVeiculoED"), "codTipoVeiculo"), k))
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

    Public Function listaReduzida(criterio As Object, codCredenciado As String) As Object
        Return lista(criterio)
    End Function
End Class

Public Class CdvMarca
    Inherits CdvMarcaSoap
End Class

Public Class CdvModeloSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("modelo")
    End Sub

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
End Class

Public Class CdvModelo
    Inherits CdvModeloSoap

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

Public Class CdvMarcaModeloRenavamSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("marcaModeloRenavam")
    End Sub

    ''' <summary>Links changed in the period (by inclusion or change date).</summary>
    Public Function geraRelatorioValidacao(pesquisa As Object) As Object
        Return Loja.Lista(Ent, Nothing).Where(Function(r) Faixa(r, pesquisa, "ctrDthInc", "dataPeriodoIni", "dataPeriodoFim") OrElse
                                                   (Preenchido(r, "ctrDthAtu") AndAlso Faixa(r, pesquisa, "ctrDthAtu", "dataPeriodoIni", "dataPeriodoFim"))).ToArray()
    End Function
End Class

Public Class CdvMarcaModeloRenavam
    Inherits CdvMarcaModeloRenavamSoap

    Public Function associaMarcaModelo(obj As Object) As Object
        Return altera(obj)
    End Function

    ''' <summary>True while no Renavam brand/model is linked to the model.</summary>
    Public Function validarUsoModelo(modelo As Object) As Boolean
        Dim k = Le(modelo, "nroIntModelo")
        Return Not Registros(Ent).Any(Function(r) Object.Equals(Le(Le(r, "modeloED"), "nroIntModelo"), k))
    End Function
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

    Public Function listaGrupo(pesq As Object) As Object
        Dim l = Loja.Lista(Ent, pesq, "codTipoVeiculo", "nroIntComponente").Select(Function(g) ComListas(g))
        If Preenchido(pesq, "nroIntComponente") Then
            l = l.Where(Function(g) CType(Le(g, "listaComponentes"), IEnumerable).Cast(Of Object).Any(Function(c) Object.Equals(Le(Le(c, "componenteED"), "nroIntComponente"), Le(pesq, "nroIntComponente"))))
        End If
        Return l.ToArray()
    End Function

    Public Function listaComponentesGrupo(pesq As Object) As Object
        Dim k = Le(pesq, "nroIntGrupo")
        Return Loja.Lista("grupoComponente", Nothing).Where(Function(x) Object.Equals(Le(Le(x, "grupoED"), "nroIntGrupo"), k)).Select(Function(x) Le(x, "componenteED")).ToArray()
    End Function

    ''' <summary>Components of the vehicle type that no group holds yet.</summary>
    Public Function listaComponentesDisponiveis(tipo As Object) As Object
        Dim usados = Registros("grupoComponente").Select(Function(x) Le(Le(x, "componenteED"), "nroIntComponente")).ToList()
        Return Loja.Lista("componente", Nothing).Where(Function(c) Object.Equals(Le(Le(c, "tipoVeiculoED"), "codTipoVeiculo"), Le(tipo, "codTipoVeiculo")) AndAlso
                                                           Not usados.Contains(Le(c, "nroIntComponente"))).ToArray()
    End Function
End Class

Public Class CdvSubgrupoSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("subgrupo")
    End Sub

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
