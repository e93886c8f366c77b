Imports System.Xml
Imports System.IO
Imports System.Web.Services.Protocols
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports NorteNix.Servidor.FunServ

''' <summary>
''' SOAP extension that signs each serialized request before it is sent and keeps the request and
''' reply as XmlDocuments.
''' </summary>
Public Class TraceExtension
    Inherits SoapExtension

    Private oldStream As Stream
    Private newStream As Stream

    ''' <summary>
    ''' Shared, so these hold only the latest call from any proxy in the process, and concurrent
    ''' calls overwrite each other.
    ''' </summary>
    Private Shared RequestXml As XmlDocument
    Private Shared ResponseXml As XmlDocument
    Private mIdAssinada As String
    Private mTagAssinada As String

    <ComVisible(True)> _
   Public Shared ReadOnly Property XmlRequest() As XmlDocument
        Get
            Return RequestXml
        End Get
    End Property

    Public Shared ReadOnly Property XmlResponse() As XmlDocument
        Get
            Return ResponseXml
        End Get
    End Property

    ''' <summary>
    ''' The framework serializes into and deserializes from newStream, while oldStream is the real
    ''' transport. Requests therefore go newStream to oldStream, and replies go oldStream to
    ''' newStream.
    ''' </summary>
    Public Overloads Overrides Function ChainStream(ByVal stream As Stream) As Stream
        oldStream = stream
        newStream = New MemoryStream()
        Return newStream
    End Function

    Public Function getXml() As String
        ' Throws NullReferenceException until a request has passed AfterSerialize.
        Return XmlRequest.InnerXml
    End Function

    Public Overloads Overrides Sub ProcessMessage(ByVal message As SoapMessage)
        Select Case message.Stage

            'Se estiver no estágio BeforeSerialize, fazemos nada.
            Case SoapMessageStage.BeforeSerialize

                'Quando estiver no estágio AfterSerialize, assinamos o XML interceptado
                'Neste estágio, a mensagem SOAP já foi completamente serializada e está pronta para
                'Ser enviada ao WebService
            Case SoapMessageStage.AfterSerialize
                ' Signing happens only after serialization is complete, so the signature covers
                ' the final envelope. Any later change would break it.
                Dim signedXml As XmlDocument = GetSoapEnvelope(newStream)
                signedXml = XmlSigner.SignXml(signedXml, IdAssinada, TagAssinada)
                RequestXml = signedXml

                'Após ler o Stream, devemos voltar o ponteiro para o inicio, para que seja enviado para o webService
                Dim requestStream As New MemoryStream()
                Dim writer As XmlWriter = XmlWriter.Create(requestStream)
                signedXml.WriteTo(writer)
                writer.Flush()
                requestStream.Position = 0

                'Preenchemos o oldStream com o stream com o stream de request
                'Ou seja, estamos substituindo o stream original do request pelo Stream de nosso trace
                CopyStream(requestStream, oldStream)
                requestStream.Close()


                'Se estiver no estágio BeforeDeserialize, significa que o WebService já retornou o response
                'E portanto podemos logar o conteúdo do response
            Case SoapMessageStage.BeforeDeserialize

                CopyStream(oldStream, newStream)
                ResponseXml = GetSoapEnvelope(newStream)

            Case SoapMessageStage.AfterDeserialize
        End Select
    End Sub

    Private Function GetSoapEnvelope(ByVal stream As Stream) As XmlDocument

        Dim doc As New XmlDocument()
        ' External DTDs and entities are not resolved while loading.
        doc.XmlResolver = Nothing
        stream.Position = 0
        Dim reader As New StreamReader(stream)
        doc.LoadXml(reader.ReadToEnd())

        ' Rewound again so the next reader of this stream starts at the beginning.
        stream.Position = 0

        Return doc

    End Function

    ''' <summary>
    ''' The reader and writer are not disposed, because disposing them would close the streams the
    ''' framework still uses. The copy is written as UTF-8 text with a trailing newline.
    ''' </summary>
    Private Sub CopyStream(ByVal from As Stream, ByVal [to] As Stream)
        Dim reader As New StreamReader(from)
        Dim writer As New StreamWriter([to])
        writer.WriteLine(reader.ReadToEnd())
        writer.Flush()
    End Sub

    ''' <summary>
    ''' No per-method state, so Initialize has nothing to receive.
    ''' </summary>
    Public Overloads Overrides Function GetInitializer(ByVal methodInfo As LogicalMethodInfo, ByVal attribute As SoapExtensionAttribute) As Object
        Return Nothing

    End Function

    Public Overloads Overrides Function GetInitializer(ByVal WebServiceType As Type) As Object
        Return Nothing

    End Function

    Public Overloads Overrides Sub Initialize(ByVal initializer As Object)


    End Sub

End Class
