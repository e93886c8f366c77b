' Part of the stand-in web-service server (see Servidor.vb): the data it keeps. One list per
' entity (peca, marca, estoque, ...) of the program's own ED objects, a key per entity, and
' conversion between the same-named types of the different proxy namespaces.
Imports System.Reflection
Imports System.Xml.Linq

''' <summary>A public field or read/write property of a data type.</summary>
Public Class Campo
    Public Nome As String
    Public Tipo As Type
    Public P As PropertyInfo
    Public F As FieldInfo
    Public Function Ler(o As Object) As Object
        Return If(P IsNot Nothing, P.GetValue(o, Nothing), F.GetValue(o))
    End Function
    Public Sub Gravar(o As Object, v As Object)
        If P IsNot Nothing Then P.SetValue(o, v, Nothing) Else F.SetValue(o, v)
    End Sub
End Class

Public Module Conv
    Private ReadOnly moCampos As New Dictionary(Of Type, Dictionary(Of String, Campo))
    Private ReadOnly EPOCA As New Date(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)

    Public Function Campos(t As Type) As Dictionary(Of String, Campo)
        Dim d As Dictionary(Of String, Campo) = Nothing
        If moCampos.TryGetValue(t, d) Then Return d
        d = New Dictionary(Of String, Campo)
        For Each p In t.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If p.CanRead AndAlso p.CanWrite AndAlso p.GetIndexParameters().Length = 0 Then d(p.Name) = New Campo With {.Nome = p.Name, .Tipo = p.PropertyType, .P = p}
        Next
        For Each f In t.GetFields(BindingFlags.Public Or BindingFlags.Instance)
            If Not d.ContainsKey(f.Name) Then d(f.Name) = New Campo With {.Nome = f.Name, .Tipo = f.FieldType, .F = f}
        Next
        moCampos(t) = d
        Return d
    End Function

    Public Function Le(o As Object, nome As String) As Object
        Dim c As Campo = Nothing
        If o Is Nothing OrElse Not Campos(o.GetType()).TryGetValue(nome, c) Then Return Nothing
        Return c.Ler(o)
    End Function

    ''' <summary>Sets a field (converting the value) and its xxxSpecified flag when there is one.</summary>
    Public Sub Define(o As Object, nome As String, v As Object)
        Dim c As Campo = Nothing, cs As Campo = Nothing
        If Not Campos(o.GetType()).TryGetValue(nome, c) Then Return
        c.Gravar(o, Para(v, c.Tipo))
        If Campos(o.GetType()).TryGetValue(nome & "Specified", cs) Then cs.Gravar(o, v IsNot Nothing)
    End Sub

    ''' <summary>True when the caller filled the field: text not blank, numbers flagged Specified (or non-zero).</summary>
    Public Function Preenchido(o As Object, c As Campo, v As Object) As Boolean
        If v Is Nothing Then Return False
        If TypeOf v Is String Then Return CStr(v).Trim() <> ""
        If Not c.Tipo.IsValueType Then Return True
        Dim cs As Campo = Nothing
        If Campos(o.GetType()).TryGetValue(c.Nome & "Specified", cs) Then Return CBool(cs.Ler(o))
        Return Not v.Equals(Activator.CreateInstance(c.Tipo))
    End Function

    Public Function Preenchido(o As Object, nome As String) As Boolean
        Dim c As Campo = Nothing
        Return o IsNot Nothing AndAlso Campos(o.GetType()).TryGetValue(nome, c) AndAlso Preenchido(o, c, c.Ler(o))
    End Function

    ''' <summary>The value as type t: same-named fields copied into a new t where the types differ.</summary>
    Public Function Para(v As Object, t As Type) As Object
        If t Is Nothing OrElse t Is GetType(Object) Then Return v
        If Nullable.GetUnderlyingType(t) IsNot Nothing Then t = Nullable.GetUnderlyingType(t)
        If v Is Nothing OrElse (TypeOf v Is String AndAlso t.IsValueType AndAlso CStr(v) = "") Then Return If(t.IsValueType, Activator.CreateInstance(t), Nothing)
        If t.IsInstanceOfType(v) Then Return v
        If t.IsArray Then
            Dim itens = CType(v, IEnumerable).Cast(Of Object)().ToList()
            Dim a = Array.CreateInstance(t.GetElementType(), itens.Count)
            For i = 0 To itens.Count - 1
                a.SetValue(Para(itens(i), t.GetElementType()), i)
            Next
            Return a
        End If
        If t.IsEnum Then Return If(TypeOf v Is String, [Enum].Parse(t, CStr(v), True), [Enum].ToObject(t, v))
        If t Is GetType(Boolean) AndAlso TypeOf v Is String Then Return CStr(v) = "1" OrElse CStr(v).ToLower() = "true" OrElse CStr(v).ToUpper() = "S"
        ' Dates travel as Java milliseconds in the RNImpl EDs (ctrDthAtu As Long).
        If TypeOf v Is Date AndAlso t Is GetType(Long) Then Return CLng((CDate(v).ToUniversalTime() - EPOCA).TotalMilliseconds)
        If t Is GetType(Date) AndAlso TypeOf v Is Long Then Return EPOCA.AddMilliseconds(CLng(v)).ToLocalTime()
        If t.IsPrimitive OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse t Is GetType(Date) Then
            Return Convert.ChangeType(v, t, Globalization.CultureInfo.InvariantCulture)
        End If
        If t.IsAbstract Then
            t = t.Assembly.GetType(t.Namespace & "." & v.GetType().Name)
            If t Is Nothing Then Return Nothing
        End If
        Dim o = Activator.CreateInstance(t)
        Copia(v, o)
        Return o
    End Function

    ''' <summary>Copies every same-named field that the source has (a dictionary serves as a source too).</summary>
    Public Sub Copia(de As Object, alvo As Object)
        Dim dic = TryCast(de, IDictionary(Of String, Object))
        If dic IsNot Nothing Then
            For Each kv In dic
                Define(alvo, kv.Key, kv.Value)
            Next
            Return
        End If
        Dim origem = Campos(de.GetType())
        Dim vo = alvo.GetType().Name.EndsWith("VO")
        For Each c In Campos(alvo.GetType()).Values
            Dim o As Campo = Nothing
            If origem.TryGetValue(c.Nome, o) Then
                c.Gravar(alvo, Para(o.Ler(de), c.Tipo))
            ElseIf vo AndAlso Not c.Nome.EndsWith("Specified") Then
                Dim v = Achata(de, c.Nome)
                If v IsNot Nothing Then Define(alvo, c.Nome, v)
            End If
        Next
    End Sub

    ' A view (VO) field that its ED lacks: the same name in a nested object (breadth first), or
    ' name = field + suffix of a nested object (nomeReduzidoPai -> componenteED1.nomeReduzido).
    Private ReadOnly SUFIXOS As New Dictionary(Of String, String()) From {
        {"Pai", {"componenteED1", "estoqueOrigem"}}, {"TpVei", {"tipoVeiculoED"}}, {"TipoVeiculo", {"tipoVeiculoED"}}, {"Peca", {"pecaED"}},
        {"Componente", {"componenteED", "componente"}}, {"Entrada", {"notaFiscalEntradaED", "notaFiscalEntrada"}}, {"Saida", {"notaFiscalSaidaED"}},
        {"NfRetorno", {"notaFiscalRetornoED"}}, {"NF", {"notaFiscalEntrada", "notaFiscalEntradaED"}}, {"Origem", {"estoqueOrigem", "estoqueEntradaOrigem"}}}

    Private Function Achata(de As Object, nome As String) As Object
        Dim v = Procura(de, nome)
        If v IsNot Nothing Then Return v
        For Each kv In SUFIXOS.Where(Function(x) nome.EndsWith(x.Key) AndAlso nome.Length > x.Key.Length)
            Dim base = nome.Substring(0, nome.Length - kv.Key.Length)
            For Each caminho In kv.Value
                Dim n = Le(de, caminho)
                If n Is Nothing Then Continue For
                v = If(Procura(n, base, 0), If(Procura(n, base), Procura(n, "txt" & Char.ToUpper(base(0)) & base.Substring(1), 0)))
                If v IsNot Nothing Then Return v
            Next
        Next
        Return Nothing
    End Function

    Private Function Procura(o As Object, nome As String, Optional niveis As Integer = 3) As Object
        Dim fila As New List(Of Object) From {o}
        For n = 0 To niveis
            Dim prox As New List(Of Object)
            For Each x In fila
                Dim c As Campo = Nothing
                If Campos(x.GetType()).TryGetValue(nome, c) AndAlso Preenchido(x, c, c.Ler(x)) Then Return c.Ler(x)
                For Each f In Campos(x.GetType()).Values
                    If Not f.Tipo.IsValueType AndAlso f.Tipo IsNot GetType(String) AndAlso Not f.Tipo.IsArray Then
                        Dim y = f.Ler(x)
                        If y IsNot Nothing Then prox.Add(y)
                    End If
                Next
            Next
            fila = prox
        Next
        Return Nothing
    End Function

    Public Function Clona(o As Object, Optional t As Type = Nothing) As Object
        If o Is Nothing Then Return Nothing
        Dim n = Activator.CreateInstance(If(t, o.GetType()))
        Copia(o, n)
        Return n
    End Function
End Module

Public Module Loja
    Private ReadOnly moDados As New Dictionary(Of String, List(Of Object))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly moTipos As New Dictionary(Of String, Type)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly moChaves As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly moEntPorTipo As New Dictionary(Of String, String)

    ''' <summary>Reads the seed: &lt;entidade nome tipo chave&gt; with one child element per record,
    ''' fields as attributes, nested objects and arrays as child elements named after the field.</summary>
    Public Sub Carrega(arquivo As String)
        For Each e In XDocument.Load(arquivo).Root.Elements("entidade")
            Dim nome = e.Attribute("nome").Value
            Dim t = AchaTipo(e.Attribute("tipo").Value)
            moTipos(nome) = t
            moChaves(nome) = e.Attribute("chave")?.Value
            moEntPorTipo(t.Name) = nome
            moDados(nome) = e.Elements().Select(Function(x) LeXml(x, t)).ToList()
            If moChaves(nome) IsNot Nothing Then moMaiorChave(nome) = Proxima(nome) - 1
        Next
    End Sub

    Private Function AchaTipo(nome As String) As Type
        For Each a In {"SELTETOR", "NorteNix", "Servidor"}
            Dim t = Assembly.Load(a).GetType(If(a = "Servidor" OrElse nome.StartsWith(a & "."), nome, a & "." & nome))
            If t IsNot Nothing Then Return t
        Next
        Throw New Exception("Tipo desconhecido na carga: " & nome)
    End Function

    Private Function LeXml(e As XElement, t As Type) As Object
        Dim o = Activator.CreateInstance(t)
        For Each a In e.Attributes()
            Define(o, a.Name.LocalName, a.Value)
        Next
        For Each f In e.Elements()
            Dim c As Campo = Nothing
            If Not Campos(t).TryGetValue(f.Name.LocalName, c) Then Continue For
            If c.Tipo.IsArray Then
                Define(o, c.Nome, f.Elements().Select(Function(x) LeXml(x, c.Tipo.GetElementType())).ToArray())
            Else
                Define(o, c.Nome, LeXml(f, c.Tipo))
            End If
        Next
        Return o
    End Function

    Public Function Registros(ent As String) As List(Of Object)
        Dim l As List(Of Object) = Nothing
        If Not moDados.TryGetValue(ent, l) Then Throw New Exception("Entidade sem dados no servidor de teste: " & ent)
        Return l
    End Function

    Public Function Chave(ent As String) As String
        Return moChaves(ent)
    End Function

    ''' <summary>Records that match the criterion (Casa) and its situation filter (tpParametroPesquisa).</summary>
    Public Function Lista(ent As String, criterio As Object, ParamArray ignorar As String()) As List(Of Object)
        If TypeOf criterio Is IDictionary(Of String, Object) Then criterio = Clona(criterio, moTipos(ent))
        Dim l = Registros(ent).Select(Function(r) Completa(Clona(r))).Where(Function(r) Casa(criterio, r, ignorar) AndAlso NaSituacao(ent, criterio, r)).ToList()
        Dim ordem = TryCast(Le(Le(criterio, "propLista"), "ordem"), IEnumerable)
        For Each o In If(ordem, New Object() {}).Cast(Of Object)().Reverse()
            Dim campo = CStr(Le(o, "propriedade")), asc = CBool(If(Le(o, "asc"), True))
            If String.IsNullOrEmpty(campo) Then Continue For
            Dim chaveOrd = Function(r As Object) campo.Split("."c).Aggregate(r, Function(x, n) Le(x, n))
            l = If(asc, l.OrderBy(chaveOrd, Comparer(Of Object).Default), l.OrderByDescending(chaveOrd, Comparer(Of Object).Default)).ToList()
        Next
        Return l
    End Function

    Public Function Primeiro(ent As String, criterio As Object, ParamArray ignorar As String()) As Object
        Return Lista(ent, criterio, ignorar).FirstOrDefault()
    End Function

    Public Function PorChave(ent As String, valor As Object) As Object
        Dim k = Chave(ent)
        Return Registros(ent).FirstOrDefault(Function(r) Object.Equals(Le(r, k), Para(valor, Campos(r.GetType())(k).Tipo)))
    End Function

    ''' <summary>The stored record with the criterion's key; an error when it has none.</summary>
    Public Function Guardado(ent As String, obj As Object) As Object
        Dim r = If(obj Is Nothing, Nothing, PorChave(ent, Le(obj, Chave(ent))))
        If r Is Nothing Then Throw New Exception("Registro não encontrado.")
        Return r
    End Function

    ' The highest key each entity has held: a deleted record's key is not given again, as what still
    ' names it (an invoice's documents and evaluation, an item's documents) would pass to the new record.
    Private ReadOnly moMaiorChave As New Dictionary(Of String, Long)(StringComparer.OrdinalIgnoreCase)

    Public Function Proxima(ent As String) As Long
        Dim k = Chave(ent), maior As Long
        moMaiorChave.TryGetValue(ent, maior)
        moMaiorChave(ent) = Math.Max(maior, Registros(ent).Select(Function(r) CLng(Para(Le(r, k), GetType(Long)))).DefaultIfEmpty(0).Max()) + 1
        Return moMaiorChave(ent)
    End Function

    Public Function Inclui(ent As String, obj As Object) As Object
        Dim n = Clona(obj, moTipos(ent))
        Dim k = Chave(ent)
        If k IsNot Nothing AndAlso (Not Preenchido(n, k) OrElse PorChave(ent, Le(n, k)) IsNot Nothing) Then Define(n, k, Proxima(ent))
        Define(n, "ctrDthInc", Date.Now)
        Registros(ent).Add(n)
        Return Completa(Clona(n))
    End Function

    ''' <summary>Writes the fields the caller sent over the stored record (Nothing and unflagged numbers keep theirs).</summary>
    Public Function Altera(ent As String, obj As Object) As Object
        Dim r = Guardado(ent, obj)
        Dim origem = Campos(obj.GetType())
        For Each c In Campos(r.GetType()).Values
            Dim o As Campo = Nothing
            If Not origem.TryGetValue(c.Nome, o) Then Continue For
            Dim v = o.Ler(obj)
            If v Is Nothing OrElse (c.Nome.EndsWith("Specified") AndAlso Not CBool(v)) Then Continue For
            If c.Tipo.IsValueType AndAlso origem.ContainsKey(c.Nome & "Specified") AndAlso Not Preenchido(obj, o, v) Then Continue For
            c.Gravar(r, Para(v, c.Tipo))
        Next
        Define(r, "ctrDthAtu", Date.Now)
        Return Completa(Clona(r))
    End Function

    Public Sub Exclui(ent As String, obj As Object)
        Registros(ent).Remove(Guardado(ent, obj))
    End Sub

    ' Search switches and audit fields, not filters. A record without dealer (but a person) is
    ' shared by all dealers.
    Private ReadOnly IGNORADOS As String() = {"propLista", "delete", "tpParametroPesquisa", "tpTelaCadastro", "controlePropriedades", "dadosSessao", "ctrVersao", "ctrDthInc", "ctrDthAtu", "ctrUsuInc", "ctrUsuAtu", "ctrOrgInc", "ctrOrgAtu", "ctrNroIpInc", "ctrNroIpAtu"}

    ''' <summary>True when the record's fields equal the ones the criterion fills: names contain the
    ''' text (start with it when comecaCom is set), any case; a comma list ("C,T") takes any of its
    ''' values; "T" in the situation or an indicator (ind...) means all, an indicator left empty is "N".</summary>
    Public Function Casa(criterio As Object, r As Object, ParamArray ignorar As String()) As Boolean
        If criterio Is Nothing Then Return True
        Dim cr = Campos(r.GetType())
        Dim comeca = Object.Equals(Le(criterio, "comecaCom"), True)
        For Each c In Campos(criterio.GetType()).Values
            If c.Nome.EndsWith("Specified") OrElse c.Tipo.IsArray OrElse IGNORADOS.Contains(c.Nome) OrElse ignorar.Contains(c.Nome) Then Continue For
            Dim v = c.Ler(criterio), rc As Campo = Nothing
            If Not Preenchido(criterio, c, v) OrElse Not cr.TryGetValue(c.Nome, rc) OrElse (Object.Equals(v, "T") AndAlso (c.Nome = "tpSituacao" OrElse c.Nome.StartsWith("ind"))) Then Continue For
            Dim rv = rc.Ler(r)
            If TypeOf v Is Boolean OrElse (c.Nome = "codCredenciado" AndAlso Not Preenchido(r, rc, rv) AndAlso r.GetType().Name <> "pessoaED") Then Continue For
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim(), t = If(rv Is Nothing, If(c.Nome.StartsWith("ind"), "N", ""), rv.ToString().Trim())
                If {"nome", "desc", "txt", "razao"}.Any(Function(p) c.Nome.StartsWith(p)) Then
                    If Not If(comeca, t.StartsWith(s, StringComparison.OrdinalIgnoreCase), t.IndexOf(s, StringComparison.OrdinalIgnoreCase) >= 0) Then Return False
                ElseIf Not s.Split(","c).Any(Function(x) String.Equals(x.Trim(), t, StringComparison.OrdinalIgnoreCase)) Then
                    Return False
                End If
            ElseIf Not c.Tipo.IsValueType Then
                If Not Vazio(v) AndAlso (rv Is Nothing OrElse Not Casa(v, rv)) Then Return False
            ' A date without time of day (a date-only field of a search) takes the whole day.
            ElseIf Not v.Equals(If(TypeOf v Is Date AndAlso CDate(v).TimeOfDay = TimeSpan.Zero, CDate(Para(rv, c.Tipo)).Date, Para(rv, c.Tipo))) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>True when the object fills no field (a nested object counts when it fills one).</summary>
    Public Function Vazio(o As Object, ParamArray ignorar As String()) As Boolean
        Return Not Campos(o.GetType()).Values.Any(Function(c) Not c.Nome.EndsWith("Specified") AndAlso Not c.Tipo.IsArray AndAlso Not IGNORADOS.Contains(c.Nome) AndAlso Not ignorar.Contains(c.Nome) AndAlso
                                                       Preenchido(o, c, c.Ler(o)) AndAlso (c.Tipo.IsValueType OrElse c.Tipo Is GetType(String) OrElse Not Vazio(c.Ler(o))))
    End Function

    ' tpParametroPesquisa, a list's situation filter (1 awaiting, 2 done), by the field that records
    ' it: a Renavam brand/model validated (registroValidado), a model joined to its generic model.
    Private ReadOnly SITUACOES As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"marcaModeloRenavam", "registroValidado"}, {"modelo", "modeloGenericoED"}}

    Private Function NaSituacao(ent As String, criterio As Object, r As Object) As Boolean
        Dim campo As String = Nothing
        If Not SITUACOES.TryGetValue(ent, campo) OrElse Not Preenchido(criterio, "tpParametroPesquisa") Then Return True
        Return (Preenchido(r, campo) AndAlso Not Object.Equals(Le(r, campo), "N")) = (CLng(Le(criterio, "tpParametroPesquisa")) = 2)
    End Function

    Public Function Entidade(t As Type) As String
        Dim e As String = Nothing
        Return If(t IsNot Nothing AndAlso moEntPorTipo.TryGetValue(t.Name, e), e, Nothing)
    End Function

    ''' <summary>Fills each nested ED that carries only its key with the stored record (two levels).</summary>
    Public Function Completa(o As Object, Optional nivel As Integer = 2) As Object
        If o Is Nothing Then Return Nothing
        ' An ED that carries its audit block gets it from its own audit fields (ctrDthInc, ctrDthAtu, ...).
        If Campos(o.GetType()).ContainsKey("controlePropriedades") Then Define(o, "controlePropriedades", o)
        For Each c In Campos(o.GetType()).Values
            Dim ent = Entidade(c.Tipo)
            If ent Is Nothing OrElse c.Tipo.IsArray OrElse Chave(ent) Is Nothing Then Continue For
            Dim v = c.Ler(o)
            If v Is Nothing OrElse Not Preenchido(v, Chave(ent)) Then Continue For
            Dim r = PorChave(ent, Le(v, Chave(ent)))
            If r Is Nothing Then Continue For
            Dim n = Clona(r, c.Tipo)
            If nivel > 0 Then Completa(n, nivel - 1)
            c.Gravar(o, n)
        Next
        Return o
    End Function
End Module
