Friend Class ApoioEstoqueDS
    Public Class ApoioEstoqueDataTable
    End Class
End Class
