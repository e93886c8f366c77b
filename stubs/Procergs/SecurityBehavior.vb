' Stand-in for Procergs.Infra.Servico.Cliente.SecurityBehavior (outside WCF client library).
' Written from its caller NorteNix Servidor/FunServ.CreateObjWebService, which sets
' ClientCredentials.UserName ("#" / "TCK=" & session ticket) on a BasicHttpBinding client whose
' binding sends no message credentials, then adds this behaviour: it puts those credentials in a
' WS-Security UsernameToken header on every request.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Xml

Namespace Procergs.Infra.Servico.Cliente

    Public Class SecurityBehavior
        Implements IEndpointBehavior

        Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub

        Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            clientRuntime.MessageInspectors.Add(New UsernameTokenInspector(endpoint.Behaviors.Find(Of ClientCredentials)()))
        End Sub

        ''' <summary>Adds the credentials' user name and password to each request.</summary>
        Private Class UsernameTokenInspector
            Implements IClientMessageInspector

            Private ReadOnly mCredenciais As ClientCredentials

            Public Sub New(ByVal credenciais As ClientCredentials)
                mCredenciais = credenciais
            End Sub

            Public Function BeforeSendRequest(ByRef request As Message, ByVal channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
                If mCredenciais IsNot Nothing Then
                    request.Headers.Add(New UsernameTokenHeader(mCredenciais.UserName.UserName, mCredenciais.UserName.Password))
                End If
                Return Nothing
            End Function

            Public Sub AfterReceiveReply(ByRef reply As Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
            End Sub
        End Class

        ''' <summary>wsse:Security with a UsernameToken, password as plain text.</summary>
        Private Class UsernameTokenHeader
            Inherits MessageHeader

            Private Const WSSE As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"
            Private Const PASSWORD_TEXT As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-username-token-profile-1.0#PasswordText"
            Private ReadOnly mUsuario As String
            Private ReadOnly mSenha As String

            Public Sub New(ByVal usuario As String, ByVal senha As String)
                mUsuario = usuario
                mSenha = senha
            End Sub

            Public Overrides ReadOnly Property Name() As String
                Get
                    Return "Security"
                End Get
            End Property

            Public Overrides ReadOnly Property [Namespace]() As String
                Get
                    Return WSSE
                End Get
            End Property

            Protected Overrides Sub OnWriteStartHeader(ByVal writer As XmlDictionaryWriter, ByVal messageVersion As MessageVersion)
                writer.WriteStartElement("wsse", Name, [Namespace])
            End Sub

            Protected Overrides Sub OnWriteHeaderContents(ByVal writer As XmlDictionaryWriter, ByVal messageVersion As MessageVersion)
                writer.WriteStartElement("wsse", "UsernameToken", WSSE)
                writer.WriteElementString("wsse", "Username", WSSE, mUsuario)
                writer.WriteStartElement("wsse", "Password", WSSE)
                writer.WriteAttributeString("Type", PASSWORD_TEXT)
                writer.WriteString(mSenha)
                writer.WriteEndElement()
                writer.WriteEndElement()
            End Sub
        End Class

    End Class

End Namespace
