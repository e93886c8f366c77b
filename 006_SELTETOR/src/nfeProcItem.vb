''' <summary>
''' Holds one item's fields as plain strings with no parsing or validation, so quantities, unit
''' values, amounts and rates such as qCom, vUnCom, vProd and aliqIcm keep whatever text was
''' assigned.
''' </summary>
Public Class nfeProcItem

    Public Property cProd As String
    Public Property xProd As String
    Public Property Ncm As String
    Public Property Ocso As String
    Public Property Cfop As String
    Public Property uCom As String
    Public Property qCom As String
    Public Property vUnCom As String
    Public Property vProd As String
    Public Property bcIcm As String
    Public Property valorIcm As String
    Public Property valorIpi As String
    Public Property aliqIcm As String
    Public Property aliqIpi As String
    Public Property infAdProd As String
End Class
