''' <summary>
''' Stock items with dismantling pending, for RelDesmonteEstoque (PRACDVRPT).
''' </summary>
Public Class DesmonteEstoqueDS
    Inherits DataSet

    Public ReadOnly DesmonteEstoque As DataTable = Tables.Add("DesmonteEstoque")

    Public Sub New()
        DataSetName = "DesmonteEstoqueDS"
        With DesmonteEstoque.Columns
            .Add("nro_sequencial_cdv", GetType(Long))
            .Add("nome_reduzido", GetType(String))
        End With
    End Sub

End Class
