' Stand-in for the WSE 3.0 security classes Microsoft.Web.Services3.Security.Security,
' .MessageSignature, .Tokens.UsernameToken / PasswordOption and Microsoft.Web.Services3.Xml.WSESoapHeader.
' Written from SELTETOR CCdvGen.vb (defineUserToken) and CCdvGen.ConsultasBaseEstadual.vb.
' The UsernameToken is sent with its password as plain text; a MessageSignature is kept with the
' header but no XML signature is computed (the stand-in does not sign the message).
Imports System.Collections.ObjectModel
Imports System.Xml

Namespace Microsoft.Web.Services3.Xml

    Public MustInherit Class WSESoapHeader
        ''' <summary>Sent as soap:mustUnderstand="1" when True.</summary>
        Public Property MustUnderstand As Boolean = True
    End Class

End Namespace

Namespace Microsoft.Web.Services3.Security

    ''' <summary>The wsse:Security header: the tokens it carries.</summary>
    Public Class Security
        Inherits Microsoft.Web.Services3.Xml.WSESoapHeader

        Private Const WSSE As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"
        Private Const PASSWORD_TEXT As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-username-token-profile-1.0#PasswordText"
        Private Const SOAP_ENV As String = "http://schemas.xmlsoap.org/soap/envelope/"

        Public ReadOnly Property Tokens As New Collection(Of Tokens.UsernameToken)
        Public ReadOnly Property Elements As New Collection(Of MessageSignature)

        ''' <summary>The header element, Nothing when there is no token.</summary>
        Friend Function GetXml() As XmlElement
            If Tokens.Count = 0 Then Return Nothing
            Dim doc As New XmlDocument()
            Dim sec As XmlElement = doc.CreateElement("wsse", "Security", WSSE)
            If MustUnderstand Then
                sec.SetAttribute("mustUnderstand", SOAP_ENV, "1")
            End If
            For Each token As Tokens.UsernameToken In Tokens
                Dim ut As XmlElement = doc.CreateElement("wsse", "UsernameToken", WSSE)
                ut.AppendChild(doc.CreateElement("wsse", "Username", WSSE)).InnerText = token.Username
                Dim pwd As XmlElement = doc.CreateElement("wsse", "Password", WSSE)
                pwd.SetAttribute("Type", PASSWORD_TEXT)
                pwd.InnerText = token.Password
                ut.AppendChild(pwd)
                sec.AppendChild(ut)
            Next
            Return sec
        End Function

    End Class

    ''' <summary>A signature made with a token (kept, not computed).</summary>
    Public Class MessageSignature
        Public ReadOnly Property Token As Tokens.UsernameToken

        Public Sub New(ByVal token As Tokens.UsernameToken)
            Me.Token = token
        End Sub
    End Class

End Namespace

Namespace Microsoft.Web.Services3.Security.Tokens

    Public Enum PasswordOption
        SendPlainText = 2
    End Enum

    Public Class UsernameToken
        Public ReadOnly Property Username As String
        Public ReadOnly Property Password As String

        Public Sub New(ByVal username As String, ByVal password As String, ByVal passwordOption As PasswordOption)
            Me.Username = username
            Me.Password = password
        End Sub
    End Class

End Namespace
