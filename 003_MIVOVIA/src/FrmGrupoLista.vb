' Lists groups from a SOAP group service page by page, filtered by credenciado, group code, name,
' vehicle type and component, and drives a context menu that opens FrmGrupo or FrmSubGrupo,
' deletes groups, or switches their situation between active and inactive. The constructor reads
' permissions, builds a 50-row page descriptor ordered by nroSequencialGrupo and disables the
' items that depend on a selection; HabilitaMenus re-enables them as the selection changes.
' Localizar is the only path that queries the service, and each action that changes data ends with
' Localizar(False), so the grid restarts at the first page. mPropLista is shared state: its inicio
' advances after each filled page, so Localizar(True) fetches the next one.
Imports NorteNix.Util
Imports NorteNix.Controls
Imports NorteNix.Controls.Listas

Public Class FrmGrupoLista
    Inherits System.Windows.Forms.Form
    '
#Region "Atributos"
    ''' <summary>
    ''' Service clients are created once per form instance through the shared factory, and all
    ''' listing, updates and deletes go through them.
    ''' </summary>
    Private mGrupoRN As SELTETOR.CdvGrupoSoapWS.GrupoSoapClient = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvGrupoSoapWS.GrupoSoapClient)), SELTETOR.CdvGrupoSoapWS.GrupoSoapClient)
    Private mSubGrupoRN As SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoapClient = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoapClient)), SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoapClient)

    ''' <summary>
    ''' Paging and ordering descriptor sent with each listaGrupo request; the constructor replaces
    ''' this instance, and Localizar resets or advances its inicio.
    ''' </summary>
    Private mPropLista As SELTETOR.CdvGrupoSoapWS.propLista = New SELTETOR.CdvGrupoSoapWS.propLista
    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    Private mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    Private mPermConsultar As NorteNix.Servidor.Permissoes.Permissao

    ''' <summary>
    ''' Credenciado code sent with every query: under a CDV login it comes from the session,
    ''' otherwise from the combo text at each search, and it stays empty until then.
    ''' </summary>
    Private m_Credenciado As String

#End Region

    '
