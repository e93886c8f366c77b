''' <summary>
''' Lists credenciados fetched from the CdvPessoa web service, 50 rows per page, in the grid
''' dtgCredenciados, and opens FrmCredenciado to edit the selected row. The constructor loads the
''' permissions and sets the shared paging state mPropLista. Localizar builds a filter from the code
''' text box and the radio buttons, calls pesquisaCredenciado and moves the page offset forward. The
''' grid's Localizar button starts a fresh search, and its Mais button fetches the next page. When
''' the edit form raises AtualizarLista, the list is reloaded from the first page, and each handler
''' passes its errors to TrataErro.
''' </summary>
Public Class FrmCredenciadoLista

    ''' <summary>
    ''' Permissões utilizadas para autorização. Chaves permitidas:
    ''' 1: CONSULTAR
    ''' 2: ALTERAR
    ''' </summary>
    ''' <remarks></remarks>
    Dim mPermConsultar, mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    '-----------------------
    '-- vars de paginação 
    '-- de listas
    '-----------------------
    Dim mPropLista As SELTETOR.CdvPessoaWS.propriedadesLista
    '------------------
    '-- Construtores     
    '------------------
    Public Sub New()

        ' Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        Try
            'Permissões Requeridas para este Formulário 
            mPermConsultar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("CREDENCIADO", "CONSULTAR")
            ' The edit permission is bound to the grid's Editar menu item, so that item follows
            ' the user's ALTERAR right for CREDENCIADO.
            mPermEditar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("CREDENCIADO", "ALTERAR")
            'Permissões dos Botões 
            dtgCredenciados.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)

            '----------------
            '-- Propriedades
            '-- para Paginação
            '-- (Quantidade e 
            '-- ordenação) 
            '----------------
            mPropLista = New SELTETOR.CdvPessoaWS.propriedadesLista
            ' quantidade is the page size and primeiro is the zero-based offset of the next page
            ' to request; Localizar moves primeiro forward by quantidade after every non-empty
            ' page.
            mPropLista.quantidade = 50
            mPropLista.primeiro = 0
            Dim rOrdem As New SELTETOR.CdvPessoaWS.ordem
            rOrdem.propriedade = "codCredenciado"
            rOrdem.crescente = True
            ' A single sort rule on codCredenciado, ascending, keeps the order the same from one
            ' page request to the next.
            mPropLista.ordenacao = New SELTETOR.CdvPessoaWS.ordem() {rOrdem}

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    'Métodos de Formulário 
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            ' Serves as the search filter; only the fields filled from the criteria below are set
            ' on it.
            Dim oCredenciado As New SELTETOR.CdvPessoaWS.pessoaED
            Dim oPessoaRN As SELTETOR.CdvPessoaWS.CdvPessoaRNImplClient = NorteNix.Servidor.FunServ.CreateObjWebService(GetType(SELTETOR.CdvPessoaWS.CdvPessoaRNImplClient))
            Dim oRes() As SELTETOR.CdvPessoaWS.pessoaED

            ' A new search clears the grid and restarts at offset 0; a "more" request keeps the
            ' rows already shown and continues from the offset left by the previous page.
            If Not bMais Then
                If dtgCredenciados.ContaItens > 0 Then
                    dtgCredenciados.ListClear()
                End If
                mPropLista.primeiro = 0
            End If

            ' Builds the summary shown in the grid's criteria bar; only the code criterion is
            ' added to it.
            Dim sbMsg As New System.Text.StringBuilder

            '------------------------
            '-- Requisita Gráfica 
            '-- para Barra de 
            '-- Critérios
            '------------------------
            If Not String.IsNullOrEmpty(txtCredenciado.Text.Trim) Then
                oCredenciado.codCredenciado = txtCredenciado.Text.Trim
                sbMsg.Append("Cod Credenciado: ")
                sbMsg.Append(txtCredenciado.Text.Trim)
                sbMsg.AppendLine()
            End If


            ' S, A and N are the same codes that CellAddValue shows as Sim, Em Andamento and Não;
            ' if no button is checked, tpIntegrado stays unset.
            If rbSim.Checked = True Then
                oCredenciado.tpIntegrado = "S"
            ElseIf rbAndamento.Checked = True Then
                oCredenciado.tpIntegrado = "A"
            ElseIf rbNao.Checked = True Then
                oCredenciado.tpIntegrado = "N"
            End If
            dtgCredenciados.BarraCriteriosInfoMsg = sbMsg.ToString


            '-----------------------
            '-- Amarra Propriedades 
            '-- de Paginação.
            '-----------------------

            oRes = oPessoaRN.pesquisaCredenciado(oCredenciado, mPropLista)
            ' Covers both a Nothing result and an empty array.
            If Not oRes Is Nothing AndAlso oRes.Length > 0 Then
                dtgCredenciados.AddElemento(oRes)
                dtgCredenciados.AjustaTamanhoColunas()
                'Incrementa a Paginação 
                mPropLista.primeiro += mPropLista.quantidade
                ' The Mais button stays enabled only when a full page came back: 50 rows move the
                ' offset from 0 to 50 and keep it on, while 37 rows still move the offset but turn
                ' it off.
                dtgCredenciados.BotaoRodapeEnabled = (mPropLista.quantidade = oRes.Length)
            Else
                ' The "nothing found" notice appears only for a fresh search; an empty "more" page
                ' just disables the button.
                If Not bMais Then
                    NorteNix.Util.FunGen.Aviso("Nenhum credenciado encontrado.", Nothing)
                End If
                dtgCredenciados.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub Editar()
        Try
            If Not dtgCredenciados.ItemEDSelecionado Is Nothing Then
                ' The edit form is kept in the WithEvents field so that its AtualizarLista event
                ' reaches this form.
                mFrmCredenciado = New FrmCredenciado(dtgCredenciados.ItemEDSelecionado, SELTETOR.tpAcaoTela.cdvEditar)
                NorteNix.Util.FunGen.ShowForm(mFrmCredenciado, False)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Replaced on each Editar, so only the most recently opened edit form's events are handled.
    ''' </summary>
    Dim WithEvents mFrmCredenciado As FrmCredenciado
    Private Sub FrmCredenciadoLista_AtualizarLista() Handles mFrmCredenciado.AtualizarLista
        dtgCredenciados.ListClear()
        ' Reuses the Localizar button handler, which restarts from offset 0 with the current
        ' criteria; the EventArgs passed there is never read.
        dtgCredenciados_BotaoLocalizarEnvia(Me, Nothing)
    End Sub

