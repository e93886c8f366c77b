''' <summary>
''' Rows of the stock-entry support report, one per RelApoioED.
''' </summary>
Public Class ApoioEstoqueDS
    Inherits DataSet

    Public ReadOnly ApoioEstoque As New ApoioEstoqueDataTable

    Public Sub New()
        DataSetName = "ApoioEstoqueDS"
        Tables.Add(ApoioEstoque)
    End Sub

    Public Class ApoioEstoqueDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("ApoioEstoque")
            With Columns
                .Add("NomeGrupoAba", GetType(String))
                .Add("AceitaAvulsoAcoplado", GetType(Boolean))
                .Add("NivelHierarquico", GetType(Integer))
                .Add("PecaNomeReduzido", GetType(String))
                .Add("QuantidadeMaximaPermitida", GetType(Integer))
                .Add("indDiversa", GetType(String))
                .Add("indConjunto", GetType(String))
            End With
        End Sub
    End Class
End Class
