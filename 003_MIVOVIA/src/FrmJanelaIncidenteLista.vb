' Lists incident windows from a SOAP service, one page at a time, and opens a detail form to
' create, view or edit them. The constructor reads the user's permissions, disables the per-item
' menus and prepares the shared paging object mPropLista. Localizar builds a filter from the
' on-screen fields and either replaces the grid or appends the next page by advancing
' mPropLista.inicio. Menu clicks are routed to the actions, and HabilitaMenus re-evaluates which
' actions apply whenever the selection changes. Ativar, Inativar and the detail form's
' AtualizarLista event all end by reloading the list from the first page.
Imports NorteNix.Util
Imports SELTETOR
Imports NorteNix.Servidor
Imports NorteNix.Controls.Listas

Public Class FrmJanelaIncidenteLista

#Region "Atributos"
    ''' <summary>
    ''' Service proxy shared by every query and status change in this list.
    ''' </summary>
    Private mJanelaRN As CdvJanelaIncidenteSoapWS.JanelaIncidenteSoapClient = CCdvGen.CreateWS(GetType(CdvJanelaIncidenteSoapWS.JanelaIncidenteSoapClient))
    ''' <summary>
    ''' Paging and ordering state sent with each query; Localizar reads and advances inicio on it,
    ''' so it persists between searches.
    ''' </summary>
    Private mPropLista As New CdvJanelaIncidenteSoapWS.propLista
    Private mPermIncluir As Permissoes.Permissao
    Private mPermEditar As Permissoes.Permissao
    Private mPermConsultar As Permissoes.Permissao
    Private m_Credenciado As String
    ''' <summary>
    ''' Declared WithEvents so that the AtualizarLista event of the open detail form refreshes this
    ''' list. Each Novo, Detalhes or Editar replaces it, so only the most recently opened form is
    ''' handled.
    ''' </summary>
    Private WithEvents mFrmJanelaIncidente As FrmJanelaIncidente
