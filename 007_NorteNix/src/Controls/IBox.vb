Namespace Controls
''' <summary>
''' Classe que abstrai um objeto para uso nos Combo
''' </summary>
Public Class CItemCombo
    Private msRawItem As String = ""
    Private msText As String = ""
    Private mlValue As New List(Of String)
    ''' <summary>
    ''' Cria abstração
    ''' </summary>
    ''' <param name="sItem">String com a informação inicial</param>
    ''' <param name="sColDelim">Delimitador para quebrar em colunas</param>
    Public Sub New(ByVal sItem As String, ByVal sColDelim As String)
        Try
            Dim lColuna As New List(Of String)
            msRawItem = sItem
            lColuna.AddRange(Split(sItem, sColDelim))
            If lColuna.Count > 0 Then
                Me.Value.AddRange(lColuna)
            End If
            ' Must run after Value is filled, because the Text setter overwrites Value(0) and
            ' would throw on an empty list.
            Me.Text = lColuna.Item(0)
        Catch ex As Exception
            ' Failures are rethrown as a plain Exception that keeps the message and holds the
            ' original as inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Valor a ser exibido
    ''' </summary>
    Public Property Text() As String
        Get
            Text = msText
        End Get
        Set(ByVal Val As String)
            msText = Val
            ' Keeps the first column in step with Text. Throws if Value was replaced by an empty
            ' list.
            Me.Value.Item(0) = Val
        End Set
    End Property
    ''' <summary>
    ''' Lista dos valores
    ''' </summary>
    Public Property Value() As List(Of String)
        Get
            Value = mlValue
        End Get
        Set(ByVal Val As List(Of String))
            ' Replacing the list does not update Text or RawItem.
            mlValue = Val
        End Set
    End Property
    ''' <summary>
    ''' Item montando com delimitador de coluna
    ''' </summary>
    Friend ReadOnly Property RawItem() As String
        Get
            RawItem = msRawItem
        End Get
    End Property
End Class
''' <summary>
''' Exception a ser gerada quando nao achado o valor desejado
''' </summary>
Public Class ValorInexistenteException
    Inherits Exception
    Public Sub New(ByVal valor As String)
        MyBase.New(String.Concat("Valor informado (", valor, ") não foi encontrado."))
    End Sub
End Class
End Namespace
