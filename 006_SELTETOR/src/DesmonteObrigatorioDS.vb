''' <summary>
''' Components with mandatory dismantling, for RelDesmonteComponente (PRACDVRPT).
''' </summary>
Public Class DesmonteObrigatorioDS
    Inherits DataSet

    ''' <summary>
    ''' The table is created and added to Tables by this field initializer, which runs before the
    ''' constructor body, so New can add its columns.
    ''' </summary>
    Public ReadOnly DesmonteObrigatorio As DataTable = Tables.Add("DesmonteObrigatorio")

    Public Sub New()
        DataSetName = "DesmonteObrigatorioDS"
        With DesmonteObrigatorio.Columns
            .Add("nome_componente", GetType(String))
            .Add("txt_descricao", GetType(String))
            .Add("ind_desmonte_obrigatorio", GetType(String))
        End With
    End Sub

End Class
