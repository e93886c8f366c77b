' Part of the stand-in web-service server (see Servidor.vb): the companies' REST service of the
' accreditation register, rest/empresa/certificadoEmpresa?codCliente= (SELTETOR's
' ConsultaCertificadoRest), answered from the accreditation certificates it keeps (certificado);
' and the JSON the REST services answer.

''' <summary>The accreditation certificate of a dealer: the document (a PDF in base64) as issued.</summary>
Public Class Certificado
    Public Property codCredenciado As String
    Public Property certificadoGerado As String
End Class

Public Module Empresa
    ''' <summary>The certificate of the accredited dealer with that code as a JSON list of one object
    ''' (credenciado, certificadoGerado); an empty list when the code is no accredited dealer or it has none.</summary>
    Public Function CertificadoEmpresa(codCliente As String) As String
        Dim credenciado = Registros("pessoa").Any(Function(p) CStr(Le(p, "codCredenciado")) = codCliente AndAlso CStr(Le(p, "indCredenciado")) = "S")
        Dim c = Registros("certificado").Cast(Of Certificado)().FirstOrDefault(Function(x) credenciado AndAlso x.codCredenciado = codCliente)
        If c Is Nothing Then Return "[]"
        Return "[" & Json({New XElement("credenciado", c.codCredenciado), New XElement("certificadoGerado", c.certificadoGerado)}) & "]"
    End Function

    ''' <summary>A JSON object of those fields.</summary>
    Public Function Json(campos As IEnumerable(Of XElement)) As String
        Dim objeto As New XElement("root", New XAttribute("type", "object"), campos)
        Using ms As New IO.MemoryStream()
            Using w = Runtime.Serialization.Json.JsonReaderWriterFactory.CreateJsonWriter(ms)
                objeto.WriteTo(w)
            End Using
            Return Text.Encoding.UTF8.GetString(ms.ToArray())
        End Using
    End Function
End Module