#Region "Construtor"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        '
        Try
            ' Runs first so the credenciado panel layout and m_Credenciado are settled before any
            ' search can be sent.
            verificaLogado()
            '
            mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("GRUPO", "INCLUIR")
            mPermEditar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("GRUPO", "ALTERAR")
            mPermConsultar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("GRUPO", "CONSULTAR")
            '
            dtgGrupos.getItemMenu("mnuPRLObjNovo").SetaPermissao(mPermIncluir)
            ' Novo is enabled only when the INCLUIR permission authorizes; the CBool(IIf(...))
            ' just yields that Boolean.
            dtgGrupos.getItemMenu("mnuPRLObjNovo").Enabled = CBool(IIf(mPermIncluir.Autorizado(), True, False))
            dtgGrupos.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermIncluir)
            dtgGrupos.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)
            '
            mPropLista = New SELTETOR.CdvGrupoSoapWS.propLista()
            ' Example: pages of 50 starting at row 0; after each full page inicio becomes 50, then
            ' 100, and so on.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0
            Dim ordem As SELTETOR.CdvGrupoSoapWS.ordem = New SELTETOR.CdvGrupoSoapWS.ordem()
            ordem.propriedade = "nroSequencialGrupo"
            ordem.asc = True
            mPropLista.ordem = New SELTETOR.CdvGrupoSoapWS.ordem() {ordem}
            '
            SELTETOR.CCdvGen.montaComboTipoVeiculo(cboTipoVeiculo, True, SELTETOR.tpSituacao.Todos)
            '
            cboComponente.ReadOnly = True
            '
            dtgGrupos.getItemMenu("mnuPRLObjDetalhes").Enabled = False
            ' The items that depend on a selection start disabled; HabilitaMenus turns them on
            ' when a row is selected.
            dtgGrupos.getItemMenu("mnuPRLObjEditar").Enabled = False
            dtgGrupos.getItemMenu("mnuPRLObjExcluir").Enabled = False
            dtgGrupos.getItemMenu("mnuPRLObjSubGrupos").Enabled = False
            dtgGrupos.getItemMenu("mnuPRLObjAtivar").Enabled = False
            dtgGrupos.getItemMenu("mnuPRLObjInativar").Enabled = False

        Catch ex As Exception
            ' Any failure during setup goes to the shared error handler, so the form still opens
            ' with whatever was set before the exception.
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Under a CDV login the credenciado is fixed by the session: the selector panel is hidden, the
    ''' criteria bar shrinks by its height and the filter panel moves up into its place. Otherwise
    ''' the combo lists active credenciados, and m_Credenciado stays empty until a search takes the
    ''' chosen one.
    ''' </summary>
    Private Sub verificaLogado()
        If SELTETOR.CCdvGen.CDVLogado Then
            pnlCredenciado.Visible = False
            dtgGrupos.BarraCriteriosAltura -= pnlCredenciado.Height
            pnlFiltros.Location = New System.Drawing.Point(pnlFiltros.Location.X, pnlCredenciado.Location.Y)
            m_Credenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
        Else
            SELTETOR.CCdvGen.montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.Ativo)
            m_Credenciado = String.Empty
        End If
    End Sub
    '
    Private Sub Localizar(ByVal bMais As Boolean)
        ' Without a CDV login a credenciado must be chosen. A blank combo aborts the search with a
        ' validation mark on it; a chosen value is also stored in the shared
        ' CdvPropriedades.CdvSelecionado.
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
        '
        Dim gED As New SELTETOR.CdvGrupoSoapWS.grupoPesqED()
        ' A new search (bMais False) empties the grid and restarts paging at row 0; a "more"
        ' search keeps the rows and the offset, so the results are appended.
        If Not bMais Then
            If dtgGrupos.ContaItens > 0 Then
                dtgGrupos.ListClear()
            End If
            mPropLista.inicio = 0

        End If
        Dim criterios As New System.Text.StringBuilder
        ' Each filter is sent only when its text is filled, and the Specified flags make the SOAP
        ' serializer include the numeric fields. A non-numeric group code makes CInt throw, and
        ' the caller's Try reports the error.
        If Not String.IsNullOrEmpty(cboCodigoGrupo.Text) Then
            gED.nroSequencialGrupoSpecified = True
            gED.nroSequencialGrupo = CInt(cboCodigoGrupo.Text)
        End If
        '
        If Not String.IsNullOrEmpty(cboNomeGrupo.Text) Then
            gED.txtNomeGrupo = cboNomeGrupo.Text
        End If

        If Not String.IsNullOrEmpty(cboTipoVeiculo.Text) Then
            gED.codTipoVeiculoSpecified = True
            ' Uses the combo's Value, meaning the selected key, rather than its displayed text.
            gED.codTipoVeiculo = CInt(cboTipoVeiculo.Value)
        End If

        If Not String.IsNullOrEmpty(cboComponente.Text) Then
            gED.nroIntComponenteSpecified = True
            gED.nroIntComponente = CInt(cboComponente.Value)
        End If
        '
        gED.codCredenciado = m_Credenciado
        gED.propLista = mPropLista
        dtgGrupos.BarraCriteriosInfoMsg = criterios.ToString()
        '
        Dim grupoEDs As SELTETOR.CdvGrupoSoapWS.grupoED() = mGrupoRN.listaGrupo(gED)

        ' Example with tamanho 50: a page of 50 rows advances inicio by 50 and keeps the footer
        ' "more" button enabled, while a page of 37 disables it because no rows remain.
        If Not grupoEDs Is Nothing AndAlso grupoEDs.Length > 0 Then
            dtgGrupos.AddElemento(grupoEDs)
            dtgGrupos.AjustaTamanhoColunas()
            mPropLista.inicio += mPropLista.tamanho
            dtgGrupos.BotaoRodapeEnabled = (mPropLista.tamanho = grupoEDs.Length)

        Else
            ' On an empty result the notice appears only for a fresh search; a "more" request that
            ' returns nothing just disables the footer button.
            If Not bMais Then
                SELTETOR.CCdvGen.Aviso("Nenhum grupo encontrado.", "Grupos", MsgBoxStyle.OkOnly)
            End If
            dtgGrupos.BotaoRodapeEnabled = False
        End If

    End Sub
    '
    Private Sub Novo()
        '
        mFrmGrupo = New FrmGrupo(SELTETOR.tpAcaoTela.Incluir, Nothing)
        ' Opens FrmGrupo in Incluir mode with no item. Assigning the WithEvents field lets that
        ' form's AtualizarLista event refresh this list.
        FunGen.ShowForm(mFrmGrupo, False)

    End Sub

    Private Sub Detalhes(ByVal itemSelecionado As SELTETOR.CdvGrupoSoapWS.grupoED)
        Try
            If Not itemSelecionado Is Nothing Then
                ' Opens the selected group in Consultar mode; a null selection does nothing.
                mFrmGrupo = New FrmGrupo(SELTETOR.tpAcaoTela.Consultar, itemSelecionado)
                FunGen.ShowForm(mFrmGrupo, False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Editar(ByVal itemSelecionado As SELTETOR.CdvGrupoSoapWS.grupoED)
        Try
            If Not itemSelecionado Is Nothing Then
                mFrmGrupo = New FrmGrupo(SELTETOR.tpAcaoTela.Alterar, itemSelecionado)
                FunGen.ShowForm(mFrmGrupo, False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Excluir(ByVal itemSelecionado As SELTETOR.CdvGrupoSoapWS.grupoED)

        Try
            If Not itemSelecionado Is Nothing Then
                ' Deletes through the service, confirms, then reloads from page one so the removed
                ' row disappears.
                mGrupoRN.exclui(itemSelecionado)
                SELTETOR.CCdvGen.Aviso("Grupo excluído com sucesso.", "Grupos", MsgBoxStyle.Information)
                Localizar(False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub NovoSubGrupo(ByVal itemSelecionado As SELTETOR.CdvGrupoSoapWS.grupoED)
        ' Opens the subgroup form in Incluir mode with the selected group passed as the parent. It
        ' is a local, not the WithEvents field, so it never triggers a refresh of this list.
        Dim frm As New FrmSubGrupo(SELTETOR.tpAcaoTela.Incluir, Nothing, itemSelecionado)
        FunGen.ShowForm(frm, False)
    End Sub

    ''' <summary>
    ''' Sets each checked group's tpSituacao to "A" and saves it with its own alteraGrupo call. A
    ''' failure midway leaves the earlier groups saved and jumps to the error handler.
    ''' </summary>
    Private Sub Ativar()
        Try
            Dim SelectedIndex() As Integer = New Integer() {}
            dtgGrupos.RetornaIndicesSelecionados(SelectedIndex)
            Dim Grupo As SELTETOR.CdvGrupoSoapWS.grupoED
            Dim mensagem As String
            If Not SelectedIndex Is Nothing AndAlso SelectedIndex.Length > 0 Then
                For i As Integer = 0 To SelectedIndex.Length - 1

                    Grupo = TryCast(dtgGrupos.ItemED(SelectedIndex(i)),  _
                    SELTETOR.CdvGrupoSoapWS.grupoED)
                    Grupo.tpSituacao = "A"
                    Grupo = mGrupoRN.alteraGrupo(Grupo)

                Next
            End If

            ' Example: three checked rows give the plural message, and a single row gives the
            ' singular.
            If SelectedIndex.Length > 1 Then
                mensagem = "Grupos ativados com sucesso."
            Else
                mensagem = "Grupo ativado com sucesso."
            End If

            SELTETOR.CCdvGen.Aviso(mensagem, "Grupos", MsgBoxStyle.Information)
            ' Reloads from page one so the grid shows the new situations.
            Localizar(False)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub
    '
    Private Sub Inativar()
        ' For each checked group, the service is first asked for linked components. If there are
        ' any, processing stops at that group with a message naming it, and groups earlier in the
        ' loop stay inactivated. Otherwise the group's subgroups are inactivated first, then the
        ' group.
        Try
            Dim SelectedIndex() As Integer = New Integer() {}
            Dim Grupo As SELTETOR.CdvGrupoSoapWS.grupoED
            Dim mensagem As String = String.Empty
            Dim bomgrupo As Boolean = False
            dtgGrupos.RetornaIndicesSelecionados(SelectedIndex)
            If Not SelectedIndex Is Nothing AndAlso SelectedIndex.Length > 0 Then
                For i As Integer = 0 To SelectedIndex.Length - 1
                    Grupo = TryCast(dtgGrupos.ItemED(SelectedIndex(i)),  _
                    SELTETOR.CdvGrupoSoapWS.grupoED)
                    'verifica se possui componente associado ao grupo
                    Dim cdvComponente() As SELTETOR.CdvGrupoSoapWS.componenteED = _
                    mGrupoRN.listaComponentesGrupo(New SELTETOR.CdvGrupoSoapWS.grupoPesqED() _
                    With {.nroIntGrupoSpecified = True, .nroIntGrupo = Grupo.nroIntGrupo, _
                    .codCredenciado = Grupo.codCredenciado})
                    If Not (cdvComponente Is Nothing) AndAlso (cdvComponente.Length > 0) Then
                        bomgrupo = True
                        ' Exit For ends the loop, and bomgrupo keeps this message from being
                        ' replaced by the success text.
                        mensagem = "O grupo " & Grupo.txtNomeGrupo.ToUpper & " não pode ser inativado, pois contém componentes vinculados."
                        Exit For
                    End If
                    '
                    'Subgrupos
                    Dim subgrupoED As New SELTETOR.CdvSubgrupoSoapWS.subgrupoED() With {.grupoED = New SELTETOR.CdvSubgrupoSoapWS.grupoED() With {.nroIntGrupoSpecified = True, .nroIntGrupo = Grupo.nroIntGrupo}}
                    ' The subgroup query filters only by the group's nroIntGrupo; each returned
                    ' subgroup is set to "I" and saved before its group.
                    Dim subgrupoEDs As SELTETOR.CdvSubgrupoSoapWS.subgrupoED() = mSubGrupoRN.listaSubgrupo(subgrupoED)
                    If Not subgrupoEDs Is Nothing AndAlso subgrupoEDs.Length > 0 Then
                        For Each subgrupoED In subgrupoEDs
                            subgrupoED.tpSituacao = "I"
                            mSubGrupoRN.alteraSubgrupo(subgrupoED)
                        Next
                    End If
                    Grupo.tpSituacao = "I"

                    Grupo = mGrupoRN.alteraGrupo(Grupo)

                Next
            End If
            ' The plural or singular success text follows the number of checked rows, as in
            ' Ativar.
            If Not bomgrupo Then
                If SelectedIndex.Length > 1 Then
                    mensagem = "Grupos inativados com sucesso."
                Else
                    mensagem = "Grupo inativado com sucesso."
                End If
            End If
            SELTETOR.CCdvGen.Aviso(mensagem, "Grupos", MsgBoxStyle.Information)
            Localizar(False)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    '
    Private Sub cboTipoVeiculo_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboTipoVeiculo.TextChanged
        ' The component filter depends on the vehicle type. A positive Value loads the active
        ' components of that type and unlocks the combo; zero clears and locks it, so Localizar
        ' skips the component filter.
        If cboTipoVeiculo.Value > 0 Then

            Dim tipoVeiculoEd As New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED()
            tipoVeiculoEd.codTipoVeiculo = CLng(cboTipoVeiculo.Value)
            tipoVeiculoEd.codTipoVeiculoSpecified = True

            SELTETOR.CCdvGen.montaComboComponente(cboComponente, tipoVeiculoEd, True, SELTETOR.tpSituacao.Ativo, True, False, False)
            cboComponente.ReadOnly = False

        Else
            cboComponente.Clear()
            cboComponente.ReadOnly = True
        End If
    End Sub

    '
#Region "Eventos"

    Private Sub dtgGrupos_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgGrupos.BotaoLocalizarEnvia
        '
        Try
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Raised by FrmGrupo. The grid is cleared and a first-page search runs through the locate
    ''' handler.
    ''' </summary>
    Private Sub FrmGrupoLista_AtualizarLista() Handles mFrmGrupo.AtualizarLista
        Try
            dtgGrupos.ListClear()
            dtgGrupos_BotaoLocalizarEnvia(Me, Nothing)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
    '
    Private WithEvents mFrmGrupo As FrmGrupo

    ''' <summary>
    ''' Maps menu tool names to actions. Detalhes, Editar, Excluir and the new-subgroup item receive
    ''' the grid's current selected item, while Ativar and Inativar read all checked indices
    ''' themselves.
    ''' </summary>
    Private Sub dtgGrupos_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgGrupos.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Novo()
                Case "mnuPRLObjDetalhes"
                    Detalhes(CType(dtgGrupos.ItemEDSelecionado, SELTETOR.CdvGrupoSoapWS.grupoED))
                Case "mnuPRLObjEditar"
                    Editar(CType(dtgGrupos.ItemEDSelecionado, SELTETOR.CdvGrupoSoapWS.grupoED))
                Case "mnuPRLObjExcluir"
                    Excluir(CType(dtgGrupos.ItemEDSelecionado, SELTETOR.CdvGrupoSoapWS.grupoED))
                Case "mnuPRLObjSubGruposNovo"
                    NovoSubGrupo(CType(dtgGrupos.ItemEDSelecionado, SELTETOR.CdvGrupoSoapWS.grupoED))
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
    ''' Runs on list refresh, selection change and checkbox change. Under a CDV login with exactly
    ''' one selected item, the group's situation decides: an active group ("A") enables Editar,
    ''' SubGrupos and Inativar, and an inactive one enables Ativar. Detalhes and Excluir are enabled
    ''' in both cases.
    ''' </summary>
    Private Sub HabilitaMenus() Handles dtgGrupos.HabilitaItensMenuLista, dtgGrupos.SelectionChanged, dtgGrupos.ItemCheckBoxChanged
        Dim bSelecaoUm As Boolean = False
        bSelecaoUm = dtgGrupos.ContaItensSelecionados = 1 AndAlso Not dtgGrupos.ItemEDSelecionado Is Nothing
        '
        If SELTETOR.CCdvGen.CDVLogado AndAlso bSelecaoUm Then
            ' TryCast returns Nothing for a non-group item, and reading tpSituacao from it then
            ' throws.
            Dim bAtiva As Boolean = (TryCast(dtgGrupos.ItemEDSelecionado, SELTETOR.CdvGrupoSoapWS.grupoED).tpSituacao = "A")
            dtgGrupos.getItemMenu("mnuPRLObjDetalhes").Enabled = True
            dtgGrupos.getItemMenu("mnuPRLObjEditar").Enabled = bAtiva
            dtgGrupos.getItemMenu("mnuPRLObjExcluir").Enabled = True
            dtgGrupos.getItemMenu("mnuPRLObjSubGrupos").Enabled = bAtiva
            dtgGrupos.getItemMenu("mnuPRLObjAtivar").Enabled = Not bAtiva
            dtgGrupos.getItemMenu("mnuPRLObjInativar").Enabled = bAtiva

        Else
            ' More than one selected group, or none with a CDV login, turns off every item, Activate
            ' and Inactivate included.
            If dtgGrupos.ContaItensSelecionados > 1 OrElse SELTETOR.CCdvGen.CDVLogado Then
                dtgGrupos.getItemMenu("mnuPRLObjDetalhes").Enabled = False
                dtgGrupos.getItemMenu("mnuPRLObjEditar").Enabled = False
                dtgGrupos.getItemMenu("mnuPRLObjExcluir").Enabled = False
                dtgGrupos.getItemMenu("mnuPRLObjSubGrupos").Enabled = False
                dtgGrupos.getItemMenu("mnuPRLObjAtivar").Enabled = False
                dtgGrupos.getItemMenu("mnuPRLObjInativar").Enabled = False

            Else
                ' Without a CDV login and with at most one selection, only Detalhes is updated,
                ' following the CONSULTAR permission; the other items keep their state.
                If Not SELTETOR.CCdvGen.CDVLogado Then
                    dtgGrupos.getItemMenu("mnuPRLObjDetalhes").Enabled = mPermConsultar.Autorizado()
                End If
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Formats cells as the grid fills them. Only the tpSituacao column is rewritten, and the other
    ''' columns keep their default values.
    ''' </summary>
    Private Sub dtgGrupos_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgGrupos.CellAddValue
        Try
            Dim cdvGrupo As SELTETOR.CdvGrupoSoapWS.grupoED = CType(e.ObjetoED, SELTETOR.CdvGrupoSoapWS.grupoED)
            Select Case e.ColunaED.Name
                Case "tpSituacao"
                    ' Shows "Ativo" for code "A" and "Inativo" for any other value, including an
                    ' empty or missing one.
                    e.ValorCelula = IIf(cdvGrupo.tpSituacao = "A", "Ativo", "Inativo")
            End Select
            cdvGrupo = Nothing
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
