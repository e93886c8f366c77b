' Wraps a late-bound field object and forwards each member to it, so calls resolve at run time
' against whatever object the constructor received; only the Value setter adds behaviour of its
' own.
Namespace MDI.GDD
Public Class PRField

    Private moFieldVB6 As Object

    Public Sub New(ByVal objField As Object)
        moFieldVB6 = objField
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return moFieldVB6.Name
        End Get
    End Property

    Public Property Value() As Object
        Get
            Return moFieldVB6.Value
        End Get
        Set(ByVal inValue As Object)
            Try
                moFieldVB6.Value = inValue
            Catch ex As Exception
                ' Rethrows with the field name in the message, keeping the original error as
                ' InnerException so the cause stays visible.
                Throw New Exception("Erro na tentativa de atribuir um valor para o campo '" & Name & "'. Erro: " & ex.Message, ex)
            End Try
        End Set
    End Property

    Public Sub AppendChunk(ByVal Origem As Object)
        moFieldVB6.AppendChunk(Origem)
    End Sub

    Public Function GetChunk(ByVal offSet As Integer, ByVal Bytes As Integer) As Object
        Return moFieldVB6.GetChunk(offSet, Bytes)
    End Function

    'Devolve o tamanho em bytes do campo.
    Public ReadOnly Property FieldSize() As Integer
        Get
            Return moFieldVB6.FieldSize
        End Get
    End Property

End Class
End Namespace
