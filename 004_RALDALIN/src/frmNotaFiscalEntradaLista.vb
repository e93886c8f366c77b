' Searches purchase invoices through the invoice web-service client and lists them in the NorteNix
' data grid, 50 rows at a time. The grid's events drive the flow: BotaoLocalizarValida checks the
' filters, then BotaoLocalizarEnvia and BotaoMaisClick call Localizar, which turns the filter
' controls into a query and moves the paging offset in mPropLista forward. CellAddValue formats
' the computed columns, and HabilitaItensMenuLista enables actions based on the selected row. Menu
' actions open detail or edit forms, or delete or finalize through the service, and then search
' again from the first page. CCdvGen.CDVLogado decides the layout, which credential the search
' uses and which actions are offered. The parameterized constructor reuses the form as a picker
' and hands the chosen invoice back through its ByRef argument.
Imports System.Text
Imports NorteNix
Public Class frmNotaFiscalEntradaLista


    ''' <summary>
    ''' Service client created once in the parameterless constructor and shared by Localizar,
    ''' Excluir and Finalizar.
    ''' </summary>
    Private mNotaFiscalRN As SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImplClient
    ''' <summary>
    ''' Paging state kept between calls: quantidade is the page size and primeiro the offset.
    ''' Localizar resets primeiro to 0 for a new search and adds quantidade after each non-empty
    ''' page.
    ''' </summary>
    Private mPropLista As SELTETOR.CdvNotaFiscalWS.propriedadesLista
    ''' <summary>
    ''' Set while cbRemetente_SelectedIndexChanged fills the CPF/CNPJ field, so that the radio and
    ''' text handlers it triggers do not reset the supplier combo it just chose.
    ''' </summary>
    Private bComboRemetenteSelecionado As Boolean = False
    ''' <summary>
    ''' Declared WithEvents so that notaFicalAtualizada, raised by a create or edit form opened from
    ''' here, reloads the list.
    ''' </summary>
    Private WithEvents frmNotaEntrada As frmNotaFiscalEntrada
    ''' <summary>
    ''' Result of picker mode. BotaoOkClick sets it to the single selected row, or to Nothing when
    ''' the selection is not exactly one row.
    ''' </summary>
    Private m_NFSelecionada As New SELTETOR.CdvNotaFiscalWS.notaFiscalED

    ''' <summary>
    ''' Picker constructor: builds the normal form, switches the grid to dialog mode, hides every
    ''' action that changes data and shows the form. When ShowForm returns, the caller's reference
    ''' receives m_NFSelecionada.
    ''' </summary>
    Public Sub New(ByRef notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED, _
                   ByVal tpSituacao As SELTETOR.tpSituacao)
        Me.New()
        Try
            Me.dtgNotaFiscalEntrada.Dialogo = True
            Me.Text = "Selecionar Nota Fiscal de Compra"
            ' Seeding the field with the caller's invoice means the caller gets its own value back
            ' if BotaoOkClick never runs.
            Me.m_NFSelecionada = notaFiscalED
            ' Only mnuPRLObjDetalhes is left visible among these items, so the picker can inspect
            ' invoices but not create, edit, link or delete them.
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjNovo").Visible = False
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEditar").Visible = False
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincular").Visible = False
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarItensNF").Visible = False
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjExcluir").Visible = False
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarPecas").Visible = False
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEstoque").Visible = False
            Util.FunGen.ShowForm(Me, True)
            ' Gets Nothing when OK was pressed without exactly one row selected.
            notaFiscalED = Me.m_NFSelecionada
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub




    ''' <summary>
    ''' Initializes the controls, adapts the layout to the kind of logged-in user, creates the
    ''' service client, sets up paging, binds menu permissions and then sizes the filter panels. The
    ''' order matters because DimensionarPaineis reads sizes this branch has already changed.
    ''' </summary>
    Public Sub New()

        Try
            Me.InitializeComponent()
            Me.CdvNotaFiscalCompra.Inicializar()
            Me.CdvNotaFiscalCompra.ExibeObservacao = False

            ' For a CDV login the credential comes from getMTM.Cliente in Localizar, so the
            ' credential panel is hidden and the filter panel moves up into its place. The
            ' criteria bar height set here is later replaced by DimensionarPaineis.
            If SELTETOR.CCdvGen.CDVLogado Then
                Me.pnFiltros.Top = Me.pnCredenciado.Top
                Me.dtgNotaFiscalEntrada.BarraCriteriosAltura = Me.pnFiltros.Height + Me.pnFiltros.Top
                Me.pnCredenciado.Visible = False
                Me.cbCredenciado.Enabled = False
                Me.cbCredenciado.Visible = False
                Me.dtgNotaFiscalEntrada.Colunas.Item("Credenciado").Visible = False
            Else
                ' Without a CDV login the user must pick a credential first. The supplier combo
                ' stays read-only until cbCredenciado_SelectedValueChanged unlocks it.
                SELTETOR.CCdvGen.montaComboCredenciado(Me.cbCredenciado, False, SELTETOR.tpSituacao.Ativado)
                Me.cbRemetente.ReadOnly = True
                Me.dtgNotaFiscalEntrada.CheckBoxes = False
                Me.gbCDV.Visible = False
                Me.pnRemetente.Left = Me.gbCDV.Left
            End If


            Me.mNotaFiscalRN = CType(Servidor.FunServ.CreateObjWebService(GetType(SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImplClient)), SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImplClient)
            Me.mPropLista = New SELTETOR.CdvNotaFiscalWS.propriedadesLista()
            ' Page size of 50 rows. Localizar enables the "more" button only when a page comes
            ' back full.
            Me.mPropLista.quantidade = 50
            Me.mPropLista.primeiro = 0

            ' CNPJ is the starting document type, which matches the rbCNPJ selection that
            ' BotaoLimparClick restores.
            Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ

            Me.dtgNotaFiscalEntrada.Colunas("DataDigitacao").Width = 130

            'Verificando permissões
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjNovo").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "INCLUIR"))
            ' Each menu item is bound to an action permission of the "CDV" permission object.
            ' HabilitaItensMenuLista then toggles Enabled based on the selection.
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "CONSULTAR"))
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEditar").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "ALTERAR"))
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjExcluir").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "EXCLUIR"))
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincular").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR"))
            ' Listing invoice items is offered only without a CDV login, matching the Not
            ' CDVLogado condition in HabilitaItensMenuLista.
            If Not SELTETOR.CCdvGen.CDVLogado Then
                Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarItensNF").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALITEM", "CONSULTAR"))
            Else
                Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarItensNF").Visible = False
            End If


            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarPecas").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "PESQUISAR"))
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEstoque").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "PESQUISAR"))

            ' Must run last, because it reads the panel heights and visibility set above.
            Me.DimensionarPaineis()

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs before a search is sent. It clears earlier errors, fully validates the CPF/CNPJ,
    ''' requires a credential when no CDV is logged in and checks both date ranges, all recording
    ''' into prValidacao.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoLocalizarValida(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgNotaFiscalEntrada.BotaoLocalizarValida
        Try
            Dim dthDigitacaoDe As NorteNix.Controls.Gerais.prDataHora = Nothing
            Dim dthDigitacaoAte As NorteNix.Controls.Gerais.prDataHora = Nothing
            Dim dthEmissaoDe As NorteNix.Controls.Gerais.prDataHora = Nothing
            Dim dthEmissaoAte As NorteNix.Controls.Gerais.prDataHora = Nothing

            Me.prValidacao.Clear()
            ' The return value is not needed here, because a failure is recorded as an error in
            ' prValidacao and counted below.
            validaCNPJCPFNotaFiscal(False)
            If Not SELTETOR.CCdvGen.CDVLogado Then
                If String.IsNullOrEmpty(Me.cbCredenciado.Text.Trim) Then
                    Me.prValidacao.SetError(Me.cbCredenciado, "Informe o Credenciado.")
                End If
            End If

            Me.CdvNotaFiscalCompra.ValidarPeriodo_Emissao(Me.prValidacao)

            Me.CdvNotaFiscalCompra.ValidarPeriodo_Digitacao(Me.prValidacao)

            ' Any recorded error sets bCancelaEnvio. Example: a blank credential for a non-CDV
            ' user gives Count = 1, so the send is cancelled.
            e.bCancelaEnvio = Me.prValidacao.Count > 0

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Dispatches grid menu actions on the selected row. Row-based cases rely on
    ''' HabilitaItensMenuLista enabling them only when exactly one row is selected, while
    ''' "mnuPRLObjNovo" ignores the row.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgNotaFiscalEntrada.ItemMenuClicado
        Try
            Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            notaFiscalED = CType(Me.dtgNotaFiscalEntrada.ItemEDSelecionado, SELTETOR.CdvNotaFiscalWS.notaFiscalED)
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    ' Details open non-modally, passing the first selected cell's text as the
                    ' third argument.
                    Dim frmDetalhes As New frmNotaFiscalEntrada(SELTETOR.tpAcaoTela.Detalhar, notaFiscalED.nroIntNotaFiscal, Me.dtgNotaFiscalEntrada.SelectedItem(0).ToString)
                    Util.FunGen.ShowForm(frmDetalhes, False)
                Case "mnuPRLObjEditar"
                    ' Stored in frmNotaEntrada so its notaFicalAtualizada event refreshes this
                    ' list after saving.
                    Me.frmNotaEntrada = New frmNotaFiscalEntrada(SELTETOR.tpAcaoTela.Alterar, notaFiscalED.nroIntNotaFiscal, Servidor.FunServ.getMTM.Cliente)
                    Util.FunGen.ShowForm(Me.frmNotaEntrada, True)

                Case "mnuPRLObjNovo"
                    Me.frmNotaEntrada = New frmNotaFiscalEntrada()
                    Util.FunGen.ShowForm(Me.frmNotaEntrada, True)
                Case "mnuPRLObjExcluir"
                    Me.Excluir(notaFiscalED)
                Case "mnuPRLObjFinalizar"
                    Me.Finalizar(notaFiscalED)
                Case "mnuPRLObjEstoque"

                    Dim objAM As Object
                    ' Loaded by name and used through Object, so EstoqueLista is a late-bound call
                    ' on whatever object the loader returns.
                    objAM = Util.FunGen.getManutAM.PegaAutoModulo("MIVOVIA")
                    If (Not objAM Is Nothing) Then

                        ' MIVOVIA lists by the SoapWS invoice type, so the invoice is copied across first.
                        Dim notaFiscalSoapED As Object = New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
                        Util.FunGen.ClonarObjeto(notaFiscalSoapED, notaFiscalED)
                        objAM.EstoqueLista(notaFiscalSoapED)
                    Else
                        ' Reached when the loader returns Nothing.
                        Util.FunGen.Aviso("Erro carregando automódulo MIVOVIA")
                    End If
                    Exit Sub
                Case "mnuPRLObjListarPecas"

                    Dim frmLista As New FrmEstoqueEntradaLista(notaFiscalED, True)
                    ' The list form is shown only if its constructor did not already dispose it.
                    If Not frmLista.IsDisposed Then
                        Util.FunGen.ShowForm(frmLista, False)
                    End If
                Case "mnuPRLObjVincularItemNotaFiscal"
                    Dim frmLista As New FrmItensNotaFiscalCompra(notaFiscalED)
                    Util.FunGen.ShowForm(frmLista, False)
                Case "mnuPRLObjVincularSucata"
                    Dim frmLista As New FrmEstoqueEntradaPorSucata(notaFiscalED)
                    ' Shown only when the form's constructor reports success through RetornoForm.
                    If frmLista.RetornoForm Then
                        Util.FunGen.ShowForm(frmLista, False)
                    End If
                Case "mnuPRLObjVincularComponente"
                    Dim frmLista As New FrmEstoqueEntradaPorComponente(notaFiscalED)
                    Util.FunGen.ShowForm(frmLista, False)
                Case "mnuPRLObjVincularCodBarras"
                    Dim frmlista As New FrmComponentePassivo
                    Util.FunGen.ShowForm(frmlista, False)
                Case "mnuPRLObjListarItensNF"
                    Dim frmLista As New FrmItensNotaFiscalCompra(notaFiscalED)
                    Util.FunGen.ShowForm(frmLista, False)
            End Select
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid columns that need formatting from the row's notaFiscalED. Columns not named
    ''' here are left unchanged.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgNotaFiscalEntrada.CellAddValue
        Try

            Select Case e.ColunaED.Name
                Case "Remetente"
                    Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED

                    notaFiscalED = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalWS.notaFiscalED)

                    e.ValorCelula = notaFiscalED.nomePessoa.ToString()
                Case "CNPJCPF"
                    Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED

                    notaFiscalED = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalWS.notaFiscalED)

                    e.ValorCelula = notaFiscalED.nroCnpjcpf.ToString()
                Case "NumeroSerie"
                    Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED

                    notaFiscalED = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalWS.notaFiscalED)

                    ' Example: nroNumero 1234 and nroSerie 1 give "1234/1".
                    e.ValorCelula = notaFiscalED.nroNumero.ToString() & "/" & notaFiscalED.nroSerie.ToString()
                Case "DataEmissao"
                    Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED

                    notaFiscalED = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalWS.notaFiscalED)

                    ' Short date in the current culture's format, with no time part.
                    e.ValorCelula = FormatDateTime(notaFiscalED.dthEmissao, DateFormat.ShortDate)

                Case "DataDigitacao"
                    Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED

                    notaFiscalED = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalWS.notaFiscalED)


                    ' When controlePropriedades is Nothing the cell is left unset, so the entry
                    ' date appears empty.
                    If Not notaFiscalED.controlePropriedades Is Nothing Then
                        e.ValorCelula = FormatDateTime(notaFiscalED.controlePropriedades.ctrDthInc, DateFormat.ShortDate)
                    End If
            End Select
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Handles both radio buttons, so one switch raises it twice (once for unchecking, once for
    ''' checking). Both calls end in the same state.
    ''' </summary>
    Private Sub rbCPF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCNPJ.CheckedChanged, rbCPF.CheckedChanged
        Try
            If Me.rbCPF.Checked Then
                Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
            Else

                Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
            End If
            Me.prValidacao.RemoveError(Me.txtCPFCNPJ)

            ' A document-type switch made by the user clears the chosen supplier and moves focus
            ' to the field. During a supplier-driven switch the flag keeps the selection.
            If Not Me.bComboRemetenteSelecionado Then
                Me.cbRemetente.SelectedIndex = -1
                Me.txtCPFCNPJ.Focus()
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' A change in the supplier-kind filter rebuilds the supplier combo. This also clears the
    ''' CPF/CNPJ text inside MontaComboFornecedores.
    ''' </summary>
    Private Sub CheckFornecedorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCDV.CheckedChanged, rbNaoCDV.CheckedChanged, rbTodos.CheckedChanged
        Try
            MontaComboFornecedores()
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' New search: always starts from the first page.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalEntrada.BotaoLocalizarEnvia
        Try
            Me.dtgNotaFiscalEntrada.ListClear()
            Localizar(False)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Next page: keeps the current offset in mPropLista.primeiro.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalEntrada.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' A row counts as selected only when exactly one item is checked and its object is not
    ''' Nothing. With no such row the defaults are bDigitadaFinalizada False and bNotaAtivada True.
    ''' Example: a CDV user with one row where tpSituacao = "A" and indDigitacaoFinalizada = "N"
    ''' gets Editar, Excluir, ListarPecas and Vincular enabled, and ListarItensNF and Estoque
    ''' disabled.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalEntrada.HabilitaItensMenuLista
        Try
            Dim somenteUmItemSelecionado = If(Me.dtgNotaFiscalEntrada.ContaItensSelecionados = 1 AndAlso Not Me.dtgNotaFiscalEntrada.ItemEDSelecionado Is Nothing, True, False)
            Dim bDigitadaFinalizada, bNotaAtivada As Boolean
            bDigitadaFinalizada = False
            bNotaAtivada = True
            If (somenteUmItemSelecionado) Then
                Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED
                notaFiscalED = CType(Me.dtgNotaFiscalEntrada.ItemEDSelecionado, SELTETOR.CdvNotaFiscalWS.notaFiscalED)
                ' Plain equality on one-letter codes: only "S" counts as finalized and only "A" as
                ' active.
                bDigitadaFinalizada = notaFiscalED.indDigitacaoFinalizada = ("S")
                bNotaAtivada = notaFiscalED.tpSituacao = ("A")
            End If

            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjNovo").Enabled = SELTETOR.CCdvGen.CDVLogado
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjDetalhes").Enabled = somenteUmItemSelecionado
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEditar").Enabled = somenteUmItemSelecionado And SELTETOR.CCdvGen.CDVLogado And bNotaAtivada
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjExcluir").Enabled = somenteUmItemSelecionado And SELTETOR.CCdvGen.CDVLogado
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarPecas").Enabled = somenteUmItemSelecionado And SELTETOR.CCdvGen.CDVLogado
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincular").Enabled = somenteUmItemSelecionado And SELTETOR.CCdvGen.CDVLogado And bNotaAtivada
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarItensNF").Enabled = somenteUmItemSelecionado And Not SELTETOR.CCdvGen.CDVLogado And bNotaAtivada
            ' Stock access ignores the login kind and needs only a single finalized row.
            Me.dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEstoque").Enabled = somenteUmItemSelecionado And bDigitadaFinalizada

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the list and the search fields, restores the default radios and errors, and then sets
    ''' bCancelaLimpezaAutomatica so the grid skips its own clearing.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgNotaFiscalEntrada.BotaoLimparClick
        Try
            If Me.dtgNotaFiscalEntrada.ContaItens > 0 Then
                Me.dtgNotaFiscalEntrada.ListClear()
            End If
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)
            ' Checking rbTodos when it was unchecked raises CheckFornecedorChanged, which rebuilds
            ' the supplier combo.
            Me.rbTodos.Checked = True
            Me.rbCNPJ.Checked = True
            Me.prValidacao.Clear()
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' When a supplier is picked, looks that person up by id (with tpSituacao "T") and copies its
    ''' document type and number into the CPF/CNPJ filter. Only the first returned row is used, and
    ''' Finally always clears the flag.
    ''' </summary>
    Private Sub cbRemetente_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbRemetente.SelectedIndexChanged
        Try
            Me.bComboRemetenteSelecionado = True
            ' Clearing the text raises txtCPFCNPJ_TextChanged. The flag set just above stops that
            ' handler from resetting this combo.
            Me.txtCPFCNPJ.Text = String.Empty
            ' A selection without a positive Value skips the lookup, leaving the document field
            ' empty.
            If (Me.cbRemetente.Value > 0) Then
                Dim pessoaRN As SELTETOR.CdvPessoaWS.CdvPessoaRNImplClient = CType(Servidor.FunServ.CreateObjWebService(GetType(SELTETOR.CdvPessoaWS.CdvPessoaRNImplClient)), SELTETOR.CdvPessoaWS.CdvPessoaRNImplClient)
                Dim propLista As New SELTETOR.CdvPessoaWS.propriedadesLista()
                Dim pessoaED As New SELTETOR.CdvPessoaWS.pessoaED()

                pessoaED.nroIntPessoa = CType(Me.cbRemetente.Value, Long)
                pessoaED.nroIntPessoaSpecified = True
                pessoaED.tpSituacao = "T"

                Dim retorno As SELTETOR.CdvPessoaWS.pessoaED() = pessoaRN.lista(pessoaED, propLista)

                If Not retorno Is Nothing Then
                    Me.bComboRemetenteSelecionado = True
                    ' tpPessoa "F" selects CPF and any other value selects CNPJ. The radio handler
                    ' this fires sees the flag and keeps the selection.
                    If (retorno(0).tpPessoa = "F") Then
                        Me.rbCPF.Checked = True
                    Else
                        Me.rbCNPJ.Checked = True
                    End If
                    ' Written after the radio change, so the field's Tipo already matches the
                    ' number being set.
                    Me.txtCPFCNPJ.Text = retorno(0).nroCnpjcpf.ToString
                End If
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        Finally
            Me.bComboRemetenteSelecionado = False
        End Try
    End Sub

    ''' <summary>
    ''' Validates in partial mode on each keystroke, so errors appear only once the length is
    ''' complete. Emptying the field by hand also clears the supplier selection.
    ''' </summary>
    Private Sub txtCPFCNPJ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPFCNPJ.TextChanged
        validaCNPJCPFNotaFiscal(True)
        If Not Me.bComboRemetenteSelecionado Then
            If String.IsNullOrEmpty(Me.txtCPFCNPJ.Text) Then
                Me.cbRemetente.SelectedIndex = -1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving the field applies full validation to any non-empty text.
    ''' </summary>
    Private Sub txtCPFCNPJ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPFCNPJ.Leave
        validaCNPJCPFNotaFiscal(False)
    End Sub

    ''' <summary>
    ''' Suppresses Enter so the key press goes no further.
    ''' </summary>
    Private Sub txtNumero_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reloads from the first page whenever the opened invoice form reports a change. The arguments
    ''' are not used.
    ''' </summary>
    Private Sub frmNotaEntrada_notaFicalAtualizada(ByVal tpTela As SELTETOR.tpAcaoTela, ByVal objNota As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) Handles frmNotaEntrada.notaFicalAtualizada
        Try
            Me.dtgNotaFiscalEntrada.ListClear()
            Localizar(False)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Erasing the supplier text also erases the CPF/CNPJ filter derived from it.
    ''' </summary>
    Private Sub cbRemetente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbRemetente.TextChanged

        If String.IsNullOrEmpty(Me.cbRemetente.Text) Then
            Me.txtCPFCNPJ.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Only without a CDV login: a credential change empties the supplier combo and locks it. It is
    ''' refilled for the new credential and unlocked only when the credential text is not blank.
    ''' </summary>
    Private Sub cbCredenciado_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCredenciado.SelectedValueChanged
        Try
            If Not SELTETOR.CCdvGen.CDVLogado Then
                Me.cbRemetente.Clear()
                Me.cbRemetente.ReadOnly = True
                If Not String.IsNullOrEmpty(Me.cbCredenciado.Text.Trim) Then
                    Me.MontaComboFornecedores()
                    Me.cbRemetente.ReadOnly = False
                End If
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Picker mode: captures the selection that the parameterized constructor returns to its
    ''' caller.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoOkClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles dtgNotaFiscalEntrada.BotaoOkClick
        Try
            If (Me.dtgNotaFiscalEntrada.ContaItensSelecionados = 1 AndAlso Not Me.dtgNotaFiscalEntrada.ItemEDSelecionado Is Nothing) Then
                Me.m_NFSelecionada = CType(Me.dtgNotaFiscalEntrada.ItemEDSelecionado, SELTETOR.CdvNotaFiscalWS.notaFiscalED)
            Else
                Me.m_NFSelecionada = Nothing
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation using nroNumeroInformadoCdv, deletes through the service and reloads
    ''' from the first page. A service exception goes to TrataErro and the list is left as it was.
    ''' </summary>
    Private Sub Excluir(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED)
        Try

            If (MsgBox("Deseja realmente excluir a nota de código: " & notaFiscalED.nroNumeroInformadoCdv & "?", MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes) Then

                Me.mNotaFiscalRN.excluiNotaCompra(notaFiscalED)

                MsgBox("Exclusão efetuada com sucesso.", MsgBoxStyle.OkOnly, "Confirmação de Operação")
                Me.dtgNotaFiscalEntrada.ListClear()
                Localizar(False)
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
  
    ''' <summary>
    ''' Same confirm, call, reload sequence as Excluir, but calls the service's finalizar.
    ''' </summary>
    Private Sub Finalizar(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED)
        Try

            If (MsgBox("Deseja realmente finalizar a nota de código: " & notaFiscalED.nroNumeroInformadoCdv & "?", MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes) Then

                Me.mNotaFiscalRN.finalizar(notaFiscalED)
                MsgBox("Finalização efetuada com sucesso.", MsgBoxStyle.OkOnly, "Confirmação de Operação")
                Me.dtgNotaFiscalEntrada.ListClear()
                Localizar(False)
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a notaFiscalPesqED from the filled filters, plus a caption that repeats them for the
    ''' grid's criteria bar, and fetches one page. With bMais False the list is cleared and the
    ''' offset reset to 0. With True the next page is added to the rows already shown.
    ''' </summary>
    Public Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim objFiltro As SELTETOR.CdvNotaFiscalWS.notaFiscalPesqED = New SELTETOR.CdvNotaFiscalWS.notaFiscalPesqED
            ' Created up front so the supplier filters below can be set without a null check.
            objFiltro.pessoa = New SELTETOR.CdvNotaFiscalWS.pessoaED()

            If Not bMais Then
                If Me.dtgNotaFiscalEntrada.ContaItens > 0 Then
                    Me.dtgNotaFiscalEntrada.ListClear()
                End If
                Me.mPropLista.primeiro = 0
            End If

            Dim ordNotaFiscal As New SELTETOR.CdvNotaFiscalWS.ordem()
            ordNotaFiscal.propriedade = "nroNumeroInformadoCdv"
            ordNotaFiscal.crescente = True

            ' The same ascending order is sent on every call, so consecutive pages stay consistent
            ' with their offsets.
            Me.mPropLista.ordenacao = New SELTETOR.CdvNotaFiscalWS.ordem() {ordNotaFiscal}

            Dim sb As New StringBuilder
            ' The enabled combo means no CDV login, and its text is used. With a CDV login the
            ' client code from getMTM is used and left out of the caption.
            If Me.cbCredenciado.Enabled Then
                If Not String.IsNullOrEmpty(Me.cbCredenciado.Text) Then
                    objFiltro.codCredenciado = Me.cbCredenciado.Text.Trim
                    sb.Append("Credenciado: ")
                    sb.Append(Me.cbCredenciado.Text.Trim)
                    sb.AppendLine()
                End If
            ElseIf SELTETOR.CCdvGen.CDVLogado Then
                objFiltro.codCredenciado = Servidor.FunServ.getMTM.Cliente
            End If

            If Not String.IsNullOrEmpty(Me.cbRemetente.Text) Then
                ' Text that matches a combo entry is resolved to that person's id. Any other text
                ' is sent as a name filter. The caption shows the text either way.
                If Me.cbRemetente.IndexOfText(Me.cbRemetente.Text) > -1 Then
                    Me.cbRemetente.SelectedIndex = Me.cbRemetente.IndexOfText(Me.cbRemetente.Text)
                    objFiltro.pessoa.nroIntPessoa = CType(Me.cbRemetente.Value, Long)
                    objFiltro.pessoa.nroIntPessoaSpecified = True

                Else
                    objFiltro.pessoa.nomePessoa = Me.cbRemetente.Text
                End If
                sb.Append("Fornecedor: ")
                sb.Append(Me.cbRemetente.Text.Trim)
                sb.AppendLine()
            End If

            If Not String.IsNullOrEmpty(Me.txtCPFCNPJ.Text) Then
                objFiltro.pessoa.nroCnpjcpf = Me.txtCPFCNPJ.Text.Trim
                sb.Append("CNPJ/CPF: ")
                sb.Append(Me.txtCPFCNPJ.Text.Trim)
                sb.AppendLine()
            End If

            If Not String.IsNullOrEmpty(Me.CdvNotaFiscalCompra.Numero) Then
                objFiltro.nroNumero = CdvNotaFiscalCompra.Numero.Trim
                objFiltro.nroNumeroSpecified = True
                sb.Append("Número Nota Fiscal: ")
                sb.Append(Me.CdvNotaFiscalCompra.Numero.Trim)
                sb.AppendLine()
            End If

            If Not String.IsNullOrEmpty(Me.CdvNotaFiscalCompra.Serie) Then
                objFiltro.nroSerie = Me.CdvNotaFiscalCompra.Serie.Trim
                sb.Append("Série Nota Fiscal: ")
                sb.Append(Me.CdvNotaFiscalCompra.Serie.Trim)
                sb.AppendLine()
            End If

            ' Dates that IsDate rejects are left out of the query. The ranges were already checked
            ' in BotaoLocalizarValida.
            If (IsDate(Me.CdvNotaFiscalCompra.DataEmissao)) Then
                objFiltro.dtEmissaoIni = Me.CdvNotaFiscalCompra.DataEmissao.Trim
                objFiltro.dtEmissaoIniSpecified = True
                sb.Append("Data emissão: ")
                sb.Append(Me.CdvNotaFiscalCompra.DataEmissao.Trim)
                sb.AppendLine()
            End If

            If (IsDate(Me.CdvNotaFiscalCompra.DataEmissaoAte)) Then
                objFiltro.dtEmissaoFim = Me.CdvNotaFiscalCompra.DataEmissaoAte.Trim
                objFiltro.dtEmissaoFimSpecified = True
                sb.Append("Data emissão até: ")
                sb.Append(Me.CdvNotaFiscalCompra.DataEmissaoAte.Trim)
                sb.AppendLine()
            End If

            If (IsDate(Me.CdvNotaFiscalCompra.DataDigitacao)) Then
                objFiltro.dtDigitacaoIni = Me.CdvNotaFiscalCompra.DataDigitacao.Trim
                objFiltro.dtDigitacaoIniSpecified = True
                sb.Append("Data digitação: ")
                sb.Append(Me.CdvNotaFiscalCompra.DataDigitacao.Trim)
                sb.AppendLine()
            End If

            If (IsDate(Me.CdvNotaFiscalCompra.DataDigitacaoAte)) Then
                objFiltro.dtDigitacaoFim = Me.CdvNotaFiscalCompra.DataDigitacaoAte.Trim
                objFiltro.dtDigitacaoFimSpecified = True
                sb.Append("Data digitação até: ")
                sb.Append(Me.CdvNotaFiscalCompra.DataDigitacaoAte.Trim)
                sb.AppendLine()
            End If

            ' The type code goes into the query, while the caption shows its display name.
            If Not String.IsNullOrEmpty(Me.CdvNotaFiscalCompra.Ind_Tipo) Then
                objFiltro.tpNotaFiscal = Me.CdvNotaFiscalCompra.Ind_Tipo
                sb.Append("Tipo Nota Fiscal: ")
                sb.Append(Me.CdvNotaFiscalCompra.Nome_Tipo.Trim)
                sb.AppendLine()
            End If

            If Not String.IsNullOrEmpty(Me.CdvNotaFiscalCompra.Codigo) Then
                objFiltro.nroNumeroInformadoCdv = Me.CdvNotaFiscalCompra.Codigo
                sb.Append("Código Nota Fiscal: ")
                sb.Append(Me.CdvNotaFiscalCompra.Codigo.Trim)
                sb.AppendLine()
            End If


            ' Fixed values sent with every search, whatever the filters.
            objFiltro.tpSituacao = "T"
            objFiltro.tpOperacao = "C"
            sb.AppendLine()
            Me.dtgNotaFiscalEntrada.BarraCriteriosInfoMsg = sb.ToString
            Dim listaNotaFiscal As SELTETOR.CdvNotaFiscalWS.notaFiscalED() = Me.mNotaFiscalRN.lista(objFiltro, Me.mPropLista)
            If Not listaNotaFiscal Is Nothing Then
                If (listaNotaFiscal.Length > 0) Then
                    Me.dtgNotaFiscalEntrada.AddElemento(listaNotaFiscal)
                    Me.dtgNotaFiscalEntrada.AjustaTamanhoColunas()
                    ' Offset trace: a first page of 50 moves primeiro from 0 to 50 and keeps
                    ' "more" enabled. A following page of 20 moves it to 100 and disables "more"
                    ' because 20 <> 50.
                    Me.mPropLista.primeiro += Me.mPropLista.quantidade
                    Me.dtgNotaFiscalEntrada.BotaoRodapeEnabled = Me.mPropLista.quantidade = listaNotaFiscal.Length
                Else
                    ' The warning is shown only for a new search. An empty extra page just
                    ' disables the "more" button.
                    If Not bMais Then
                        Util.FunGen.Aviso("Nenhuma nota fiscal de compra encontrada.")
                    End If
                    Me.dtgNotaFiscalEntrada.BotaoRodapeEnabled = False
                End If
            Else
                If Not bMais Then
                    Util.FunGen.Aviso("Nenhuma nota fiscal de compra encontrada.")
                End If
                Me.dtgNotaFiscalEntrada.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the CPF/CNPJ filter and its error, then reloads the supplier combo with active
    ''' suppliers of the current credential. The radio picks the flag: rbCDV sends "S", rbNaoCDV "N"
    ''' and rbTodos "T".
    ''' </summary>
    Private Sub MontaComboFornecedores()
        Try
            Me.txtCPFCNPJ.Text = String.Empty
            Me.prValidacao.RemoveError(Me.txtCPFCNPJ)

            ' Without a CDV login a credential must be selected at an index above 0. Otherwise the
            ' combo is left as it is.
            If SELTETOR.CCdvGen.CDVLogado Or Me.cbCredenciado.SelectedIndex > 0 Then

                If Me.rbCDV.Checked Then
                    ' The credential is getMTM.Cliente for a CDV login and the credential combo
                    ' text otherwise. IIf evaluates both arguments before choosing.
                    SELTETOR.CCdvGen.montaComboFornecedor(Me.cbRemetente, IIf(SELTETOR.CCdvGen.CDVLogado, Servidor.FunServ.getMTM.Cliente, Me.cbCredenciado.Text), True, SELTETOR.tpSituacao.Ativado, "S"c)
                ElseIf Me.rbNaoCDV.Checked Then
                    SELTETOR.CCdvGen.montaComboFornecedor(Me.cbRemetente, IIf(SELTETOR.CCdvGen.CDVLogado, Servidor.FunServ.getMTM.Cliente, Me.cbCredenciado.Text), True, SELTETOR.tpSituacao.Ativado, "N"c)
                ElseIf Me.rbTodos.Checked Then
                    SELTETOR.CCdvGen.montaComboFornecedor(Me.cbRemetente, IIf(SELTETOR.CCdvGen.CDVLogado, Servidor.FunServ.getMTM.Cliente, Me.cbCredenciado.Text), True, SELTETOR.tpSituacao.Ativado, "T"c)
                End If

            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' In partial mode (validaTamanho True, used while typing) a CNPJ is checked only once the text
    ''' is longer than 11 characters and a CPF only at exactly 11. Otherwise any non-empty text is
    ''' checked. Returns False and records an error when the check fails. Example: CNPJ mode with 8
    ''' characters typed is not checked yet. An exception is passed to TrataErro and the function
    ''' returns False.
    ''' </summary>
    Private Function validaCNPJCPFNotaFiscal(ByVal validaTamanho As Boolean) As Boolean
        Try
            Me.prValidacao.RemoveError(Me.txtCPFCNPJ)
            If (Me.rbCNPJ.Checked) Then
                If (Not validaTamanho And Not String.IsNullOrEmpty(Me.txtCPFCNPJ.Text)) _
                    Or (validaTamanho And Me.txtCPFCNPJ.Text.Length > 11) Then

                    If (Not Util.FisJur.ValidaCNPJ(Me.txtCPFCNPJ.Text)) Then
                        Me.prValidacao.SetError(Me.txtCPFCNPJ, "Campo 'CNPJ' deve ser válido.")
                        Return False
                    End If
                End If
            ElseIf (Me.rbCPF.Checked) Then
                If (Not validaTamanho And Not String.IsNullOrEmpty(Me.txtCPFCNPJ.Text)) _
                    Or (validaTamanho And Me.txtCPFCNPJ.Text.Length = 11) Then
                    'Valida o CPF somente se o tamanho for igual a 11.
                    If (Not Util.FisJur.ValidaCPF(Me.txtCPFCNPJ.Text)) Then
                        Me.prValidacao.SetError(Me.txtCPFCNPJ, "Campo 'CPF' deve ser válido.")
                        Return False
                    End If
                End If
            End If

            If Not validaTamanho Then
                Me.prValidacao.RemoveError(Me.txtCPFCNPJ)
            End If
            Return True
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Function


    ''' <summary>
    ''' Stacks the filter group boxes vertically, makes them the same width and derives the criteria
    ''' bar height from the result. It depends on the CDVLogado layout set in the constructor.
    ''' </summary>
    Private Sub DimensionarPaineis()

        ' Stretches the supplier box to enclose gbCnpjCpf, with a 15-pixel margin below it.
        Me.gbFornecedor.Height = (Me.gbCnpjCpf.Location.Y + Me.gbCnpjCpf.Height) - Me.gbFornecedor.Location.Y + 15

        ' Places the invoice filter control 3 pixels below the supplier box, and then sizes
        ' pnFiltros to cover it plus 8 pixels.
        Me.CdvNotaFiscalCompra.Location = New System.Drawing.Point(Me.CdvNotaFiscalCompra.Location.X, Me.gbFornecedor.Location.Y + Me.gbFornecedor.Height + 3)
        Me.pnFiltros.Height = Me.CdvNotaFiscalCompra.Location.Y + Me.CdvNotaFiscalCompra.Height + 3 - Me.pnFiltros.Location.Y + 5

        Dim alturaTotalFiltros As Integer
        Dim controlsBaseLargura() As Integer = {Me.gbFornecedor.Width, _
                                                Me.CdvNotaFiscalCompra.Width}

        ' Both boxes take the larger of the two widths minus 2. Example: widths 500 and 520 both
        ' become 518.
        Dim maior As Integer = 0
        For i As Integer = 0 To controlsBaseLargura.Length - 1
            If controlsBaseLargura(i) > maior Then
                maior = controlsBaseLargura(i)
            End If
        Next

        Me.gbFornecedor.Width = maior - 2
        Me.CdvNotaFiscalCompra.MinLarguraGB = maior - 2

        If Not SELTETOR.CCdvGen.CDVLogado Then
            ' alturaTotalFiltros starts at 0. Example without a CDV login, with pnCredenciado 40
            ' high and pnFiltros 200 high: pnFiltros grows to 230 and the bar height is 50 + 260 =
            ' 310. With a CDV login it would be 200 + 30 = 230.
            alturaTotalFiltros = alturaTotalFiltros + (Me.pnCredenciado.Height + 10)
            Me.pnFiltros.Height = Me.pnFiltros.Height + 30
        End If

        alturaTotalFiltros = alturaTotalFiltros + (Me.pnFiltros.Height + 30)
        Me.dtgNotaFiscalEntrada.BarraCriteriosAltura = alturaTotalFiltros
    End Sub

End Class