#Region "Delegates DataGrid "
    Private Sub dtgCredenciados_BotaoLimparClick(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgCredenciados.BotaoLimparClick
        Try
            If dtgCredenciados.ContaItens > 0 Then
                dtgCredenciados.ListClear()
            End If
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)
            ' The grid and the search fields are already cleared here, so the grid's automatic
            ' clearing is cancelled.
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgCredenciados_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgCredenciados.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgCredenciados_CellAddValue(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgCredenciados.CellAddValue
        Try
            Dim oEmp As SELTETOR.CdvPessoaWS.pessoaED = e.ObjetoED
            ' tpIntegrado A shows Em Andamento, S shows Sim and any other value, empty included,
            ' shows Não; tpSituacao shows Sim only for A. Other columns keep their default value.
            Select Case e.ColunaED.Name
                Case "tpIntegrado"
                    If oEmp.tpIntegrado = "S" Then
                        e.ValorCelula = "Sim"
                    ElseIf oEmp.tpIntegrado = "A" Then
                        e.ValorCelula = "Em Andamento"
                    Else
                        e.ValorCelula = "Não"
                    End If
                Case "tpSituacao"
                    e.ValorCelula = IIf(oEmp.tpSituacao = "A", "Sim", "Não")
            End Select
            oEmp = Nothing
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgCredenciados_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgCredenciados.HabilitaItensMenuLista
        Try
            'Btns de Duplo clique e Botoes 
            dtgCredenciados.getItemMenu("mnuPRLObjDetalhes").Enabled = dtgCredenciados.ContaItensSelecionados = 1 AndAlso Not dtgCredenciados.ItemEDSelecionado Is Nothing
            dtgCredenciados.getItemMenu("mnuPRLObjEditar").Enabled = dtgCredenciados.ContaItensSelecionados = 1 AndAlso Not dtgCredenciados.ItemEDSelecionado Is Nothing
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgCredenciados_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgCredenciados.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                Case "mnuPRLObjNovo"
                Case "mnuPRLObjEditar"
                    ' Opens the edit form for the selected row.
                    Editar()
            End Select
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgCredenciados_BotaoMaisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgCredenciados.BotaoMaisClick
        Try
            ' Fetches the next page at the offset left by the last Localizar call.
            Localizar(True)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

End Class
