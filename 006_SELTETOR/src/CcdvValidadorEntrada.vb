Option Strict Off
Option Explicit On
Option Compare Text

Imports NorteNix
Imports NorteNix.Controls


Partial Public Class CcdvValidadorEntrada
    ''' <summary>
    ''' Checks the REMESSA, RETORNO and ESTORNO ICMS rates, in that order, against 0 to 45
    ''' inclusive. Only the first failure is reported. When all three pass, focus moves on from
    ''' the REMESSA field. noValidateField 1 or 2 means validation was already triggered from
    ''' the REMESSA field.
    ''' </summary>
    Public Shared Sub ValidaIcms(ByVal icmsStripRemessa As NorteNix.Controls.Gerais.prValorCombo _
                                 , ByVal icmsStripRetorno As NorteNix.Controls.Gerais.prValorCombo _
                                 , ByVal icmsStripEstorno As NorteNix.Controls.Gerais.prValorCombo _
                                 , ByVal noValidateField As Integer)
        Dim sErroIcms As String = ""
        Dim icmsrem, icmsret, icmsest As Integer
        Dim alerta As Boolean = False

        With CCdvGen.paramsAlertas

            If (Date.Now >= .dtIniAlertaAjusteIcms And Date.Now < .dtFimAlertaAjusteIcms) Then

                alerta = True

            End If

        End With
        'Existe alterações no ICMS: Caso Específico
        If (noValidateField <> 1 And noValidateField <> 2) Then
            ' Any noValidateField other than 1 or 2 runs ValidateAll on the whole transaction
            ' before the rates are checked.
            ghTrans.EventoTran.ValidateAll()
        End If

        With icmsStripRemessa
            ' An empty value or the untouched mask "__.__" counts as not filled in and is not
            ' range-checked.
            If Not (.Valor = String.Empty Or .Valor = "__.__") Then
                ' The range check uses the unrounded Double value, so 45.4 fails as well.
                icmsrem = Convert.ToDouble(.Valor)

                If Convert.ToDouble(.Valor) < 0 Or Convert.ToDouble(.Valor) > 45 Then
                    sErroIcms = "Valor Alíquota de ICMS da REMESSA deve ser maior ou igual a zero e menor ou igual a 45 !"
                End If
            End If
        End With

        ' RETORNO is only checked when REMESSA passed, so one message is shown at a time.
        If sErroIcms = String.Empty Then
            With icmsStripRetorno
                If Not (.Valor = String.Empty Or .Valor = "__.__") Then
                    icmsret = Convert.ToDouble(.Valor)

                    If Convert.ToDouble(.Valor) < 0 Or Convert.ToDouble(.Valor) > 45 Then
                        sErroIcms = "Valor Alíquota de ICMS do RETORNO deve ser maior ou igual a zero e menor ou igual a 45 !"
                    End If
                End If
            End With

        End If

        If sErroIcms = String.Empty Then
            With icmsStripEstorno
                If Not (.Valor = String.Empty Or .Valor = "__.__") Then
                    icmsest = Convert.ToDouble(.Valor)

                    If Convert.ToDouble(.Valor) < 0 Or Convert.ToDouble(.Valor) > 45 Then
                        sErroIcms = "Valor Alíquota de ICMS do ESTORNO deve ser maior ou igual a zero e menor ou igual a 45 !"
                    End If
                End If
            End With
        End If

        If sErroIcms = String.Empty Then
            With icmsStripRemessa

                ' With 1, focus is left exactly where the REMESSA validation put it.
                If noValidateField = 1 Then 'Não altera o foco caso tenha ocorrido customvalidation na remessa.
                    Exit Sub
                End If
                If Not (noValidateField = 2) Then 'Não entra neste if caso tenha ocorrido o validateall na remessa, que determine o foco para seu próprio campo.

                    If Not (.Valor = String.Empty Or .Valor = "__.__") Then
                        icmsrem = Convert.ToDouble(.Valor)

                        ' Both fields receive Foco in turn, RETORNO first and ESTORNO last.
                        icmsStripRetorno.Foco()
                        icmsStripEstorno.Foco()
                    End If

                Else 'Mantém ou determina, aqui, o foco na remessa.

                    Exit Sub

                End If

            End With

            With icmsStripRetorno

                If noValidateField = 1 Then 'Não altera o foco caso tenha ocorrido customvalidation na remessa.
                    Exit Sub
                End If
                If Not (noValidateField = 2) Then 'Não entra neste if caso tenha ocorrido o validateall na remessa, que determine o foco para seu próprio campo.

                    If Not (.Valor = String.Empty Or .Valor = "__.__") Then
                        icmsret = Convert.ToDouble(.Valor)


                        icmsStripEstorno.Foco()

                    End If

                Else 'Mantém ou determina, aqui, o foco no retorno.

                    icmsStripRetorno.Foco()

                End If

            End With

            With icmsStripEstorno
                If Not (.Valor = String.Empty Or .Valor = "__.__") Then
                    ' icmsret now holds the ESTORNO rate, so the test below compares REMESSA
                    ' 18 with ESTORNO 0.
                    icmsret = Convert.ToDouble(.Valor)
                    ' Only the pair REMESSA 18 and ESTORNO 0 calls Desmarca on the ESTORNO
                    ' field. icmsrem stays 0 when REMESSA was empty.
                    If icmsrem = 18 And icmsret = 0 Then
                        .Desmarca()
                    End If
                End If
                .Foco()
            End With


        Else
            ' The message must be set before CustomValidation, which presents it.
            ghTrans.MensagemDeErro = sErroIcms
            ghTrans.CustomValidation() 'Dispara o mecanismo de apresentação de Erros.
            SetFocusForNoValidateCall(icmsStripRemessa, icmsStripRetorno, icmsStripEstorno) 'Determina o foco com base no último controle que passou na validação.
        End If
    End Sub


End Class
