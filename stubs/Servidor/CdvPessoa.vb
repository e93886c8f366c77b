' Part of the stand-in web-service server (see Servidor.vb): people - dealers (credenciados,
' indCredenciado "S", codCredenciado), suppliers (indFornecedor "S", registered by the dealer in
' codCredenciadoCadastro) and clients - with their yards and manual releases (of the release types
' tipoLiberacao); the version of a person (ctrVersao) moves on with each alteration.

Public Class CdvPessoaSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("pessoa")
    End Sub

    Private Shared Function Sim(p As Object, campo As String) As Boolean
        Return CStr(Le(p, campo)) = "S"
    End Function

    ''' <summary>A lookup by document finds the person in any situation: the screens look up with one
    ''' they do not save (FrmNotaFiscalSaida "I" and saves "A", FrmFornecedor and frmRemetente the reverse).</summary>
    Private Shared Function PorDocumento(criterio As Object) As Object
        If Preenchido(criterio, "nroCnpjcpf") Then Define(criterio, "tpSituacao", "T")
        Return criterio
    End Function

    Public Overrides Function lista(criterio As Object) As Object
        Return MyBase.lista(PorDocumento(criterio))
    End Function

    Public Overrides Function inclui(obj As Object) As Object
        If Preenchido(obj, "nroCnpjcpf") AndAlso Registros(Ent).Any(Function(p) CStr(Le(p, "nroCnpjcpf")) = CStr(Le(obj, "nroCnpjcpf")) AndAlso
                                                                        Object.Equals(Le(p, "codCredenciadoCadastro"), Le(obj, "codCredenciadoCadastro"))) Then
            Throw New Exception("Já existe pessoa cadastrada com este CPF/CNPJ.")
        End If
        If Not Preenchido(obj, "tpSituacao") Then Define(obj, "tpSituacao", "A")
        Define(obj, "ctrVersao", 1L)
        Return MyBase.inclui(obj)
    End Function

    ''' <summary>The caller's version must be the stored one (nobody changed the person since it was
    ''' read); each alteration moves it on.</summary>
    Public Overrides Function altera(obj As Object) As Object
        Dim versao = CLng(Le(Guardado(Ent, obj), "ctrVersao"))
        If Preenchido(obj, "ctrVersao") AndAlso CLng(Le(obj, "ctrVersao")) <> versao Then Throw New Exception("O registro foi alterado por outro usuário. Consulte-o novamente.")
        Define(obj, "ctrVersao", versao + 1)
        Return MyBase.altera(obj)
    End Function

    Public Function alteraCredenciado(obj As Object) As Object
        Return altera(obj)
    End Function

    Public Function ativa(itens As Object) As Object
        Return Marca(itens, "tpSituacao", "A")
    End Function

    Public Function inativa(itens As Object) As Object
        Return Marca(itens, "tpSituacao", "I")
    End Function

    Public Function alteraDataLimiteLegado(itens As Object, data As Date) As Boolean
        Marca(itens, "dthLimiteLegado", data)
        Return True
    End Function

    Public Function alteraExigenciaCertidao(itens As Object, data As Date) As Boolean
        Marca(itens, "dthExigeCertidao", data)
        Return True
    End Function

    Public Function alteraExigenciaPlaca(itens As Object, data As Date) As Boolean
        Marca(itens, "dthExigePlaca", data)
        Return True
    End Function

    Public Function alteraExigenciaRT(itens As Object, status As String) As Boolean
        Marca(itens, "indExigeRT", status)
        Return True
    End Function

    Public Function pesquisaCredenciado(criterio As Object) As Object
        Return Loja.Lista(Ent, PorDocumento(criterio)).Where(Function(p) Sim(p, "indCredenciado")).ToArray()
    End Function

    ''' <summary>Suppliers; a dealer's are its own record and those it registered (codCredenciadoCadastro).</summary>
    Public Function pesquisaFornecedor(criterio As Object) As Object
        Dim cod = Le(criterio, "codCredenciado")
        Return Loja.Lista(Ent, criterio, "codCredenciado").Where(Function(p) Sim(p, "indFornecedor") AndAlso (Not Preenchido(criterio, "codCredenciado") OrElse
            Object.Equals(Le(p, "codCredenciado"), cod) OrElse Object.Equals(Le(p, "codCredenciadoCadastro"), cod))).ToArray()
    End Function

    ''' <summary>Dealers that supply the given dealer (every other active dealer).</summary>
    Public Function listaFornecedoresCredenciado(criterio As Object) As Object
        Return Loja.Lista(Ent, criterio, "codCredenciado").Where(Function(p) Sim(p, "indCredenciado") AndAlso Not Object.Equals(Le(p, "codCredenciado"), Le(criterio, "codCredenciado"))).ToArray()
    End Function

    ''' <summary>Suppliers the dealer registered itself (codCredenciadoCadastro) that are no dealers.</summary>
    Public Function listaFornecedoresNaoCredenciados(criterio As Object) As Object
        Return Loja.Lista(Ent, PorDocumento(criterio)).Where(Function(p) Sim(p, "indFornecedor") AndAlso Not Sim(p, "indCredenciado")).ToArray()
    End Function

    Public Function listaFornecedores(criterio As Object) As Object
        Dim proprios = Loja.Lista(Ent, criterio, "codCredenciado").Where(Function(p) Sim(p, "indFornecedor") AndAlso Not Sim(p, "indCredenciado") AndAlso
                                                                          Object.Equals(Le(p, "codCredenciadoCadastro"), Le(criterio, "codCredenciado")))
        Return CType(listaFornecedoresCredenciado(criterio), Object()).Concat(proprios).ToArray()
    End Function

    ''' <summary>The dealer's yards as the lists show them: description, street, city and kind.</summary>
    Public Function listarPatios(codCredenciado As String) As Object
        Return Loja.Lista("credenciadoPatio", New Dictionary(Of String, Object) From {{"codCredenciado", codCredenciado}}).Select(Function(p) New Dictionary(Of String, Object) From {
            {"nroIntCredenciadoPatio", Le(p, "nroIntCredenciadoPatio")}, {"descricao", Le(p, "txtDescricaoPatio")}, {"logradouro", Le(p, "txtLogradouro")},
            {"nomeMunicipio", Le(p, "nomeMunicipio")}, {"tipoPatio", Le(p, "tpPatio")}}).ToArray()
    End Function

    ''' <summary>The dealer's manual releases, each with its release type (description and object
    ''' released) and the operator who last changed it.</summary>
    Public Function listaLiberacaoManualCredenciado(codCredenciado As String) As Object
        Return Loja.Lista("liberacaoManual", New Dictionary(Of String, Object) From {{"codCredenciado", codCredenciado}}).Select(Function(l)
                    Dim d = Campos(l.GetType()).Values.ToDictionary(Function(c) c.Nome, Function(c) c.Ler(l))
                    Dim tipo = PorChave("tipoLiberacao", Le(l, "nroIntTipoLiberacao"))
                    d("tipoPermissao") = Le(tipo, "txtDescricao")
                    d("txtObjetoLiberacao") = Le(tipo, "tipoPermissao")
                    d("ctrUsuarioAtu") = Le(l, If(Preenchido(l, "ctrUsuAtu"), "ctrUsuAtu", "ctrUsuInc"))
                    Return d
                End Function).ToArray()
    End Function

    Public Function listaTipoLiberacao(criterio As Object) As Object
        Return Loja.Lista("tipoLiberacao", criterio)
    End Function

    ''' <summary>A new manual release of the dealer; the plates typed (listaPlaca) show joined in txtPlaca.</summary>
    Public Function incluiLiberacaoManual(liberacao As Object) As Boolean
        If Not Preenchido(liberacao, "txtPlaca") AndAlso Le(liberacao, "listaPlaca") IsNot Nothing Then Define(liberacao, "txtPlaca", String.Join(",", CType(Le(liberacao, "listaPlaca"), String())))
        Define(liberacao, "ctrUsuInc", Matricula())
        Loja.Inclui("liberacaoManual", liberacao)
        Return True
    End Function

    Public Function inativaLiberacaoManual(liberacao As Object) As Boolean
        Dim r = Guardado("liberacaoManual", liberacao)
        Define(r, "tpSituacao", "I")
        Define(r, "txtMotivoExclusao", Le(liberacao, "txtMotivoExclusao"))
        Define(r, "ctrUsuAtu", Matricula())
        Return True
    End Function

    Public Function possuiLiberacaoRestricaoPlaca(codCredenciado As String, txtPlaca As String) As Boolean
        Return Registros("liberacaoManual").Any(Function(l) CStr(Le(l, "codCredenciado")) = codCredenciado AndAlso CStr(Le(l, "tpSituacao")) = "A" AndAlso
            (String.Equals(CStr(Le(l, "txtPlaca")), txtPlaca, StringComparison.OrdinalIgnoreCase) OrElse If(CType(Le(l, "listaPlaca"), String()), {}).Contains(txtPlaca)))
    End Function

    ''' <summary>Statement of the dealer's stock: counts by acceptance, computed from the stored items.</summary>
    Public Function geraExtratoSupervisaoTecnica(pesq As Object) As Object
        Dim cod = CStr(Le(pesq, "codCredenciado"))
        Dim itens = Registros("estoque").Where(Function(e) CStr(Le(e, "codCredenciado")) = cod).ToList()
        Dim linhas As New List(Of String) From {"Credenciado: " & cod & " - Supervisão: " & CStr(Le(pesq, "dataSupervisao")), "Itens em estoque: " & itens.Count}
        For Each g In itens.GroupBy(Function(e) CLng(If(Le(e, "codSitPecaEstoque"), 0L)))
            linhas.Add("Situação " & g.Key & ": " & g.Count())
        Next
        Return New Dictionary(Of String, Object) From {{"dataExtrato", Date.Now}, {"relatorio", linhas.ToArray()}}
    End Function
