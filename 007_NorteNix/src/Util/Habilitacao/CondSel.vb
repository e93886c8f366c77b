' Searches for CondutorED records by document and keeps the results for the caller.
' LocalizarPorDocumento puts the search keys into a CondutorED, hands it to
' Forms.CondutorSelecao.LocalizarAutomaticamente and copies that form's ListaCond into the one
' ListaCondutorED this class owns. The properties all read that same list, so they reflect only
' the latest search.
Namespace Util.Habilitacao

    Public Class CondSel

        Private moLista As ED.ListaCondutorED = New ED.ListaCondutorED

        ''' <summary>
        ''' Returns True only when LocalizarAutomaticamente succeeds. An exception goes to
        ''' FunGen.TrataErro and is not rethrown, so the function returns whatever result was
        ''' assigned so far.
        ''' </summary>
        Public Function LocalizarPorDocumento(ByVal iTipoDocumento As TipoDocumento, ByVal sNroDocumento As String, ByVal sUFDocumento As String, Optional ByVal sUFConsulta As String = "") As Boolean
            Try
                LocalizarPorDocumento = False
                ' Clearing first means a failed search leaves an empty list with ListaParcial
                ' reset to False.
                moLista.Clear()
                Dim oCond As New ED.CondutorED
                oCond.TipoConsulta = iTipoDocumento
                oCond.NroDocumento = sNroDocumento
                oCond.UFDocumento = sUFDocumento
                oCond.UFConsulta = sUFConsulta
                Dim fCond As New Forms.CondutorSelecao
                If fCond.LocalizarAutomaticamente(oCond) Then
                    LocalizarPorDocumento = True
                    ' The list was cleared above, so it holds only this search's results.
                    moLista.AddRange(fCond.ListaCond)
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Function
        Public ReadOnly Property QtdItensLista() As Short
            Get
                Return moLista.Count
            End Get
        End Property
        Public ReadOnly Property getCondutor(ByVal iIndice As Short) As ED.CondutorED
            Get
                Return moLista(iIndice)
            End Get
        End Property
        ''' <summary>
        ''' Returns the entry chosen with ListaCondutor.Seleciona, or Nothing while no index has
        ''' been selected.
        ''' </summary>
        Public ReadOnly Property getCondutor() As ED.CondutorED
            Get
                Return moLista.getSelecionado
            End Get
        End Property
        Public ReadOnly Property ListaCondutor() As ED.ListaCondutorED
            Get
                Return moLista
            End Get
        End Property
        Public CaptionForm As String
        Public CaptionBotao As String
        ''' <summary>
        ''' Passes straight through to the list's own flag, which Clear sets back to False at the
        ''' start of every search.
        ''' </summary>
        Friend Property ListaParcial As Boolean
            Get
                Return moLista.ListaParcial
            End Get

            Set(value As Boolean)
                moLista.ListaParcial = value
            End Set
        End Property
    End Class

End Namespace
