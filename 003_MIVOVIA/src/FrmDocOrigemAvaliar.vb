' Records an evaluation of an invoice's source document or of a scrap image through the invoice
' SOAP service, without blocking the window. The constructor keeps the invoice and item numbers
' and the origin type, which sets the title and later picks the service call. Clicking OK confirms
' the chosen option and starts the worker with a status letter and the notes. On completion the
' dialog closes with OK, or after a failure it unlocks itself for another try.
Imports SELTETOR

Public Class FrmDocOrigemAvaliar

    Private tipoOrigem As moduloVpdEnum
    Private nroIntNotaFiscal As Long
    Private nroIntNotaFiscalItem As Long

    Public Sub New(ByVal tipoOrigem As moduloVpdEnum, ByVal nroIntNotaFiscal As Long, ByVal nroIntNotaFiscalItem As Long, ByVal observacoes As String)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada a InitializeComponent().
        Me.tipoOrigem = tipoOrigem
        Me.nroIntNotaFiscal = nroIntNotaFiscal
        Me.nroIntNotaFiscalItem = nroIntNotaFiscalItem
        ' The title follows the origin type; any type other than the two tested here, including
        ' the item type, gets the foreign scrap caption.
        If Me.tipoOrigem = moduloVpdEnum.DependenciaValoresPadrao Then
            Me.Text = "Documento de origem da NF"
        ElseIf Me.tipoOrigem = moduloVpdEnum.DependenciaValoresPadraoSucata Then
            Me.Text = "Imagem da sucata"
        Else
            Me.Text = "Imagem da sucata estrangeira"
        End If

        Me.txtObservacoes.Text = observacoes

    End Sub

    ''' <summary>
    ''' Locks both buttons and the notes box while a call runs, so a second click cannot start the
    ''' busy worker again; only a failed call unlocks them.
    ''' </summary>
    Private Sub HabilitarControles(ByVal habilitar As Boolean)

        Me.btOk.Enabled = habilitar
        Me.btCancelar.Enabled = habilitar
        Me.txtObservacoes.ReadOnly = Not habilitar

    End Sub

    Private Sub btOk_Click(sender As Object, e As EventArgs) Handles btOk.Click

        If Me.rbAprovado.Checked Then

            ' The phrase names the source document only for the invoice type; every other type is
            ' asked about as a scrap image.
            If MsgBox("Deseja aprovar " + IIf(Me.tipoOrigem = moduloVpdEnum.DependenciaValoresPadrao, "o documento de origem desta nota fiscal?", "a imagem desta sucata?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes Then

                Me.HabilitarControles(False)

                Dim args(1) As String
                ' S approves, N returns to in analysis and R rejects; in each case the second
                ' element carries the notes.
                args(0) = "S"
                args(1) = Me.txtObservacoes.Text
                Me.BackgroundWorkerAvaliar.RunWorkerAsync(args)

            End If

        ElseIf Me.rbEmAnalise.Checked Then

            If MsgBox("Deseja retornar a situação para em análise?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes Then

                Me.HabilitarControles(False)

                Dim args(1) As String
                args(0) = "N"
                args(1) = Me.txtObservacoes.Text
                Me.BackgroundWorkerAvaliar.RunWorkerAsync(args)

            End If

        ElseIf Me.rbReprovado.Checked Then

            If MsgBox("Deseja reprovar " + IIf(Me.tipoOrigem = moduloVpdEnum.DependenciaValoresPadrao, "o documento de origem desta nota fiscal?", "a imagem desta sucata?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes Then

                ' Asked only on rejection, after the main confirmation; the answer travels as a
                ' third array element.
                Dim enviarEmail As Boolean = (MsgBox("Deseja enviar uma notificação da reprovação para o e-mail do CDV?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes)

                Me.HabilitarControles(False)

                Dim args(2) As String
                args(0) = "R"
                args(1) = Me.txtObservacoes.Text
                args(2) = enviarEmail.ToString
                Me.BackgroundWorkerAvaliar.RunWorkerAsync(args)

            End If

        End If

    End Sub

    Private Sub BackgroundWorkerAvaliar_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerAvaliar.DoWork

        e.Result = ""
        Dim service As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
        Dim args As String() = e.Argument
        ' Boolean.ToString gives "True" or "False", hence the lower-case comparison; the
        ' two-element arrays from approval and in analysis leave this False.
        Dim enviarEmail As Boolean = (args.Count > 2 AndAlso args(2).ToLower = "true")

        If Me.tipoOrigem = moduloVpdEnum.DependenciaValoresPadrao Then

            service.avaliarNotaFiscal(Me.nroIntNotaFiscal, args(0), args(1), enviarEmail)

        ElseIf Me.tipoOrigem = moduloVpdEnum.DependenciaValoresPadraoItem Then

            ' Only the item type sends the item number; every type not matched above, scrap
            ' included, goes to avaliarSucata.
            service.avaliarEstrangeiro(Me.nroIntNotaFiscal, Me.nroIntNotaFiscalItem, args(0), args(1), enviarEmail)

        Else

            service.avaliarSucata(Me.nroIntNotaFiscal, args(0), args(1), enviarEmail)

        End If

    End Sub

    Private Sub BackgroundWorkerAvaliar_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerAvaliar.RunWorkerCompleted

        If e.Error Is Nothing Then

            ' Setting DialogResult closes a form shown modally, so the caller sees OK only after
            ' the service call returned without an exception.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Else

            Me.HabilitarControles(True)
            MsgBox("Falha ao avaliar documento. Tente novamente.")

        End If

    End Sub

End Class