#End Region

    Sub New()
        MyBase.New()
        InitializeComponent()

        Try
            mPermIncluir = CCdvGen.goPermObjAcao("CDV").getPermissao("JANELAINCIDENTE", "INCLUIR")
            mPermEditar = CCdvGen.goPermObjAcao("CDV").getPermissao("JANELAINCIDENTE", "ALTERAR")
            mPermConsultar = CCdvGen.goPermObjAcao("CDV").getPermissao("JANELAINCIDENTE", "CONSULTAR")

            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjNovo").SetaPermissao(mPermIncluir)
            ' New is enabled only when the user is authorised to include. Edit gets its permission
            ' here but stays disabled until HabilitaMenus sees a valid selection.
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjNovo").Enabled = IIf(mPermIncluir.Autorizado, True, False)

            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)

            ' Item-specific actions start disabled because nothing is selected yet.
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjDetalhes").Enabled = False
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjEditar").Enabled = False
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjAtivar").Enabled = False
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjInativar").Enabled = False

            mPropLista = New CdvJanelaIncidenteSoapWS.propLista
            ' Pages of 50 rows, starting at the first row and sorted by nroIntIncidente ascending.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0
            Dim vOrdem As New CdvJanelaIncidenteSoapWS.ordem
            vOrdem.propriedade = "nroIntIncidente"
            vOrdem.asc = True
            mPropLista.ordem = New CdvJanelaIncidenteSoapWS.ordem() {vOrdem}
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With bMais False, runs a new search that clears the grid and restarts at offset 0. With
    ''' bMais True, it keeps the current rows and requests the page at the current inicio.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim vED As New CdvJanelaIncidenteSoapWS.janelaIncidenteED

            ' vED holds a reference to mPropLista, so the inicio reset below still reaches the
            ' request.
            vED.propLista = mPropLista

            If Not bMais Then
                If dtgJanelaIncidente.ContaItens > 0 Then
                    dtgJanelaIncidente.ListClear()
                End If
                mPropLista.inicio = 0
            End If

            Dim sTxtCriterios As New System.Text.StringBuilder

            ' Preenchimento do ED

            ' Filtros para Consulta 
            If Not String.IsNullOrEmpty(cboNroIncidente.Text) Then
                vED.nroIncidenteUsdSpecified = True
                vED.nroIncidenteUsd = CInt(cboNroIncidente.Text)
                sTxtCriterios.Append("Número Incidente: " + cboNroIncidente.Text)
                sTxtCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(txtDtOcorrencia.Text) Then
                vED.dtOcorrenciaSpecified = True
                vED.dtOcorrencia = CDate(txtDtOcorrencia.TextMask)
                sTxtCriterios.Append("Data da Ocorrência: " + txtDtOcorrencia.Text)
                sTxtCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(txtDtInicio.Text) Then
                vED.dthInicialSpecified = True
                vED.dthInicial = CDate(txtDtInicio.TextMask)
                sTxtCriterios.Append("Data Início: " + txtDtInicio.Text)
                sTxtCriterios.AppendLine()
            End If

            ' Shows the user a readable summary of the active filters, one per line. An empty
            ' summary means no filter was applied.
            dtgJanelaIncidente.BarraCriteriosInfoMsg = sTxtCriterios.ToString()
            vED.propLista = mPropLista
            Dim vListaED() As CdvJanelaIncidenteSoapWS.janelaIncidenteED = mJanelaRN.listaJanelas(vED)
            If Not vListaED Is Nothing AndAlso vListaED.Length > 0 Then
                Me.dtgJanelaIncidente.AddElemento(vListaED)
                dtgJanelaIncidente.AjustaTamanhoColunas()
                ' Moves the offset forward by one page. For example, after the first page inicio
                ' goes from 0 to 50.
                mPropLista.inicio += mPropLista.tamanho
                ' The footer button for more rows stays enabled only when a full page came back.
                ' Fifty rows suggest more may exist, while 37 rows mean the end was reached.
                dtgJanelaIncidente.BotaoRodapeEnabled = (mPropLista.tamanho = vListaED.Length)
            Else
                ' The "no records" notice appears only for a new search. An empty follow-up page
                ' just disables the footer button.
                If Not bMais Then CCdvGen.Aviso("Nenhum registro encontrado.", Me.Text, MsgBoxStyle.OkOnly)
                dtgJanelaIncidente.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Novo()
        ' Opens the detail form in inclusion mode with no existing record.
        mFrmJanelaIncidente = New FrmJanelaIncidente(SELTETOR.tpAcaoTela.modInclusao, Nothing)
        FunGen.ShowForm(mFrmJanelaIncidente, False)
    End Sub

    Private Sub Detalhes(ByVal itemSelecionado As CdvJanelaIncidenteSoapWS.janelaIncidenteED)
        Try

            If itemSelecionado IsNot Nothing Then
                mFrmJanelaIncidente = New FrmJanelaIncidente(SELTETOR.tpAcaoTela.modConsulta, itemSelecionado)
                FunGen.ShowForm(mFrmJanelaIncidente, False)
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Editar(ByVal itemSelecionado As CdvJanelaIncidenteSoapWS.janelaIncidenteED)
        Try
            If itemSelecionado IsNot Nothing Then
                mFrmJanelaIncidente = New FrmJanelaIncidente(SELTETOR.tpAcaoTela.modEdicao, itemSelecionado)
                FunGen.ShowForm(mFrmJanelaIncidente, False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Ativar()
        Try
            ' Relies on HabilitaMenus having allowed this action only with exactly one item
            ' selected. The selected ED is changed in place and sent whole to the service.
            Dim vED As CdvJanelaIncidenteSoapWS.janelaIncidenteED = TryCast(dtgJanelaIncidente.ItemEDSelecionado, CdvJanelaIncidenteSoapWS.janelaIncidenteED)
            vED.tpSituacao = "A"
            mJanelaRN.alteraJanelaIncidente(vED)
            CCdvGen.Aviso("Janela de Incidente ativada com sucesso.", "Janelas de Incidente", MsgBoxStyle.Information)
            ' Reloads from the first page so the grid shows the new status.
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Inativar()
        Try
            Dim vED As CdvJanelaIncidenteSoapWS.janelaIncidenteED = TryCast(dtgJanelaIncidente.ItemEDSelecionado, CdvJanelaIncidenteSoapWS.janelaIncidenteED)
            ' Works like Ativar but sets the status to "I".
            vED.tpSituacao = "I"
            mJanelaRN.alteraJanelaIncidente(vED)
            CCdvGen.Aviso("Janela de Incidente inativada com sucesso.", "Janelas de Incidente", MsgBoxStyle.Information)
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#Region "Eventos de Form"

#Region "Form"
    Private Sub dtgJanelaIncidente_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgJanelaIncidente.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub FrmJanelaIncidente_AtualizarLista() Handles mFrmJanelaIncidente.AtualizarLista
        Try
            Me.dtgJanelaIncidente.ListClear()
            ' Clears the grid, then runs the same path as the Find button, which starts a new
            ' search.
            dtgJanelaIncidente_BotaoLocalizarEnvia(Me, Nothing)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgJanelaIncidente_ItemMenuClicado(ByVal sender As System.Object, ByVal e As prDataGrid.ItemMenuClicadoEventArgs) Handles dtgJanelaIncidente.ItemMenuClicado
        Try
            ' Dispatches on the menu tool name. The delete entry is matched but performs nothing.
            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Me.Novo()
                Case "mnuPRLObjDetalhes"
                    Me.Detalhes(CType(dtgJanelaIncidente.ItemEDSelecionado, CdvJanelaIncidenteSoapWS.janelaIncidenteED))
                Case "mnuPRLObjEditar"
                    Me.Editar(CType(dtgJanelaIncidente.ItemEDSelecionado, CdvJanelaIncidenteSoapWS.janelaIncidenteED))
                Case "mnuPRLObjExcluir"
                Case "mnuPRLObjAtivar"
                    Ativar()
                Case "mnuPRLObjInativar"
                    Inativar()
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With exactly one item selected, Detalhes is always enabled. Editar and Inativar are enabled
    ''' only for an active item ("A"), and Ativar only for an inactive one. A multi-selection
    ''' or no selection disables all four.
    ''' </summary>
    Private Sub HabilitaMenus() Handles dtgJanelaIncidente.HabilitaItensMenuLista, dtgJanelaIncidente.ItemCheckBoxChanged, dtgJanelaIncidente.SelectionChanged

        ' Requires exactly one selected row with an attached ED.
        Dim bSelecionado As Boolean = (dtgJanelaIncidente.ContaItensSelecionados = 1 AndAlso Not dtgJanelaIncidente.ItemEDSelecionado Is Nothing)

        ' Item actions are also disabled whenever CCdvGen.CDVLogado is True, regardless of the
        ' selection.
        If CCdvGen.CDVLogado = False AndAlso bSelecionado Then
            ' Only tpSituacao decides this. An item shown as "Vencido" still has "A" and is
            ' treated as active here.
            Dim bAtivo As Boolean = TryCast(dtgJanelaIncidente.ItemEDSelecionado, CdvJanelaIncidenteSoapWS.janelaIncidenteED).tpSituacao = "A"
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjDetalhes").Enabled = True
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjEditar").Enabled = bAtivo
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjAtivar").Enabled = Not bAtivo
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjInativar").Enabled = bAtivo
        Else
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjDetalhes").Enabled = False
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjEditar").Enabled = False
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjAtivar").Enabled = False
            Me.dtgJanelaIncidente.getItemMenu("mnuPRLObjInativar").Enabled = False
        End If
    End Sub

    Private Sub dtgJanelaIncidente_CellAddValue(ByVal sender As System.Object, ByVal e As prDataGrid.CellAddValueEventArgs) Handles dtgJanelaIncidente.CellAddValue
        Try

            Dim vItem As CdvJanelaIncidenteSoapWS.janelaIncidenteED = CType(e.ObjetoED, CdvJanelaIncidenteSoapWS.janelaIncidenteED)

            ' Only the "situacao" column is computed here; other columns keep the value the grid
            ' supplies.
            Select Case e.ColunaED.Name

                Case "situacao"
                    If vItem.tpSituacao = "I" Then
                        e.ValorCelula = "Inativo"
                    ElseIf vItem.tpSituacao = "A" And CDate(vItem.dthFinal.ToString.Substring(0, 10)) < Date.Today Then
                        e.ValorCelula = "Vencido"
                    ElseIf vItem.tpSituacao = "A" Then
                        e.ValorCelula = "Ativo"
                    End If

            End Select

            vItem = Nothing

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#End Region

End Class
