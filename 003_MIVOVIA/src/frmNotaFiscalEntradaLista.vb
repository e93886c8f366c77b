' Lists incoming purchase and transfer fiscal notes fetched from the notes SOAP service in a paged
' grid, and opens follow-up screens for the selected note. A search starts in the grid's
' validation event, continues in Localizar, which turns the filter controls into a search object
' plus a readable criteria summary, and stores the returned evaluation array that CellAddValue
' later reads for the Anexos and Avaliador columns. mPropLista holds the paging state shared by a
' new search and the "more" button. The second constructor turns the same screen into a modal
' picker whose choice is copied back through a ByRef argument once the OK handler has stored it.
' Child forms held in WithEvents fields raise update events that trigger a fresh search from the
' first page.
Imports SELTETOR
Imports NorteNix
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
Imports NorteNix.Util
Imports NorteNix.Controls.Listas
Imports SELTETOR.CCdvGen
Imports System.Text
Imports SELTETOR.CdvEstoqueSoapWS.estoquePesqED
Imports NorteNix.Controls.Gerais
Imports NorteNix.Servidor
Imports SELTETOR.CdvPropriedades


Public Class frmNotaFiscalEntradaLista
#Region "Declarações Gerais"
    ''' <summary>
    ''' Created once in the constructor and shared by the search, delete, attachment check and
    ''' evaluation refresh calls below.
    ''' </summary>
    Private mNotaFiscalRN As CdvNotaFiscalSoapWS.NotaFiscalSoapClient
    Private mPessoaRN As SELTETOR.CdvPessoaSoapWS.PessoaSoapClient
    ''' <summary>
    ''' Paging state sent with every search: tamanho is the page size (50) and inicio the offset,
    ''' reset to 0 by a new search and advanced by 50 after each non-empty page.
    ''' </summary>
    Private mPropLista As propLista
    ''' <summary>
    ''' In picker mode this holds the note handed back to the caller; it starts as the caller's
    ''' object and is replaced by the OK handler with the selected row or Nothing.
    ''' </summary>
    Private m_NFSelecionada As New CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' Declared WithEvents so that saving a new or edited note raises notaFicalAtualizada, which
    ''' reloads the list.
    ''' </summary>
    Private WithEvents frmNotaEntrada As frmNotaFiscalEntrada
    ''' <summary>
    ''' Kept in fields rather than locals so their notaFiscalAtualizada events can be handled by
    ''' notaFiscalAtualizada below.
    ''' </summary>
    Private WithEvents mFrmEstoqueEntradaPorComponente As FrmEstoqueEntradaPorComponente
    Private WithEvents mFrmEstoqueEntradaPorSucata As FrmEstoqueEntradaPorSucata
    ''' <summary>
    ''' Evaluated once when the form is created; because VB's And does not short-circuit,
    ''' BloqueioDataLegado is called even when CdvIntegrado_Entrada is False.
    ''' </summary>
    Private bDataBloqueio As Boolean = CdvIntegrado_Entrada And BloqueioDataLegado(DateTime.Now.ToShortDateString, 1)
#End Region

