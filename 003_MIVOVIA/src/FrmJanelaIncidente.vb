Imports NorteNix.Util
Imports SELTETOR
Imports SELTETOR.CdvJanelaIncidenteSoapWS

''' <summary>
''' Incident window opened by FrmJanelaIncidenteLista in modInclusao, modEdicao or modConsulta. A
''' save raises AtualizarLista.
''' </summary>
Public Class FrmJanelaIncidente

    ''' <summary>
    ''' Service client used for loading, looking up incidents, inserting and altering.
    ''' </summary>
    Private mJanelaRN As JanelaIncidenteSoapClient = CCdvGen.CreateWS(GetType(JanelaIncidenteSoapClient))
    ''' <summary>
    ''' Starts as an empty ED for inclusion. Edit and detail modes replace it with the record read
    ''' from the service, and OK writes the form values back into it.
    ''' </summary>
    Private mJanelaED As New janelaIncidenteED
    Private mTpTela As tpAcaoTela

    ''' <summary>
    ''' Raised only after a successful save, so the opening list can reload.
    ''' </summary>
    Public Event AtualizarLista()

    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal janelaED As janelaIncidenteED)
        InitializeComponent()
        Try
            mTpTela = tpTela

            If mTpTela = tpAcaoTela.modInclusao Then
                Me.Text = "Nova Janela de Incidente"
            Else
                ' The passed ED only supplies nroIntIncidente. The full record is re-read from the
                ' service, so stale list data is not shown.
                mJanelaED = mJanelaRN.consultaJanelaIncidente(New janelaIncidenteED With {.nroIntIncidente = janelaED.nroIntIncidente, .nroIntIncidenteSpecified = True})
                txtNroIncidente.Text = mJanelaED.nroIncidenteUsd.ToString
                txtDescricao.Text = mJanelaED.descricao
                dtOcorrencia.Text = mJanelaED.dtOcorrencia.ToShortDateString
                dthInicial.Text = mJanelaED.dthInicial.ToShortDateString
                dthFinal.Text = mJanelaED.dthFinal.ToShortDateString
                ' The incident number is fixed once the record exists. Only inclusion allows
                ' typing one.
                txtNroIncidente.ReadOnly = True

                If mTpTela = tpAcaoTela.modEdicao Then
                    Me.Text = String.Format("Editar Janela de Incidente [{0}]", mJanelaED.nroIncidenteUsd)
                Else
                    Me.Text = String.Format("Detalhes Janela de Incidente [{0}]", mJanelaED.nroIncidenteUsd)
                    ' Detail mode sets the whole form to its read-only details state.
                    CCdvGen.SetaFormDetalhes(Me, True)
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' For a new window, the incident is looked up by its number and fills the description and the
    ''' occurrence date when they are still empty.
    ''' </summary>
    Private Sub txtNroIncidente_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNroIncidente.Leave
        Try
            ' The lookup runs only in inclusion mode and only for numeric text, which keeps CLng
            ' from failing on other input.
            If mTpTela = tpAcaoTela.modInclusao AndAlso IsNumeric(txtNroIncidente.Text.Trim) Then
                Dim incidente As incidenteRestED = mJanelaRN.consultaIncidente(CLng(txtNroIncidente.Text.Trim))
                If incidente IsNot Nothing Then
                    If String.IsNullOrEmpty(txtDescricao.Text.Trim) Then txtDescricao.Text = incidente.titulo
                    ' The occurrence date is filled only when it is empty and the incident carries
                    ' a date above Date.MinValue.
                    If String.IsNullOrEmpty(dtOcorrencia.Text) AndAlso incidente.dthAbertura > Date.MinValue Then dtOcorrencia.Text = incidente.dthAbertura.ToShortDateString
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Every check runs, so all invalid fields are flagged at once rather than only the first. The
    ''' result is True only when no error was set.
    ''' </summary>
    Private Function Valida() As Boolean
        prValidacao.Clear()
        If Not IsNumeric(txtNroIncidente.Text.Trim) Then
            prValidacao.SetError(txtNroIncidente, "Campo 'Nro Incidente' é obrigatório.")
        End If
        If String.IsNullOrEmpty(txtDescricao.Text.Trim) Then
            prValidacao.SetError(txtDescricao, "Campo 'Descrição' é obrigatório.")
        End If
        If Not IsDate(dtOcorrencia.TextMask) Then
            prValidacao.SetError(dtOcorrencia, "Campo 'Data Ocorrência' deve ser válido.")
        End If
        If Not IsDate(dthInicial.TextMask) Then
            prValidacao.SetError(dthInicial, "Campo 'Data Início' deve ser válido.")
        End If
        If Not IsDate(dthFinal.TextMask) Then
            prValidacao.SetError(dthFinal, "Campo 'Data Fim' deve ser válido.")
        ElseIf IsDate(dthInicial.TextMask) AndAlso CDate(dthFinal.TextMask) < CDate(dthInicial.TextMask) Then
            prValidacao.SetError(dthFinal, "'Data Fim' deve ser maior ou igual à 'Data Início'.")
        End If
        Return prValidacao.Count = 0
    End Function

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            If Not Valida() Then Exit Sub

            mJanelaED.nroIncidenteUsd = CLng(txtNroIncidente.Text.Trim)
            mJanelaED.nroIncidenteUsdSpecified = True
            mJanelaED.descricao = txtDescricao.Text.Trim
            mJanelaED.dtOcorrencia = CDate(dtOcorrencia.TextMask)
            mJanelaED.dtOcorrenciaSpecified = True
            ' The date typed on the form is combined with the time of day already stored. A record
            ' stored at 14:30 keeps 14:30 on its new date. A new record, whose field was never
            ' set, gets the date at its default time of day.
            mJanelaED.dthInicial = CDate(dthInicial.TextMask).Add(mJanelaED.dthInicial.TimeOfDay)
            mJanelaED.dthInicialSpecified = True
            mJanelaED.dthFinal = CDate(dthFinal.TextMask).Add(mJanelaED.dthFinal.TimeOfDay)
            mJanelaED.dthFinalSpecified = True

            If mTpTela = tpAcaoTela.modInclusao Then
                ' New windows are stored with situation "A". Edits keep the situation read from
                ' the service.
                mJanelaED.tpSituacao = "A"
                ' mJanelaED is replaced by the service's returned object.
                mJanelaED = mJanelaRN.inclui(mJanelaED)
            Else
                mJanelaED = mJanelaRN.alteraJanelaIncidente(mJanelaED)
            End If

            CCdvGen.Aviso("Janela de Incidente salva com sucesso.", "Janelas de Incidente", MsgBoxStyle.Information)
            ' The list is notified and the form closes only after the save succeeds. On an
            ' exception, the form stays open with its values.
            RaiseEvent AtualizarLista()
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
