' Shows a fiscal note's header data and lists its attached origin documents, fetched from a SOAP
' service on a background worker so the form stays responsive. Double-clicking a row opens the
' document: a copy already in the local cache folder under the user's application data opens
' directly, otherwise it is downloaded as base64, written there and then opened. Attaching,
' evaluating and deleting go through modal dialogs or service calls and then list again. Three
' per-kind flags, reset to true on each listing and cleared by approved documents, decide whether
' attaching is still allowed. The cache folder is emptied when the form is built and again when it
' closes.
Imports NorteNix
Imports SELTETOR
Imports SELTETOR.CdvNotaFiscalSoapWS
Public Class FrmDocOrigemLista

    ''' <summary>
    ''' The note whose documents are shown; its nroIntNotaFiscal keys the listing, plate/chassis and
    ''' evaluation calls.
    ''' </summary>
    Dim notaFiscalAtual As notaFiscalED
    ''' <summary>
    ''' Cache folder for opened documents; LimparPastaLocal deletes only its top-level files.
    ''' </summary>
    Dim pastaLocal As String
    ''' <summary>
    ''' Full path of the document being opened, set by the double-click handler and then read by
    ''' BackgroundWorkerAbrir on its worker thread and by ExecutarArquivo.
    ''' </summary>
    Dim nomeArquivo As String
    ''' <summary>
    ''' True while documents of that kind may still be attached; each listing sets all three to true
    ''' and the completion handler clears them per kind.
    ''' </summary>
    Private adicionarAnexoNFe As Boolean
    Private adicionarAnexoSucata As Boolean
    Private adicionarAnexoEstrangeiro As Boolean
    Dim mPermIncluir As Servidor.Permissoes.Permissao
    Dim mPermAprovar As Servidor.Permissoes.Permissao
    ''' <summary>
    ''' Filled by PopularItensNF; the service may return Nothing, which leaves it Nothing.
    ''' </summary>
    Dim placaChassi() As notaFiscalItemPlacaChassiVO

    Public Sub New(notaFiscal As notaFiscalED)

        InitializeComponent()

        notaFiscalAtual = notaFiscal
        placaChassi = Nothing

        pastaLocal = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\CDV\"

        ' Permissions are read once here, so the visibility of the buttons stays fixed for the
        ' form's lifetime.
        mPermIncluir = CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALORIGEM", "INCLUIR")
        mPermAprovar = CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALORIGEM", "APROVAR")

        btnAnexar.Visible = mPermIncluir.Autorizado
        btAvaliarAnexo.Visible = mPermAprovar.Autorizado
        btExcluir.Visible = mPermAprovar.Autorizado

        ' The listing adds an evaluator subitem only when this column's Tag equals 1, so setting
        ' it to 0 keeps each row's subitems aligned with the remaining columns.
        If mPermAprovar.Autorizado = False Then
            ListViewAnexos.Columns.Remove(ColumnHeaderAvaliador)
            ColumnHeaderAvaliador.Tag = 0
        End If

        ' The folder must exist before LimparPastaLocal runs, because Directory.GetFiles throws on
        ' a missing directory.
        If Not System.IO.Directory.Exists(pastaLocal) Then
            System.IO.Directory.CreateDirectory(pastaLocal)
        End If
        ' Because the cache is cleared here, every document is downloaded again in a new session.
        LimparPastaLocal()

    End Sub

    Private Sub FrmDocOrigemLista_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        ' Only "F" selects CPF; any other value, including an empty one, selects CNPJ.
        If notaFiscalAtual.pessoa.tpPessoa = "F" Then
            rbCpf.Checked = True
        Else
            rbCnpj.Checked = True
        End If
        lblCpfCnpj.Text = notaFiscalAtual.pessoa.nroCnpjcpf
        lblNomeRazaoSocial.Text = notaFiscalAtual.pessoa.nomePessoa

        ' Unknown operation codes show "-" instead of failing.
        Select Case notaFiscalAtual.tpOperacao
            Case "E"
                lblTipoOperacao.Text = EnumDescription(tpNotaFiscalOperacao_text.Entrada)
            Case "T"
                lblTipoOperacao.Text = EnumDescription(tpNotaFiscalOperacao_text.Transferência)
            Case "V"
                lblTipoOperacao.Text = EnumDescription(tpNotaFiscalOperacao_text.Estrangeira)
            Case "C"
                lblTipoOperacao.Text = EnumDescription(tpNotaFiscalOperacao_text.CDV)
            Case "U"
                lblTipoOperacao.Text = EnumDescription(tpNotaFiscalOperacao_text.Urbem)
            Case "R"
                lblTipoOperacao.Text = EnumDescription(tpNotaFiscalOperacao_text.Retorno)
            Case "D"
                lblTipoOperacao.Text = EnumDescription(tpNotaFiscalOperacao_text.Disponibilizada)
            Case Else
                lblTipoOperacao.Text = "-"
        End Select
        ' CDate parses the date's text with the current culture before reformatting it as a short
        ' date.
        lblDataEmissao.Text = FormatDateTime(CDate(notaFiscalAtual.dthEmissao.ToString), DateFormat.ShortDate)
        lblNfe.Text = notaFiscalAtual.nroChaveAcessoNFe
        ' For example, number 123 and series 1 display as "123/1".
        lblNumeroSerie.Text = notaFiscalAtual.nroNumero.ToString & "/" & notaFiscalAtual.nroSerie.ToString
        PopularItensNF()
        ListarArquivos()

    End Sub

    ''' <summary>
    ''' Runs a synchronous service call on the UI thread and joins the non-empty plates/chassis with
    ''' ", ", so "A", "" and "B" give "A, B"; a Nothing result leaves the label empty.
    ''' </summary>
    Private Sub PopularItensNF()
        Dim lo_cdvNotaFiscalWS As NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
        placaChassi = lo_cdvNotaFiscalWS.listaPlacaChassisNotaFiscal(notaFiscalAtual.nroIntNotaFiscal)
        Dim placaChassis = String.Empty
        If Not placaChassi Is Nothing Then
            For Each cbplacaChassi As notaFiscalItemPlacaChassiVO In placaChassi
                If Not String.IsNullOrEmpty(cbplacaChassi.placaChassi) Then
                    placaChassis += IIf(String.IsNullOrEmpty(placaChassis), "", ", ") + cbplacaChassi.placaChassi
                End If
            Next
        End If
        lblItensNf.Text = placaChassis
    End Sub

    ''' <summary>
    ''' Removes downloaded copies so they do not outlive the form.
    ''' </summary>
    Private Sub FrmDocOrigemLista_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LimparPastaLocal()
    End Sub

    ''' <summary>
    ''' Delete failures are ignored, so a file still held open by a viewer is left behind while the
    ''' other files are still removed.
    ''' </summary>
    Private Sub LimparPastaLocal()
        Dim Arquivos() As String
        Arquivos = System.IO.Directory.GetFiles(pastaLocal, "*.*", IO.SearchOption.TopDirectoryOnly)
        For Each _Arquivo As String In Arquivos
            Try
                System.IO.File.Delete(_Arquivo)
            Catch
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Must not be called while a listing is still running, because RunWorkerAsync throws when the
    ''' worker is busy; controls stay disabled until the completion handler re-enables them.
    ''' </summary>
    Private Sub ListarArquivos()

        HabilitarControles(False)
        btAvaliarAnexo.Enabled = False
        btAvaliarAnexo.Text = "Avaliar Anexo"
        btExcluir.Enabled = False
        adicionarAnexoNFe = True
        adicionarAnexoSucata = True
        adicionarAnexoEstrangeiro = True

        LabelStatus.Text = "Listando documentos. Por favor, aguarde..."
        BackgroundWorkerListar.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on a worker thread; the array goes to RunWorkerCompleted through e.Result, and any
    ''' exception arrives there as e.Error.
    ''' </summary>
    Private Sub BackgroundWorkerListar_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerListar.DoWork

        Dim lo_cdvNotaFiscalWS As NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
        e.Result = lo_cdvNotaFiscalWS.listaDocumentos(notaFiscalAtual.nroIntNotaFiscal)

    End Sub

    Private Sub BackgroundWorkerListar_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerListar.RunWorkerCompleted

        ' Error is checked first because reading e.Result when the work failed throws; on failure
        ' the whole form closes.
        If Not e.Error Is Nothing Then

            SELTETOR.CCdvGen.Aviso("Falha ao listar documentos. Tente novamente.", "Aviso", MsgBoxStyle.OkOnly)
            Me.Close()

        Else

            ListViewAnexos.BeginUpdate()

            Try
                Dim documentosOrigem() As documentoOrigemVO = e.Result
                ListViewAnexos.Items.Clear()
                If Not documentosOrigem Is Nothing AndAlso documentosOrigem.Length > 0 Then
                    For Each doc As documentoOrigemVO In documentosOrigem
                        Dim nomeArquivo As String = doc.nomeArquivo
                        Dim titulo As String
                        ' The flag is overwritten for each document of a kind, so the last one in
                        ' the list decides: an approved document followed by an unapproved one of
                        ' the same kind leaves attaching allowed.
                        If doc.tipoOrigem = moduloVpdEnum.NotaFiscal Then
                            titulo = "Doc. de origem"
                            txtObservacoesNF.Text = doc.avaliacaoObservacao
                            Me.adicionarAnexoNFe = (doc.indAprovado <> "S")
                        ElseIf doc.tipoOrigem = moduloVpdEnum.Sucata Then
                            titulo = "Sucata"
                            Me.adicionarAnexoSucata = (doc.indAprovado <> "S")
                        Else
                            titulo = "Estrangeiro"
                            Me.adicionarAnexoEstrangeiro = (doc.indAprovado <> "S")
                        End If

                        ' Any code other than S, R or L, including an empty one, shows as under
                        ' analysis.
                        Dim situacao As String = ""
                        If doc.indAprovado = "S" Then
                            situacao = "Aprovado"
                        ElseIf doc.indAprovado = "R" Then
                            situacao = "Reprovado"
                        ElseIf doc.indAprovado = "L" Then
                            situacao = "Reanálise"
                        Else
                            situacao = "Em análise"
                        End If
                        ' The plate is preferred and the chassis is used only when the plate is
                        ' empty; if both are missing the cell is blank.
                        Dim placaChassi = IIf(String.IsNullOrEmpty(doc.txtPlaca), doc.txtChassi, doc.txtPlaca)
                        If placaChassi Is Nothing Then
                            placaChassi = ""
                        End If

                        Dim item As ListViewItem = ListViewAnexos.Items.Add(titulo)
                        item.SubItems.Add(nomeArquivo)
                        item.SubItems.Add(doc.historicoObservacao)
                        item.SubItems.Add(placaChassi)
                        item.SubItems.Add(situacao)
                        ' Organization and registration number are joined with "/", so
                        ' organization "X" with number 42 shows "X/42"; a zero number or empty
                        ' organization adds no subitem.
                        If ColumnHeaderAvaliador.Tag = 1 AndAlso Not String.IsNullOrEmpty(doc.organizacaoAvaliador) AndAlso doc.matriculaAvaliador > 0 Then
                            item.SubItems.Add(doc.organizacaoAvaliador + "/" + doc.matriculaAvaliador.ToString)
                        End If
                        ' The Tag holds the identifiers that opening, evaluating, selecting and
                        ' deleting read back from the selected row.
                        item.Tag = New ProcessoModuloVpd With {
                            .NroIntDocProc = doc.nroIntDocProcVpd,
                            .NroProcessoVpd = doc.nroProcessoVpd,
                            .TipoOrigem = doc.tipoOrigem,
                            .NroIntNotaFiscalItem = doc.nroIntNotaFiscalItem,
                            .Observacao = doc.avaliacaoObservacao,
                            .TxtPlaca = doc.txtPlaca,
                            .TxtChassi = doc.txtChassi
                        }
                    Next
                    LabelStatus.Text = "Dê um duplo clique no arquivo para abrir."
                Else
                    LabelStatus.Text = "Esta NFe ainda não possui arquivos anexados."
                End If

            Finally
                ' The Finally ensures the list is redrawn and controls re-enabled even if building
                ' a row throws.
                ListViewAnexos.EndUpdate()
                HabilitarControles(True)
            End Try

        End If

    End Sub

    Private Sub HabilitarControles(habilitar As Boolean)
        ListViewAnexos.Enabled = habilitar
        ' Attaching needs the controls enabled and at least one kind still open; before any
        ' listing completes all three flags are true.
        btnAnexar.Enabled = habilitar AndAlso (Me.adicionarAnexoNFe OrElse Me.adicionarAnexoSucata OrElse Me.adicionarAnexoEstrangeiro)
    End Sub

    Private Sub ListViewAnexos_DoubleClick(sender As Object, e As System.EventArgs) Handles ListViewAnexos.DoubleClick

        If ListViewAnexos.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        ' Only the file-name part of the second column is kept, and the combined path is checked
        ' to lie directly in the cache folder; a name of ".." resolves to the parent folder and is
        ' rejected.
        Dim arquivoSelecionado As String = System.IO.Path.GetFileName(ListViewAnexos.SelectedItems(0).SubItems.Item(1).Text)
        Dim pastaCompleta As String = System.IO.Path.GetFullPath(pastaLocal).TrimEnd(System.IO.Path.DirectorySeparatorChar)
        Dim caminhoCompleto As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(pastaCompleta, arquivoSelecionado))
        If String.IsNullOrEmpty(arquivoSelecionado) OrElse
            Not String.Equals(System.IO.Path.GetDirectoryName(caminhoCompleto), pastaCompleta, StringComparison.OrdinalIgnoreCase) Then
            SELTETOR.CCdvGen.Aviso("Nome de arquivo inválido.", "Aviso", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        nomeArquivo = caminhoCompleto

        ' A copy cached earlier in this session opens without another download.
        If System.IO.File.Exists(nomeArquivo) Then
            ExecutarArquivo()
        Else
            LabelStatus.Text = "Transferindo o arquivo. Por favor, aguarde..."
            HabilitarControles(False)
            ' The row's Tag is passed as the worker argument so the worker does not touch the
            ' ListView from its thread.
            BackgroundWorkerAbrir.RunWorkerAsync(ListViewAnexos.SelectedItems(0).Tag)
        End If

    End Sub

    ''' <summary>
    ''' FileMode.CreateNew throws if the file already exists, and invalid base64 throws in
    ''' FromBase64String; both surface as e.Error in the completion handler.
    ''' </summary>
    Private Sub BackgroundWorkerAbrir_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerAbrir.DoWork

        Dim lo_cdvNotaFiscalWS As NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
        Dim processoVpd As ProcessoModuloVpd = e.Argument

        Dim base64Doc As String = lo_cdvNotaFiscalWS.abrirDocumento(processoVpd.NroProcessoVpd, processoVpd.TipoOrigem, processoVpd.NroIntDocProc)
        Dim doc() As Byte = Convert.FromBase64String(base64Doc)
        Using fs As New IO.FileStream(nomeArquivo, IO.FileMode.CreateNew)
            fs.Write(doc, 0, doc.Length)
            fs.Close()
        End Using

    End Sub

    Private Sub BackgroundWorkerAbrir_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerAbrir.RunWorkerCompleted
        Try

            If Not e.Error Is Nothing Then
                SELTETOR.CCdvGen.Aviso("Falha ao transferir o arquivo.", "Aviso", MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            ' A completed download is checked again on disk before the file is opened.
            If Not System.IO.File.Exists(nomeArquivo) Then
                SELTETOR.CCdvGen.Aviso("Falha ao obter o arquivo. O arquivo não pôde ser transferido.", "Aviso", MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            ExecutarArquivo()

        Finally
            ' Runs on every exit path, including the early ones, so the form never stays disabled
            ' after a download attempt.
            LabelStatus.Text = "Dê um duplo clique no arquivo para abrir."
            HabilitarControles(True)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the path to Process.Start; any exception, such as having no program to open the file,
    ''' is shown with its message.
    ''' </summary>
    Private Sub ExecutarArquivo()
        Try
            System.Diagnostics.Process.Start(nomeArquivo)
        Catch ex As Exception
            SELTETOR.CCdvGen.Aviso("Falha ao abrir o arquivo: " + ex.Message, "Aviso", MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub btnAnexar_Click(sender As System.Object, e As System.EventArgs) Handles btnAnexar.Click
        ' Flags are copied so the empty-list override below does not change the form's state.
        Dim isAdicionarAnexoNFe = Me.adicionarAnexoNFe
        Dim isAdicionarAnexoSucata = Me.adicionarAnexoSucata
        Dim isAdicionarAnexoEstrangeiro = Me.adicionarAnexoEstrangeiro

        ' With no documents listed, only the fiscal note kind is offered.
        If ListViewAnexos.Items.Count = 0 Then
            isAdicionarAnexoNFe = True
            isAdicionarAnexoSucata = False
            isAdicionarAnexoEstrangeiro = False
        End If
        Using frmAnexar As New FrmDocOrigemAnexar(notaFiscalAtual, isAdicionarAnexoNFe, isAdicionarAnexoSucata, isAdicionarAnexoEstrangeiro)
            If frmAnexar.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The cached name is prefixed with the new record number, so number 57 and
                ' "nota.pdf" give "57_nota.pdf"; an existing file of that name is not overwritten.
                Dim nomeArquivo As String = frmAnexar.nroIntVpd.ToString & "_" & IO.Path.GetFileName(frmAnexar.caminhoArquivo)
                nomeArquivo = System.IO.Path.Combine(pastaLocal, nomeArquivo)
                ' Copiar o arquivo para o diretório temporário
                If Not IO.File.Exists(nomeArquivo) Then
                    IO.File.Copy(frmAnexar.caminhoArquivo, nomeArquivo)
                End If
                ' Lists again even when the copy was skipped, so the new document appears.
                ListarArquivos()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Uses the selected row's item number, or 0 when nothing is selected, and lists again only
    ''' when the dialog returns OK.
    ''' </summary>
    Private Sub formAvaliar(tipoOrigem As moduloVpdEnum, observacoes As String)

        Dim nroIntNotaFiscalItem As Long = 0
        If ListViewAnexos.SelectedItems.Count > 0 Then
            Dim processoVpd As ProcessoModuloVpd = ListViewAnexos.SelectedItems(0).Tag
            nroIntNotaFiscalItem = processoVpd.NroIntNotaFiscalItem
        End If

        Using FormDocOrigemAvaliar As New FrmDocOrigemAvaliar(tipoOrigem, notaFiscalAtual.nroIntNotaFiscal, nroIntNotaFiscalItem, observacoes)
            If FormDocOrigemAvaliar.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ListarArquivos()
            End If
        End Using

    End Sub

    Private Sub btAvaliarAnexo_Click(sender As Object, e As System.EventArgs) Handles btAvaliarAnexo.Click
        If ListViewAnexos.SelectedItems.Count > 0 Then
            Dim processoVpd As ProcessoModuloVpd = ListViewAnexos.SelectedItems(0).Tag
            ' The fiscal note kind sends txtObservacoesNF, while scrap and foreign kinds send
            ' txtObservacoesSucata, which the selection handler fills; any other kind does
            ' nothing.
            If processoVpd.TipoOrigem = moduloVpdEnum.NotaFiscal Then
                formAvaliar(moduloVpdEnum.NotaFiscal, txtObservacoesNF.Text)
            ElseIf processoVpd.TipoOrigem = moduloVpdEnum.Sucata Then
                formAvaliar(moduloVpdEnum.Sucata, txtObservacoesSucata.Text)
            ElseIf processoVpd.TipoOrigem = moduloVpdEnum.NotaFiscalEstrangeira Then
                formAvaliar(moduloVpdEnum.NotaFiscalEstrangeira, txtObservacoesSucata.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both buttons are reset first so that clearing the selection leaves them disabled.
    ''' </summary>
    Private Sub ListViewAnexos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewAnexos.SelectedIndexChanged
        btAvaliarAnexo.Enabled = False
        btAvaliarAnexo.Text = "Avaliar Anexo"
        btExcluir.Enabled = False
        If ListViewAnexos.SelectedItems.Count > 0 Then
            Dim processoVpd As ProcessoModuloVpd = ListViewAnexos.SelectedItems(0).Tag
            ' For the fiscal note kind the scrap observations box is emptied, since its
            ' observations are shown in txtObservacoesNF by the listing.
            If processoVpd.TipoOrigem = moduloVpdEnum.NotaFiscal Then
                txtObservacoesSucata.Text = ""
                btAvaliarAnexo.Text = "Avaliar NFe"
            ElseIf processoVpd.TipoOrigem = moduloVpdEnum.Sucata Then
                txtObservacoesSucata.Text = processoVpd.Observacao
                btAvaliarAnexo.Text = "Avaliar Suc."
            ElseIf processoVpd.TipoOrigem = moduloVpdEnum.NotaFiscalEstrangeira Then
                txtObservacoesSucata.Text = processoVpd.Observacao
                btAvaliarAnexo.Text = "Avaliar Est."
            End If
            btAvaliarAnexo.Enabled = True
            btExcluir.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes through a synchronous service call after confirmation; any exception, from the call
    ''' or from listing again, is shown as a message.
    ''' </summary>
    Private Sub BtExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Try

            If ListViewAnexos.SelectedItems.Count > 0 Then
                Dim processoVpd As ProcessoModuloVpd = ListViewAnexos.SelectedItems(0).Tag
                Dim resposta As DialogResult = MessageBox.Show("Você tem certeza que deseja excluir o documento selecionado?", "Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If resposta = Windows.Forms.DialogResult.Yes Then
                    Dim lo_cdvNotaFiscalWS As NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
                    lo_cdvNotaFiscalWS.excluirDocumento(processoVpd.NroIntDocProc)
                    ' The row is removed at once so the list reflects the deletion before the new
                    ' listing completes.
                    ListViewAnexos.SelectedItems(0).Remove()
                    ListarArquivos()
                End If
            End If
        Catch ex As Exception
            SELTETOR.CCdvGen.Aviso("Falha ao excluir o documento: " + ex.Message, "Aviso", MsgBoxStyle.OkOnly)
        End Try
    End Sub

End Class
