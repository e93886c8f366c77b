''' <summary>
''' REST client for the "gep" environment that fetches a credential holder's generated certificate.
''' Instances come only from Criar, and ConsultarCertificado adds the login headers on each call, so
''' each instance serves one request. A WebException is caught so the outcome is decided by
''' StatusCode. On 200, "[]" throws; otherwise the outer brackets are stripped and the text is split
''' on "}". The first non-empty fragment is rebuilt with braces, after Substring(1) drops its
''' leading "{" or ",", and its certificadoGerado is returned. A 401 returns Nothing, and 400, 500
''' and any other status throw with the WebException as inner exception.
''' </summary>
Friend Class ConsultaCertificadoRest
    Inherits RestClient

    Private Sub New()

        MyBase.New(CCdvGen.defineAmbienteRest("gep"))

    End Sub

    Public Shared Function Criar() As ConsultaCertificadoRest

        Return New ConsultaCertificadoRest()

    End Function

    Public Function ConsultarCertificado(credenciado As String) As String

        Dim InfoLoginED As InfoLoginED
        InfoLoginED = CCdvGen.defineInfoLogin()

        Headers.Add("organizacao", InfoLoginED.organizacao)
        Headers.Add("matricula", InfoLoginED.matricula)
        Headers.Add("senha", InfoLoginED.senha)

        Method = HttpVerb.GET

        Dim webError As System.Net.WebException = Nothing

        Dim resultado As String = Nothing

        Try
            resultado = MakeRequest("/rest/empresa/certificadoEmpresa?codCliente=" & credenciado)
        Catch e As System.Net.WebException
            webError = e
        End Try

        Select Case StatusCode
            Case System.Net.HttpStatusCode.OK
                If resultado = "[]" Then
                    Throw New Exception("Nenhum certificado encontrado para o Credenciado")
                Else

                    Dim retornoArray = resultado.Substring(1, resultado.Length() - 2).Split("}"c)
                    For Each retorno In retornoArray
                        If Not String.IsNullOrEmpty(retorno) Then

                            Dim contrato = JsonUtil.Deserializar(Of CertificadoContract)("{" + retorno.Substring(1) + "}", "utf-8")
                            Return contrato.certificadoGerado()
                        End If

                    Next
                    Return ""
                End If

            Case System.Net.HttpStatusCode.BadRequest
                Throw New Exception("Parâmetro obrigatório não foi informado. [" & resultado & "]", webError)
            Case System.Net.HttpStatusCode.Unauthorized
                Return Nothing
            Case System.Net.HttpStatusCode.InternalServerError
                Throw New Exception("Retorno do servidor. Erro: " & resultado, webError)
        End Select
        Throw New Exception("Falha não identificada no /certificadoEmpresa. Erro: " & resultado, webError)
    End Function

End Class
