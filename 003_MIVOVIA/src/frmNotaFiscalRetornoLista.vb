''' <summary>
''' Lists return invoices fetched from a SOAP web service, 50 per page, using filter controls, a
''' grid and a context menu whose actions open detail, edit and new-invoice forms, delete an
''' invoice, or open stock and item-linking screens. A search runs in this order:
''' BotaoLocalizarValida checks the filters, BotaoLocalizarEnvia clears the grid and calls
''' Localizar(False), and the "more" button calls Localizar(True) to append the next page.
''' mPropLista carries the paging offset between these calls. The second constructor turns the form
''' into a modal picker: it hides the editing menu items and hands the row chosen with OK back
''' through its ByRef parameter. Menu enabling is recomputed from the selected invoice's state and
''' the login mode, and a notaFicalAtualizada event raised by an edit form triggers a fresh search
''' from page one.
''' </summary>
Public Class frmNotaFiscalRetornoLista

    ''' <summary>
    ''' Created in the constructor through CreateWS. Both Localizar and Excluir use this one client
    ''' instance.
    ''' </summary>
    Private mNotaFiscalRN As SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient
    ''' <summary>
    ''' Paging state shared by every Localizar call. tamanho stays at 50. inicio goes back to 0 on a
    ''' new search and moves forward by tamanho after each non-empty page.
    ''' </summary>
    Private mPropLista As SELTETOR.CdvNotaFiscalSoapWS.propLista

    ''' <summary>
    ''' In dialog mode this starts as the caller's invoice. OK replaces it with the selected row or
    ''' Nothing, and it is handed back to the caller after the modal form closes.
    ''' </summary>
    Private m_NFSelecionada As New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED

    ''' <summary>
    ''' Declared WithEvents so that edit and new forms opened through this field refresh the list
    ''' when they raise notaFicalAtualizada. Only the instance assigned most recently is listened
    ''' to.
    ''' </summary>
    Private WithEvents frmNotaRetorno As frmNotaFiscalRetorno

    Public Sub New()
        MyBase.New()
        Try

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Initialize Controler
            Call CdvNotaFiscalRetorno.Inicializar()
            Call CdvFornecedor.Inicializar(False)

            ' When logged in as a CDV, the credenciado is the logged client. The credenciado
            ' panel, combo and column are hidden, the filters move up into the panel's slot, and
            ' suppliers load for that client. Otherwise the credenciado combo is filled and the
            ' grid checkboxes are turned off.
            If SELTETOR.CCdvGen.CDVLogado Then
                pnFiltros.Top = pnCredenciado.Top
                dtgNotaFiscalRetorno.BarraCriteriosAltura = (pnFiltros.Height + pnFiltros.Top)
                pnCredenciado.Visible = False
                cbCredenciado.Enabled = False
                cbCredenciado.Visible = False
                dtgNotaFiscalRetorno.Colunas("Credenciado").Visible = False
                CdvFornecedor.MontaComboFornecedores(NorteNix.Servidor.FunServ.getMTM.Cliente)
            Else
                Call SELTETOR.CCdvGen.montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.Ativo)
                dtgNotaFiscalRetorno.CheckBoxes = False
            End If

            'Initialize Variable
            mNotaFiscalRN = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            mPropLista = New SELTETOR.CdvNotaFiscalSoapWS.propLista
            ' Page size. Localizar adds it to inicio after each page and compares it with the
            ' returned count to decide whether more pages may exist.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

            dtgNotaFiscalRetorno.Colunas("DataDigitacao").Width = 130
            ' Each menu item is tied to an object/action permission. Editing and linking a nota
            ' fiscal share NOTAFISCALENTRADA/ALTERAR, while item linking and stock share
            ' ESTOQUE/PESQUISAR.
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "CONSULTAR"))
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjEditar").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "ALTERAR"))
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjExcluir").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "EXCLUIR"))
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincular").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR"))
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincularNotaFiscal").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "ALTERAR"))
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincularItemNotaFiscal").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "PESQUISAR"))
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjEstoque").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "PESQUISAR"))

            ' Runs last because it reads CDVLogado and control sizes after the visibility changes
            ' above. Its result overrides the criteria-bar height set in the CDV branch.
            Call DimensionarPaineis()

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub New(ByRef notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED, ByVal tpSituacao As SELTETOR.tpSituacao)
        ' The default constructor runs first, so services, combos and permissions are already set
        ' up before the dialog-specific changes.
        Me.New()
        Try
            dtgNotaFiscalRetorno.Dialogo = True
            Me.Text = "Selecionar Nota Fiscal de Retorno"


            ' Seeding the field with the caller's value means that closing without OK returns the
            ' original object unchanged. OK with no single selection returns Nothing.
            Me.m_NFSelecionada = notaFiscalED
            ' Only read-only actions stay available in picker mode. Items not hidden here still
            ' follow the enabling rules in HabilitaItensMenuLista.
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjNovo").Visible = False
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjEditar").Visible = False
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincular").Visible = False
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincularNotaFiscal").Visible = False
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincularItemNotaFiscal").Visible = False
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjExcluir").Visible = False
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjEstoque").Visible = False

            ' Shown modally, so the assignment below runs only after the user closes the form.
            Call NorteNix.Util.FunGen.ShowForm(Me, True)

            notaFiscalED = Me.m_NFSelecionada

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscalRetorno_BotaoLocalizarValida(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgNotaFiscalRetorno.BotaoLocalizarValida
        Try
            ' Clearing first makes Count reflect only the errors found in this pass.
            prValidacao.Clear()

            ' The credenciado is required only when the combo is visible. In CDV mode Localizar
            ' takes the code from the logged client instead.
            If Not SELTETOR.CCdvGen.CDVLogado Then
                If String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
                    prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
                End If
            End If

            CdvNotaFiscalRetorno.ValidarPeriodo_Emissao(prValidacao)
            CdvNotaFiscalRetorno.ValidarPeriodo_Digitacao(prValidacao)

            ' Any error cancels the search, so Localizar is not reached from the search button
            ' while a period is invalid.
            e.bCancelaEnvio = prValidacao.Count > 0

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscalRetorno_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgNotaFiscalRetorno.ItemMenuClicado
        Try
            ' Read before the branch. For mnuPRLObjNovo it can be Nothing and is not used. The
            ' other actions rely on menu enabling allowing them only when exactly one row is
            ' selected.
            Dim NotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = dtgNotaFiscalRetorno.ItemEDSelecionado

            Select Case e.sToolName

                Case "mnuPRLObjDetalhes"
                    ' Opened non-modally and not through frmNotaRetorno, so this form does not
                    ' trigger a list refresh. It passes the text of the selected row's first
                    ' column, while edit passes the logged client code.
                    Dim frmNota As New frmNotaFiscalRetorno(SELTETOR.tpAcaoTela.Consultar, NotaFiscalED.nroIntNotaFiscal, dtgNotaFiscalRetorno.SelectedItem(0).ToString)
                    Call NorteNix.Util.FunGen.ShowForm(frmNota, False)

                Case "mnuPRLObjEditar"
                    ' Edit and link-NF open the same form in Alterar mode, modally and through the
                    ' WithEvents field, so a saved change reloads the list.
                    frmNotaRetorno = New frmNotaFiscalRetorno(SELTETOR.tpAcaoTela.Alterar, NotaFiscalED.nroIntNotaFiscal, NorteNix.Servidor.FunServ.getMTM.Cliente)
                    Call NorteNix.Util.FunGen.ShowForm(frmNotaRetorno, True)

                Case "mnuPRLObjNovo"
                    frmNotaRetorno = New frmNotaFiscalRetorno()
                    Call NorteNix.Util.FunGen.ShowForm(frmNotaRetorno, True)

                Case "mnuPRLObjExcluir"
                    ' Excluir asks for confirmation and reloads the list only after the service
                    ' call succeeds.
                    Call Excluir(NotaFiscalED)

                Case "mnuPRLObjEstoque"
                    ' The stock list and item-link forms are non-modal and not wired to refresh
                    ' this list.
                    Dim frm As New FrmEstoqueLista(NotaFiscalED, "")
                    Call NorteNix.Util.FunGen.ShowForm(frm, False)

                Case "mnuPRLObjVincularNotaFiscal"
                    frmNotaRetorno = New frmNotaFiscalRetorno(SELTETOR.tpAcaoTela.Alterar, NotaFiscalED.nroIntNotaFiscal, NorteNix.Servidor.FunServ.getMTM.Cliente)
                    Call NorteNix.Util.FunGen.ShowForm(frmNotaRetorno, True)

                Case "mnuPRLObjVincularItemNotaFiscal"
                    Dim frm As New FrmItensNotaFiscalRetorno(NotaFiscalED)
                    Call NorteNix.Util.FunGen.ShowForm(frm, False)

            End Select

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscalRetorno_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgNotaFiscalRetorno.CellAddValue
        Try
            ' Fills computed cells column by column. Columns not named here keep whatever value
            ' the grid assigns by default.
            Select Case e.ColunaED.Name
                Case "Remetente"
                    Dim objNotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = e.ObjetoED
                    ' Name and CNPJ/CPF are guarded against Nothing and shown as an empty string
                    ' in that case.
                    If objNotaFiscalED.nomePessoa IsNot Nothing Then
                        e.ValorCelula = objNotaFiscalED.nomePessoa.ToString
                    Else
                        e.ValorCelula = String.Empty
                    End If

                Case "CNPJCPF"
                    Dim objNotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = e.ObjetoED

                    If objNotaFiscalED.nroCnpjcpf IsNot Nothing Then
                        e.ValorCelula = objNotaFiscalED.nroCnpjcpf.ToString
                    Else
                        e.ValorCelula = String.Empty
                    End If

                Case "NumeroSerie"
                    Dim objNotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = e.ObjetoED
                    ' Joins number and series, for example 1234 and "1" give "1234/1".
                    e.ValorCelula = objNotaFiscalED.nroNumero.ToString & "/" & objNotaFiscalED.nroSerie.ToString

                Case "Operacao"
                    Dim objNotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = e.ObjetoED
                    ' The record stores an operation code equal to a tpNotaFiscalOperacao
                    ' description. It is mapped to the matching display text from
                    ' tpNotaFiscalOperacao_text, and any other code leaves the cell unset.
                    Select Case objNotaFiscalED.tpOperacao
                        Case SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.UsoProduto)
                            e.ValorCelula = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.UsoProduto)
                        Case SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.Refaturamento)
                            e.ValorCelula = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.Refaturamento)
                        Case SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.Recusa)
                            e.ValorCelula = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.Recusa)
                    End Select

                Case "DataEmissao"
                    Dim objNotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = e.ObjetoED
                    ' ShortDate follows the current culture's short date pattern.
                    e.ValorCelula = FormatDateTime(objNotaFiscalED.dthEmissao, DateFormat.ShortDate)

                Case "DataDigitacao"
                    Dim objNotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = e.ObjetoED
                    e.ValorCelula = FormatDateTime(objNotaFiscalED.ctrDthInc, DateFormat.ShortDate)

                Case "NotaFiscalSaida"
                    Dim objNotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = e.ObjetoED
                    ' Shows the linked output invoice as number/series, and leaves the cell unset
                    ' when none is linked.
                    If objNotaFiscalED.notaFiscalSaida IsNot Nothing Then
                        e.ValorCelula = objNotaFiscalED.notaFiscalSaida.nroNumero & "/" & objNotaFiscalED.notaFiscalSaida.nroSerie
                    End If

                Case "situacao"
                    Dim objNotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = e.ObjetoED
                    ' Checks are ordered by precedence: an estorno protocol wins over a
                    ' cancellation protocol, which wins over a linked access key, which wins over
                    ' the situation flag. For example, a note with both a cancellation protocol
                    ' and a linked key shows "Cancelada".
                    If Not String.IsNullOrEmpty(objNotaFiscalED.nroProtocoloNFeEstorno) Then
                        e.ValorCelula = "Estornada"
                    ElseIf Not String.IsNullOrEmpty(objNotaFiscalED.nroProtocoloCancelamento) Then
                        e.ValorCelula = "Cancelada"
                    ElseIf Not String.IsNullOrEmpty(objNotaFiscalED.nroChaveAcessoNFeVinculada) Then
                        e.ValorCelula = "Vinculada"
                    ElseIf Not objNotaFiscalED.tpSituacao.Trim.Equals("A") Then
                        e.ValorCelula = "Inativa"
                    ElseIf objNotaFiscalED.tpSituacao.Trim.Equals("A") Then
                        e.ValorCelula = "Emitida"
                    End If

            End Select

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscalRetorno_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalRetorno.BotaoLocalizarEnvia
        Try
            ' Starts a new search from page one. Localizar(False) also resets inicio to 0.
            dtgNotaFiscalRetorno.ListClear()
            Call Localizar(False)

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscalRetorno_BotaoMaisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalRetorno.BotaoMaisClick
        Try
            ' Keeps the existing rows and the current inicio, so the next page is appended.
            Call Localizar(True)

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscalRetorno_HabilitaItensMenuLista(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalRetorno.HabilitaItensMenuLista
        Try
            ' A row counts as selected only when exactly one is selected and its object exists.
            ' Otherwise the flags keep their defaults, and every item that requires
            ' bItemSelecionado is disabled.
            Dim bItemSelecionado As Boolean = (dtgNotaFiscalRetorno.ContaItensSelecionados = 1) AndAlso dtgNotaFiscalRetorno.ItemEDSelecionado IsNot Nothing
            Dim bNF_Digitacao_Finalizada As Boolean = False
            Dim bNF_Nao_Inativa As Boolean = True
            Dim bNF_Vinc_NotaSaida As Boolean = False
            If bItemSelecionado Then
                Dim NotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED = dtgNotaFiscalRetorno.ItemEDSelecionado
                bNF_Digitacao_Finalizada = NotaFiscalED.indDigitacaoFinalizada = "S"
                bNF_Vinc_NotaSaida = NotaFiscalED.notaFiscalSaida IsNot Nothing
                bNF_Nao_Inativa = NotaFiscalED.tpSituacao = "A"
            End If

            ' "Novo" is always disabled from this handler, whatever the selection.
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjNovo").Enabled = False
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjDetalhes").Enabled = bItemSelecionado
            ' Example: a CDV login with one active, finalized note linked to an output invoice
            ' enables Editar, Vincular, VincularItem and Estoque. Excluir is off because the note
            ' is finalized, and VincularNotaFiscal is off because it is already linked. Without a
            ' CDV login only Detalhes and Estoque can be enabled.
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjEditar").Enabled = bItemSelecionado And SELTETOR.CCdvGen.CDVLogado() And bNF_Nao_Inativa
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjExcluir").Enabled = bItemSelecionado And Not bNF_Digitacao_Finalizada And SELTETOR.CCdvGen.CDVLogado()
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincular").Enabled = bItemSelecionado And SELTETOR.CCdvGen.CDVLogado() And bNF_Nao_Inativa
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincularNotaFiscal").Enabled = bItemSelecionado And SELTETOR.CCdvGen.CDVLogado() And bNF_Nao_Inativa And Not bNF_Vinc_NotaSaida
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjVincularItemNotaFiscal").Enabled = bItemSelecionado And SELTETOR.CCdvGen.CDVLogado() And bNF_Nao_Inativa And bNF_Vinc_NotaSaida
            ' Stock needs a finalized note that is linked to an output invoice, and it does not
            ' depend on the login mode.
            dtgNotaFiscalRetorno.getItemMenu("mnuPRLObjEstoque").Enabled = bItemSelecionado And bNF_Digitacao_Finalizada And bNF_Vinc_NotaSaida

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscalRetorno_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgNotaFiscalRetorno.BotaoLimparClick
        Try
            If dtgNotaFiscalRetorno.ContaItens() > 0 Then
                dtgNotaFiscalRetorno.ListClear()
            End If

            ' Reset Objects
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)

            CdvFornecedor.Inicializar(True)
            If SELTETOR.CCdvGen.CDVLogado Then
                CdvFornecedor.MontaComboFornecedores(NorteNix.Servidor.FunServ.getMTM.Cliente)
            End If

            prValidacao.Clear()
            ' Tells the grid to skip its own clearing, since clearing has just been done here.
            e.bCancelaLimpezaAutomatica = True

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub frmNotaRetorno_notaFicalAtualizada(ByVal tpTela As SELTETOR.tpAcaoTela, ByVal objNota As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) Handles frmNotaRetorno.notaFicalAtualizada
        Try
            ' Any save in the edit or new form reloads from the first page and discards pages
            ' appended with "more".
            dtgNotaFiscalRetorno.ListClear()
            Call Localizar(False)

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscalRetorno_BotaoOkClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles dtgNotaFiscalRetorno.BotaoOkClick
        Try
            ' Stores the row only when exactly one is selected. Otherwise the caller receives
            ' Nothing.
            If dtgNotaFiscalRetorno.ContaItensSelecionados = 1 AndAlso dtgNotaFiscalRetorno.ItemEDSelecionado IsNot Nothing Then
                Me.m_NFSelecionada = dtgNotaFiscalRetorno.ItemEDSelecionado
            Else
                Me.m_NFSelecionada = Nothing
            End If

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cbCredenciado_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCredenciado.SelectedValueChanged
        Try
            ' Without a CDV login, the supplier list depends on the chosen credenciado, so it is
            ' rebuilt on each non-empty choice. In CDV mode it is loaded in the constructor and on
            ' clear.
            If Not SELTETOR.CCdvGen.CDVLogado Then
                If Not String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
                    CdvFornecedor.MontaComboFornecedores(cbCredenciado.Text.Trim)
                End If
            End If

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Excluir(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
        Try
            ' Only a Yes answer deletes. If the service call throws, the handler reports the error
            ' and the list is not reloaded.
            If MsgBox("Deseja realmente excluir a nota de código: " + notaFiscalED.nroNumeroInformadoCdv + "?", MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes Then
                mNotaFiscalRN.excluiNotaRetorno(notaFiscalED)
                SELTETOR.CCdvGen.Aviso("Exclusão efetuada com sucesso.", "Confirmação de Operação", MsgBoxStyle.OkOnly)

                dtgNotaFiscalRetorno.ListClear()
                Call Localizar(False)
            End If

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the filter from the controls, calls the service for one page and adds the rows to the
    ''' grid. bMais False restarts at offset 0 and clears the grid, while True continues from the
    ''' stored offset.
    ''' </summary>
    Public Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim notaFiscalPesqED As New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalPesqED
            ' pessoa is always created so the supplier and document filters below can be set on
            ' it. It is sent even when no such filter is filled.
            notaFiscalPesqED.pessoa = New SELTETOR.CdvNotaFiscalSoapWS.pessoaED

            If Not bMais Then
                If dtgNotaFiscalRetorno.ContaItens() > 0 Then
                    dtgNotaFiscalRetorno.ListClear()
                End If
                mPropLista.inicio = 0
            End If

            Dim notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
            Dim ordem As New SELTETOR.CdvNotaFiscalSoapWS.ordem
            ordem.propriedade = "nroNumeroInformadoCdv"
            ordem.asc = True
            ' The order is set again on every call, ascending by nroNumeroInformadoCdv, so
            ' consecutive pages follow the same ordering.
            mPropLista.ordem = {ordem}

            Dim sbInfoMsg As New System.Text.StringBuilder()

            ' An enabled combo means there is no CDV login. Its text filters the search and is
            ' also stored in CdvSelecionado. A disabled combo with a CDV login uses the logged
            ' client code.
            If cbCredenciado.Enabled Then
                If Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                    SELTETOR.CdvPropriedades.CdvSelecionado = cbCredenciado.Text

                    notaFiscalPesqED.codCredenciado = cbCredenciado.Text.Trim

                    sbInfoMsg.Append("Credenciado: ")
                    sbInfoMsg.Append(cbCredenciado.Text.Trim)
                    sbInfoMsg.AppendLine()
                End If
            Else
                If SELTETOR.CCdvGen.CDVLogado Then
                    notaFiscalPesqED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente()
                End If
            End If

            ' Fornecedor
            If Not String.IsNullOrEmpty(CdvFornecedor.Nome_Fornecedor.Trim) Then
                ' A supplier chosen from the list has an internal number above 0 and is matched by
                ' that number. Text typed without a match is sent as a name filter instead.
                If CdvFornecedor.Nro_Int_Fornecedor > 0 Then
                    notaFiscalPesqED.pessoa.nroIntPessoa = CdvFornecedor.Nro_Int_Fornecedor
                    notaFiscalPesqED.pessoa.nroIntPessoaSpecified = True
                Else
                    notaFiscalPesqED.pessoa.nomePessoa = CdvFornecedor.Nome_Fornecedor
                End If

                sbInfoMsg.Append("Fornecedor: ")
                sbInfoMsg.Append(CdvFornecedor.Nome_Fornecedor)
                sbInfoMsg.AppendLine()
            End If

            '' Doc Fiscal
            If Not String.IsNullOrEmpty(CdvFornecedor.Numero_Documento.Trim) Then
                notaFiscalPesqED.pessoa.nroCnpjcpf = CdvFornecedor.Numero_Documento.Trim
                sbInfoMsg.Append("CNPJ/CPF: ")
                sbInfoMsg.Append(CdvFornecedor.Numero_Documento.Trim)
                sbInfoMsg.AppendLine()
            End If

            ' Numero Nota Fiscal
            If Not String.IsNullOrEmpty(CdvNotaFiscalRetorno.Numero) Then
                ' CLng fails on non-numeric text. The exception is handled by TrataErro and no
                ' search is sent.
                notaFiscalPesqED.nroNumero = CLng(CdvNotaFiscalRetorno.Numero.Trim)
                notaFiscalPesqED.nroNumeroSpecified = True

                sbInfoMsg.Append("Número Nota Fiscal: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.Numero.Trim)
                sbInfoMsg.AppendLine()
            End If

            '' Serie Nota Fiscal
            If Not String.IsNullOrEmpty(CdvNotaFiscalRetorno.Serie) Then
                notaFiscalPesqED.nroSerie = CdvNotaFiscalRetorno.Serie.Trim

                sbInfoMsg.Append("Série Nota Fiscal: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.Serie.Trim)
                sbInfoMsg.AppendLine()
            End If

            '' Data emissao
            If IsDate(CdvNotaFiscalRetorno.DataEmissao) Then
                notaFiscalPesqED.dtEmissaoIni = CDate(CdvNotaFiscalRetorno.DataEmissao.Trim)
                notaFiscalPesqED.dtEmissaoIniSpecified = True

                sbInfoMsg.Append("Data emissão: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.DataEmissao.Trim)
                sbInfoMsg.AppendLine()
            End If

            '' Data emissao ate
            If IsDate(CdvNotaFiscalRetorno.DataEmissaoAte) Then
                notaFiscalPesqED.dtEmissaoFim = CDate(CdvNotaFiscalRetorno.DataEmissaoAte.Trim)
                notaFiscalPesqED.dtEmissaoFimSpecified = True

                sbInfoMsg.Append("Data emissão até: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.DataEmissaoAte.Trim)
                sbInfoMsg.AppendLine()
            End If

            '' Data digitacao 
            If IsDate(CdvNotaFiscalRetorno.DataDigitacao) Then
                notaFiscalPesqED.dtDigitacaoIni = CDate(CdvNotaFiscalRetorno.DataDigitacao.Trim)
                notaFiscalPesqED.dtDigitacaoIniSpecified = True

                sbInfoMsg.Append("Data digitação: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.DataDigitacao.Trim)
                sbInfoMsg.AppendLine()
            End If

            '' Data digitacao ate
            If IsDate(CdvNotaFiscalRetorno.DataDigitacaoAte) Then
                notaFiscalPesqED.dtDigitacaoFim = CDate(CdvNotaFiscalRetorno.DataDigitacaoAte.Trim)
                notaFiscalPesqED.dtDigitacaoFimSpecified = True

                sbInfoMsg.Append("Data digitação até: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.DataDigitacaoAte.Trim)
                sbInfoMsg.AppendLine()
            End If

            ' Tipo Nota Fiscal 
            If Not String.IsNullOrEmpty(CdvNotaFiscalRetorno.Ind_Tipo) Then
                notaFiscalPesqED.tpNotaFiscal = CdvNotaFiscalRetorno.Ind_Tipo

                sbInfoMsg.Append("Tipo Nota Fiscal: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.Nome_Tipo.Trim)
                sbInfoMsg.AppendLine()
            End If

            ' Operação
            If Not String.IsNullOrEmpty(CdvNotaFiscalRetorno.Ind_TipoOperacao) Then
                notaFiscalPesqED.tpOperacao = CdvNotaFiscalRetorno.Ind_TipoOperacao

                sbInfoMsg.Append("Operação Nota Fiscal: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.Nome_TipoOperacao.Trim)
                sbInfoMsg.AppendLine()
            Else
                ' With no operation chosen, the fixed code list is sent so the search covers all
                ' of those operations.
                notaFiscalPesqED.tpOperacao = "U,D,R"
            End If

            ' Codigo Cdv
            If Not String.IsNullOrEmpty(CdvNotaFiscalRetorno.Codigo) Then
                notaFiscalPesqED.nroNumeroInformadoCdv = CdvNotaFiscalRetorno.Codigo

                sbInfoMsg.Append("Código Nota Fiscal: ")
                sbInfoMsg.Append(CdvNotaFiscalRetorno.Codigo.Trim)
                sbInfoMsg.AppendLine()
            End If

            ' The situation filter is always sent with this fixed value, whatever the filters say.
            notaFiscalPesqED.tpSituacao = "T"

            sbInfoMsg.AppendLine()
            ' The criteria bar shows one line per active filter, followed by a blank line.
            dtgNotaFiscalRetorno.BarraCriteriosInfoMsg = sbInfoMsg.ToString

            notaFiscalPesqED.propLista = mPropLista

            notaFiscalED = mNotaFiscalRN.lista(notaFiscalPesqED)

            If Not notaFiscalED Is Nothing Then
                If notaFiscalED.Length > 0 Then
                    dtgNotaFiscalRetorno.AddElemento(notaFiscalED)
                    dtgNotaFiscalRetorno.AjustaTamanhoColunas()
                    ' Example with 120 matches: page one returns 50 (inicio 50, more enabled),
                    ' page two returns 50 (inicio 100), page three returns 20 (more disabled).
                    ' With exactly 100 matches, the third call returns none and, because bMais is
                    ' True, no message is shown.
                    mPropLista.inicio += mPropLista.tamanho
                    dtgNotaFiscalRetorno.BotaoRodapeEnabled = (mPropLista.tamanho = notaFiscalED.Length)
                Else
                    ' The "not found" notice appears only on a new search, not when "more" runs
                    ' out of rows.
                    If Not bMais Then
                        Call SELTETOR.CCdvGen.Aviso("Nenhuma nota fiscal de retorno encontrada.", "Pesquisar Nota de Retorno", MsgBoxStyle.OkOnly)
                    End If
                    dtgNotaFiscalRetorno.BotaoRodapeEnabled = False
                End If
            Else
                If Not bMais Then
                    Call SELTETOR.CCdvGen.Aviso("Nenhuma nota fiscal de retorno encontrada.", "Pesquisar Nota de Retorno", MsgBoxStyle.OkOnly)
                End If
                dtgNotaFiscalRetorno.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    'Metodo Criado para setar altura dos paneis dinamicamente 
    Private Sub DimensionarPaineis()
        ' Places the invoice filter 3 pixels below the supplier filter and sizes pnFiltros to
        ' enclose it. For example, a supplier block at Y=10 with height 60 puts it at Y=73, and
        ' with height 100 and pnFiltros at Y=0 the panel becomes 181 high.
        CdvNotaFiscalRetorno.Location = New Point(CdvNotaFiscalRetorno.Location.X, CdvFornecedor.Location.Y + CdvFornecedor.Height + 3)
        pnFiltros.Height = (CdvNotaFiscalRetorno.Location.Y + CdvNotaFiscalRetorno.Height + 3) - pnFiltros.Location.Y + 5

        Dim largura(1) As Int32
        largura(0) = CdvFornecedor.Largura
        largura(1) = CdvNotaFiscalRetorno.Width

        Dim max As Integer = 0

        For x As Integer = 0 To largura.Length - 1
            If largura(x) > max Then max = largura(x)
        Next

        ' Both filter blocks take the larger of the two widths minus 2, for example widths 400 and
        ' 420 both become 418.
        CdvFornecedor.Largura = max - 2
        CdvNotaFiscalRetorno.MinLarguraGB = max - 2

        Dim pilha As Integer
        ' pilha starts at 0. Without a CDV login it adds the credenciado panel height plus 10 and
        ' grows pnFiltros by 30, then adds pnFiltros plus 30 to give the criteria-bar height.
        If Not SELTETOR.CCdvGen.CDVLogado Then
            pilha += (pnCredenciado.Height + 10)
            pnFiltros.Height += 30
        End If

        pilha += (pnFiltros.Height + 30)
        dtgNotaFiscalRetorno.BarraCriteriosAltura = pilha
    End Sub

End Class
