' Typed list of ItemMenu. NovaLista keeps the base-index mode, and NovoObj builds items with
' ItemMenu's default constructor.
#Region " Imports de referências a NameSpaces "
Imports System.ComponentModel
#End Region

Namespace Controls.Listas
    Public Class ListaItemMenu
        Inherits BaseListaObjED(Of ItemMenu)

#Region " Construtores "

#End Region

#Region " Métodos Sobrescritos "

        Public Overrides Function NovaLista() As BaseListaObjED(Of ItemMenu)
            ' cria uma nova lista com o construtor default para o tipo ItemMenu
            Dim oNovaLista = New ListaItemMenu
            oNovaLista.SetaBaseIndiceZERO(Me.mbBaseIndiceZERO)
            Return oNovaLista
        End Function

#End Region
        Public Overrides Function NovoObj() As ItemMenu
            Return New ItemMenu
        End Function

#Region " Métodos Sobrecarregados de acesso a Lista "
        ''' <summary>
        ''' This parameterless Insert has an empty body and is hidden from the designer and the
        ''' editor.
        ''' </summary>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
        Public Overloads Sub Insert()

        End Sub

#End Region

    End Class
End Namespace
