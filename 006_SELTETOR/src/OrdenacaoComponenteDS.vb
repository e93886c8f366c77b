''' <summary>
''' Component tree in order for the RelOrdenacaoComponente report; CCdvGen.AddComponenteOrdenado
''' fills the columns by index.
''' </summary>
Public Class OrdenacaoComponenteDS
    Inherits DataSet

    Public ReadOnly OrdenacaoComponente As DataTable = Tables.Add("OrdenacaoComponente")

    Public Sub New()
        DataSetName = "OrdenacaoComponenteDS"
        With OrdenacaoComponente.Columns
            .Add("nro_int_componente", GetType(Long))
            .Add("nome_componente", GetType(String))
            .Add("nro_ordenacao_componente", GetType(Long))
            .Add("nivel_hierarquico", GetType(Integer))
        End With
    End Sub

End Class
