' Signs an XML file with an enveloped XML-DSig signature over its first creditcard element, using
' an RSA key and embedding the signing certificate in KeyInfo. The shared document is loaded,
' given an ID if needed, signed, and written out without its XML declaration. The button handler
' opens a PFX with the password from Configuracao and signs test.xml into SignedExample.xml,
' catching only cryptographic failures.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Text
Imports System.IO
Imports System.Security
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography.X509Certificates

Public Class FrmXML
    ''' <summary>
    ''' Shared across instances; each SignXmlFile call reloads it, replacing the previous content.
    ''' </summary>
    Private Shared doc As New XmlDocument()

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Shared Sub SignXmlFile(ByVal FileName As String, ByVal SignedFileName As String, ByVal Key As RSA, ByVal Certificate As String)

        doc.PreserveWhitespace = False
        Dim reader As New XmlTextReader(FileName)
        reader.XmlResolver = Nothing
        doc.Load(reader)
        reader.Close()
        Dim lSignedXml As New SignedXml(doc)
        lSignedXml.SigningKey = Key

        Dim lReference As New Reference()

        ' Only the first creditcard element is used. The ID attribute is matched
        ' case-insensitively, and if several match, the last one sets the URI.
        Dim lAtributos As XmlAttributeCollection = doc.GetElementsByTagName("creditcard").Item(0).Attributes

        Dim lIDExists As Boolean = False
        Dim lAtributo As XmlAttribute

        For Each lAtributo In lAtributos
            If lAtributo.Name.ToUpper = "ID" Then
                lIDExists = True
                lReference.Uri = "#" & lAtributo.InnerText
            End If
        Next

        ' Without an ID, one is added so that the reference "#creditcard" resolves.
        If lIDExists = False Then
            Dim lElemRoot As XmlElement = CType(doc.GetElementsByTagName("creditcard").Item(0), XmlElement)
            lElemRoot.SetAttribute("ID", "creditcard")
            lReference.Uri = "#" & "creditcard"
        End If

        ' Excludes the Signature element from the digest, since it is appended inside the signed
        ' element.
        Dim lTransform As New XmlDsigEnvelopedSignatureTransform()
        lReference.AddTransform(lTransform)

        lSignedXml.AddReference(lReference)

        Dim lKeyInfo As New KeyInfo()
        Dim cert As X509Certificate = Nothing

        ' Certificate is a file path, opened with the module password.
        cert = New X509Certificate(Certificate, SenhaCertificado)
        lKeyInfo.AddClause(New KeyInfoX509Data(cert))

        lSignedXml.KeyInfo = lKeyInfo
        lSignedXml.ComputeSignature()

        Dim lXmlDigitalSignature As XmlElement = lSignedXml.GetXml()

        doc.GetElementsByTagName("creditcard").Item(0).AppendChild(lXmlDigitalSignature)

        If TypeOf doc.FirstChild Is XmlDeclaration Then
            doc.RemoveChild(doc.FirstChild)
        End If
        ' Written as UTF-8 without a byte-order mark.
        Dim xmltw As New XmlTextWriter(SignedFileName, New UTF8Encoding(False))
        doc.WriteTo(xmltw)
        xmltw.Close()

    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles btn1.Click
        Dim caminhoCert As String = "NFe_Integracao_CALMETEC.pfx"

        Try
            ' The signing key is the private key of the certificate that is embedded in KeyInfo.
            Dim Key As RSA = CType(New X509Certificate2(caminhoCert, SenhaCertificado).PrivateKey, RSA)

            SignXmlFile("test.xml", "SignedExample.xml", Key, caminhoCert)
            MsgBox("XML file signed.")

        Catch e As CryptographicException


            Console.WriteLine(e.Message)
            MsgBox("XML file signing failed: " & e.Message)

        End Try
    End Sub

End Class
