''' <summary>
''' REST client of the vehicle (RENAVAM) service, base address selected by "vei".
''' </summary>
Friend Class veiRenavamRest
    Inherits RestClient

    ''' <summary>
    ''' Private, so instances are made only through Criar.
    ''' </summary>
    Private Sub New()

        ' The base address is whatever CCdvGen.defineAmbienteRest returns for the key "vei".
        MyBase.New(CCdvGen.defineAmbienteRest("vei"))

    End Sub

    Public Shared Function Criar() As veiRenavamRest

        Return New veiRenavamRest()

    End Function

    ''' <summary>
    ''' Returns the service's answer for the gearbox number as it comes.
    ''' </summary>
    Public Function consultaVeiculoPorCaixaDeCambio(nroCaixaCambio As String) As String

        ' The logged-in user's organisation, registration and password are sent as request
        ' headers.
        Dim InfoLoginED As InfoLoginED = CCdvGen.defineInfoLogin()

        Headers.Add("organizacao", InfoLoginED.organizacao)
        Headers.Add("matricula", InfoLoginED.matricula)
        Headers.Add("senha", InfoLoginED.senha)

        Method = HttpVerb.GET

        Dim webError As System.Net.WebException = Nothing
        Dim resultado As String = Nothing

        Try
            ' EscapeDataString keeps a number with spaces or "&" from breaking the query string,
            ' e.g. "AB 12" is sent as "AB%2012".
            resultado = MakeRequest("/rest/renavam/consultaVeiculoPorCaixaDeCambio?nroCaixaCambio=" & Uri.EscapeDataString(nroCaixaCambio))
        Catch e As System.Net.WebException
            ' The exception is kept rather than thrown, so StatusCode picks the outcome below; it
            ' becomes the inner exception of whatever is thrown.
            webError = e
        End Try

        Select Case StatusCode
            Case System.Net.HttpStatusCode.OK
                Return resultado
            Case System.Net.HttpStatusCode.BadRequest
                Throw New Exception("Parâmetro obrigatório não foi informado. [" & resultado & "]", webError)
            Case System.Net.HttpStatusCode.Unauthorized
                ' Unauthorized returns Nothing instead of an error, so callers must test the
                ' result for Nothing.
                Return Nothing
            Case System.Net.HttpStatusCode.InternalServerError
                Throw New Exception("Retorno do servidor. Erro: " & resultado, webError)
        End Select
        ' Any status not listed above ends here.
        Throw New Exception("Falha não identificada no /consultaVeiculoPorCaixaDeCambio. Erro: " & resultado, webError)
    End Function

End Class
