' Writes a credential holder's certificate to a file. ConsultaCertificadoRest fetches it as Base64
' text, which is decoded and written to the given path, and File.Create replaces any existing
' file. Every failure, from the HTTP call through decoding to file access, is reported only as
' False.
Imports System.IO
Imports vb = Microsoft.VisualBasic
Imports System.Xml.Serialization

Public Class EmitirCertificado

    Public Shared Function EmitirCertificadoCredenciado(sCredenciado As String, sCaminhoArquivo As String) As Boolean
        Return EmitirCertificadoBase64(sCredenciado, sCaminhoArquivo)
    End Function

    ''' <summary>
    ''' Emite o certificado do credenciado no caminho de arquivo informado
    ''' </summary>
    Private Shared Function EmitirCertificadoBase64(sCredenciado As String, sCaminhoArquivo As String) As Boolean
        Dim Base64 As String
        Try

            Base64 = ConsultaCertificadoRest.Criar().ConsultarCertificado(sCredenciado)

            Dim imageBytes As Byte()

            ' A Nothing result, as from HTTP 401, makes FromBase64String throw and the method
            ' return False. An empty string decodes to no bytes, which yields an empty file and
            ' True.
            imageBytes = Convert.FromBase64String(Base64)

            Using fs As FileStream = File.Create(sCaminhoArquivo)
                fs.Write(imageBytes, 0, imageBytes.Length)
                fs.Flush()
            End Using

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
