''' <summary>
''' Shows subgroups from a SOAP subgroup service in a grid, fetched 50 at a time, and lets the user
''' add, view, edit, delete, activate or inactivate them. The constructor reads permissions,
''' disables the row actions, fills the group combo and sets the paging and sort defaults in
''' mPropLista. Localizar sends those defaults with each query and advances them after each page.
''' Grid events drive the rest: the search button and the detail form's AtualizarLista event rerun
''' the search from the first page, menu clicks dispatch to the action methods, and selection
''' changes re-enable menu items. When CDVLogado is set, the credenciado code is fixed at
''' construction; otherwise the user must pick one in a combo before each search.
''' </summary>
Public Class FrmSubGrupoLista

#Region "Atributos"
    ''' <summary>
    ''' Service client shared by every query and update in this form.
    ''' </summary>
    Private mSubGrupoRN As SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoapClient = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoapClient))
    ''' <summary>
    ''' Paging and sort state sent with every query: inicio is the offset of the next page and
    ''' tamanho is the page size. Localizar(False) resets inicio to 0, and each non-empty page
    ''' advances it.
    ''' </summary>
    Private mPropLista As New SELTETOR.CdvSubgrupoSoapWS.propLista
    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    Private mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    Private mPermConsultar As NorteNix.Servidor.Permissoes.Permissao
    ''' <summary>
    ''' Credenciado code sent with every query. It is set once in verificaLogado when CDVLogado is
    ''' true; otherwise each search overwrites it with the combo text.
    ''' </summary>
    Private m_Credenciado As String
    ''' <summary>
    ''' Declared WithEvents so that AtualizarLista raised by the open detail form reloads this list.
    ''' Each action that opens a form replaces this field, so only the latest form is listened to.
    ''' </summary>
    Private WithEvents mFrmSubGrupo As FrmSubGrupo
#End Region

