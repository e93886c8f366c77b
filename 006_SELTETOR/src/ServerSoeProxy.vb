''' <summary>
''' Implements proxy server to access = SOE-Proxy
''' </summary>
''' <remarks></remarks>
Friend Class ServerSoeProxy
    Inherits RestClient

    ''' <summary>
    ''' Instance the proxy server and configure to use = defineAmbienteSoeProxy
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub New()
        ' The base address is read from CCdvGen.defineAmbienteSoeProxy once, when the instance is
        ' built.
        MyBase.New(CCdvGen.defineAmbienteSoeProxy)
    End Sub

    ''' <summary>
    ''' New instance of proxy server for local use
    ''' </summary>
    ''' <returns>ServerSoeProxy instance</returns>
    ''' <remarks></remarks>
    Public Shared Function Criar() As ServerSoeProxy
        Return New ServerSoeProxy()
    End Function

    ''' <summary>
    ''' Make call /seguranca/listaPermissao (GET)
    ''' </summary>
    ''' <param name="organizacao">Cod Organization of user logged</param>
    ''' <param name="matricula">Cod User logged</param>
    ''' <param name="ticket">Security identifier of request</param>
    ''' <param name="sistema">Cod system to get permission</param>
    ''' <returns>Dictionary (of String, String) with permissions</returns>
    ''' <remarks></remarks>
    Public Function ListaPermissao(organizacao As String, matricula As String, ticket As String, sistema As String) As Dictionary(Of String, String)

        ' These keys are added with Dictionary.Add, so a second call on the same instance throws.
        ' Use Criar to get a new instance for each lookup.
        Headers.Add("organizacao", organizacao)
        Headers.Add("matricula", matricula)
        Headers.Add("ticket", ticket)
        Method = HttpVerb.GET

        Dim webex As System.Net.WebException = Nothing
        Dim returnContent As String = Nothing
        ' The WebException is held rather than left to escape, so the status recorded by
        ' MakeRequest can choose the error below. It then becomes the inner exception.
        Try
            returnContent = Me.MakeRequest(String.Concat("/seguranca/listaPermissao/", sistema))
        Catch ex As Net.WebException
            webex = ex
        End Try
        Select Case StatusCode
            Case System.Net.HttpStatusCode.OK
                ' An empty JSON array means the user has no permissions. This is raised as an
                ' exception, not returned as an empty dictionary.
                returnContent = returnContent.Trim()
                If Not returnContent = "[]" Then
                    Dim permissions As Dictionary(Of String, String) = New Dictionary(Of String, String)
                    ' Example: [{A},{B}] loses its final "]" and is split on "}" into "[{A", ",{B"
                    ' and "". Substring(1) drops the leading "[" or ",", and the "}" is appended
                    ' again. A "}" inside a value would break this split.
                    Dim response() As String = returnContent.Substring(0, returnContent.Length - 1).Split(New String() {"}"}, StringSplitOptions.None)

                    For Each loopList As String In response
                        Dim trecho As String = loopList.Trim()
                        If Not String.IsNullOrEmpty(trecho) Then
                            Dim item As PermissaoContract = JsonUtil.Deserializar(Of PermissaoContract)(trecho.Substring(1).Trim() & "}", "iso-8859-1")
                            ' objeto is the key, so a repeated objeto in the response throws
                            ' ArgumentException.
                            permissions.Add(item.objeto, item.acao)
                        End If
                    Next
                    Return permissions
                ElseIf returnContent = "[]" Then
                    Throw New Exception("Nenhuma permissão encontrada para o usuário")
                End If
                Exit Select
            Case System.Net.HttpStatusCode.BadRequest
                Throw New System.Exception(String.Concat("Parâmetro obrigatório não foi informado. [", returnContent, "]"), webex)
            Case System.Net.HttpStatusCode.Unauthorized
                ' Unauthorized returns Nothing instead of throwing, so callers must test for
                ' Nothing.
                Return Nothing
            Case System.Net.HttpStatusCode.InternalServerError
                Throw New System.Exception(String.Concat("Retorno do servidor. Erro: ", returnContent), webex)
            Case Else
                Throw New System.Exception(String.Concat("Falha não identificada no /listaPermissao. Erro: ", returnContent), webex)
        End Select
    End Function

End Class