End Class

Public Class CdvPessoa
    Inherits CdvPessoaSoap

    Public Overloads Function pesquisaCredenciado(criterio As Object, propriedades As Object) As Object
        Return MyBase.pesquisaCredenciado(criterio)
    End Function

    Public Function listaFornecedorNaoCredenciado(criterio As Object, propriedades As Object) As Object
        Return listaFornecedoresNaoCredenciados(criterio)
    End Function
End Class

Public Module Operadores
    ''' <summary>The registration of the operator the program logged on (Sessao.Operador is "organization/registration").</summary>
    Public Function Matricula() As Long
        Return CLng(Val(Sessao.Operador.Split("/"c).Last()))
    End Function

    ''' <summary>The organization of the operator the program logged on (a dealer's code, CALMETEC, TELTALIX).</summary>
    Public Function Organizacao() As String
        Return Sessao.Operador.Split("/"c).First()
    End Function

    ''' <summary>The accredited dealer (a person with indCredenciado S) of that code, else Nothing.</summary>
    Public Function Credenciado(cod As Object) As Object
        Return Loja.Lista("pessoa", Nothing).FirstOrDefault(Function(p) CStr(Le(p, "indCredenciado")) = "S" AndAlso CStr(Le(p, "codCredenciado")) = CStr(cod))
    End Function
End Module
