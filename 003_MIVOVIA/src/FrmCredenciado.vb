' Shows one credentialed party for viewing or editing, and saves changes to its integration state,
' requirement flags and cutoff dates. The constructor keeps only the internal number and reads the
' permission, then MontaTela fetches the record through the shared SOAP client. MontaTela fills
' either the editable radio panels or the read-only labels, depending on the screen mode, and then
' loads integration logs, manual releases and yards. On OK, Salvar writes the controls back into
' the same fetched record and sends it for update. Manual releases can be inactivated in bulk or
' opened one at a time in FrmLiberacaoManual, whose event reloads the grid.
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais
Imports SELTETOR
Imports SELTETOR.DAO


Public Class FrmCredenciado

#Region "Declarações"

    ''' <summary>
    ''' Created once at field initialization, before the constructor body runs, and reused by every
    ''' service call on this form except the log lookup.
    ''' </summary>
    Dim mPessoaRN As CdvPessoaSoapWS.PessoaSoapClient = CType(CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient)), CdvPessoaSoapWS.PessoaSoapClient)
    ''' <summary>
    ''' Holds the object returned by consulta; Salvar changes and sends this same instance, so the
    ''' version data loaded with it goes out with the update.
    ''' </summary>
    Dim mCredenciadoED As CdvPessoaSoapWS.pessoaED
    ''' <summary>
    ''' The only value kept from the constructor argument; it stays 0 when Nothing is passed, and
    ''' MontaTela queries with it anyway.
    ''' </summary>
    Dim mNroIntCredenciado As Integer
    Dim mtpAcaoTela As tpAcaoTela
    ''' <summary>
    ''' Grid row i of dtgLiberacoes is read back as List(i) of this source, so the grid and this
    ''' list must keep the same order.
    ''' </summary>
    Dim mBindingSource As New BindingSource 'Lista de liberações manuais do credenciado
    Dim bsPatios As New BindingSource

    ''' <summary>
    ''' Raised only after Salvar returns True, just before the form closes.
    ''' </summary>
    Event AtualizarLista()
    ''' <summary>
    ''' Declared WithEvents so each new instance assigned here gets its AtualizarLiberacoes event
    ''' handled by FrmLiberacaoManual_AtualizarLiberacoes.
    ''' </summary>
    Private WithEvents mFrmLiberacaoManual As FrmLiberacaoManual

    ' Variavis de Permissao  
    Private mPermLiberacao As NorteNix.Servidor.Permissoes.Permissao

#End Region

#Region "Construtor"

    Sub New(ByVal credenciadoED As CdvPessoaSoapWS.pessoaED, ByVal tpAcaoTela As tpAcaoTela)
        InitializeComponent()
        Try
            If Not (credenciadoED Is Nothing) Then
                ' Only the number is used; MontaTela fetches the record again from the service
                ' instead of using the passed object.
                mNroIntCredenciado = credenciadoED.nroIntPessoa
            End If
            'Coleta as permissões da tela
            mPermLiberacao = CCdvGen.goPermObjAcao("CDV").getPermissao("CREDENCIADO", "LIBERACAOMANUAL")
            mtpAcaoTela = tpAcaoTela
            ' Must run last, because MontaTela reads both mtpAcaoTela and
            ' mPermLiberacao.Autorizado.
            MontaTela()
        Catch ex As Exception
            ' Failures are routed to TrataErro and the form is still created, possibly with empty
            ' fields.
            TrataErro(ex)
        End Try
    End Sub

    Sub MontaTela()
        Try
            ' The Specified flag is set so the number is included in the SOAP request; the query
            ' object is then replaced by the reply.
            mCredenciadoED = New CdvPessoaSoapWS.pessoaED() With {.nroIntPessoaSpecified = True, .nroIntPessoa = mNroIntCredenciado}
            mCredenciadoED = mPessoaRN.consulta(mCredenciadoED)
            ' When the service returns Nothing, no field is filled and none of the three lists is
            ' loaded.
            If Not mCredenciadoED Is Nothing Then
                txtCodCredenciado.Text = mCredenciadoED.codCredenciado.Trim
                txtNomeCredenciado.Text = mCredenciadoED.nomeFantasia
                ' In edit mode the radio panels are shown and each stored code selects a button;
                ' Salvar later turns the buttons back into codes.
                If (mtpAcaoTela = tpAcaoTela.Alteração) Then
                    pnlRadioNfe.Visible = True
                    pnlLabelNfe.Visible = False
                    pnlRadioRT.Visible = True
                    pnlLabelRT.Visible = False
                    pnlRadioPortal.Visible = True
                    pnlLabelPortal.Visible = False
                    ' Only "S", "A" and "N" are matched; any other stored value leaves these
                    ' buttons as the designer set them.
                    If (mCredenciadoED.tpIntegrado.Equals("S")) Then
                        rbSim.Checked = True
                    ElseIf (mCredenciadoED.tpIntegrado.Equals("A")) Then
                        rbAndamento.Checked = True
                    ElseIf (mCredenciadoED.tpIntegrado.Equals("N")) Then
                        rbBloqueado.Checked = True
                    End If
                    ' A Nothing or non-"S" value selects Não, so a later save writes "N" back for
                    ' this flag.
                    If (Not mCredenciadoED.indExigeRT Is Nothing) AndAlso (mCredenciadoED.indExigeRT.Equals("S")) Then
                        rbRtSim.Checked = True
                    Else
                        rbRtNao.Checked = True
                    End If
                    If (Not mCredenciadoED.indBloqueadoPortal Is Nothing) AndAlso (mCredenciadoED.indBloqueadoPortal.Equals("S")) Then
                        rbPortalSim.Checked = True
                    Else
                        rbPortalNao.Checked = True
                    End If
                    ' A date is shown only when its Specified flag is set; an empty box makes
                    ' Salvar leave that field untouched.
                    If mCredenciadoED.dthLimiteLegadoSpecified Then
                        txtDataBloqueio.Text = mCredenciadoED.dthLimiteLegado.ToShortDateString()
                    Else
                        txtDataBloqueio.Text = ""
                    End If
                    If mCredenciadoED.dthExigePlacaSpecified Then
                        txtExigePlaca.Text = mCredenciadoED.dthExigePlaca.ToShortDateString()
                    Else
                        txtExigePlaca.Text = ""
                    End If
                    If mCredenciadoED.dthExigeCertidaoSpecified Then
                        txtExigeCertidao.Text = mCredenciadoED.dthExigeCertidao.ToShortDateString()
                    Else
                        txtExigeCertidao.Text = ""
                    End If
                    ' Removing releases needs the LIBERACAOMANUAL permission read in the
                    ' constructor.
                    btnExcluirLiberacao.Enabled = mPermLiberacao.Autorizado
                ElseIf (mtpAcaoTela = tpAcaoTela.Detalhar) Then
                    Me.Text = "Detalhes Credenciado"
                    pnlRadioNfe.Visible = False
                    pnlLabelNfe.Visible = True

                    pnlRadioRT.Visible = False
                    pnlLabelRT.Visible = True

                    pnlRadioPortal.Visible = False
                    pnlLabelPortal.Visible = True

                    txtDataBloqueio.ReadOnly = True
                    txtDataBloqueio.NoBorderReadOnly = True
                    txtDataBloqueio.ExibeCalendario = False
                    If (Not mCredenciadoED.indExigeRT Is Nothing) AndAlso (mCredenciadoED.indExigeRT.Equals("S")) Then
                        lblRT.Text = "SIM"
                    Else
                        lblRT.Text = "NÃO"
                    End If

                    If mCredenciadoED.dthLimiteLegadoSpecified Then
                        txtDataBloqueio.Text = mCredenciadoED.dthLimiteLegado.ToShortDateString()
                    Else
                        txtDataBloqueio.Text = ""
                    End If

                    txtExigePlaca.ReadOnly = True
                    txtExigePlaca.NoBorderReadOnly = True
                    txtExigePlaca.ExibeCalendario = False
                    If mCredenciadoED.dthExigePlacaSpecified Then
                        txtExigePlaca.Text = mCredenciadoED.dthExigePlaca.ToShortDateString()
                    Else
                        txtExigePlaca.Text = ""
                    End If

                    txtExigeCertidao.ReadOnly = True
                    txtExigeCertidao.NoBorderReadOnly = True
                    txtExigeCertidao.ExibeCalendario = False
                    If mCredenciadoED.dthExigeCertidaoSpecified Then
                        txtExigeCertidao.Text = mCredenciadoED.dthExigeCertidao.ToShortDateString()
                    Else
                        txtExigeCertidao.Text = ""
                    End If
                    ' Same code mapping as the edit branch, but an unknown value gives an empty
                    ' label.
                    If (mCredenciadoED.tpIntegrado.Equals("S")) Then
                        lblIntegrado.Text = "SIM"
                    ElseIf (mCredenciadoED.tpIntegrado.Equals("A")) Then
                        lblIntegrado.Text = "EM ANDAMENTO"
                    ElseIf (mCredenciadoED.tpIntegrado.Equals("N")) Then
                        lblIntegrado.Text = "BLOQUEADO"
                    Else
                        lblIntegrado.Text = ""
                    End If
                    If (Not mCredenciadoED.indBloqueadoPortal Is Nothing AndAlso mCredenciadoED.indBloqueadoPortal.Equals("S")) Then
                        lblBloquearPortal.Text = "SIM"
                    Else
                        lblBloquearPortal.Text = "NÃO"
                    End If
                    btnExcluirLiberacao.Enabled = False
                    ' Read-only OK; Salvar also skips all writes in this mode and returns True.
                    PrOkCancelarAjuda.ReadOnly = True
                End If
                ' All three loads run in both modes and depend on mCredenciadoED being filled.
                ConsultaLogs()
                ConsutaLiberacoes()
                ConsultaPatios()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Marks each integration method label for which the service returns a log entry for this
    ''' party's CNPJ/CPF.
    ''' </summary>
    Private Sub ConsultaLogs()
        Try
            Dim logRN As CdvLogSoapWS.LogSoapClient = CType(CCdvGen.CreateWS(GetType(CdvLogSoapWS.LogSoapClient)), CdvLogSoapWS.LogSoapClient)
            Dim logED As New CdvLogSoapWS.logED
            logED.nroCnpj = mCredenciadoED.nroCnpjcpf
            Dim listaLogED() As CdvLogSoapWS.logED = Nothing

            listaLogED = logRN.listaLogs(logED)
            If (Not listaLogED Is Nothing) Then
                ' When one method has several entries, the last one in array order sets the shown
                ' date. Example: two listarPecaGid entries put the second entry's date on
                ' lblListarPeca2.
                For Each log As CdvLogSoapWS.logED In listaLogED
                    ' Unrecognised method names are ignored; labels of methods with no entry keep
                    ' their designer text and colour.
                    Select Case log.nomeMetodo
                        Case "pesquisarEstoqueGid"
                            lblPesquisarEstoque2.Text = "SIM - " & log.ctrDthInc.Date
                            lblPesquisarEstoque2.ForeColor = SystemColors.Highlight
                        Case "consultarEstoqueGid"
                            lblConsultarEstoque2.Text = "SIM - " & log.ctrDthInc.Date
                            lblConsultarEstoque2.ForeColor = SystemColors.Highlight
                        Case "incluirReservaEstoqueGID"
                            lblIncluirReserva2.Text = "SIM - " & log.ctrDthInc.Date
                            lblIncluirReserva2.ForeColor = SystemColors.Highlight
                        Case "cancelarReservaEstoqueGid"
                            lblCancelarReserva2.Text = "SIM - " & log.ctrDthInc.Date
                            lblCancelarReserva2.ForeColor = SystemColors.Highlight
                        Case "confirmarVendaGID"
                            lblConfirmarVenda2.Text = "SIM - " & log.ctrDthInc.Date
                            lblConfirmarVenda2.ForeColor = SystemColors.Highlight
                        Case "cancelarVendaGid"
                            lblCancelarVenda2.Text = "SIM - " & log.ctrDthInc.Date
                            lblCancelarVenda2.ForeColor = SystemColors.Highlight
                        Case "listarGrupoSubgrupoGid"
                            lblListarGrupo2.Text = "SIM - " & log.ctrDthInc.Date
                            lblListarGrupo2.ForeColor = SystemColors.Highlight
                        Case "listarPecaGid"
                            lblListarPeca2.Text = "SIM - " & log.ctrDthInc.Date
                            lblListarPeca2.ForeColor = SystemColors.Highlight
                        Case "validarEstoqueGid"
                            lblValidarEstoque2.Text = "SIM - " & log.ctrDthInc.Date
                            lblValidarEstoque2.ForeColor = SystemColors.Highlight
                        Case "cadastrarNotaFiscalEntradaGid"
                            lblNotaEntrada.Text = "SIM - " & log.ctrDthInc.Date
                            lblNotaEntrada.ForeColor = SystemColors.Highlight
                    End Select
                Next

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the edit controls into mCredenciadoED and sends it; True lets the OK handler close
    ''' the form.
    ''' </summary>
    Private Function Salvar() As Boolean
        Try
            If (mtpAcaoTela <> tpAcaoTela.Detalhar) Then
                'Verifica se há mudança no estado integrado
                Dim strIntegrado As String
                ' rbSim gives "S", rbAndamento gives "A", and anything else gives "N", including
                ' when no button is checked. Example: rbBloqueado checked gives "N".
                strIntegrado = IIf(rbSim.Checked, "S", IIf(rbAndamento.Checked, "A", "N"))
                ' The integration state changes only when it differs from the loaded one. The
                ' integration date is set only the first time the state becomes "S".
                If (strIntegrado <> mCredenciadoED.tpIntegrado) Then
                    mCredenciadoED.tpIntegrado = strIntegrado
                    If strIntegrado.Equals("S") And Not mCredenciadoED.dthIntegracaoSpecified Then
                        ' Stores today's date as a short date string, dropping the time of day.
                        mCredenciadoED.dthIntegracao = System.DateTime.Now.ToShortDateString
                        mCredenciadoED.dthIntegracaoSpecified = True
                    End If
                End If
                'verifica se mudou a data de bloqueio
                If (Not String.IsNullOrEmpty(txtDataBloqueio.Text)) Then
                    ' A filled box overwrites the date. An emptied box never clears a date that
                    ' was already specified.
                    mCredenciadoED.dthLimiteLegadoSpecified = True
                    mCredenciadoED.dthLimiteLegado = txtDataBloqueio.TextMask
                End If
                If Not String.IsNullOrEmpty(txtExigePlaca.Text) Then
                    ' Only the plate date has a lower bound. Example: 31/12/1969 is rejected with
                    ' a warning and the form stays open, while 01/01/1970 passes.
                    If CDate(txtExigePlaca.TextMask).Year < 1970 Then
                        CCdvGen.Aviso("Não foi possível salvar a alteração. Data da exigência de placa não pode ser menor do que 1970!", Me.Text, MsgBoxStyle.Exclamation)
                        Return False
                    End If
                    mCredenciadoED.dthExigePlacaSpecified = True
                    mCredenciadoED.dthExigePlaca = txtExigePlaca.TextMask
                End If
                If Not String.IsNullOrEmpty(txtExigeCertidao.Text) Then
                    mCredenciadoED.dthExigeCertidaoSpecified = True
                    mCredenciadoED.dthExigeCertidao = txtExigeCertidao.TextMask
                End If
                ' The RT and portal flags are always written, whether or not they changed.
                mCredenciadoED.indExigeRT = IIf(rbRtSim.Checked, "S", "N")
                mCredenciadoED.indBloqueadoPortal = IIf(rbPortalSim.Checked, "S", "N")
                ' Without version data from the load, the update is not sent and the form stays
                ' open.
                If Not mCredenciadoED.ctrVersaoSpecified Then
                    CCdvGen.Aviso("Não foi possível salvar a alteração. Erro no controle de versão!", Me.Text, MsgBoxStyle.Exclamation)
                    Return False
                End If
                ' The service result is not checked; only an exception stops the close.
                mPessoaRN.alteraCredenciado(mCredenciadoED)
            End If
            ' Detail mode reaches here without any service call, so OK just closes the form.
            Return True
        Catch ex As Exception
            ' After TrataErro the function ends without a Return, so it yields False and the form
            ' stays open.
            TrataErro(ex)
        End Try
    End Function

#End Region

#Region "Controle Formulário"


    Private Sub PrOkCancelarAjuda_OKClick(sender As Object, e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            ' The list refresh and the close happen only on a successful Salvar.
            If (Salvar()) Then
                RaiseEvent AtualizarLista()
                Me.Close()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Pátios "

    ''' <summary>
    ''' Resets the yard source to an empty list before checking the reply, so an empty reply shows
    ''' no rows from an earlier load.
    ''' </summary>
    Private Sub ConsultaPatios()
        Try
            dtgPatios.Refresh()
            Dim listaPatiosED As CdvPessoaSoapWS.credenciadoPatioVO()
            ' Yards are looked up by credential code, not by internal number.
            listaPatiosED = mPessoaRN.listarPatios(mCredenciadoED.codCredenciado)
            bsPatios.DataSource = New Generic.List(Of CdvPessoaSoapWS.credenciadoPatioVO)
            If Not listaPatiosED Is Nothing Then
                If listaPatiosED.Count > 0 Then
                    populaPatios(listaPatiosED.ToList)
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub populaPatios(ByVal listaPatiosED As Generic.List(Of CdvPessoaSoapWS.credenciadoPatioVO))
        Cursor = Cursors.WaitCursor
        dtgPatios.AutoGenerateColumns = False
        ' The grid is bound here only, so it is bound only after a non-empty yard reply.
        dtgPatios.DataSource = bsPatios
        If (Not listaPatiosED Is Nothing) AndAlso (listaPatiosED.Count > 0) Then
            bsPatios.DataSource = New Generic.List(Of CdvPessoaSoapWS.credenciadoPatioVO)(listaPatiosED)
            dtgPatios.Refresh()
        End If
        Cursor = Cursors.Arrow
    End Sub

#End Region

#Region " Liberações Manuais "

    ''' <summary>
    ''' Same pattern as the yards: reset the source, then bind and fill only when the reply has
    ''' items. If the first load is empty, the grid is not bound by this path.
    ''' </summary>
    Private Sub ConsutaLiberacoes()
        Try
            dtgLiberacoes.Refresh()
            Dim mListaLiberacoesVO() As CdvPessoaSoapWS.liberacaoManualVO = Nothing
            ' Releases are looked up by credential code, and this method is also called after a
            ' removal and after FrmLiberacaoManual reports a change.
            mListaLiberacoesVO = mPessoaRN.listaLiberacaoManualCredenciado(mCredenciadoED.codCredenciado)
            mBindingSource.DataSource = New Generic.List(Of CdvPessoaSoapWS.liberacaoManualVO)
            If Not mListaLiberacoesVO Is Nothing Then
                If mListaLiberacoesVO.Count > 0 Then
                    'Popula a datagrid com os dados 
                    populaLiberacoesCredenciado(mListaLiberacoesVO.ToList)
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub populaLiberacoesCredenciado(ByVal listaLiberacaoCredenciadoVO As Generic.List(Of CdvPessoaSoapWS.liberacaoManualVO))
        Cursor = Cursors.WaitCursor
        dtgLiberacoes.AutoGenerateColumns = False
        dtgLiberacoes.DataSource = mBindingSource
        If (Not listaLiberacaoCredenciadoVO Is Nothing) AndAlso (listaLiberacaoCredenciadoVO.Count > 0) Then
            mBindingSource.DataSource = New Generic.List(Of CdvPessoaSoapWS.liberacaoManualVO)(listaLiberacaoCredenciadoVO)
            dtgLiberacoes.Refresh()
        End If
        Cursor = Cursors.Arrow
    End Sub

    'Metodo que inativa as liberacoesManuais selecionadas
    Private Function RemoveListaSelecionados() As Boolean
        ' Stops at the first failed inactivation. Example: with three rows checked and the second
        ' failing, the first stays inactivated, the third is not tried, and False is returned.
        Try
            Dim deu_certo As Boolean = False
            Dim listaSelecionados As New Generic.List(Of CdvPessoaSoapWS.liberacaoManualVO)
            ' If GeraListaSelecionados fails it returns Nothing, and the Count below then throws
            ' into this Catch.
            listaSelecionados = GeraListaSelecionados()
            'Se tiver alguem para excluir, chama o rn para fazer o proceso
            If listaSelecionados.Count > 0 Then
                For Each item As CdvPessoaSoapWS.liberacaoManualVO In listaSelecionados
                    If Not InativaLiberacaoCredenciado(item) Then 'Se não der certo, da error e para com a exclusão
                        Return False
                    End If
                Next
            Else 'Se não tem ninguem selecionado retorna false
                ' An empty selection also returns False, so the caller shows the same error
                ' message as for a failed removal.
                Return False
            End If
            Return True  'Se passar por tido isto e deu certo, entao retorna com sucesso
        Catch ex As Exception
            ' After TrataErro the function returns its default False.
            TrataErro(ex)
        End Try
    End Function

    'Metodo que gera um lista de liberacoesManuais selecionados 
    Private Function GeraListaSelecionados() As Generic.List(Of CdvPessoaSoapWS.liberacaoManualVO)
        Try
            Dim listaSelecionados As New Generic.List(Of CdvPessoaSoapWS.liberacaoManualVO)
            'Vê quais itens estão selecionados 
            For i As Integer = 0 To dtgLiberacoes.Rows.Count - 1
                If dtgLiberacoes.Rows(i).Cells(0).Value = True Then
                    listaSelecionados.Add(mBindingSource.List(i)) 'Adiciona item a relação
                End If
            Next
            Return listaSelecionados
        Catch ex As Exception
            TrataErro(ex) : Return Nothing
        End Try
    End Function

#Region " Inativação "

    Private Function InativaLiberacaoCredenciado(ByVal vo As CdvPessoaSoapWS.liberacaoManualVO) As Boolean
        Try
            ' Only the internal number, with its Specified flag, and the credential code are sent
            ' to identify the release.
            Dim ED As New CdvPessoaSoapWS.liberacaoManualED With {.nroIntLiberacaoManualSpecified = True, .nroIntLiberacaoManual = vo.nroIntLiberacaoManual, .codCredenciado = vo.codCredenciado}
            If mPessoaRN.inativaLiberacaoManual(ED) Then Return True Else Return False
        Catch ex As Exception
            ' Any exception counts as a failure, which stops RemoveListaSelecionados.
            TrataErro(ex) : Return False
        End Try
    End Function

#End Region

    Private Sub btnDetalhesLiberacao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDetalhesLiberacao.Click
        ' Exactly one checked row is required to open the detail form.
        Dim mListaSelecionado As Generic.List(Of CdvPessoaSoapWS.liberacaoManualVO) = GeraListaSelecionados()
        If mListaSelecionado.Count > 0 Then
            If mListaSelecionado.Count > 1 Then
                CCdvGen.Aviso("Selecione uma liberação!", Me.Text, MsgBoxStyle.Exclamation)
            Else
                ' Assigning the new instance to the WithEvents field attaches the refresh handler
                ' to that form.
                mFrmLiberacaoManual = New FrmLiberacaoManual(mListaSelecionado(0).codCredenciado, mListaSelecionado(0).nroIntLiberacaoManual)
                ShowForm(mFrmLiberacaoManual, False)
            End If
        Else
            CCdvGen.Aviso("Nenhum liberação selecionada!", Me.Text, MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btExcluirLiberacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcluirLiberacao.Click
        ' The grid is reloaded whatever the result, so releases already inactivated show their new
        ' state even after a later failure.
        If RemoveListaSelecionados() Then
            CCdvGen.Aviso("Liberações removidas com sucesso!", Me.Text, MsgBoxStyle.OkOnly)
        Else
            CCdvGen.Aviso("Erro ao remover uma ou mais liberações selecionadas!", Me.Text, MsgBoxStyle.Exclamation)
        End If
        'Repopula a datagrid com os dados atualizados 
        ConsutaLiberacoes()
    End Sub

    ''' <summary>
    ''' Raised by FrmLiberacaoManual; the grid is reloaded from the service.
    ''' </summary>
    Private Sub FrmLiberacaoManual_AtualizarLiberacoes() Handles mFrmLiberacaoManual.AtualizarLiberacoes
        ConsutaLiberacoes()
    End Sub

    ''' <summary>
    ''' Replaces display values in columns 4, 6 and 7, so these indexes must match the designer's
    ''' column order.
    ''' </summary>
    Private Sub dtgLiberacoes_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dtgLiberacoes.CellFormatting
        Try
            ' Rows beyond the bound list are skipped, so indexing the list cannot go out of range.
            If (e.RowIndex < mBindingSource.List.Count) Then
                If mBindingSource.List.Item(e.RowIndex).GetType.Equals(GetType(CdvPessoaSoapWS.liberacaoManualVO)) Then 'Verifica se é do tipo vo()
                    'Carrega objeto vo
                    Dim mLiberacaoManualVO As New CdvPessoaSoapWS.liberacaoManualVO
                    mLiberacaoManualVO = CType(mBindingSource.List.Item(e.RowIndex), CdvPessoaSoapWS.liberacaoManualVO)
                    ' Only releases with an internal number are reformatted; other rows show their
                    ' raw values.
                    If mLiberacaoManualVO.nroIntLiberacaoManualSpecified Then
                        'Altera conteudo da configuração dos itens da tabela 
                        Select Case e.ColumnIndex
                            Case 4 'Situação
                                If (Not mLiberacaoManualVO Is Nothing) AndAlso (Not String.IsNullOrEmpty(mLiberacaoManualVO.tpSituacao)) Then
                                    'Inativa ?
                                    If (mLiberacaoManualVO.tpSituacao = "I") Then e.Value = "Inativa"
                                    'ativa ?
                                    If (mLiberacaoManualVO.tpSituacao = "A") Then
                                        ' "A" becomes Ativa when the due date is still in the
                                        ' future and Vencida otherwise; "I" becomes Inativa.
                                        ' Example: an "A" release due yesterday shows Vencida.
                                        ' Other codes keep the raw value.
                                        If mLiberacaoManualVO.dthVencimento > Date.Now Then
                                            e.Value = "Ativa"
                                        Else
                                            e.Value = "Vencida"
                                        End If
                                    End If
                                End If
                            Case 6  ' Nota/Placa
                                If (Not mLiberacaoManualVO Is Nothing) Then
                                    Dim nota As String = ""
                                    If (Not String.IsNullOrEmpty(mLiberacaoManualVO.txtNotaFiscal)) Then nota = mLiberacaoManualVO.txtNotaFiscal
                                    ' When both are filled, the plate wins. Example: nota "123"
                                    ' with placa "ABC" shows "ABC".
                                    If (Not String.IsNullOrEmpty(mLiberacaoManualVO.txtPlaca)) Then nota = mLiberacaoManualVO.txtPlaca
                                    e.Value = nota
                                End If
                            Case 7 ' Peça
                                ' The part name is fetched on every formatting pass of this cell,
                                ' and this form keeps no cache of it.
                                If (Not mLiberacaoManualVO Is Nothing) AndAlso (mLiberacaoManualVO.nroIntPecaSpecified) AndAlso (mLiberacaoManualVO.nroIntPeca > 0) Then e.Value = CCdvGen.consultaNomePeca(mLiberacaoManualVO.nroIntPeca)
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

    
End Class
