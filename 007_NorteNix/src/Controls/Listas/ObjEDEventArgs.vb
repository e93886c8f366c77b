' Serializable event data for one property change: the property name, old and new values as
' Object, and the name of the item that changed. ItemMenu builds one for each change it reports.
' All four values are set by the constructor and stay publicly writable afterwards.
#Region "Imports referências libaries"

#End Region

Namespace Controls.Listas
    <Serializable()> Public Class ObjEDEventArgs
        Inherits EventArgs

#Region "Private Variables"
        Private msPropriedade As String
        Private moValorAntigo As Object
        Private moValorNovo As Object
        Private msNomeMenu As String
#End Region

#Region "Constructor"
        Public Sub New(ByVal sPropriedade As String, ByVal oValorAntigo As Object, ByVal oValorNovo As Object, ByVal nomeItem As String)
            ' Any failure during assignment is rethrown as a plain Exception with the same message
            ' and the original as the inner exception.
            Try
                Me.Propriedade = sPropriedade
                moValorAntigo = oValorAntigo
                moValorNovo = oValorNovo
                ' Stored in msNomeMenu and read back through NomeItemMenu.
                Me.msNomeMenu = nomeItem
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
#End Region

#Region "Public Properties"

        Public Overloads Property Propriedade() As String
            Get
                Return msPropriedade
            End Get
            Set(ByVal value As String)
                msPropriedade = value
            End Set
        End Property


        Public Overloads Property ValorAntigo() As Object
            Get
                Return moValorAntigo
            End Get
            Set(ByVal value As Object)
                moValorAntigo = value
            End Set
        End Property

        Public Overloads Property ValorNovo() As Object
            Get
                Return moValorNovo
            End Get
            Set(ByVal value As Object)
                moValorNovo = value
            End Set
        End Property

        Public Overloads Property NomeItemMenu() As String
            Get
                Return msNomeMenu
            End Get
            Set(ByVal value As String)
                msNomeMenu = value
            End Set
        End Property
#End Region

    End Class
End Namespace
