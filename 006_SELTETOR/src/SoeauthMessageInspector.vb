' Client message inspector that adds a Bearer token from CCdvGen.getSoeauthToken to the HTTP
' Authorization header of each outgoing request. Replies pass through untouched.
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Channels
Imports System.ServiceModel

Public Class SoeauthMessageInspector
    Implements IClientMessageInspector

    Public Sub AfterReceiveReply(ByRef reply As Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        ' Não precisamos fazer nada após a resposta
    End Sub

    Private Function GetHttpRequestMessageProperty(ByVal request As Message) As HttpRequestMessageProperty

        ' Reuses any HTTP property already on the message so headers set elsewhere survive, and
        ' creates one only when it is missing.
        If Not request.Properties.ContainsKey(HttpRequestMessageProperty.Name) Then
            request.Properties.Add(HttpRequestMessageProperty.Name, New HttpRequestMessageProperty())
        End If

        Return DirectCast(request.Properties(HttpRequestMessageProperty.Name), HttpRequestMessageProperty)
    End Function

    Public Function BeforeSendRequest(ByRef request As Message, ByVal channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
        ' Antes de enviar a mensagem, adicione o token ao header HTTP
        Dim token As String = CCdvGen.getSoeauthToken()
        ' With a null or empty token, the request is sent without an Authorization header.
        If Not String.IsNullOrEmpty(token) Then
            Dim httpRequestProperty As HttpRequestMessageProperty = GetHttpRequestMessageProperty(request)

            If httpRequestProperty Is Nothing Then
                httpRequestProperty = New HttpRequestMessageProperty()
            End If

            httpRequestProperty.Headers.Add("Authorization", "Bearer " & token)

            ' Adicione ao header de requests HTTP
            request.Properties(HttpRequestMessageProperty.Name) = httpRequestProperty
        End If

        ' No correlation state is needed, so AfterReceiveReply receives Nothing.
        Return Nothing
    End Function

End Class
