' Moves stock items, given as integer codes one per line, from a chosen origin credenciado to the
' credenciado of a located entry invoice. The OK handler validates the inputs, copies them into
' fields and starts a BackgroundWorker. Its DoWork parses the codes and sends them to the stock
' web service in batches of up to 100, reporting percentage progress. The completion handler
' re-enables OK and reports cancellation, failure or success. While the worker runs, Cancel asks
' it to stop and closing the form is refused.
Imports SELTETOR
Imports SELTETOR.CdvEstoqueSoapWS

Public Class FrmTransferenciaEstoque

    Private mEstoqueRN As EstoqueSoapClient

    Private mEstoqueTransferenciaED As estoqueTransferenciaED

    ''' <summary>
    ''' Snapshot of the inputs taken in prOk_OKClick; DoWork and EnviarTransferencia read these
    ''' fields rather than the form controls.
    ''' </summary>
    Private NroIntNotaFiscal As Long
    Private CredenciadoOrigem As String
    Private CredenciadoDestino As String
    Private CodigosEstoque As String
    Private Observacoes As String

    ''' <summary>
    ''' Maximum number of codes sent in one web-service call.
    ''' </summary>
    Private Const LimiteRequisicao As Integer = 100

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        SELTETOR.CCdvGen.montaComboCredenciado(cbCredenciadoOrigem, False, SELTETOR.tpSituacao.Ativo)
        SELTETOR.CCdvGen.montaComboCredenciado(cbCredenciadoOrigem, False, SELTETOR.tpSituacao.Ativo)
        CdvNotaFiscalPesquisa.AlteraTitulo("Nota Fiscal de Entrada")
        mEstoqueRN = SELTETOR.CCdvGen.CreateWS(GetType(EstoqueSoapClient))

    End Sub

    ''' <summary>
    ''' Resets the label prefix first, so an invoice that is not located leaves no stale destination
    ''' code shown.
    ''' </summary>
    Private Sub CdvNotaFiscalPesquisa_NFChange() Handles CdvNotaFiscalPesquisa.NFChange
        LabelCredenciadoDestino.Text = "Credenciado destino: "
        If CdvNotaFiscalPesquisa.NotaFiscalLocalizada Then
            LabelCredenciadoDestino.Text &= CdvNotaFiscalPesquisa.NotaFiscalED.codCredenciado
        End If
    End Sub

    ''' <summary>
    ''' Warns the user and returns False at the first failed check. The invoice check comes first
    ''' because the third check reads the invoice's codCredenciado.
    ''' </summary>
    Public Function Valida() As Boolean

        If Not CdvNotaFiscalPesquisa.NotaFiscalLocalizada Then
            CCdvGen.Aviso("Obrigatório informar uma nota fiscal de entrada.", "Aviso", MsgBoxStyle.OkOnly)
            Return False
        End If

        If cbCredenciadoOrigem.Value = "" Then
            CCdvGen.Aviso("Selecione um credenciado de origem.", "Aviso", MsgBoxStyle.OkOnly)
            Return False
        End If

        ' Ignores surrounding spaces and letter case, so "ab " counts as the same code as "AB".
        If cbCredenciadoOrigem.Value.Trim.ToUpper() = CdvNotaFiscalPesquisa.NotaFiscalED.codCredenciado.Trim().ToUpper() Then
            CCdvGen.Aviso("O credenciado de origem não pode ser o mesmo que o credenciado destino.", "Aviso", MsgBoxStyle.OkOnly)
            Return False
        End If

        If String.IsNullOrEmpty(txtCodigosEstoque.Text.Trim()) Then
            CCdvGen.Aviso("Informe os códigos de estoque dos ítens a serem transferidos.", "Aviso", MsgBoxStyle.OkOnly)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Builds one transfer record per code, all sharing the same origin, destination, invoice and
    ''' notes, and sends them in a single call. The Specified flags are set so the numeric values
    ''' are serialized.
    ''' </summary>
    Private Sub EnviarTransferencia(ByVal listaCodigos As List(Of Integer))

        Dim listaED As New List(Of CdvEstoqueSoapWS.estoqueTransferenciaED)

        For Each codigo In listaCodigos

            Dim transferencia As New CdvEstoqueSoapWS.estoqueTransferenciaED
            transferencia.codCredenciadoOrigem = CredenciadoOrigem
            transferencia.codCredenciadoDestino = CredenciadoDestino
            transferencia.nroIntNotaFiscal = NroIntNotaFiscal
            transferencia.nroIntNotaFiscalSpecified = True
            transferencia.nroSequencialCdv = codigo
            transferencia.nroSequencialCdvSpecified = True
            transferencia.txtObs = Observacoes
            transferencia.tpSituacao = "A"

            listaED.Add(transferencia)

        Next

        ' An exception here ends DoWork and reaches RunWorkerCompleted as e.Error; batches sent
        ' earlier are not undone by this form.
        mEstoqueRN.transferirEstoque(listaED.ToArray)

        ' Waits half a second after each batch before the loop goes on.
        System.Threading.Thread.Sleep(500)

    End Sub

    Private Sub bgwTransferir_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwTransferir.DoWork

        ' Splitting on line feed leaves any carriage return on each piece; the Trim below removes
        ' it.
        Dim arrCodigosEstoque() As String = CodigosEstoque.Split(ControlChars.Lf)

        Dim totalRegistrosProcessados As Double = arrCodigosEstoque.Length / LimiteRequisicao

        Dim progresso, progressoFormatado As Integer
        progressoFormatado = 0

        Dim listaCodigos As New List(Of Integer)
        Dim cod As Integer

        For i = 0 To arrCodigosEstoque.Length - 1
            Dim strCodigoEstoque As String = arrCodigosEstoque(i).Trim()

            If Not String.IsNullOrEmpty(strCodigoEstoque) Then
                ' Blank lines and text that is not an integer are skipped without any warning.
                If Integer.TryParse(strCodigoEstoque, cod) Then
                    listaCodigos.Add(cod)
                End If
            End If

            'Envia a cada 100 códigos processados
            If listaCodigos.Count = LimiteRequisicao Then
                EnviarTransferencia(listaCodigos)
                listaCodigos.Clear()
            End If

            'Atualiza o pgb
            progresso = CInt(CDbl(i + 1) / totalRegistrosProcessados)
            ' Reports only when the whole percentage rises, so the same value is not sent
            ' repeatedly.
            If progresso > progressoFormatado Then
                progressoFormatado = progresso
                bgwTransferir.ReportProgress(progressoFormatado)
            End If

            'Cancela a transferência
            If bgwTransferir.CancellationPending Then
                ' Codes already sent stay sent; codes gathered in the current unsent batch are
                ' dropped.
                e.Cancel = True
                Return
            End If

        Next

        ' Sends the last batch of fewer than 100 codes.
        If listaCodigos.Count > 0 Then
            EnviarTransferencia(listaCodigos)
            listaCodigos.Clear()
        End If

        ' Reports 100, the constant's value, so the bar ends full.
        bgwTransferir.ReportProgress(LimiteRequisicao)

    End Sub

    Private Sub bgwTransferir_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwTransferir.ProgressChanged
        pgbProgresso.Value = e.ProgressPercentage
    End Sub

    Private Sub bgwTransferir_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwTransferir.RunWorkerCompleted

        ' OK is enabled again for every outcome, so the user can retry after a cancel or a
        ' failure.
        prOk.OKEnabled = True

        If e.Cancelled Then
            SELTETOR.CCdvGen.Aviso("Processo cancelado.", "Aviso", MsgBoxStyle.OkOnly)
        ElseIf Not IsNothing(e.Error) Then
            NorteNix.Util.FunGen.TrataErro(e.Error)
            CCdvGen.Aviso("Falha ao agendar. Tente novamente.", "Aviso", MsgBoxStyle.OkOnly)
        Else
            'Sucesso
            CCdvGen.Aviso("Transferência agendada com sucesso.", "Aviso", MsgBoxStyle.OkOnly)
            Close()
        End If

    End Sub

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        If Valida() Then
            ' Disabled before starting so a second click cannot start the worker while it is busy.
            prOk.OKEnabled = False
            NroIntNotaFiscal = CdvNotaFiscalPesquisa.NotaFiscalED.nroIntNotaFiscal
            CredenciadoDestino = CdvNotaFiscalPesquisa.NotaFiscalED.codCredenciado.ToUpper()
            CredenciadoOrigem = cbCredenciadoOrigem.Value.ToUpper()
            CodigosEstoque = txtCodigosEstoque.Text.Trim()
            Observacoes = TextBoxObservacoes.Text.Trim()
            pgbProgresso.Value = 0
            bgwTransferir.RunWorkerAsync()
        End If
    End Sub

    Private Sub prOk_CancelarClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Gerais.prOkCancelarAjuda.CancelarClickEventArgs) Handles prOk.CancelarClick
        If bgwTransferir.IsBusy Then
            bgwTransferir.CancelAsync()
            ' Keeps the form open while the worker stops; RunWorkerCompleted then shows the
            ' cancellation notice.
            e.CancelarFechamento = True
        End If
    End Sub

    Private Sub FrmTransferenciaEstoque_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Refuses to close while the worker runs, so the form stays open until the completion
        ' handler has run.
        If bgwTransferir.IsBusy Then
            e.Cancel = True
        End If
    End Sub

End Class