#Region "Construtor"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' Must run first, because it sets m_Credenciado and rearranges the panels before the
            ' menus and combos are set up.
            verificaLogado()

            mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("SUBGRUPO", "INCLUIR")
            mPermEditar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("SUBGRUPO", "ALTERAR")
            mPermConsultar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("SUBGRUPO", "CONSULTAR")

            dtgSubGrupos.getItemMenu("mnuPRLObjNovo").SetaPermissao(mPermIncluir)
            dtgSubGrupos.getItemMenu("mnuPRLObjNovo").Enabled = IIf(mPermIncluir.Autorizado, True, False)

            dtgSubGrupos.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermIncluir) 'Tem que ter a permissão de incluir para poder editar um item excluído
            dtgSubGrupos.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)
            ' Row actions stay disabled until HabilitaMenus sees a suitable selection.
            dtgSubGrupos.getItemMenu("mnuPRLObjDetalhes").Enabled = False
            dtgSubGrupos.getItemMenu("mnuPRLObjEditar").Enabled = False
            dtgSubGrupos.getItemMenu("mnuPRLObjExcluir").Enabled = False
            dtgSubGrupos.getItemMenu("mnuPRLObjAtivar").Enabled = False
            dtgSubGrupos.getItemMenu("mnuPRLObjInativar").Enabled = False


            SELTETOR.CCdvGen.montaComboGrupo(cboGrupo, True, SELTETOR.tpSituacao.Ativo)

            ' Replaces the instance from the field initializer. Queries return pages of 50 rows
            ' from offset 0, ordered ascending by subgroup sequence number.
            mPropLista = New SELTETOR.CdvSubgrupoSoapWS.propLista
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

            Dim ordemSubgrupo As New SELTETOR.CdvSubgrupoSoapWS.ordem
            ordemSubgrupo.propriedade = "nroSequencialSubgrupo"
            ordemSubgrupo.asc = True
            mPropLista.ordem = {ordemSubgrupo}

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' When a credenciado is logged in, its panel is hidden, the criteria bar shrinks by the panel
    ''' height, and the filter panel moves up into the panel's old position. The code then comes
    ''' from getMTM. Otherwise the combo is filled with active credenciados, and the code stays
    ''' empty until a search reads it.
    ''' </summary>
    Private Sub verificaLogado()
        If SELTETOR.CCdvGen.CDVLogado Then
            pnlCredenciado.Visible = False
            dtgSubGrupos.BarraCriteriosAltura -= pnlCredenciado.Height
            pnlFiltros.Location = New Point(pnlFiltros.Location.X, pnlCredenciado.Location.Y)
            m_Credenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
        Else
            SELTETOR.CCdvGen.montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.Ativo)
            m_Credenciado = String.Empty
        End If
    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' bMais False starts a new search: the grid is cleared and the offset is reset to 0. bMais
    ''' True appends the next page at the current offset. For example, after two full pages inicio
    ''' is 100, so a call with True requests rows 100 to 149.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            ' With no logged credenciado, the combo text becomes both the query filter and
            ' CdvSelecionado. An empty combo shows a validation error and returns without
            ' querying.
            If Not SELTETOR.CCdvGen.CDVLogado Then
                prValidacao.Clear()
                If Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                    m_Credenciado = cbCredenciado.Text
                    SELTETOR.CdvPropriedades.CdvSelecionado = cbCredenciado.Text
                Else
                    prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
                    Exit Sub
                End If
            End If

            Dim dEDSub As New SELTETOR.CdvSubgrupoSoapWS.subgrupoED

            If Not bMais Then
                If Me.dtgSubGrupos.ContaItens > 0 Then
                    dtgSubGrupos.ListClear()
                End If
                mPropLista.inicio = 0
            End If

            Dim sBIAux As New System.Text.StringBuilder '// Para montar a BIP

            ' Each optional numeric filter takes effect only when its matching Specified flag is
            ' True. CInt throws on non-numeric text, and the Catch below passes that to TrataErro.
            If Not String.IsNullOrEmpty(cboCodigoSubGrupo.Text) Then
                dEDSub.nroSequencialSubgrupoSpecified = True
                dEDSub.nroSequencialSubgrupo = CInt(cboCodigoSubGrupo.Text)
            End If
            If Not String.IsNullOrEmpty(cboNomeSubGrupo.Text) Then
                dEDSub.txtNomeSubgrupo = cboNomeSubGrupo.Text
            End If
            If Not String.IsNullOrEmpty(cboGrupo.Text) Then
                dEDSub.grupoED = New SELTETOR.CdvSubgrupoSoapWS.grupoED With {.nroIntGrupoSpecified = True, _
                                                                              .nroIntGrupo = cboGrupo.Value}
            End If

            dtgSubGrupos.BarraCriteriosInfoMsg = sBIAux.ToString()

            dEDSub.codCredenciado = m_Credenciado

            dEDSub.propLista = mPropLista

            Dim dEDSubGrupoCol() As SELTETOR.CdvSubgrupoSoapWS.subgrupoED = Me.mSubGrupoRN.listaSubgrupo(dEDSub)

            If dEDSubGrupoCol IsNot Nothing AndAlso dEDSubGrupoCol.Length > 0 Then
                dtgSubGrupos.AddElemento(dEDSubGrupoCol)
                dtgSubGrupos.AjustaTamanhoColunas()

                ' The offset advances by one page. The footer button stays enabled only when the
                ' page came back full: with tamanho 50, a page of 50 rows keeps it on and a page
                ' of 37 turns it off.
                mPropLista.inicio += mPropLista.tamanho
                ''//Não tem mais registro, desabilita o botão mais
                dtgSubGrupos.BotaoRodapeEnabled = (mPropLista.tamanho = dEDSubGrupoCol.Length)
            Else
                ' An empty result shows a warning only on a new search. An empty further page just
                ' disables the footer button.
                If Not bMais Then
                    SELTETOR.CCdvGen.Aviso("Nenhum grupo encontrado.", "Pesquisar Subgrupos", MsgBoxStyle.OkOnly)
                End If
                ''//Não tem mais registro, desabilita o botão mais
                dtgSubGrupos.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Novo()
        ' Incluir mode receives no item, so the detail form starts blank.
        mFrmSubGrupo = New FrmSubGrupo(SELTETOR.tpAcaoTela.Incluir, Nothing, Nothing)

        NorteNix.Util.FunGen.ShowForm(mFrmSubGrupo, False)
    End Sub

    Private Sub Detalhes(ByVal itemSelecionado As SELTETOR.CdvSubgrupoSoapWS.subgrupoED)
        Try
            If itemSelecionado IsNot Nothing Then
                mFrmSubGrupo = New FrmSubGrupo(SELTETOR.tpAcaoTela.Detalhar, itemSelecionado, Nothing)

                NorteNix.Util.FunGen.ShowForm(mFrmSubGrupo, False)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Editar(ByVal itemSelecionado As SELTETOR.CdvSubgrupoSoapWS.subgrupoED)
        Try
            If itemSelecionado IsNot Nothing Then
                mFrmSubGrupo = New FrmSubGrupo(SELTETOR.tpAcaoTela.Alterar, itemSelecionado, Nothing)

                NorteNix.Util.FunGen.ShowForm(mFrmSubGrupo, False)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes through the service, then reruns the search from the first page so the removed row
    ''' disappears. If the service throws, the message and the refresh are skipped.
    ''' </summary>
    Private Sub Excluir(ByVal itemSelecionado As SELTETOR.CdvSubgrupoSoapWS.subgrupoED)
        Try
            If itemSelecionado IsNot Nothing Then
                mSubGrupoRN.excluiSubgrupo(itemSelecionado)
                SELTETOR.CCdvGen.Aviso("Grupo excluído com sucesso.", "Subrupos", MsgBoxStyle.Information)
                Localizar(False)


            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets tpSituacao to "A" and saves each checked row in turn. A row whose group is inactive
    ''' ("I") stops the loop with a warning: rows before it have already been saved, and the rows
    ''' after it are not processed. The list is reloaded afterward in every case.
    ''' </summary>
    Private Sub Ativar()
        Try
            Dim sMsg As String = String.Empty
            Dim bIntegridade As Boolean = False
            ' Starts as an empty array (upper bound -1), then the grid fills it with the checked
            ' row indices.
            Dim iItens(-1) As Integer
            dtgSubGrupos.RetornaIndicesSelecionados(iItens)
            If iItens IsNot Nothing AndAlso iItens.Length > 0 Then
                For iCont As Integer = 0 To iItens.Length - 1
                    Dim dEd As SELTETOR.CdvSubgrupoSoapWS.subgrupoED = TryCast(dtgSubGrupos.ItemED(iItens(iCont)), SELTETOR.CdvSubgrupoSoapWS.subgrupoED)
                    If dEd.grupoED.tpSituacao = "I" Then
                        bIntegridade = True
                        sMsg = "O Subgrupo não pode estar vinculado a um grupo inativo."
                        Exit For
                    End If
                    dEd.tpSituacao = "A"
                    mSubGrupoRN.alteraSubgrupo(dEd)
                Next
            End If
            If Not bIntegridade Then
                ' Plural text only for two or more selected rows. With zero or one row, the
                ' singular text is shown.
                If iItens.Length > 1 Then
                    sMsg = "Subgrupos ativados com sucesso."
                Else
                    sMsg = "Subgrupo ativado com sucesso."
                End If
            End If
            SELTETOR.CCdvGen.Aviso(sMsg, "Subgrupos", MsgBoxStyle.Information)
            Localizar(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as Ativar, setting "I" with no group check, so every checked row is saved.
    ''' </summary>
    Private Sub Inativar()
        Try
            Dim sMsg As String
            Dim iItens(-1) As Integer
            dtgSubGrupos.RetornaIndicesSelecionados(iItens)
            If iItens IsNot Nothing AndAlso iItens.Length > 0 Then
                For iCont As Integer = 0 To iItens.Length - 1
                    Dim dEd As SELTETOR.CdvSubgrupoSoapWS.subgrupoED = TryCast(dtgSubGrupos.ItemED(iItens(iCont)), SELTETOR.CdvSubgrupoSoapWS.subgrupoED)
                    dEd.tpSituacao = "I"
                    mSubGrupoRN.alteraSubgrupo(dEd)
                Next
            End If
            If iItens.Length > 1 Then
                sMsg = "Subgrupos inativados com sucesso."
            Else
                sMsg = "Subgrupo inativado com sucesso."
            End If
            SELTETOR.CCdvGen.Aviso(sMsg, "Subgrupos", MsgBoxStyle.Information)
            Localizar(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Eventos de tela"
    Private Sub dtgSubGrupos_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgSubGrupos.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The detail form reports a change, so the grid is cleared and the search reruns from the
    ''' first page.
    ''' </summary>
    Private Sub FrmSubGrupoLista_AtualizarLista() Handles mFrmSubGrupo.AtualizarLista
        Try
            dtgSubGrupos.ListClear()
            dtgSubGrupos_BotaoLocalizarEnvia(Me, Nothing)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Routes menu tool names to actions. Single-item actions receive the grid's currently selected
    ''' ED, which they ignore when it is Nothing.
    ''' </summary>
    Private Sub dtgSubGrupos_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgSubGrupos.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Novo()
                Case "mnuPRLObjDetalhes"
                    Detalhes(dtgSubGrupos.ItemEDSelecionado)
                Case "mnuPRLObjEditar"
                    Editar(dtgSubGrupos.ItemEDSelecionado)
                Case "mnuPRLObjExcluir"
                    Excluir(dtgSubGrupos.ItemEDSelecionado)
                Case "mnuPRLObjAtivar"
                    Ativar()
                Case "mnuPRLObjInativar"
                    Inativar()
            End Select
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on menu refresh, checkbox changes and selection changes. There are three cases, covered
    ''' in the comments below.
    ''' </summary>
    Private Sub HabilitaMenus() Handles dtgSubGrupos.HabilitaItensMenuLista, dtgSubGrupos.ItemCheckBoxChanged, dtgSubGrupos.SelectionChanged
        Dim bExisteSelecao As Boolean = dtgSubGrupos.ContaItensSelecionados() = 1 AndAlso _
                                        dtgSubGrupos.ItemEDSelecionado IsNot Nothing

        ' Case one: a logged credenciado with exactly one row selected. Detalhes and Excluir are
        ' enabled; Editar and Inativar are enabled only for an active row, and Ativar only for an
        ' inactive one.
        If (SELTETOR.CCdvGen.CDVLogado) AndAlso bExisteSelecao Then
            Dim blnAtivo As Boolean = TryCast(dtgSubGrupos.ItemEDSelecionado, SELTETOR.CdvSubgrupoSoapWS.subgrupoED).tpSituacao = "A"

            dtgSubGrupos.getItemMenu("mnuPRLObjDetalhes").Enabled = True
            dtgSubGrupos.getItemMenu("mnuPRLObjEditar").Enabled = blnAtivo
            dtgSubGrupos.getItemMenu("mnuPRLObjExcluir").Enabled = True
            dtgSubGrupos.getItemMenu("mnuPRLObjAtivar").Enabled = Not blnAtivo
            dtgSubGrupos.getItemMenu("mnuPRLObjInativar").Enabled = blnAtivo
        ElseIf (dtgSubGrupos.ContaItensSelecionados() > 1) OrElse SELTETOR.CCdvGen.CDVLogado Then
            dtgSubGrupos.getItemMenu("mnuPRLObjDetalhes").Enabled = False
            dtgSubGrupos.getItemMenu("mnuPRLObjEditar").Enabled = False
            dtgSubGrupos.getItemMenu("mnuPRLObjExcluir").Enabled = False
            dtgSubGrupos.getItemMenu("mnuPRLObjAtivar").Enabled = False
            dtgSubGrupos.getItemMenu("mnuPRLObjInativar").Enabled = False
        Else
            ' Case three: no logged credenciado and at most one row selected. Only Detalhes is
            ' updated, following the CONSULTAR permission, and the other items keep their state.
            If Not SELTETOR.CCdvGen.CDVLogado Then
                dtgSubGrupos.getItemMenu("mnuPRLObjDetalhes").Enabled = mPermConsultar.Autorizado
            End If
        End If
    End Sub

    ''' <summary>
    ''' Supplies display text for computed columns: both names in upper case, and situation "A"
    ''' shown as Ativo with any other code shown as Inativo. Other column names are left unchanged.
    ''' </summary>
    Private Sub dtgSubGrupos_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgSubGrupos.CellAddValue
        Try
            Dim ed As SELTETOR.CdvSubgrupoSoapWS.subgrupoED = CType(e.ObjetoED, SELTETOR.CdvSubgrupoSoapWS.subgrupoED)
            Select Case e.ColunaED.Name
                Case "nomeSubGrupo"
                    e.ValorCelula = ed.txtNomeSubgrupo.ToUpper
                Case "nomeGrupo"
                    e.ValorCelula = ed.grupoED.txtNomeGrupo.ToUpper
                Case "tpSituacao"
                    e.ValorCelula = IIf(ed.tpSituacao = "A", "Ativo", "Inativo")
            End Select
            ed = Nothing
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region


End Class
