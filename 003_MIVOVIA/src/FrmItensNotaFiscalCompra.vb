' Lets a user load a purchase invoice, then add, remove and save its scrap-vehicle item rows in
' the CdvTVGNFItens grid. The invoice comes from the CdvNotaFiscalPesquisa search control, either
' confirmed with OK or passed to the second constructor. ValidaNF then binds it to the grid and
' sets the buttons, while NFChange resets everything when the search changes. Saving first
' collects rows marked as bought scrap and opens FrmDocOrigemSucatas to attach source documents.
' Those attachments stay in documentosAnexados between attempts until the invoice changes, is
' cleared or a save-and-new succeeds. Button layout and the removal path both depend on
' CCdvGen.CDVLogado.
Imports System.Windows.Forms
Imports SELTETOR
Imports NorteNix.Util

Public Class FrmItensNotaFiscalCompra

    ''' <summary>
    ''' Set by ValidaNF from the issue-date check. When True, the save buttons stay disabled and
    ''' btnRemover_Click does not add a blank row after the grid empties.
    ''' </summary>
    Private bDataBloqueio As Boolean
    ''' <summary>
    ''' Invoice bound to the grid and handed to FrmDocOrigemSucatas. ValidaNF sets it to the located
    ''' invoice, or to Nothing when none is located.
    ''' </summary>
    Private notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' Filled by FrmDocOrigemSucatas and kept across dialog openings until the invoice is cleared
    ''' or changed, or a save-and-new.
    ''' </summary>
    Private documentosAnexados As Dictionary(Of String, List(Of Long))

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' When not logged, adding, clearing and saving are hidden. Remove and Stock are moved
            ' into the Save and Save-and-new positions so the remaining buttons fill the gap.
            If Not SELTETOR.CCdvGen.CDVLogado Then

                btnAdicionar.Visible = False
                btnAdicionarEstrangeiro.Visible = False
                btnRemover.Location = New System.Drawing.Point(btnSalvar.Location.X, btnSalvar.Location.Y)
                btnEstoque.Location = New System.Drawing.Point(btnSalvarNovo.Location.X, btnSalvarNovo.Location.Y)
                btnLimpar.Visible = False
                btnSalvar.Visible = False
                btnSalvarNovo.Visible = False
                CdvNotaFiscalPesquisa.LockSearch(False)
            End If
        Catch ex As Exception
            ' Rewraps with the same message and keeps the original exception as InnerException;
            ' the other handlers follow the same pattern.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub New(ByVal m_NotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED)
        ' Runs the default constructor first, so the logged-state button layout is already applied
        ' before the invoice loads.
        Me.New()

        Try
            'Carga Automática de sucatas ao clicar em registros do menu da tela de Nota Fiscal
            ' Tratamento para Sub carregada de forma automática em outras telas com Nro de Sucata via Menu
            If Not m_NotaFiscalED Is Nothing Then
                ' A number of zero or less skips loading, but the search is still unlocked and the
                ' attachments are still reset.
                If m_NotaFiscalED.nroIntNotaFiscal > 0 Then
                    Me.CdvNotaFiscalPesquisa.CarregaNF(CInt(m_NotaFiscalED.nroIntNotaFiscal))
                    ' Must follow CarregaNF, because ValidaNF reads NotaFiscalLocalizada and
                    ' NotaFiscalED from the search control.
                    Me.ValidaNF()
                    ' For a positive invoice number, notaFiscalED takes the caller's invoice here.
                    ' FrmDocOrigemSucatas receives it as is.
                    notaFiscalED = m_NotaFiscalED
                End If
                Me.CdvNotaFiscalPesquisa.LockSearch(False)
                documentosAnexados = Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#Region "Eventos"

    ''' <summary>
    ''' Keeps Remove and Stock enabled only while the grid reports a selection.
    ''' </summary>
    Private Sub CdvTVGNFItens_EstadoAlterado(ByVal bExisteSelecao As Boolean) Handles CdvTVGNFItens.EstadoAlterado
        Try
            btnRemover.Enabled = bExisteSelecao
            btnEstoque.Enabled = bExisteSelecao
        Catch ex As Exception
            btnRemover.Enabled = True
        End Try
    End Sub

#End Region

    Private Sub CdvNotaFiscalPesquisa_NFChange() Handles CdvNotaFiscalPesquisa.NFChange
        Try
            ' Any change to the searched invoice invalidates the grid and the attachments. OK is
            ' enabled only when the new invoice is found, and editing stays off until ValidaNF
            ' runs again.
            PrOkCancelarAjuda.OKEnabled = CdvNotaFiscalPesquisa.NotaFiscalLocalizada
            documentosAnexados = Nothing
            Me.CdvTVGNFItens.Clear()
            btnAdicionar.Enabled = False
            btnAdicionarEstrangeiro.Enabled = False
            btnRemover.Enabled = False
            btnLimpar.Enabled = False
            btnSalvar.Enabled = False
            btnSalvarNovo.Enabled = False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Function IndexLinhaSelecionada() As Integer
        Try

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub ValidaNF()
        Try
            ' For a located invoice, OK is disabled so it cannot be confirmed again until NFChange
            ' re-enables it.
            If CdvNotaFiscalPesquisa.NotaFiscalLocalizada Then
                Me.CdvNotaFiscalPesquisa.LockSearch(False)

                Me.CdvTVGNFItens.Inicializar(CdvNotaFiscalPesquisa.NotaFiscalED)
                notaFiscalED = CdvNotaFiscalPesquisa.NotaFiscalED
                PrOkCancelarAjuda.OKEnabled = False
                btnAdicionar.Enabled = True
                ' Foreign-scrap rows need the NOTAFISCALENTRADA / ADCSUCATESTRANGEIRAS permission,
                ' while plain adding is always enabled here.
                btnAdicionarEstrangeiro.Enabled = CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "ADCSUCATESTRANGEIRAS").Autorizado
                btnRemover.Enabled = True
                btnLimpar.Enabled = True

                ' The check uses the invoice's emission date as a short date string; a blocked
                ' date leaves the grid editable but unsavable.
                bDataBloqueio = CCdvGen.BloqueioDataLegado(CdvNotaFiscalPesquisa.NotaFiscalED.dthEmissao.ToShortDateString, CStr(0))

                btnSalvar.Enabled = Not bDataBloqueio
                btnSalvarNovo.Enabled = Not bDataBloqueio

                ' Re-checks the grid selection after Remove was enabled unconditionally above.
                CdvTVGNFItens.VerificaSelecao()

            Else
                ' For an invoice that is not located, every setting of the located branch is
                ' reversed and OK is offered again.
                Me.CdvNotaFiscalPesquisa.LockSearch(True)
                notaFiscalED = Nothing
                PrOkCancelarAjuda.OKEnabled = True
                btnAdicionar.Enabled = False
                btnAdicionarEstrangeiro.Enabled = False
                btnRemover.Enabled = False
                btnLimpar.Enabled = False
                btnSalvar.Enabled = False
                btnSalvarNovo.Enabled = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            Me.ValidaNF()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnAdicionar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try
            CdvTVGNFItens.AddRow()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnAdicionarEstrangeiro_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnAdicionarEstrangeiro.Click
        Try
            ' Same call as btnAdicionar, with the third optional argument set to True and the
            ' first two left at their defaults.
            CdvTVGNFItens.AddRow(, , True)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when no row is marked chkSucataComprada, since there is nothing to attach.
    ''' Otherwise it returns frm.Resultado on OK and False on any other dialog result.
    ''' </summary>
    Private Function incluirDocumentoOrigem() As Boolean
        Dim listaCompr As New List(Of SELTETOR.CdvVeiculoSoapWS.veiculoED)

        For Each cdvtvgrow As SELTETOR.CdvTVGRow In CdvTVGNFItens.Rows
            Dim opcao As TVGNFItensOpcao = CType(cdvtvgrow.SelValue, TVGNFItensOpcao)

            If opcao = TVGNFItensOpcao.chkSucataComprada Then
                listaCompr.Add(cdvtvgrow.VeiculoEDPlaca)
            End If
        Next

        If listaCompr.Count > 0 Then
            Using frm As New FrmDocOrigemSucatas(notaFiscalED, listaCompr)
                ' Previous attachments are passed in only when some exist; otherwise the dialog
                ' keeps its own default.
                If Not (documentosAnexados Is Nothing) Then
                    frm.DocumentosAnexados = documentosAnexados
                End If
                Dim resultado As DialogResult = frm.ShowDialog()
                ' Copied back even when the dialog is cancelled, so the next opening resumes the
                ' same attachments.
                documentosAnexados = frm.DocumentosAnexados
                If resultado = DialogResult.OK Then
                    Return frm.Resultado
                Else
                    Return False
                End If
            End Using
        End If
        Return True

    End Function


    Private Sub btnSalvar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try

            ' Or does not short-circuit, so the attachment dialog always opens when bought rows
            ' exist. Invoices issued before the date literal are saved whatever the dialog
            ' returns. For example, an older invoice with a cancelled dialog still reaches Salvar
            ' with whatever attachments the dialog left.
            If incluirDocumentoOrigem() Or CDate(CdvNotaFiscalPesquisa.NotaFiscalED.dthEmissao) < #11/3/2021# Then
                If CdvTVGNFItens.Salvar(documentosAnexados) Then
                    CCdvGen.Aviso("Registros Salvos com Sucesso.", "Salvar Nota de Entrada")
                    ' Closes only when Salvar reports success. A failed save leaves the form open
                    ' with its attachments kept.
                    Me.Close()
                End If
            Else
                CCdvGen.Aviso("É necessário anexar as imagens da(s) sucata(s).", Me.Text, MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try

            Me.CdvTVGNFItens.Clear()
            CdvNotaFiscalPesquisa.LimpaDados()
            ' Attachments belong to the cleared invoice, so they are dropped with it.
            documentosAnexados = Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub btnEstoque_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnEstoque.Click
        Try
            ' An empty plate or "0" is treated as having no usable row selected.
            Dim placa As String = CdvTVGNFItens.PlacaVeiculoSelecionado

            'tratamento para linha selecionada
            If Not String.IsNullOrEmpty(placa) And placa <> "0" Then

                Try
                    Dim frmEstoqueLista As New MIVOVIA.FrmEstoqueLista( _
                                    CdvNotaFiscalPesquisa.NotaFiscalED, _
                                    placa)

                    NorteNix.Util.FunGen.ShowForm(frmEstoqueLista)

                Catch ex As Exception
                    ' Any failure while building or showing the stock list is reported as a
                    ' message and not rethrown.
                    CCdvGen.Aviso("Erro carregando lista de estoque!", Me.Text, MsgBoxStyle.Exclamation)
                End Try

            Else
                CCdvGen.Aviso("Não foi possível localizar a placa do veículo", Me.Text)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub btnRemover_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Dim frmJustificativa As FrmJustificativaExclusao
        Try
            'Validação incluida para identificar a Situação do Item do Estoque
            'antes da remoção do item da NF Entrada junto ao BD
            If CCdvGen.CDVLogado = False Then
                ' When not logged, removal is refused if the selected row's vehicle still has
                ' stock counted with situation "A" for the invoice's codCredenciado. Only a count
                ' of zero lets the justification dialog run.
                Dim EstoqueWS As CdvEstoqueSoapWS.EstoqueSoapClient = CType(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)

                ' The selection index is only checked on this path. The confirmation path relies
                ' on the checked rows. Column 0 is the tick RemoveCheckedRows reads.
                Dim index As Integer = CdvTVGNFItens.IndexRowSelected(0)
                If index >= 0 Then
                    Dim nroIntVeiculo As Integer = CInt(Me.CdvTVGNFItens.Rows(index).VeiculoEDPlaca.nroIntVeiculo)

                    Dim estoque As Long
                    ' The empty notaFiscalSaidaED and nroIntVeiculoSpecified = True are sent with
                    ' the query, so the vehicle number is included in the filter.
                    Dim estoquePesqED As New SELTETOR.CdvEstoqueSoapWS.estoquePesqED With { _
                        .codCredenciado = CdvNotaFiscalPesquisa.NotaFiscalED.codCredenciado, _
                         .veiculoED = New CdvEstoqueSoapWS.veiculoED With {.nroIntVeiculoSpecified = True, .nroIntVeiculo = nroIntVeiculo} _
                        , .tpSituacao = "A", _
                        .notaFiscalSaidaED = New SELTETOR.CdvEstoqueSoapWS.notaFiscalED}

                    estoque = EstoqueWS.conta(estoquePesqED)


                    If estoque = 0 Then
                        frmJustificativa = New SELTETOR.FrmJustificativaExclusao(False)
                        ' The justification dialog opens prefilled with the vehicle's last stored
                        ' observation.
                        frmJustificativa.JustificativaExclusao = EstoqueWS.buscaUltimaObs(nroIntVeiculo)
                        NorteNix.Util.FunGen.ShowForm(frmJustificativa, True)

                        ' Rows are removed only when the user chooses to proceed, and the edited
                        ' justification text goes with them.
                        If frmJustificativa.Prosseguir Then
                            Me.CdvTVGNFItens.RemoveCheckedRows(frmJustificativa.JustificativaExclusao)
                        End If

                    Else
                        CCdvGen.Aviso("Não é possível remover os itens. Esta Nota Fiscal já possui itens no Estoque!", "Excluir Itens da Nota", MsgBoxStyle.Exclamation)
                    End If
                Else
                    CCdvGen.Aviso("Seleção de linhas inválida", Me.Text)
                    Exit Sub
                End If
            Else
                ' On the logged path, a Yes/No confirmation defaults to No. Removal then passes an
                ' empty justification.
                If MsgBox("Deseja excluir o item selecionado?", _
                                  MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
                    Me.CdvTVGNFItens.RemoveCheckedRows(String.Empty)
                Else
                    Exit Sub
                End If
            End If

            ' If the removal leaves the grid empty and the date is not blocked, a blank row is
            ' added, so editing can continue.
            If (Me.CdvTVGNFItens.RowCount(True) = 0) And Not bDataBloqueio Then
                CdvTVGNFItens.AddRow()
            End If

            CdvTVGNFItens.VerificaSelecao()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Same gate and save as btnSalvar_Click, but a success resets the form for the next invoice
    ''' instead of closing it.
    ''' </summary>
    Private Sub btnSalvarNovo_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSalvarNovo.Click
        Try
            If incluirDocumentoOrigem() Or CDate(CdvNotaFiscalPesquisa.NotaFiscalED.dthEmissao) < #11/3/2021# Then
                If CdvTVGNFItens.Salvar(documentosAnexados) Then
                    ' The saved attachments must not carry over to the next invoice.
                    documentosAnexados = Nothing
                    CCdvGen.Aviso("Registros Salvos com Sucesso.", "Salvar Nota de Entrada")
                    CdvNotaFiscalPesquisa.LimpaDados()
                    CdvTVGNFItens.Clear()
                    ' Re-derives the button state from whatever the cleared search control now
                    ' reports.
                    ValidaNF()
                End If
            Else
                CCdvGen.Aviso("É necessário anexar as imagens da(s) sucata(s).", Me.Text, MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
End Class
