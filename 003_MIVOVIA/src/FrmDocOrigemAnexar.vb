' Lets the user pick a local image or PDF and upload it through the invoice web service, either as
' the invoice's origin document or as an image tied to one plate/chassis item of that invoice. The
' constructor records which attachment kinds are allowed and, when scrap or foreign items apply,
' starts BackgroundWorkerSucatas to fill cbPlacaChassi, keeping btnAnexar disabled until that load
' completes. Pressing Anexar validates the file, fills the public output fields and hands the
' upload to BackgroundWorker. On success nroIntVpd holds the service's return value and
' DialogResult becomes OK, so the caller reads the outputs after the dialog closes.
Imports SELTETOR

Public Class FrmDocOrigemAnexar
    Private notaFiscalEd As CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' Filled by BackgroundWorkerSucatas_DoWork and read only in its completion handler, which runs
    ''' after DoWork ends.
    ''' </summary>
    Private notaFiscalItemPlacaChassi As CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO()
    Private adicionarAnexoEstrangeiro As Boolean
    Private adicionarAnexoSucata As Boolean

    'Saída
    Public caminhoArquivo As String
    Public nroIntVpd As Long
    Public nroIntNotaFiscalItem As Long
    Public placaChassi As String
    Public tipoOrigem As moduloVpdEnum
    ''' <summary>
    ''' Set as a side effect of VerificarArquivo and reused in the upload failure message.
    ''' </summary>
    Public tamanhoArquivo As Long

    Public Sub New(notaFiscal As CdvNotaFiscalSoapWS.notaFiscalED,
                   ByVal adicionarAnexoNfe As Boolean,
                   ByVal adicionarAnexoSucata As Boolean,
                   ByVal adicionarAnexoEstrangeiro As Boolean)

        InitializeComponent()
        ToolTipAjudaDocOrigem.SetToolTip(
            LabelAjudaDocOrigem, "Anexar um dos seguintes documentos:" & vbCr &
            "• Fatura do leilão" & vbCr &
            "• Orçamento de seguradora/concessionária " & vbCr &
            "• Autorização de compra com certidão de baixa ou CRLV " & vbCr &
            "• Nota Fiscal de outro CNPJ")

        Me.notaFiscalEd = notaFiscal
        placaChassi = Nothing
        nroIntVpd = 0
        notaFiscalItemPlacaChassi = Nothing
        Me.adicionarAnexoSucata = adicionarAnexoSucata
        Me.adicionarAnexoEstrangeiro = adicionarAnexoEstrangeiro

        ' When only foreign attachments are allowed, this evaluates to False, but the button is
        ' disabled below anyway and re-enabled once the list load finishes.
        btnAnexar.Enabled = adicionarAnexoNfe Or adicionarAnexoSucata
        If adicionarAnexoNfe = False Then
            rbNotaFiscal.Checked = False
            rbNotaFiscal.Enabled = False
        End If


        ' The radio button for scrap stays usable when either flag is set, because the combo lists
        ' both type 1 and type 5 items.
        If adicionarAnexoSucata = True OrElse adicionarAnexoEstrangeiro = True Then
            btnAnexar.Text = "Aguarde..."
            btnAnexar.Enabled = False
            BackgroundWorkerSucatas.RunWorkerAsync()
        Else
            rbSucata.Checked = False
            rbSucata.Enabled = False
        End If
    End Sub

    Private Sub BackgroundWorkerSucatas_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerSucatas.DoWork
        ' A caller-supplied placaChassi skips the service call and yields a one-item list whose
        ' item number is the invoice's own number.
        If Not String.IsNullOrEmpty(placaChassi) Then
            'Adicionar uma peça, já que o usuário selecionou via Inventário
            Dim nfItemPc As New CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO

            nfItemPc.placaChassi = placaChassi
            nfItemPc.nroIntNotaFiscalItem = notaFiscalEd.nroIntNotaFiscal
            ' Stored as text but later compared with 1 and 5 and passed to Convert.ToInt32, so it
            ' must hold numeric text.
            nfItemPc.codTipoItem = 1.ToString()

            Dim lista As New List(Of CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO)
            lista.Add(nfItemPc)
            notaFiscalItemPlacaChassi = lista.ToArray()
        Else
            'adicionarImagemCRLV ou adicionarImagemSucata
            Dim notaFiscalRN As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            notaFiscalItemPlacaChassi = notaFiscalRN.listaPlacaChassisNotaFiscal(notaFiscalEd.nroIntNotaFiscal)
        End If
    End Sub

    Private Sub BackgroundWorkerSucatas_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerSucatas.RunWorkerCompleted
        Try
            ' A load failure is only reported: the combo is still rebuilt from whatever
            ' notaFiscalItemPlacaChassi holds, possibly Nothing, giving an empty list.
            If e.Error IsNot Nothing Then
                CCdvGen.Aviso("Falha ao carregar a lista de placas/chassis: " & e.Error.Message, "Aviso", MsgBoxStyle.OkOnly)
            End If
            cbPlacaChassi.Items.Clear()
            cbPlacaChassi.DisplayMember = "placaChassi"
            cbPlacaChassi.ValueMember = "nroIntNotaFiscalItem"

            If (notaFiscalItemPlacaChassi IsNot Nothing) Then
                For Each notaFiscalItemPc As CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO In notaFiscalItemPlacaChassi
                    ' Keeps only items matching an allowed kind; for example, with only scrap
                    ' allowed and items of types 1, 5 and 3, just the type 1 item is listed.
                    If (adicionarAnexoSucata AndAlso notaFiscalItemPc.codTipoItem = 1) OrElse
                       (adicionarAnexoEstrangeiro AndAlso notaFiscalItemPc.codTipoItem = 5) Then
                        cbPlacaChassi.Items.Add(notaFiscalItemPc)
                    End If
                Next
            End If
        Finally
            ' Runs even on failure, so the button always leaves the "Aguarde..." state.
            btnAnexar.Text = "Anexar"
            btnAnexar.Enabled = True
        End Try

        ' Checking the radio button raises rbSucata_CheckedChanged, which auto-selects the single
        ' listed item.
        If Not String.IsNullOrEmpty(placaChassi) Then rbSucata.Checked = True
    End Sub

    Private Function VerificarArquivo(arquivo As String) As Boolean

        If String.IsNullOrEmpty(arquivo) Then
            MessageBox.Show("Selecione um arquivo para anexar.", "Anexar", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        If Not My.Computer.FileSystem.FileExists(arquivo) Then
            MessageBox.Show("O arquivo não foi encontrado: " & arquivo, "Anexar", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        Dim acceptedExtensions As New List(Of String) From {
            ".jpg", ".jpeg", ".png", ".pdf"
        }

        Dim ext = IO.Path.GetExtension(arquivo)

        ' The comparison is case-insensitive, so "FOTO.JPG" passes; a name without an extension
        ' yields "" and is rejected.
        If Not acceptedExtensions.Contains(ext.ToLower()) Then
            MessageBox.Show("Formato de arquivo não suportado (" & ext & "). Por favor, selecione um arquivo nos formatos JPG, PNG ou PDF.", "Anexar", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        tamanhoArquivo = My.Computer.FileSystem.GetFileInfo(arquivo).Length
        'Máximo: 3 MB
        If tamanhoArquivo > &H300000 Then
            MessageBox.Show("O tamanho do arquivo deve ser inferior a 3 MB.", "Anexar", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        Return True
    End Function

    Private Sub btnSelecionar_Click(sender As Object, e As EventArgs) Handles btnSelecionar.Click

        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The chosen file is checked again in btnAnexar_Click, since the text box or the file
            ' may change before upload.
            If VerificarArquivo(OpenFileDialog.FileName) Then
                txtArquivo.Text = OpenFileDialog.FileName
            Else
                txtArquivo.Clear()
            End If
        End If

    End Sub

    Private Sub rbSucata_CheckedChanged(sender As Object, e As EventArgs) Handles rbSucata.CheckedChanged

        If rbSucata.Checked Then
            ' Zero items blocks upload, one item is auto-selected, and several require an explicit
            ' choice before btnAnexar is enabled again.
            If cbPlacaChassi.Items.Count = 0 Then
                cbPlacaChassi.Enabled = False
                btnAnexar.Enabled = False
                MessageBox.Show("Não há sucatas cadastradas nesta NF. As sucatas devem ser cadastradas antes de adicionar as imagens.", "Anexar", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtArquivo.Clear()

            ElseIf cbPlacaChassi.Items.Count = 1 Then
                cbPlacaChassi.Enabled = True
                cbPlacaChassi.SelectedIndex = 0
                btnAnexar.Enabled = True
            Else
                cbPlacaChassi.Enabled = True
                cbPlacaChassi.SelectedIndex = -1
                btnAnexar.Enabled = False
            End If
        Else
            cbPlacaChassi.Enabled = False
            ' Clearing the selection raises cbPlacaChassi_SelectedIndexChanged, which makes the
            ' description editable and empty again.
            cbPlacaChassi.SelectedIndex = -1
            btnAnexar.Enabled = True
        End If

    End Sub

    Private Sub cbPlacaChassi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPlacaChassi.SelectedIndexChanged

        If rbSucata.Checked Then
            btnAnexar.Enabled = (cbPlacaChassi.SelectedIndex >= 0)
        End If

        ' With no selection the user types the description; selecting an item replaces it with a
        ' fixed, read-only text.
        txtDescricao.ReadOnly = False
        txtDescricao.Text = ""
        If cbPlacaChassi.SelectedIndex >= 0 Then
            Dim notaFiscalItemPc As CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO =
                CType(cbPlacaChassi.SelectedItem, CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO)

            txtDescricao.ReadOnly = True
            If Convert.ToInt32(notaFiscalItemPc.codTipoItem) = 5 Then
                txtDescricao.Text = "ESTRANGEIRO CHASSI: " & notaFiscalItemPc.placaChassi
            Else
                txtDescricao.Text = "SUCATA: " & notaFiscalItemPc.placaChassi
            End If
        End If
    End Sub

    Private Sub btnAnexar_Click(sender As Object, e As EventArgs) Handles btnAnexar.Click

        ' Returns early without touching the output fields when validation fails.
        If VerificarArquivo(txtArquivo.Text) = False Then
            Exit Sub
        End If

        caminhoArquivo = txtArquivo.Text

        If rbSucata.Checked Then
            If cbPlacaChassi.SelectedIndex = -1 Then
                MessageBox.Show("Selecione uma opção de placa/chassi para a sucata.", "Anexar", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim notaFiscalItemPc As CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO =
                CType(cbPlacaChassi.SelectedItem, CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO)

            ' For scrap or foreign images the service receives the item number from the selected
            ' entry.
            nroIntNotaFiscalItem = notaFiscalItemPc.nroIntNotaFiscalItem
            '903 - 08-Imagem do Veículo Estrangeiro
            '902 - 07-Imagem da Sucata
            If Convert.ToInt32(notaFiscalItemPc.codTipoItem) = 5 Then
                tipoOrigem = moduloVpdEnum.notaFiscalImagemEstrangeiro
            Else
                tipoOrigem = moduloVpdEnum.notaFiscalImagemSucata
            End If
        Else
            If rbNotaFiscal.Checked Then
                ' For the origin document the invoice number itself is sent in the item-number
                ' position.
                nroIntNotaFiscalItem = notaFiscalEd.nroIntNotaFiscal
                tipoOrigem = moduloVpdEnum.notaFiscalOrigem
            Else
                MessageBox.Show("Selecione uma opção de documento de origem.", "Anexar", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        btnAnexar.Enabled = False
        ' The description is passed as the worker argument because DoWork runs on another thread
        ' and must not read form controls.
        BackgroundWorker.RunWorkerAsync(txtDescricao.Text)
    End Sub

    Private Sub BackgroundWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker.DoWork

        ' Base64 grows the data by about a third, so a 3 MB file becomes roughly a 4 MB string.
        Dim bytes() As Byte = IO.File.ReadAllBytes(caminhoArquivo)
        Dim arquivo64base As String = Convert.ToBase64String(bytes)

        Dim notaFiscalRN As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
        ' Any exception here, whether a file read or a service error, surfaces as e.Error in the
        ' completion handler.
        nroIntVpd = notaFiscalRN.adicionaDocumento(arquivo64base, IO.Path.GetFileName(caminhoArquivo), CStr(e.Argument), nroIntNotaFiscalItem, tipoOrigem)
    End Sub

    Private Sub BackgroundWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker.RunWorkerCompleted

        If e.Error Is Nothing Then
            ' Setting DialogResult closes a modal form, returning OK to the caller, who then reads
            ' the public fields.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            CCdvGen.Aviso("Falha ao transmitir arquivo " & IO.Path.GetFileName(caminhoArquivo) & " (" &
                          Utils.TamanhoArquivoUnidade(tamanhoArquivo) & "): " & e.Error.Message &
                          Environment.NewLine & "Tente novamente.",
                          "Aviso", MsgBoxStyle.OkOnly)
            ' Re-enabling lets the user retry with the same file and options.
            btnAnexar.Enabled = True
        End If
    End Sub

End Class