#Region "[novo] [detalhes] [localizar] [mais] [limpar] [ok]"

    ''' <summary>
    ''' Builds the filter area, adjusts layout to whether a CDV is logged in and whether the service
    ''' is local, gates each menu item by permission, fills the combos and finally sizes the panels.
    ''' </summary>
    Public Sub New()

        Try

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' The note filter control is used only for searching here, so its entry-type and
            ' observation fields are hidden.
            CdvNotaFiscalCompra.Inicializar()
            CdvNotaFiscalCompra.ExibeTipoEntrada = False
            CdvNotaFiscalCompra.ExibeObservacao = False
            CdvFornecedor.Inicializar(False)

            ' For a logged-in CDV the credenciado filter is usually its own code, so the filters
            ' panel is moved up into the credenciado panel's place.
            If SELTETOR.CCdvGen.CDVLogado Then
                'Tratamento para nao exibir mais nos Criterios o Credenciado
                pnFiltros.Top = pnCredenciado.Top
                ' This height is provisional; DimensionarPaineis at the end of the constructor
                ' sets BarraCriteriosAltura again.
                dtgNotaFiscalEntrada.BarraCriteriosAltura = (pnFiltros.Height + pnFiltros.Top)
                ' With a local service the logged-in user may still pick credenciados, so both
                ' range combos are shown and the filters panel is pushed back down below them.
                If bServicoLocal Then
                    pnCredenciado.Visible = True
                    cbCredenciado.Enabled = True
                    cbCredenciado.Visible = True
                    ' Both combos get the same list of active credenciados: the first is the start
                    ' of the range, the second its end.
                    montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.tpAtivo)

                    cbCredenciado2.Enabled = True
                    cbCredenciado2.Visible = True
                    montaComboCredenciado(cbCredenciado2, False, SELTETOR.tpSituacao.tpAtivo)

                    ' Leaves a 10 pixel gap between the credenciado panel and the filters.
                    pnFiltros.Top = pnCredenciado.Top + pnCredenciado.Height + 10
                Else
                    pnCredenciado.Visible = False
                    cbCredenciado.Enabled = False
                    cbCredenciado.Visible = False

                    cbCredenciado2.Enabled = False
                    cbCredenciado2.Visible = False
                End If
                cbAvaliador.Visible = False 'esta temporariamente inativo
                cbAvaliador.Enabled = False 'esta temporariamente inativo
                ' These columns are hidden for a logged-in CDV.
                dtgNotaFiscalEntrada.Colunas("Credenciado").Visible = False
                dtgNotaFiscalEntrada.Colunas("Avaliador").Visible = False

                ' Suppliers are loaded for the logged-in client code, the same code Localizar uses
                ' as the credenciado filter when the combo is disabled.
                CdvFornecedor.MontaComboFornecedores(Servidor.FunServ.getMTM.Cliente)
            Else
                ' Without a logged-in CDV both range combos are filled and the grid shows no row
                ' checkboxes.
                montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.tpAtivo)
                montaComboCredenciado(cbCredenciado2, False, SELTETOR.tpSituacao.tpAtivo)
                dtgNotaFiscalEntrada.CheckBoxes = False
            End If
            ' The foreign-origin filter is shown only to users holding that search permission;
            ' Localizar still reads its text even when hidden.
            Me.cbOrigemEstrangeiro.Visible = goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "PESQSUCESTRANGEIRAS").Autorizado

            ' CreateWS builds the client from its type; the same pattern is used for the stock
            ' client in HabilitaItensMenuLista.
            mNotaFiscalRN = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            mPropLista = New propLista
            ' 50 rows per page; inicio 0 starts at the first row.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

            CdvVeiculo.Inicializar()
            ' Allows the model to be typed as free text rather than only picked.
            CdvVeiculo.Modelo_TextoLivre = True

            dtgNotaFiscalEntrada.Colunas("DataDigitacao").Width = 130
            ' Each menu item is gated by its own permission code; HabilitaItensMenuLista later
            ' enables or disables them per selection.
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjNovo").SetaPermissao(goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "INCLUIR"))
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "CONSULTAR"))
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEditar").SetaPermissao(goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "ALTERAR"))
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjExcluir").SetaPermissao(goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "EXCLUIR"))

            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincular").SetaPermissao(goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR"))
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincularNfSaida").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "IMPORTAR"))
            ' The note-items list is available only when no CDV is logged in; for a logged-in CDV
            ' it is hidden entirely.
            If Not SELTETOR.CCdvGen.CDVLogado Then
                dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarItensNF").SetaPermissao(goPermObjAcao("CDV").getPermissao("NOTAFISCALITEM", "CONSULTAR"))
            Else
                dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarItensNF").Visible = False
            End If
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarPecas").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "PESQUISAR"))
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEstoque").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUE", "PESQUISAR"))
            ' For a logged-in CDV without the BaixaADelegarRFV activity, the two linking items are
            ' hidden.
            If SELTETOR.CCdvGen.CDVLogado AndAlso Not SELTETOR.CdvPropriedades.AtividadesGep.Contains(SELTETOR.enAtividadeGep.BaixaADelegarRFV) Then
                dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincularItemNotaFiscal").Visible = False
                dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincularSucata").Visible = False
            End If
            ' For one fixed client code the origin-document item does not get this permission; for
            ' all others it is gated like the rest.
            If Servidor.FunServ.getMTM.Cliente.Equals("TELTALIX") = False Then
                dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjDocOrigem").SetaPermissao(goPermObjAcao("CDV").getPermissao("NOTAFISCALORIGEM", "CONSULTAR"))
            End If

            ' The three origin combos share one analysis/approval list; the True argument is the
            ' same for all four combos.
            CCdvGen.montaComboAnaliseAprovado(cbOrigemNf, True)
            CCdvGen.montaComboAnaliseAprovado(cbOrigemSucata, True)
            CCdvGen.montaComboAnaliseAprovado(cbOrigemEstrangeiro, True)
            CCdvGen.montaComboAvaliadores(cbAvaliador, True)

            ' Runs last because it reads the final positions and sizes of the panels set above.
            DimensionarPaineis()

        Catch ex As Exception
            ' Any failure during setup is reported through TrataErro instead of propagating to the
            ' caller.
            FunGen.TrataErro(ex)
        End Try

    End Sub


    ''' <summary>
    ''' Picker mode: runs the full setup through Me.New, switches the grid to dialog mode, hides
    ''' every item that edits or opens other screens, shows the form, then writes the chosen note
    ''' back into the caller's variable.
    ''' </summary>
    Public Sub New(ByRef notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED, ByVal tpSituacao As SELTETOR.tpSituacao)

        Me.New()

        Try

            dtgNotaFiscalEntrada.Dialogo = True
            ' OK stays disabled until HabilitaItensMenuLista sees exactly one selected row.
            dtgNotaFiscalEntrada.BotaoOkEnabled = False

            Me.Text = "Selecionar Nota Fiscal de Compra/Transferência"
            ' If the user closes without OK, this original object is what the caller gets back.
            m_NFSelecionada = notaFiscalED

            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjNovo").Visible = False
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEditar").Visible = False 'editar

            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincular").Visible = False
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarItensNF").Visible = False

            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjExcluir").Visible = False

            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarPecas").Visible = False
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEstoque").Visible = False
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjDocOrigem").Visible = False

            ' The lines below read m_NFSelecionada once this call returns, so the caller receives
            ' whatever the OK handler stored.
            FunGen.ShowForm(Me, True)

            CdvFornecedor.Inicializar(False)

            ' Copies the result into the ByRef parameter; it is Nothing if OK ran without a single
            ' valid selection.
            notaFiscalED = m_NFSelecionada

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Runs before a search is sent: clears earlier errors, checks the credenciado range, lets the
    ''' note control check both date periods into the same provider, and cancels the send when any
    ''' error was set.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoLocalizarValida(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgNotaFiscalEntrada.BotaoLocalizarValida

        Try

            prValidacao.Clear()
            ' When the start combo is visible it is mandatory, even if no end is given.
            If cbCredenciado.Visible Then
                If String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
            End If
            If cbCredenciado2.Visible Then
                ' An end credenciado needs a start, and the start must not sort after it.
                If Not String.IsNullOrEmpty(cbCredenciado2.Text.Trim) Then
                    If String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then prValidacao.SetError(cbCredenciado, "Informe o credenciado inicial.")
                    ' This is a string comparison, not numeric: "20" against "100" compares "2"
                    ' with "1", so "20" counts as greater and the error is set.
                    If cbCredenciado.Text.Trim > cbCredenciado2.Text.Trim Then prValidacao.SetError(cbCredenciado2, "O credenciado final deve ser maior que o inicial.")
                End If
            End If

            CdvNotaFiscalCompra.ValidarPeriodo_Emissao(prValidacao)
            CdvNotaFiscalCompra.ValidarPeriodo_Digitacao(prValidacao)

            ' Count is the number of errors collected above; any error at all cancels the send.
            e.bCancelaEnvio = (prValidacao.Count > 0)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False and warns only when the selected row's Anexos cell is empty and the service
    ''' says this note needs its origin document; any non-empty Anexos value skips the service call
    ''' and returns True.
    ''' </summary>
    Private Function VerificarAnexos() As Boolean
        Dim sAnexos As String = dtgNotaFiscalEntrada.SelectedItem("Anexos")
        If String.IsNullOrEmpty(sAnexos) Then
            Dim notaFiscalED = CType(dtgNotaFiscalEntrada.ItemEDSelecionado, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            ' A True result from exigirDocumentoOrigem blocks the action that called this check.
            Dim bAnexou As Boolean = mNotaFiscalRN.exigirDocumentoOrigem(notaFiscalED.nroIntNotaFiscal)
            If bAnexou Then
                SELTETOR.CCdvGen.Aviso("Anexe o documento de origem da NF antes de prosseguir.", "Listar Estoque", MsgBoxStyle.OkOnly)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Dispatches each grid menu item by tool name; the selected note is cast once before the
    ''' Select, and actions that change the note or its stock run VerificarAnexos first.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_ItemMenuClicado(ByVal sender As Object, ByVal e As prDataGrid.ItemMenuClicadoEventArgs) Handles dtgNotaFiscalEntrada.ItemMenuClicado
        Try

            Dim notaFiscalED = CType(dtgNotaFiscalEntrada.ItemEDSelecionado, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)

            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    ' Details opens read-only and passes the first cell of the selected row, while
                    ' edit passes the logged-in client code instead.
                    Dim f As New frmNotaFiscalEntrada(SELTETOR.tpAcaoTela.Consultar, notaFiscalED.nroIntNotaFiscal, dtgNotaFiscalEntrada.SelectedItem(0).ToString)
                    FunGen.ShowForm(f, False)
                Case "mnuPRLObjEditar"
                    If Not VerificarAnexos() Then Exit Sub
                    ' Assigned to the WithEvents field so that saving raises notaFicalAtualizada
                    ' and reloads the list.
                    frmNotaEntrada = New frmNotaFiscalEntrada(SELTETOR.tpAcaoTela.Alterar, notaFiscalED.nroIntNotaFiscal, Servidor.FunServ.getMTM.Cliente)
                    FunGen.ShowForm(frmNotaEntrada, True)
                Case "mnuPRLObjNovo"
                    frmNotaEntrada = New frmNotaFiscalEntrada()
                    FunGen.ShowForm(frmNotaEntrada, True)
                Case "mnuPRLObjExcluir"
                    Excluir(notaFiscalED)
                Case "mnuPRLObjEstoque"
                    If Not VerificarAnexos() Then Exit Sub
                    ' The stock module is looked up by name at run time and called late-bound
                    ' through Object, so EstoqueLista is resolved only when this line runs;
                    ' Nothing leads to a warning.
                    Dim oEstoqueLista As Object = FunGen.getManutAM.PegaAutoModulo("MIVOVIA")
                    If oEstoqueLista IsNot Nothing Then
                        oEstoqueLista.EstoqueLista(notaFiscalED)
                    Else
                        SELTETOR.CCdvGen.Aviso("Erro carregando lista de estoque", "Listar Estoque", MsgBoxStyle.OkOnly)
                    End If
                Case "mnuPRLObjListarPecas"
                    ' The form is shown only if it did not dispose itself during construction.
                    Dim f As New FrmEstoqueEntradaLista(notaFiscalED, True)
                    If Not f.IsDisposed Then
                        FunGen.ShowForm(f, False)
                    End If
                Case "mnuPRLObjVincularNfSaida"
                    If Not VerificarAnexos() Then Exit Sub
                    ' Linking the outgoing note is done in the same edit screen, opened in Alterar
                    ' mode.
                    frmNotaEntrada = New frmNotaFiscalEntrada(SELTETOR.tpAcaoTela.Alterar, notaFiscalED.nroIntNotaFiscal, Servidor.FunServ.getMTM.Cliente)
                    FunGen.ShowForm(frmNotaEntrada, True)
                Case "mnuPRLObjVincularItemNotaFiscal"
                    If Not VerificarAnexos() Then Exit Sub
                    Try
                        ' Shown modally inside Using; after it closes, the note's evaluation is
                        ' fetched again and written straight into the selected row's Anexos and
                        ' Avaliador cells, so a later VerificarAnexos sees the new value without a
                        ' new search.
                        Using _frm As New FrmItensNotaFiscalCompra(notaFiscalED)
                            _frm.ShowDialog()

                            Dim retorno = mNotaFiscalRN.consultaAvaliacao(notaFiscalED.nroIntNotaFiscal)
                            dtgNotaFiscalEntrada.SelectedItem("Anexos") = retorno.avaliacao
                            dtgNotaFiscalEntrada.SelectedItem("Avaliador") = retorno.avaliador
                        End Using
                    Catch ex As Exception

                        Aviso("Erro desconhecido ao carregar a tela!", Me.Text, MsgBoxStyle.Exclamation)

                    End Try

                Case "mnuPRLObjVincularSucata"
                    If Not VerificarAnexos() Then Exit Sub
                    mFrmEstoqueEntradaPorSucata = New FrmEstoqueEntradaPorSucata(notaFiscalED)
                    ' The sucata form is shown only when its RetornoForm is nonzero.
                    If (mFrmEstoqueEntradaPorSucata.RetornoForm <> 0) Then
                        FunGen.ShowForm(mFrmEstoqueEntradaPorSucata, False)
                    End If
                Case "mnuPRLObjVincularCodBarras"
                    If Not VerificarAnexos() Then Exit Sub
                    mFrmEstoqueEntradaPorComponente = New FrmEstoqueEntradaPorComponente(notaFiscalED)
                    FunGen.ShowForm(mFrmEstoqueEntradaPorComponente, False)
                Case "mnuPRLObjListarItensNF"
                    ' Opened non-modally and without Using, so the form manages its own lifetime.
                    Dim _frm As New FrmItensNotaFiscalCompra(notaFiscalED)
                    FunGen.ShowForm(_frm, False)
                Case "mnuPRLObjDocOrigem" 'DOCUMENTOS de Origem
                    ' Same modal dialog and in-place evaluation refresh as the item linking above,
                    ' but errors here fall through to the outer handler.
                    Using frm As New FrmDocOrigemLista(notaFiscalED)
                        frm.ShowDialog()
                        Dim retorno = mNotaFiscalRN.consultaAvaliacao(notaFiscalED.nroIntNotaFiscal)
                        dtgNotaFiscalEntrada.SelectedItem("Anexos") = retorno.avaliacao
                        dtgNotaFiscalEntrada.SelectedItem("Avaliador") = retorno.avaliador
                    End Using
            End Select

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Supplies the display text for computed columns from the note object behind each row; columns
    ''' not listed keep the grid's own value.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_CellAddValue(ByVal sender As Object, ByVal e As prDataGrid.CellAddValueEventArgs) Handles dtgNotaFiscalEntrada.CellAddValue

        Try

            Select Case e.ColunaED.Name
                Case "Remetente"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                    e.ValorCelula = nota.nomePessoa.ToString
                    Exit Select
                Case "CNPJCPF"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                    e.ValorCelula = nota.nroCnpjcpf.ToString
                    Exit Select
                Case "NumeroSerie"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                    ' Shows number and series joined by a slash, e.g. number 1234 with series "1"
                    ' gives "1234/1".
                    e.ValorCelula = nota.nroNumero.ToString & "/" & nota.nroSerie.ToString
                    Exit Select
                Case "DataEmissao"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                    e.ValorCelula = FormatDateTime(nota.dthEmissao, DateFormat.ShortDate)
                    Exit Select
                Case "DataDigitacao"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                    e.ValorCelula = FormatDateTime(nota.ctrDthInc, DateFormat.ShortDate)
                    Exit Select
                Case "Operacao"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                    ' Any tpOperacao other than the Compra enum description, including an empty
                    ' one, is shown as "Transferência".
                    e.ValorCelula = IIf(nota.tpOperacao = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.Compra), "Compra", "Transferência")
                    Exit Select
                ' Status checks run in priority order: estorno protocol, then cancellation
                ' protocol, then linked access key, then tpSituacao; a note with both estorno and
                ' cancellation protocols shows "Estornada".
                Case "situacao"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                    If Not String.IsNullOrEmpty(nota.nroProtocoloNFeEstorno) Then
                        e.ValorCelula = "Estornada"
                    ElseIf Not String.IsNullOrEmpty(nota.nroProtocoloCancelamento) Then
                        e.ValorCelula = "Cancelada"
                    ElseIf Not String.IsNullOrEmpty(nota.nroChaveAcessoNFeVinculada) Then
                        e.ValorCelula = "Vinculada"
                    ElseIf Not nota.tpSituacao.Trim().Equals("A") Then
                        e.ValorCelula = "Inativa"
                    ElseIf nota.tpSituacao.Trim().Equals("A") Then
                        e.ValorCelula = "Emitida"
                    End If
                    Exit Select
                Case "DataAquisicao"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                    ' The Specified flag tells a missing acquisition date apart from a default
                    ' date; a missing one shows an empty cell.
                    If nota.dthAquisicaoSpecified Then
                        e.ValorCelula = FormatDateTime(nota.dthAquisicao, DateFormat.ShortDate)
                    Else
                        e.ValorCelula = String.Empty
                    End If
                    Exit Select
                ' Anexos and Avaliador come from the evaluation array stored by the last
                ' Localizar, matched by nroIntNotaFiscal with the first match used; if the array
                ' is Nothing the cell value is left as it was.
                Case "Anexos"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)

                    If documentoOrigemAvaliacoes IsNot Nothing Then
                        Dim documentoOrigemAvaliacao = (From x In documentoOrigemAvaliacoes Where x.nroIntNotaFiscal = nota.nroIntNotaFiscal).FirstOrDefault
                        If documentoOrigemAvaliacao IsNot Nothing AndAlso Not String.IsNullOrEmpty(documentoOrigemAvaliacao.avaliacao) Then
                            e.ValorCelula = documentoOrigemAvaliacao.avaliacao
                        Else
                            e.ValorCelula = ""
                        End If
                    End If
                Case "Avaliador"
                    Dim nota = CType(e.ObjetoED, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)

                    If documentoOrigemAvaliacoes IsNot Nothing Then
                        Dim documentoOrigemAvaliacao = (From x In documentoOrigemAvaliacoes Where x.nroIntNotaFiscal = nota.nroIntNotaFiscal).FirstOrDefault
                        ' A missing entry or an empty avaliador both give an empty cell.
                        If documentoOrigemAvaliacao Is Nothing OrElse String.IsNullOrEmpty(documentoOrigemAvaliacao.avaliador) Then
                            e.ValorCelula = ""
                        Else
                            e.ValorCelula = documentoOrigemAvaliacao.avaliador
                        End If
                    End If

            End Select

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' A new search: clears the rows, and Localizar with its default bMais False also resets the
    ''' offset to 0.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalEntrada.BotaoLocalizarEnvia

        Try

            dtgNotaFiscalEntrada.ListClear()
            Localizar()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the next page from the current offset and appends it to the rows already shown.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalEntrada.BotaoMaisClick

        Try

            Localizar(True)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the OK button and every menu item's enabled state from the current selection;
    ''' when one row is selected it also makes one call to the stock service to count that note's
    ''' stock.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgNotaFiscalEntrada.HabilitaItensMenuLista

        Try

            ' True only with exactly one selected row whose note object is present; with none or
            ' several, every selection-based item is disabled.
            Dim bItemSelecionado As Boolean =
            dtgNotaFiscalEntrada.ContaItensSelecionados = 1 AndAlso
            Not dtgNotaFiscalEntrada.ItemEDSelecionado Is Nothing
            dtgNotaFiscalEntrada.BotaoOkEnabled = bItemSelecionado

            Dim bFinalizada As Boolean = False
            Dim bAtivo As Boolean = True
            Dim bTemNFvinculada As Boolean = False
            Dim bTemNFvinculadaOrigem As Boolean = False
            Dim bTemPecas As Boolean = False

            If bItemSelecionado Then
                Dim notaFiscalED = CType(dtgNotaFiscalEntrada.ItemEDSelecionado, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
                ' "S" marks typing as finalized and "A" an active note; with no selection the
                ' defaults apply (not finalized, active, nothing linked, no stock).
                bFinalizada = notaFiscalED.indDigitacaoFinalizada = "S"
                bAtivo = notaFiscalED.tpSituacao = "A" 'NF ativa
                bTemNFvinculadaOrigem = Not String.IsNullOrEmpty(notaFiscalED.nroChaveAcessoNFe)
                bTemNFvinculada = Not String.IsNullOrEmpty(notaFiscalED.nroChaveAcessoNFeVinculada)

                Dim estoquePesqED As New SELTETOR.CdvEstoqueSoapWS.estoquePesqED
                ' The stock count is filtered only by this note's internal number, with its
                ' Specified flag set so the filter is sent.
                estoquePesqED.notaFiscalEntradaED = New SELTETOR.CdvEstoqueSoapWS.notaFiscalED With {.nroIntNotaFiscalSpecified = True, .nroIntNotaFiscal = notaFiscalED.nroIntNotaFiscal}

                Dim estoqueWS As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient))
                ' Any stock counted for the note, even a single item, disables linking an outgoing
                ' note unless the client-code rule below applies.
                If estoqueWS.contaEstoque(estoquePesqED) > 0 Then
                    bTemPecas = True
                End If
            End If

            ' New depends only on the server environment being nonzero, not on the selection; the
            ' hover tooltip below reads this state.
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjNovo").Enabled = IIf(Servidor.FunServ.getMTM.Ambiente <> 0, True, False) 'Novo

            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjDetalhes").Enabled = bItemSelecionado 'Detalhes
            ' Edit needs a selection, a logged-in CDV and an active note.
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEditar").Enabled = bItemSelecionado And SELTETOR.CCdvGen.CDVLogado And bAtivo 'Editar
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjExcluir").Enabled = bItemSelecionado And Not bFinalizada And SELTETOR.CCdvGen.CDVLogado 'Excluir
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarPecas").Enabled = bItemSelecionado And bFinalizada And SELTETOR.CCdvGen.CDVLogado 'Listar Peças
            ' Vincular is enabled either for a logged-in CDV on an active note not yet linked, or
            ' for any selection when the client code is the fixed one or the service is local.
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincular").Enabled = (bItemSelecionado And SELTETOR.CCdvGen.CDVLogado And bAtivo And Not bTemNFvinculada) _
                Or (bItemSelecionado And (Servidor.FunServ.getMTM.Cliente.Equals("TELTALIX") OrElse SELTETOR.CCdvGen.bServicoLocal)) 'Vincular
            ' Example: logged in, active, with an access key, no linked key and zero stock enables
            ' it; the same note with one stock item disables it unless the client code is the
            ' fixed one.
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjVincularNfSaida").Enabled = (bItemSelecionado And SELTETOR.CCdvGen.CDVLogado And bAtivo _
                And bTemNFvinculadaOrigem And Not bTemNFvinculada And Not bTemPecas) _
                Or (bItemSelecionado And Servidor.FunServ.getMTM.Cliente.Equals("TELTALIX")) 'Vincular
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjListarItensNF").Enabled = bItemSelecionado And Not SELTETOR.CCdvGen.CDVLogado And bAtivo 'Itens NF
            ' Listing stock needs only a selection and finalized typing, with no login condition.
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjEstoque").Enabled = bItemSelecionado And bFinalizada  'Listar estoque
            dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjDocOrigem").Enabled = bItemSelecionado

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears rows and filter fields itself, rebuilds the supplier control, and then sets
    ''' bCancelaLimpezaAutomatica so the grid does not run its own clearing afterwards.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoLimparClick(ByVal sender As Object, ByVal e As prDataGrid.BotaoLimparClickEventArgs) Handles dtgNotaFiscalEntrada.BotaoLimparClick

        Try

            If dtgNotaFiscalEntrada.ContaItens > 0 Then dtgNotaFiscalEntrada.ListClear()
            ResetaCamposPesquisa(Controls)

            CdvFornecedor.Inicializar(True)
            ' Each call fills the supplier combo for one credenciado: the logged-in client code
            ' when that combo is hidden, otherwise the combo's text; the second call uses the
            ' end-of-range combo.
            CdvFornecedor.MontaComboFornecedores(IIf(Not cbCredenciado.Visible, Servidor.FunServ.getMTM.Cliente, cbCredenciado.Text))
            CdvFornecedor.MontaComboFornecedores(IIf(Not cbCredenciado2.Visible, Servidor.FunServ.getMTM.Cliente, cbCredenciado2.Text))
            prValidacao.Clear()

            e.bCancelaLimpezaAutomatica = True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' After a note is saved in the edit screen, the list is reloaded from the first page so the
    ''' change shows.
    ''' </summary>
    Private Sub frmNotaEntrada_notaFicalAtualizada(ByVal tpTela As SELTETOR.tpAcaoTela, ByVal objNota As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) Handles frmNotaEntrada.notaFicalAtualizada
        Try
            dtgNotaFiscalEntrada.ListClear()
            Localizar()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both stock entry forms; each reload restarts from the first page.
    ''' </summary>
    Private Sub notaFiscalAtualizada() Handles mFrmEstoqueEntradaPorComponente.notaFiscalAtualizada, mFrmEstoqueEntradaPorSucata.notaFiscalAtualizada
        Try
            dtgNotaFiscalEntrada.ListClear()
            Localizar()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Método para carregar os dados dos objetos dos combos de credenciado e fornecedor(CdvFornecedor) utilizados para a pesquisa
    '[importante] necessário para o usuário final quando este utiliza-se do texto da descrição para pesquisar (Visão Gerencial)
    Private Sub cbCredenciado_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCredenciado.SelectedValueChanged
        ' Only an enabled combo with non-empty text reloads the supplier list for the chosen
        ' credenciado.
        Try
            If cbCredenciado.Enabled AndAlso Not String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
                CdvFornecedor.MontaComboFornecedores(cbCredenciado.Text.Trim)
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the selection read by the picker constructor once the form closes; anything other
    ''' than exactly one valid row stores Nothing.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_BotaoOkClick(ByVal sender As Object, ByVal e As prDataGrid.BotaoOkClickEventArgs) Handles dtgNotaFiscalEntrada.BotaoOkClick
        Try
            If dtgNotaFiscalEntrada.ContaItensSelecionados = 1 AndAlso
            Not dtgNotaFiscalEntrada.ItemEDSelecionado Is Nothing Then
                m_NFSelecionada = CType(dtgNotaFiscalEntrada.ItemEDSelecionado, SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            Else
                m_NFSelecionada = Nothing
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "[metodo] Excluir"

    ''' <summary>
    ''' Asks for confirmation showing the note's informed code; on Yes deletes through the service,
    ''' confirms, and reloads from page one; if the service call fails the error goes to TrataErro
    ''' and the list stays as it was.
    ''' </summary>
    Private Sub Excluir(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
        Try

            If MsgBox("Deseja realmente excluir a nota de código: " + notaFiscalED.nroNumeroInformadoCdv + "?", MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes Then

                mNotaFiscalRN.excluiNotaCompra(notaFiscalED)

                SELTETOR.CCdvGen.Aviso("Exclusão efetuada com sucesso.", "Confirmação de Operação", MsgBoxStyle.OkOnly)

                dtgNotaFiscalEntrada.ListClear()
                Localizar()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "[metodo] Localizar"

    ''' <summary>
    ''' Replaced by every Localizar call, including "more" pages, so it holds only the entries from
    ''' the latest response.
    ''' </summary>
    Private documentoOrigemAvaliacoes() As documentoOrigemAvaliacaoVO

    ''' <summary>
    ''' Builds a note search object and a stock filter object from the filter controls, writes the
    ''' criteria summary, calls the service once and appends the returned page to the grid.
    ''' </summary>
    Public Sub Localizar(Optional ByVal bMais As Boolean = False)

        Try
            ' The pessoa object is created up front so the supplier filters below can set its
            ' fields directly.
            Dim notaFiscalED As New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalPesqED
            With notaFiscalED
                .pessoa = New SELTETOR.CdvNotaFiscalSoapWS.pessoaED
            End With

            ' A new search clears the rows and restarts at offset 0; with bMais the offset and
            ' existing rows are kept.
            If Not bMais Then
                If dtgNotaFiscalEntrada.ContaItens > 0 Then dtgNotaFiscalEntrada.ListClear()
                mPropLista.inicio = 0
            End If

            ' All nested objects are created first so the vehicle filters can assign into them
            ' without checking for Nothing.
            Dim estoqueED As New SELTETOR.CdvNotaFiscalSoapWS.estoqueED
            estoqueED.modeloED = New SELTETOR.CdvNotaFiscalSoapWS.modeloED
            estoqueED.modeloED.marcaED = New SELTETOR.CdvNotaFiscalSoapWS.marcaED
            estoqueED.modeloAno = New SELTETOR.CdvNotaFiscalSoapWS.modeloAnoED
            estoqueED.componenteED = New SELTETOR.CdvNotaFiscalSoapWS.componenteED
            estoqueED.componenteED.tipoVeiculoED = New SELTETOR.CdvNotaFiscalSoapWS.tipoVeiculoED
            estoqueED.veiculoED = New SELTETOR.CdvNotaFiscalSoapWS.veiculoED

            ' Results are always sorted ascending by the informed code.
            Dim ordem = New SELTETOR.CdvNotaFiscalSoapWS.ordem()
            ordem.propriedade = "nroNumeroInformadoCdv"
            ordem.asc = True
            mPropLista.ordem = New SELTETOR.CdvNotaFiscalSoapWS.ordem() {ordem}

            ' Collects one line per applied filter for the grid's criteria bar.
            Dim oSB As New StringBuilder

            ' An enabled credenciado combo supplies the filter and also sets the global
            ' CdvSelecionado; otherwise a logged-in CDV is filtered by its own client code.
            If cbCredenciado.Enabled = True Then
                If Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                    SELTETOR.CdvPropriedades.CdvSelecionado = cbCredenciado.Text
                    notaFiscalED.codCredenciado = cbCredenciado.Text.Trim
                    estoqueED.codCredenciado = cbCredenciado.Text
                    oSB.Append("Credenciado: ")
                    oSB.Append(cbCredenciado.Text.Trim)
                    oSB.AppendLine()
                End If
                If Not String.IsNullOrEmpty(cbCredenciado2.Text) Then
                    notaFiscalED.codCredenciadoFinal = cbCredenciado2.Text.Trim
                    oSB.Append("Credenciado final: ")
                    oSB.Append(cbCredenciado2.Text.Trim)
                    oSB.AppendLine()
                End If
            ElseIf SELTETOR.CCdvGen.CDVLogado Then
                notaFiscalED.codCredenciado = Servidor.FunServ.getMTM.Cliente
                estoqueED.codCredenciado = Servidor.FunServ.getMTM.Cliente
            End If

            If Not String.IsNullOrEmpty(CdvFornecedor.Nome_Fornecedor.Trim) Then
                ' A known supplier id (greater than 0) is sent as the filter; otherwise only the
                ' typed name is sent.
                If CdvFornecedor.Nro_Int_Fornecedor > 0 Then
                    notaFiscalED.pessoa.nroIntPessoa = CdvFornecedor.Nro_Int_Fornecedor
                    notaFiscalED.pessoa.nroIntPessoaSpecified = True
                Else
                    notaFiscalED.pessoa.nomePessoa = CdvFornecedor.Nome_Fornecedor.Trim
                End If
                oSB.Append("Fornecedor: ")
                oSB.Append(CdvFornecedor.Nome_Fornecedor.Trim)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvFornecedor.Numero_Documento.Trim) Then
                notaFiscalED.pessoa.nroCnpjcpf = CdvFornecedor.Numero_Documento.Trim
                oSB.Append("CNPJ/CPF: ")
                oSB.Append(CdvFornecedor.Numero_Documento.Trim)
                oSB.AppendLine()
            End If

            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Numero) Then
                ' CLng throws on a non-numeric number, so the search is abandoned and the error
                ' goes to TrataErro.
                notaFiscalED.nroNumero = CLng(CdvNotaFiscalCompra.Numero.Trim)
                notaFiscalED.nroNumeroSpecified = True
                oSB.Append("Número Nota Fiscal: ")
                oSB.Append(CdvNotaFiscalCompra.Numero.Trim)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Serie) Then
                notaFiscalED.nroSerie = CdvNotaFiscalCompra.Serie.Trim
                oSB.Append("Série Nota Fiscal: ")
                oSB.Append(CdvNotaFiscalCompra.Serie.Trim)
                oSB.AppendLine()
            End If
            ' Dates that IsDate rejects are silently left out of the search and of the criteria
            ' text.
            If IsDate(CdvNotaFiscalCompra.DataEmissao) Then
                notaFiscalED.dtEmissaoIni = CDate(CdvNotaFiscalCompra.DataEmissao.Trim)
                notaFiscalED.dtEmissaoIniSpecified = True
                oSB.Append("Data emissão: ")
                oSB.Append(CdvNotaFiscalCompra.DataEmissao.Trim)
                oSB.AppendLine()
            End If
            If IsDate(CdvNotaFiscalCompra.DataEmissaoAte) Then
                notaFiscalED.dtEmissaoFim = CDate(CdvNotaFiscalCompra.DataEmissaoAte.Trim)
                notaFiscalED.dtEmissaoFimSpecified = True
                oSB.Append("Data emissão até: ")
                oSB.Append(CdvNotaFiscalCompra.DataEmissaoAte.Trim)
                oSB.AppendLine()
            End If
            If IsDate(CdvNotaFiscalCompra.DataDigitacao) Then
                notaFiscalED.dtDigitacaoIni = CDate(CdvNotaFiscalCompra.DataDigitacao.Trim)
                notaFiscalED.dtDigitacaoIniSpecified = True
                oSB.Append("Data digitação: ")
                oSB.Append(CdvNotaFiscalCompra.DataDigitacao.Trim)
                oSB.AppendLine()
            End If
            If IsDate(CdvNotaFiscalCompra.DataDigitacaoAte) Then
                notaFiscalED.dtDigitacaoFim = CDate(CdvNotaFiscalCompra.DataDigitacaoAte.Trim)
                notaFiscalED.dtDigitacaoFimSpecified = True
                oSB.Append("Data digitação até: ")
                oSB.Append(CdvNotaFiscalCompra.DataDigitacaoAte.Trim)
                oSB.AppendLine()
            End If

            ' tpNotaFiscal is reassigned to "E" after all the filters, so this choice appears in
            ' the criteria text but the value sent is always "E".
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Ind_Tipo) Then
                notaFiscalED.tpNotaFiscal = CdvNotaFiscalCompra.Ind_Tipo
                oSB.Append("Tipo Nota Fiscal: ")
                oSB.Append(CdvNotaFiscalCompra.Nome_Tipo.Trim)
                oSB.AppendLine()
            End If

            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Ind_TipoOperacao) Then
                notaFiscalED.tpOperacao = CdvNotaFiscalCompra.Ind_TipoOperacao
                oSB.Append("Operação Nota Fiscal: ")
                oSB.Append(CdvNotaFiscalCompra.Nome_TipoOperacao.Trim)
                oSB.AppendLine()
            Else
                ' With no operation chosen, both purchase and transfer are requested as the list
                ' "C,T".
                notaFiscalED.tpOperacao = "C,T"   'Compra ou Transferencia
            End If

            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Codigo) Then
                notaFiscalED.nroNumeroInformadoCdv = CdvNotaFiscalCompra.Codigo
                oSB.Append("Código Nota Fiscal: ")
                oSB.Append(CdvNotaFiscalCompra.Codigo.Trim)
                oSB.AppendLine()
            End If

            ' Unchecked sends no value for indSemPecasCadastradas.
            If chkSemPecasCadastradas.Checked Then
                oSB.Append("Sem peças cadastradas: Sim")
                notaFiscalED.indSemPecasCadastradas = "S"
                oSB.AppendLine()
            End If

            ' Placa and chassis go into the stock filter object, not the note search object.
            If Not String.IsNullOrEmpty(CdvVeiculo.Txt_Placa) Then
                estoqueED.veiculoED.txtPlaca = CdvVeiculo.Txt_Placa
                oSB.Append("Placa: ")
                oSB.Append(CdvVeiculo.Txt_Placa)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvVeiculo.Txt_Chassi) Then
                estoqueED.veiculoED.txtChassi = CdvVeiculo.Txt_Chassi
                oSB.Append("Chassi: ")
                oSB.Append(CdvVeiculo.Txt_Chassi)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvVeiculo.Nome_TipoVeiculo) Then
                estoqueED.componenteED.tipoVeiculoED.codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo
                estoqueED.componenteED.tipoVeiculoED.codTipoVeiculoSpecified = True
                oSB.Append("Tipo Veículo: ")
                oSB.Append(CdvVeiculo.Nome_TipoVeiculo)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Marca) Then
                estoqueED.modeloED.marcaED.nroIntMarca = CdvVeiculo.Cod_Marca
                estoqueED.modeloED.marcaED.nroIntMarcaSpecified = True
                oSB.Append("Marca: ")
                oSB.Append(CdvVeiculo.Nome_Marca)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Modelo) Then
                estoqueED.modeloED.nroIntModelo = CdvVeiculo.Nro_Int_Modelo
                estoqueED.modeloED.nroIntModeloSpecified = True
                oSB.Append("Modelo: ")
                oSB.Append(CdvVeiculo.Nome_Modelo)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvVeiculo.Ano_Modelo) Then
                ' The year is converted with CLng, so a non-numeric year abandons the search
                ' through the error handler.
                estoqueED.modeloAno.ano = CLng(CdvVeiculo.Ano_Modelo)
                oSB.Append("Ano: ")
                oSB.Append(CdvVeiculo.Ano_Modelo)
                oSB.AppendLine()
            End If

            ' The filter uses the combo's Value while the criteria text shows its Text.
            If Not String.IsNullOrEmpty(cbOrigemNf.Text) Then
                notaFiscalED.origemNf = cbOrigemNf.Value
                oSB.Append("Doc. origem da NF: ")
                oSB.Append(cbOrigemNf.Text)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(cbOrigemSucata.Text) Then
                notaFiscalED.origemSucata = cbOrigemSucata.Value
                oSB.Append("Doc. origem da sucata: ")
                oSB.Append(cbOrigemSucata.Text)
                oSB.AppendLine()
            End If
            If Not String.IsNullOrEmpty(cbOrigemEstrangeiro.Text) Then
                notaFiscalED.origemEstrangeiro = cbOrigemEstrangeiro.Value
                oSB.Append("Doc. origem estrangeiro: ")
                oSB.Append(cbOrigemEstrangeiro.Text)
                oSB.AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbAvaliador.Text) Then
                notaFiscalED.avaliador = cbAvaliador.Value
                oSB.Append("Avaliador: ")
                oSB.Append(cbAvaliador.Text)
                oSB.AppendLine()
            End If

            ' Every search asks for all situations and entry-type notes, whatever was chosen
            ' above.
            notaFiscalED.tpSituacao = "T"  'Todas
            notaFiscalED.tpNotaFiscal = "E"

            ' A trailing blank line closes the criteria text.
            oSB.AppendLine()
            dtgNotaFiscalEntrada.BarraCriteriosInfoMsg = oSB.ToString


            notaFiscalED.propLista = mPropLista

            ' One call returns both the notes and the evaluations used by the Anexos and Avaliador
            ' columns.
            Dim retonoPesquisaNotaFiscal = mNotaFiscalRN.pesquisaNotaFiscal(estoqueED, notaFiscalED)
            Me.documentoOrigemAvaliacoes = retonoPesquisaNotaFiscal.documentoOrigemAvaliacoes
            Dim notas = retonoPesquisaNotaFiscal.notasFiscais

            If Not notas Is Nothing Then
                If notas.Length > 0 Then

                    dtgNotaFiscalEntrada.AddElemento(notas)
                    dtgNotaFiscalEntrada.AjustaTamanhoColunas()
                    ' The offset advances by the page size, not by the rows returned; "more" stays
                    ' enabled only for a full page, e.g. 50 rows keeps it on and 30 turns it off.
                    mPropLista.inicio += mPropLista.tamanho
                    dtgNotaFiscalEntrada.BotaoRodapeEnabled = (mPropLista.tamanho = notas.Length)
                Else
                    ' An empty "more" page shows no message and just disables the button.
                    If Not bMais Then SELTETOR.CCdvGen.Aviso("Nenhuma nota fiscal de entrada encontrada.", "Pesquisar Nota de Entrada", MsgBoxStyle.OkOnly)
                    dtgNotaFiscalEntrada.BotaoRodapeEnabled = False
                End If
            Else
                If Not bMais Then SELTETOR.CCdvGen.Aviso("Nenhuma nota fiscal de entrada encontrada.", "Pesquisar Nota de Entrada", MsgBoxStyle.OkOnly)
                dtgNotaFiscalEntrada.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

#Region "Dimensionar Paineis"

    ''' <summary>
    ''' Stacks the note filter below the supplier filter and the origin group below the vehicle
    ''' filter, gives the controls a common width and computes the criteria bar height.
    ''' </summary>
    Private Sub DimensionarPaineis()

        CdvNotaFiscalCompra.Top = CdvFornecedor.Top + CdvFornecedor.Height + 3

        gbOrigem.Top = CdvVeiculo.Top + CdvVeiculo.Height + 8

        ' The filters panel ends 36 pixels below the bottom of the note filter control.
        pnFiltros.Height = CdvNotaFiscalCompra.Top + CdvNotaFiscalCompra.Height + 6 + 30

        ' Uses the widest of the three filter controls, minus 2 pixels, as the shared width.
        Dim iLargura As Integer = Math.Max(CdvFornecedor.Width, Math.Max(CdvNotaFiscalCompra.Width, CdvVeiculo.Width))
        CdvFornecedor.Largura = iLargura - 2
        CdvNotaFiscalCompra.MinLarguraGB = iLargura - 2

        Dim iAltura As Integer
        ' The centre panel's height is counted when no CDV is logged in or the service is local.
        ' The result is 333 + 30 = 363 when logged in without a local service, or 401 otherwise.
        If Not SELTETOR.CCdvGen.CDVLogado OrElse SELTETOR.CCdvGen.bServicoLocal Then
            iAltura += pnCredenciado.Height + 10
        End If

        ' The filters panel height plus 30 is always added, on top of any credenciado panel height
        ' counted above.
        iAltura += pnFiltros.Height + 30
        dtgNotaFiscalEntrada.BarraCriteriosAltura = iAltura
    End Sub

#End Region

    ''' <summary>
    ''' Shows why New is disabled when the mouse rests over the grid.
    ''' </summary>
    Private Sub dtgNotaFiscalEntrada_MouseHover(sender As Object, e As EventArgs) Handles dtgNotaFiscalEntrada.MouseHover
        Try
            If dtgNotaFiscalEntrada.getItemMenu("mnuPRLObjNovo").Enabled = False Then
                ' The tooltip is set only while New is disabled, as decided in
                ' HabilitaItensMenuLista.
                dtgNotaFiscalEntrada.ToolTipText = "A função ""Novo"" foi desabilitada devido as regras de utilização do módulo de integração"
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
