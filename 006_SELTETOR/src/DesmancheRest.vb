''' <summary>
''' REST client for the "cdv" environment that produces the technical supervision extract.
''' geraExtratoSupervisaoTecnica adds the login headers to this instance and POSTs the
''' JSON-serialized search object. A WebException is captured so StatusCode decides the result. On
''' 200, "[]" throws; otherwise the first and last characters are stripped and the remaining text is
''' deserialized as one ExtratoSupervisaoTecnicaType using iso-8859-1. When nothing remains after
''' stripping, Nothing is returned. A 401 also returns Nothing, and 400, 500 and other statuses
''' throw with the WebException inside.
''' </summary>
Friend Class DesmancheRest
    Inherits RestClient

    Private Sub New()

        MyBase.New(CCdvGen.defineAmbienteRest("cdv"))

    End Sub

    Public Shared Function Criar() As DesmancheRest

        Return New DesmancheRest()

    End Function

    Public Function geraExtratoSupervisaoTecnica(pesqVO As ExtratoSupervisaoTecnicaPesqType) As ExtratoSupervisaoTecnicaType

        Dim InfoLoginED As InfoLoginED
        InfoLoginED = CCdvGen.defineInfoLogin()

        Headers.Add("organizacao", InfoLoginED.organizacao)
        Headers.Add("matricula", InfoLoginED.matricula)
        Headers.Add("senha", InfoLoginED.senha)

        PostData = JsonUtil.Serializar(pesqVO)
        Method = HttpVerb.POST

        Dim webError As System.Net.WebException = Nothing

        Dim resultado As String = Nothing

        Try
            resultado = MakeRequest("/rest/desmanche/extratoSupervisaoTecnica")
        Catch e As System.Net.WebException
            webError = e
        End Try

        Select Case StatusCode
            Case System.Net.HttpStatusCode.OK
                If resultado = "[]" Then
                    Throw New Exception("Nenhum dado gerado com o critério informado.")
                Else

                    Dim conteudo As String = resultado.Substring(1, resultado.Length() - 2)
                    If Not String.IsNullOrEmpty(conteudo) Then
                        Dim extrato = JsonUtil.Deserializar(Of ExtratoSupervisaoTecnicaType)(conteudo, "iso-8859-1")
                        Return extrato
                    End If
                    Return Nothing
                End If

            Case System.Net.HttpStatusCode.BadRequest
                Throw New Exception("Falha na requisição com o critério informado. [" & resultado & "]", webError)
            Case System.Net.HttpStatusCode.Unauthorized
                Return Nothing
            Case System.Net.HttpStatusCode.InternalServerError
                Throw New Exception("Retorno do servidor. Erro: " & resultado, webError)
        End Select
        Throw New Exception("Falha não identificada no /extratoSupervisaoTecnica. Erro: " & resultado, webError)
    End Function

End Class
