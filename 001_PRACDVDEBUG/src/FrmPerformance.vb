' Times a vehicle lookup by plate against the VEI web service and, optionally, a follow-up
' brand/model lookup keyed by the brand code that lookup returned, writing timestamps and results
' into txtResult. The single click handler validates the plate first, then runs the calls in
' order, because the second call needs veiResposta.codMarca. Any exception goes to TrataErro
' instead of escaping the event.
Imports SELTETOR.CCdvGen
Imports SELTETOR.VeiVeiculoSoapWS
Imports SELTETOR.CdvMarcaModeloRenavamWS
Imports NorteNix.Util.FunGen
Imports NorteNix.Servidor.FunServ
Public Class FrmPerformance
    Private Sub btnIniciar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnIniciar.Click
        Try
            txtResult.Clear()
            If Not String.IsNullOrEmpty(prPlaca.Text) Then
                If prPlaca.IsValid Then
                    ' The start time is kept as text so it can be shown now and parsed back at the
                    ' end to compute the elapsed time.
                    Dim HoraInicial As String = TimeOfDay.ToString
                    txtResult.Text = HoraInicial & " - Consulta VEI Iniciada"
                    Dim veiResposta As veiculoResposta = consultaPlacaVei(prPlaca.Text, False)
                    Dim HoraFinal As String = TimeOfDay.ToString
                    txtResult.Text &= vbNewLine & HoraFinal & " - Consulta VEI Finalizada"
                    If chkMarcaModelo.Checked Then
                        txtResult.Text &= vbNewLine
                        If veiResposta IsNot Nothing Then
                            ' codMarcaRenavamSpecified must be True, or the serializer leaves the
                            ' optional codMarcaRenavam out of the request.
                            Dim marcamodelo As New marcaModeloRenavamED With {.codMarcaRenavamSpecified = True, .codMarcaRenavam = veiResposta.codMarca}
                            Dim proxy As CdvMarcaModeloRenavamRNImplClient = CType(CreateObjWebService(GetType(CdvMarcaModeloRenavamRNImplClient)), CdvMarcaModeloRenavamRNImplClient)

                            txtResult.Text &= vbNewLine & TimeOfDay.ToString & " - Consulta Marca / Modelo Iniciada"
                            marcamodelo = proxy.consulta(marcamodelo)
                            ' HoraFinal is overwritten here, so with the brand/model option on,
                            ' the measured time covers both calls; otherwise it covers only the
                            ' VEI call.
                            HoraFinal = TimeOfDay.ToString
                            txtResult.Text &= vbNewLine & HoraFinal & " - Consulta Marca / Modelo Finalizada"

                            If marcamodelo IsNot Nothing Then
                                ' Each level of the reply is checked: a missing model prints
                                ' nothing, and a missing brand still prints the model name.
                                If marcamodelo.modeloED IsNot Nothing Then
                                    If marcamodelo.modeloED.marcaED IsNot Nothing Then
                                        txtResult.Text &= vbNewLine & "Marca: " & marcamodelo.modeloED.marcaED.nomeMarca
                                    End If
                                    txtResult.Text &= vbNewLine & "Modelo: " & marcamodelo.modeloED.nomeModelo
                                End If
                            End If
                        Else
                            txtResult.Text &= vbNewLine & "Impossível Recuperar Informações de Marca / Modelo - Placa Não Encontrada no Sistema VEI"
                        End If
                    End If
                    Dim horaIni, horaFim As DateTime
                    ' Example: a start of 10:00:05 and an end of 10:01:07 give 00:01:02. If either
                    ' string fails to parse, no elapsed line is written.
                    If DateTime.TryParse(HoraInicial, horaIni) AndAlso DateTime.TryParse(HoraFinal, horaFim) Then
                        Dim elapsed As TimeSpan = horaFim - horaIni
                        txtResult.Text &= vbNewLine & vbNewLine & _
                            "Tempo de Execução: " & elapsed.Hours.ToString("00") & ":" & _
                            elapsed.Minutes.ToString("00") & ":" & elapsed.Seconds.ToString("00")
                    End If
                Else
                    NorteNix.Util.FunGen.Aviso("Placa Inválida", Nothing)
                End If
            Else
                NorteNix.Util.FunGen.Aviso("Informe a Placa", Nothing)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
