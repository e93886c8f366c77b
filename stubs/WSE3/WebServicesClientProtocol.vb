' Stand-in for Microsoft.Web.Services3.WebServicesClientProtocol and SoapContext (WSE 3.0).
' Written from the SELTETOR ASMX proxies (SisVeiculoSoapWS, SisRestricaoSoapWS,
' SisRequisicaoBaixaSoapWS, SisConsultaCrdWS) and CCdvGen.ConsultasBaseEstadual.vb, which put a UsernameToken into
' RequestSoapContext.Security before each call: the token goes out as a wsse:Security header.
Imports System.Web.Services.Protocols
Imports System.Xml

Namespace Microsoft.Web.Services3

    Public Class WebServicesClientProtocol
        Inherits SoapHttpClientProtocol

        Private ReadOnly mRequestSoapContext As New SoapContext

        ''' <summary>What goes out with each request (its Security header).</summary>
        Public ReadOnly Property RequestSoapContext() As SoapContext
            Get
                Return mRequestSoapContext
            End Get
        End Property

        Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter
            Dim header As XmlElement = mRequestSoapContext.Security.GetXml()
            If header IsNot Nothing Then
                Dim soapHeader As New SoapUnknownHeader()
                soapHeader.Element = header
                message.Headers.Add(soapHeader)
            End If
            Return MyBase.GetWriterForMessage(message, bufferSize)
        End Function

    End Class

    Public Class SoapContext

        Private ReadOnly mSecurity As New Security.Security

        Public ReadOnly Property Security() As Security.Security
            Get
                Return mSecurity
            End Get
        End Property

    End Class

End Namespace
