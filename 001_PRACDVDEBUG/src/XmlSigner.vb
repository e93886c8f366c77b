Imports System.Xml
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Enveloped XML-DSig signature with the certificate named in Configuracao (CaminhoCertificado,
''' SenhaCertificado), as TraceExtension signs each request before it is sent.
''' </summary>
Public Class XmlSigner

    ''' <summary>
    ''' Signs the first element named sTagAssinada: the reference points at its Id attribute (set to
    ''' sIdAssinada when it has none) and the Signature goes inside that element, with the
    ''' certificate in KeyInfo. Returns the same document.
    ''' </summary>
    Public Shared Function SignXml(ByVal doc As XmlDocument, ByVal sIdAssinada As String, ByVal sTagAssinada As String) As XmlDocument

        Dim elemento As XmlElement = CType(doc.GetElementsByTagName(sTagAssinada).Item(0), XmlElement)
        If Not elemento.HasAttribute("Id") Then
            elemento.SetAttribute("Id", sIdAssinada)
        End If

        Dim certificado As New X509Certificate2(CaminhoCertificado, SenhaCertificado)
        Dim assinatura As New SignedXml(doc)
        assinatura.SigningKey = certificado.PrivateKey

        Dim referencia As New Reference("#" & elemento.GetAttribute("Id"))
        ' The Signature is appended inside the signed element, so it is left out of the digest.
        referencia.AddTransform(New XmlDsigEnvelopedSignatureTransform())
        referencia.AddTransform(New XmlDsigC14NTransform())
        assinatura.AddReference(referencia)

        Dim keyInfo As New KeyInfo()
        keyInfo.AddClause(New KeyInfoX509Data(certificado))
        assinatura.KeyInfo = keyInfo

        assinatura.ComputeSignature()
        elemento.AppendChild(doc.ImportNode(assinatura.GetXml(), True))

        Return doc

    End Function

End Class
