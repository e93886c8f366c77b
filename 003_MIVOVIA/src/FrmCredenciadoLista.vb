' Lists credenciados in a paged grid, searching through the Pessoa SOAP service with filters from
' the form's text box and radio buttons, and opens forms to view, edit, change dates or RT flags,
' or make a manual liberação. The constructor reads three permissions, ties them to the grid's
' menu items, and sets up a 50-row page ordered by codCredenciado in mPropLista. Localizar sends
' each search and advances that shared paging state. Grid events fill computed cell text, enable
' menu items by selection count, and route menu clicks. Child forms raise events that make the
' list reload from its first page.
Imports SELTETOR.CCdvGen
Imports NorteNix.Util.FunGen
Imports SELTETOR.CdvPessoaSoapWS
Imports SELTETOR.CdvLogSoapWS
Imports NorteNix.Servidor.Permissoes
Imports SELTETOR
Public Class FrmCredenciadoLista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Pessoa service client is built once at field initialization and reused by every search
    ''' this form makes.
    ''' </summary>
    Private mPessoaRN As PessoaSoapClient = CType(SELTETOR.CCdvGen.CreateWS(GetType(PessoaSoapClient)), PessoaSoapClient)
    Private mPermConsultar, mPermEditar, mPermLiberacao As NorteNix.Servidor.Permissoes.Permissao
    Private mPropLista As SELTETOR.CdvPessoaSoapWS.propLista
    ''' <summary>
    ''' WithEvents lets this form handle AtualizarLista from the credenciado form and
    ''' credenciadoAtualizado from the two alteration forms further down.
    ''' </summary>
    Private WithEvents mFrmCredenciado As FrmCredenciado
    Private WithEvents mFrmAlteraAtivaRT As FrmAlteraAtivaRT
    Private WithEvents mFrmAlteraData As FrmAlteraData
    Private WithEvents mFrmLiberacaoManual As FrmLiberacaoManual
    ''' <summary>
    ''' Filled by the tpIntegradoEntrada cell and read by the dataIntegracaoEntrada cell. That
    ''' column therefore shows the date found for the most recent tpIntegradoEntrada cell, so it
    ''' matches its row only when that cell was filled first for the same row.
    ''' </summary>
    Private dtIntegracaoEntrada As String = String.Empty

    Public Sub New()

        ' Chamada necessária para o Windows Form Designer.
        Me.InitializeComponent()

        '' Adicione qualquer inicialização depois da chamada a InitializeComponent().
        Try
            ' All three permissions come from the "CDV" object-action set under CREDENCIADO.
            ' Editing and the bulk alteration items share the ALTERAR permission, while Liberação
            ' has its own.
            mPermConsultar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("CREDENCIADO", "CONSULTAR")
            mPermEditar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("CREDENCIADO", "ALTERAR")
            mPermLiberacao = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("CREDENCIADO", "LIBERACAOMANUAL")

            dtgCredenciados.getItemMenu("mnuPRLObjEditar").SetaPermissao(Me.mPermEditar)
            dtgCredenciados.getItemMenu("mnuAtivaRT").SetaPermissao(Me.mPermEditar)
            dtgCredenciados.getItemMenu("mnuDtBloqueio").SetaPermissao(Me.mPermEditar)
            dtgCredenciados.getItemMenu("mnuExigePlaca").SetaPermissao(Me.mPermEditar)
            dtgCredenciados.getItemMenu("mnuExigeCertidao").SetaPermissao(Me.mPermEditar)
            dtgCredenciados.getItemMenu("mnuExigir").SetaPermissao(Me.mPermEditar)
            dtgCredenciados.getItemMenu("mnuLiberacao").SetaPermissao(Me.mPermLiberacao)

            ' These items start disabled. dtgCredenciados_HabilitaItensMenuLista re-enables them
            ' from the selection count.
            dtgCredenciados.getItemMenu("mnuAtivaRT").Enabled = False
            dtgCredenciados.getItemMenu("mnuDtBloqueio").Enabled = False
            dtgCredenciados.getItemMenu("mnuExigePlaca").Enabled = False
            dtgCredenciados.getItemMenu("mnuExigeCertidao").Enabled = False
            dtgCredenciados.getItemMenu("mnuExigir").Enabled = False
            dtgCredenciados.getItemMenu("mnuLiberacao").Enabled = False

            ' The paging state persists across calls: Localizar resets inicio to 0 on a new search
            ' and advances it by tamanho after every non-empty page.
            mPropLista = New CdvPessoaSoapWS.propLista
            mPropLista.tamanho = 50
            mPropLista.inicio = 0
            Dim ordem As New SELTETOR.CdvPessoaSoapWS.ordem
            ordem.propriedade = "codCredenciado"
            ordem.asc = True
            mPropLista.ordem = New CdvPessoaSoapWS.ordem() {ordem}
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#Region " Métodos Auxiliares "

    ''' <summary>
    ''' With bMais False, this clears the grid and starts again at row 0. With bMais True, it keeps
    ''' the rows already shown and asks for the next page from the current inicio.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim oPessoaED As New SELTETOR.CdvPessoaSoapWS.pessoaED
            If Not bMais Then
                If dtgCredenciados.ContaItens > 0 Then
                    dtgCredenciados.ListClear()
                End If
                mPropLista.inicio = 0
            End If

            'Critério da consulta ou parametros utilizados para listar os dados
            Dim StrCriterio As New System.Text.StringBuilder

            ' The code is trimmed before both the emptiness check and its use, so a value of only
            ' spaces adds no filter.
            If Not String.IsNullOrEmpty(txtCredenciado.Text.Trim) Then
                oPessoaED.codCredenciado = txtCredenciado.Text.Trim
                StrCriterio.Append("Cod Credenciado: ")
                StrCriterio.Append(txtCredenciado.Text.Trim)
                StrCriterio.AppendLine()
            End If

            ' When neither rbSim nor rbAndamento is checked, tpIntegrado is left unset on the
            ' request.
            If rbSim.Checked Then
                oPessoaED.tpIntegrado = "S"
            ElseIf rbAndamento.Checked Then
                oPessoaED.tpIntegrado = "A"
            End If

            If rbAtivosSim.Checked Then
                oPessoaED.tpSituacao = "A"
            ElseIf rbAtivosNao.Checked Then
                oPessoaED.tpSituacao = "I"
            ElseIf rbAtivosTodos.Checked Then
                oPessoaED.tpSituacao = "T"
            End If

            ' The criteria bar lists only the credenciado code. The radio-button filters never
            ' appear in it.
            dtgCredenciados.BarraCriteriosInfoMsg = StrCriterio.ToString

            oPessoaED.propLista = mPropLista
            ' The shared mPropLista travels with the request, so inicio, tamanho and the
            ' codCredenciado ordering choose which slice comes back.
            Dim oEDs() As PessoaED = mPessoaRN.pesquisaCredenciado(oPessoaED)
            If Not oEDs Is Nothing AndAlso oEDs.Length > 0 Then
                dtgCredenciados.AddElemento(oEDs)
                dtgCredenciados.AjustaTamanhoColunas()
                ' Worked example: a first search returning 50 rows moves inicio to 50 and enables
                ' the footer "more" button. A following page of 12 rows moves inicio to 100 and
                ' disables it, because 12 is not equal to tamanho.
                mPropLista.inicio += mPropLista.tamanho
                dtgCredenciados.BotaoRodapeEnabled = (mPropLista.tamanho = oEDs.Length)
            Else
                ' The "not found" warning appears only for a new search. An empty further page
                ' just disables the footer button.
                If Not bMais Then
                    SELTETOR.CCdvGen.Aviso("Nenhum credenciado encontrado.", "Pesquisar Credenciado", MsgBoxStyle.OkOnly)
                End If
                dtgCredenciados.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens FrmCredenciado non-modally for the single selected row. Editar and Detalhes differ
    ''' only in the tpAcaoTela value they pass, 2 here and 3 in Detalhes.
    ''' </summary>
    Private Sub Editar()
        Try
            If Me.dtgCredenciados.ItemEDSelecionado IsNot Nothing Then
                Me.mFrmCredenciado = New FrmCredenciado(Me.dtgCredenciados.ItemEDSelecionado, CType(2, SELTETOR.tpAcaoTela))
                ShowForm(Me.mFrmCredenciado, False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Detalhes()
        Try
            If Me.dtgCredenciados.ItemEDSelecionado IsNot Nothing Then
                Me.mFrmCredenciado = New FrmCredenciado(Me.dtgCredenciados.ItemEDSelecionado, CType(3, SELTETOR.tpAcaoTela))
                ShowForm(Me.mFrmCredenciado, False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes every selected row to FrmAlteraAtivaRT, or Nothing when none are selected. If the new
    ''' form is already disposed right after construction, no dialog is shown and the list is
    ''' reloaded from the first page instead.
    ''' </summary>
    Public Sub alteraIndExigeRT()
        Try
            mFrmAlteraAtivaRT = New FrmAlteraAtivaRT(listaEstoqueSelecionado())
            If Not (Me.mFrmAlteraAtivaRT.IsDisposed) Then
                ShowForm(Me.mFrmAlteraAtivaRT, True)
            Else
                Localizar(False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as alteraIndExigeRT, but through FrmAlteraData with the DtBloqueio alteration
    ''' type. The next two methods differ only in that type.
    ''' </summary>
    Public Sub alteraDtBloqueio()
        Try
            mFrmAlteraData = New FrmAlteraData(listaEstoqueSelecionado(), tpAlteracaoCredenciado.DtBloqueio)
            If Not (Me.mFrmAlteraData.IsDisposed) Then
                ShowForm(Me.mFrmAlteraData, True)
            Else
                Localizar(False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Public Sub alteraDtExigePlaca()
        Try
            mFrmAlteraData = New FrmAlteraData(listaEstoqueSelecionado(), tpAlteracaoCredenciado.ExigePlaca)
            If Not (Me.mFrmAlteraData.IsDisposed) Then
                ShowForm(Me.mFrmAlteraData, True)
            Else
                Localizar(False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Public Sub alteraDtExigeCertidao()
        Try
            mFrmAlteraData = New FrmAlteraData(listaEstoqueSelecionado(), tpAlteracaoCredenciado.ExigeCertidao)
            If Not (Me.mFrmAlteraData.IsDisposed) Then
                ShowForm(Me.mFrmAlteraData, True)
            Else
                Localizar(False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only the selected row's codCredenciado is handed to FrmLiberacaoManual, which is shown
    ''' non-modally.
    ''' </summary>
    Private Sub NovaLiberacaoManual()
        Try
            If dtgCredenciados.ItemEDSelecionado IsNot Nothing Then
                Dim org As String = TryCast(dtgCredenciados.ItemEDSelecionado, SELTETOR.CdvPessoaSoapWS.pessoaED).codCredenciado
                mFrmLiberacaoManual = New FrmLiberacaoManual(org)
                ShowForm(Me.mFrmLiberacaoManual, False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Collects the grid rows at the indices reported by RetornaIndicesSelecionados. It returns
    ''' Nothing, not an empty list, when nothing is selected or an error occurs.
    ''' </summary>
    Public Function listaEstoqueSelecionado() As System.Collections.Generic.List(Of SELTETOR.CdvPessoaSoapWS.pessoaED)
        Try
            Dim aTodosIndices() As Integer = {}
            Dim listPessoas As New System.Collections.Generic.List(Of SELTETOR.CdvPessoaSoapWS.pessoaED)
            ' The array starts empty and is filled by the grid call, so a selection of rows 0 and
            ' 3 gives {0, 3}.
            Me.dtgCredenciados.RetornaIndicesSelecionados(aTodosIndices)
            If aTodosIndices IsNot Nothing AndAlso aTodosIndices.Length > 0 Then
                Dim index As Integer
                For index = 0 To aTodosIndices.Length - 1
                    listPessoas.Add(TryCast(Me.dtgCredenciados.ItemED(aTodosIndices(index)), SELTETOR.CdvPessoaSoapWS.pessoaED))
                Next
                If listPessoas IsNot Nothing AndAlso listPessoas.Count > 0 Then
                    Return listPessoas
                End If
            End If
            Return Nothing
        Catch ex As Exception
            TrataErro(ex)
            Return Nothing
        End Try
    End Function


#End Region

#Region " ListaEventos Credenciados "

    ''' <summary>
    ''' When the credenciado form reports a change, the grid is cleared and the search re-run from
    ''' the first page with the current filters.
    ''' </summary>
    Private Sub FrmCredenciadoLista_AtualizarLista() Handles mFrmCredenciado.AtualizarLista
        Me.dtgCredenciados.ListClear()
        Me.dtgCredenciados_BotaoLocalizarEnvia(Me, Nothing)
    End Sub

    Private Sub dtgCredenciados_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgCredenciados.BotaoLimparClick
        Try
            If dtgCredenciados.ContaItens > 0 Then
                dtgCredenciados.ListClear()
            End If
            ResetaCamposPesquisa(Me.Controls)
            ' The list and search fields are already cleared here, so the grid's own automatic
            ' clearing is cancelled.
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgCredenciados_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgCredenciados.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Runs for each cell the grid fills and turns codes and dates in the row's pessoaED into
    ''' display text. The wait cursor is shown because some columns call web services.
    ''' </summary>
    Private Sub dtgCredenciados_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgCredenciados.CellAddValue
        Try
            ' The cursor is reset to Arrow at the end of the Try, and also in the Catch if a cell
            ' throws.
            Me.Cursor = Cursors.WaitCursor
            Dim oCredenciadoED As SELTETOR.CdvPessoaSoapWS.pessoaED = CType(e.ObjetoED, SELTETOR.CdvPessoaSoapWS.pessoaED)
            Select Case e.ColunaED.Name
                Case "tpIntegrado"
                    ' "S", "A" and "N" map to their labels. Any other value, including an unset
                    ' one, shows "Não".
                    If oCredenciadoED.tpIntegrado = "S" Then
                        e.ValorCelula = "Sim"
                    ElseIf oCredenciadoED.tpIntegrado = "A" Then
                        e.ValorCelula = "Em Andamento"
                    ElseIf oCredenciadoED.tpIntegrado = "N" Then
                        e.ValorCelula = "Bloqueado"
                    Else
                        e.ValorCelula = "Não"
                    End If
                Case "tpIntegradoSaida"
                    ' The Sim/Não answer comes from CdvLogsObrigatorios applied to the row's
                    ' CNPJ/CPF.
                    If CCdvGen.CdvLogsObrigatorios(oCredenciadoED.nroCnpjcpf) Then
                        e.ValorCelula = "Sim"
                    Else
                        e.ValorCelula = "Não"
                    End If
                Case "tpSituacao"
                    e.ValorCelula = CStr(IIf(oCredenciadoED.tpSituacao = "A", "Sim", "Não"))
                Case "dataLimteLegado"
                    If oCredenciadoED.dthLimiteLegadoSpecified Then
                        e.ValorCelula = oCredenciadoED.dthLimiteLegado.ToShortDateString
                    Else
                        e.ValorCelula = ""
                    End If
                Case "dataIntegracaoSaida"
                    ' A date is shown only when it is specified and its year is after 2013. For
                    ' example, a 2013 date displays as blank.
                    If oCredenciadoED.dthIntegracaoSpecified AndAlso oCredenciadoED.dthIntegracao.Year > 2013 Then
                        e.ValorCelula = oCredenciadoED.dthIntegracao.ToShortDateString
                    Else
                        e.ValorCelula = ""
                    End If
                Case "tpIntegradoEntrada"
                    ' A new Log service client and a primeiraDataNotaEntrada call are made for
                    ' every row that fills this column. The date found is kept in
                    ' dtIntegracaoEntrada for the next column.
                    Dim oLog As LogSoapClient = CType(SELTETOR.CCdvGen.CreateWS(GetType(LogSoapClient)), LogSoapClient)
                    Dim oLogED As New CdvLogSoapWS.logED()
                    oLogED.nroCnpj = oCredenciadoED.nroCnpjcpf
                    oLogED = oLog.primeiraDataNotaEntrada(oLogED)
                    If Not oLogED Is Nothing AndAlso oLogED.ctrDthIncSpecified Then 'nota de entrada
                        dtIntegracaoEntrada = oLogED.ctrDthInc.ToShortDateString
                        e.ValorCelula = "Sim"
                    Else
                        dtIntegracaoEntrada = ""
                        e.ValorCelula = ""
                    End If
                Case "dataIntegracaoEntrada"
                    e.ValorCelula = dtIntegracaoEntrada
                Case "exigePlaca"
                    ' When the condition fails, ValorCelula is not assigned, unlike the other date
                    ' columns, which explicitly set "". Here the year must be after 1969, while
                    ' exigeCertidao below requires a year after 2013.
                    If oCredenciadoED.dthExigePlacaSpecified AndAlso oCredenciadoED.dthExigePlaca.Year > 1969 Then
                        e.ValorCelula = oCredenciadoED.dthExigePlaca.ToShortDateString
                    End If
                Case "exigeCertidao"
                    If oCredenciadoED.dthExigeCertidaoSpecified AndAlso oCredenciadoED.dthExigeCertidao.Year > 2013 Then
                        e.ValorCelula = oCredenciadoED.dthExigeCertidao.ToShortDateString
                    End If
            End Select
            oCredenciadoED = Nothing
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            Me.Cursor = Cursors.Arrow
            TrataErro(ex)
        End Try

    End Sub

    Private Sub dtgCredenciados_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgCredenciados.HabilitaItensMenuLista
        Try
            ' Detalhes, Editar and Liberação need exactly one selected row. The bulk alteration
            ' items accept any non-zero selection.
            dtgCredenciados.getItemMenu("mnuPRLObjDetalhes").Enabled = (dtgCredenciados.ContaItensSelecionados = 1 AndAlso dtgCredenciados.ItemEDSelecionado IsNot Nothing)
            dtgCredenciados.getItemMenu("mnuPRLObjEditar").Enabled = (dtgCredenciados.ContaItensSelecionados = 1 AndAlso dtgCredenciados.ItemEDSelecionado IsNot Nothing)
            dtgCredenciados.getItemMenu("mnuAtivaRT").Enabled = (dtgCredenciados.ContaItensSelecionados > 0)
            dtgCredenciados.getItemMenu("mnuDtBloqueio").Enabled = (dtgCredenciados.ContaItensSelecionados > 0)
            dtgCredenciados.getItemMenu("mnuExigePlaca").Enabled = (dtgCredenciados.ContaItensSelecionados > 0)
            dtgCredenciados.getItemMenu("mnuExigeCertidao").Enabled = (dtgCredenciados.ContaItensSelecionados > 0)
            dtgCredenciados.getItemMenu("mnuExigir").Enabled = (dtgCredenciados.ContaItensSelecionados > 0)
            dtgCredenciados.getItemMenu("mnuLiberacao").Enabled = (dtgCredenciados.ContaItensSelecionados = 1 AndAlso dtgCredenciados.ItemEDSelecionado IsNot Nothing)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgCredenciados_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgCredenciados.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Detalhes()
                ' mnuPRLObjNovo is matched but does nothing.
                Case "mnuPRLObjNovo"
                Case "mnuPRLObjEditar"
                    Editar()
                Case "mnuAtivaRT"
                    alteraIndExigeRT()
                Case "mnuDtBloqueio"
                    alteraDtBloqueio()
                Case "mnuExigePlaca"
                    alteraDtExigePlaca()
                Case "mnuExigeCertidao"
                    alteraDtExigeCertidao()
                Case "mnuLiberacao"
                    NovaLiberacaoManual()
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The footer "more" button loads the next page and appends it to the rows already listed.
    ''' </summary>
    Private Sub dtgCredenciados_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgCredenciados.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' One handler serves both alteration forms. After either reports an update, the search is
    ''' re-run from the first page.
    ''' </summary>
    Private Sub componenteAtualizado() Handles mFrmAlteraAtivaRT.credenciadoAtualizado, mFrmAlteraData.credenciadoAtualizado
        Try
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
