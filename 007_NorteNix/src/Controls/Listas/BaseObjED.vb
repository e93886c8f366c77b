Imports System.ComponentModel

Namespace Controls.Listas
    ''' <summary>
    ''' Base of the items kept in a BaseListaObjED: a Name, which is the item's key in the list, and
    ''' the change notice that the list passes on as its ObjetoModificado event.
    ''' </summary>
    Public MustInherit Class BaseObjED

        Private msName As String = ""

        ''' <summary>
        ''' Raised by EventoPropriedadeModificada; the list that holds the item listens to it.
        ''' </summary>
        Public Event PropriedadeModificada(ByVal sender As Object, ByVal e As ObjEDEventArgs)

        Public Property Name() As String
            Get
                Return msName
            End Get
            Set(ByVal Value As String)
                msName = Value
            End Set
        End Property

        Protected Sub EventoPropriedadeModificada(ByVal e As ObjEDEventArgs)
            RaiseEvent PropriedadeModificada(Me, e)
        End Sub

    End Class
End Namespace
