' Part of the stand-in web-service server (see Servidor.vb): what most services do with one
' entity of the store. A service class is named after its proxy namespace without "WS"
' (CdvPecaSoapWS -> CdvPecaSoap) and answers each operation with a method of the same name.

Public MustInherit Class Servico
    Protected ReadOnly Ent As String

    Protected Sub New(ent As String)
        Me.Ent = ent
    End Sub

    Public Overridable Function lista(criterio As Object) As Object
        Return Loja.Lista(Ent, criterio)
    End Function

    Public Overridable Function lista(criterio As Object, propriedades As Object) As Object
        Return lista(criterio)
    End Function

    ''' <summary>The record with the criterion's key, else the first one that matches it.</summary>
    Public Overridable Function consulta(criterio As Object) As Object
        If Preenchido(criterio, Chave(Ent)) Then Return Completa(Clona(Guardado(Ent, criterio)))
        Dim r = Loja.Primeiro(Ent, criterio)
        If r Is Nothing Then Throw New Exception("Registro não encontrado.")
        Return r
    End Function

    Public Function consultaSimples(criterio As Object) As Object
        Return consulta(criterio)
    End Function

    Public Overridable Function inclui(obj As Object) As Object
        Return Loja.Inclui(Ent, obj)
    End Function

    Public Overridable Function altera(obj As Object) As Object
        Return Loja.Altera(Ent, obj)
    End Function

    Public Overridable Sub exclui(obj As Object)
        Loja.Exclui(Ent, obj)
    End Sub

    ''' <summary>Sets one field on each listed record (activations, flags) and returns them.</summary>
    Protected Function Marca(itens As Object, campo As String, valor As Object) As Object()
        Dim l As New List(Of Object)
        For Each i In If(itens, New Object() {})
            Dim r = Guardado(Ent, i)
            Define(r, campo, valor)
            l.Add(Completa(Clona(r)))
        Next
        Return l.ToArray()
    End Function
End Class

''' <summary>A permission of the seed: what an operator (organization, registration) may do in a system.</summary>
Public Class Permissao
    Public Property organizacao As String
    Public Property matricula As String
    Public Property sistema As String
    Public Property objeto As String
    Public Property acao As String
End Class

' The operator that last asked for his permissions: the one the program logged on.
Public Module Sessao
    Public Operador As String = ""
End Module

Public Module Permissoes
    ''' <summary>SOE-Proxy /seguranca/listaPermissao/{sistema}: one JSON entry per object, its actions joined by commas.</summary>
    Public Function Lista(org As String, matricula As String, sistema As String) As String
        Sessao.Operador = org & "/" & matricula
        Dim grupos = Registros("permissao").Cast(Of Permissao)().Where(Function(p) String.Equals(p.organizacao, org, StringComparison.OrdinalIgnoreCase) AndAlso
            String.Equals(p.matricula, matricula, StringComparison.OrdinalIgnoreCase) AndAlso String.Equals(p.sistema, sistema, StringComparison.OrdinalIgnoreCase)).GroupBy(Function(p) p.objeto)
        Return "[" & String.Join(",", grupos.Select(Function(g) "{""sistema"":""" & sistema & """,""objeto"":""" & g.Key & """,""acao"":""" & String.Join(",", g.Select(Function(p) p.acao)) & """}")) & "]"
    End Function
End Module
