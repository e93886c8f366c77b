''' <summary>
''' Stock labels for the EstoqueEtiqueta report (PRACDVRPT PreviewEtiquetas). The column order is
''' the one CCdvGen.GerarEtiquetaIdentificacao fills by index.
''' </summary>
Public Class EtiquetaEstoqueDS
    Inherits DataSet

    Public ReadOnly EtiquetaDS As DataTable = Tables.Add("EtiquetaDS")

    Public Sub New()
        DataSetName = "EtiquetaEstoqueDS"
        ' Each column's index is its position in this list, so nro_sequencial_cdv is 0 and
        ' cod_credenciado is 12, and inserting a column shifts every later index.
        With EtiquetaDS.Columns
            .Add("nro_sequencial_cdv", GetType(Integer))
            .Add("nome_componente", GetType(String))
            .Add("nro_numero_entrada", GetType(Long))
            .Add("nro_serie_entrada", GetType(String))
            .Add("nro_int_pessoa_entrada", GetType(Long))
            .Add("txt_placa", GetType(String))
            .Add("nome_marca", GetType(String))
            .Add("nome_modelo", GetType(String))
            .Add("ano", GetType(Long))
            ' The barcode is stored as a byte array, not as text.
            .Add("codigo_barras", GetType(Byte()))
            .Add("nro_numero_informado_cdv_entrada", GetType(String))
            .Add("observacao", GetType(String))
            .Add("cod_credenciado", GetType(String))
        End With
    End Sub

End Class
