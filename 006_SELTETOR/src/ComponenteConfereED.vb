''' <summary>
''' Four text fields for vehicle type, component, origin and structure.
''' </summary>
Public Class ComponenteConfereED
    Public Property TipoVeiculo As String
    Public Property Componente As String
    Public Property Originario As String
    Public Property Estrutura As String
End Class
