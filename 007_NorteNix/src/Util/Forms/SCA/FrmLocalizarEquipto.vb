' Equipment search window: the user enters a client and picks a search mode, the grid's events
' check the criteria, and Localizar sends a paged request to the equipment web service and appends
' the rows to the grid. Grid menu items create, edit, view, deactivate or reactivate rows, and
' each change re-runs the search from the first page. Seleciona turns the window into a picker
' whose chosen row ends up in Equipto. Editing any filter empties the grid so the rows shown
' always match the criteria.
Namespace Util.Forms.SCA
Public Class FrmLocalizarEquipto
    ''' <summary>
    ''' Page size sent as qtdeReg on every request; a page that comes back this full is taken as a
    ''' sign that more rows may follow.
    ''' </summary>
    Protected Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next page (regInicial). It is reset to 0 by a fresh search and grows by
    ''' miQtdReg after each non-empty page.
    ''' </summary>
    Protected miContinuacao As Integer = 0
    ''' <summary>
    ''' Mode of the window. Only Seleciona sets it, so it keeps its default until then.
    ''' </summary>
    Dim mTipoTela As TipoTela
    ''' <summary>
    ''' Result of a selection, set by the OK button handler or by automatic selection in Seleciona,
    ''' and read back through Equipto.
    ''' </summary>
    Private mEquipto As Servidor.Webservices.ScaEquiptoWS.equiptoED

    ''' <summary>
    ''' Callers read the picked equipment here after Seleciona returns OK. It stays Nothing if
    ''' nothing was picked.
    ''' </summary>
    Public Property Equipto() As Servidor.Webservices.ScaEquiptoWS.equiptoED
        Get
            Return mEquipto
        End Get
        Set(ByVal value As Servidor.Webservices.ScaEquiptoWS.equiptoED)
            mEquipto = value
        End Set
    End Property

    ''' <summary>
    ''' MontaTela runs here with the default mode. Seleciona runs it again after setting the
    ''' selection mode, and only then does the grid's Dialogo flag become True.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
            MontaTela()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sets up the form: client, search-mode and equipment-type combos, menu permissions and dialog
    ''' mode. Each combo is cleared before its items are added, so a second call does not duplicate
    ''' entries. Each item's text after "|" is the value that the Value property returns later.
    ''' </summary>
    Private Sub MontaTela()
        Try
            Me.Icon = My.Resources.Resources.ic_equipamentos
            'Cliente
            If Not Servidor.FunServ.getMTM Is Nothing Then
                Me.txtCliente.Text = Servidor.FunServ.getMTM.Cliente
                'Obtem o ticket/sessão
                Servidor.FunServ.getMTM.getTicketSessao()
                ' The client field stays editable only when TeltalixLogado is true. Otherwise
                ' searches are locked to the session's client.
                If Not Servidor.FunServ.getMTM.TeltalixLogado Then
                    Me.txtCliente.ReadOnly = True
                End If
            End If

            'cmbTipoConsulta
            Me.cmbTipoConsulta.Clear()
            Me.cmbTipoConsulta.AddItem("Todos|0")
            Me.cmbTipoConsulta.AddItem("Código|1")
            Me.cmbTipoConsulta.AddItem("Imei|2")
            Me.cmbTipoConsulta.AddItem("Descrição|3")
            Me.cmbTipoConsulta.SelectedIndex = 0

            'Tipo Equipto
            Me.cmbTipoEquipto.Clear()
            ' The blank entry with value 0 means "no equipment type", which Localizar skips and
            ' the validation treats as not filled.
            Me.cmbTipoEquipto.AddItem("|0")
            Me.cmbTipoEquipto.AddItem("Smartphone|1")
            Me.cmbTipoEquipto.AddItem("Tablet|2")
            Me.cmbTipoEquipto.SelectedIndex = 0

            'Permissões de Botões
            With Me.dtgEquiptos
                ' The add, view and edit items and both deactivate/reactivate buttons share one
                ' transaction code and differ only by the operation letter.
                .getItemMenu("mnuPRLObjNovo").SetaPermissao(New Servidor.Permissoes.Transacao("SCA", "EQP-MAN-CS", "I"))
                .getItemMenu("mnuPRLObjDetalhes").SetaPermissao(New Servidor.Permissoes.Transacao("SCA", "EQP-MAN-CS", "C"))
                .getItemMenu("mnuPRLObjEditar").SetaPermissao(New Servidor.Permissoes.Transacao("SCA", "EQP-MAN-CS", "A"))
                .getItemMenu("btnDesativar").SetaPermissao(New Servidor.Permissoes.Transacao("SCA", "EQP-MAN-CS", "E"))
                .getItemMenu("btnReativar").SetaPermissao(New Servidor.Permissoes.Transacao("SCA", "EQP-MAN-CS", "E"))
            End With


            If mTipoTela = TipoTela.Selecao Then
                Me.dtgEquiptos.Dialogo = True
            Else
                Me.dtgEquiptos.Dialogo = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Overloads Function Seleciona(ByVal tpSelecao As TipoSelecao) As System.Windows.Forms.DialogResult
        Return Me.Seleciona(tpSelecao, 0)
    End Function


    ''' <summary>
    ''' Opens the window as a picker. With a nonzero code it first searches by that code. In Normal
    ''' mode the form is shown to the user. Otherwise the first result is taken without any user
    ''' action, with Cancel when nothing is found.
    ''' </summary>
    Public Overloads Function Seleciona(ByVal tpSelecao As TipoSelecao, ByVal iCodEquito As Integer) As System.Windows.Forms.DialogResult
        Try
            Me.mTipoTela = TipoTela.Selecao
            MontaTela()

            ' The code and search-mode changes each fire handlers that clear the grid, so
            ' Localizar must come after both or its rows would be wiped.
            If iCodEquito <> 0 Then
                txtCodigo.Text = iCodEquito
                ' Index 1 is the "Código|1" entry, so the search runs with tpLista 2 for this
                ' exact code.
                cmbTipoConsulta.SelectedIndex = 1
                Localizar(False)
            ElseIf tpSelecao = TipoSelecao.Automatica Then
                ' Automatic selection needs a code to search by, so a zero code is refused here
                ' rather than picking the first row of an unfiltered list.
                Throw New Exception("Código do equipamento tem que ser diverente de 0.")
            End If

            If tpSelecao = TipoSelecao.Normal Then
                FunGen.ShowForm(Me, True)
            Else
                If dtgEquiptos.ContaItens > 0 Then
                    dtgEquiptos.SelecionarLinha(0)
                    mEquipto = CType(dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED)
                    DialogResult = Windows.Forms.DialogResult.OK
                Else
                    DialogResult = Windows.Forms.DialogResult.Cancel
                End If
            End If

            ' In Normal mode this is whatever the form's DialogResult holds after it is shown,
            ' which the OK button handler sets to OK after a valid pick.
            Return DialogResult

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function



    ''' <summary>
    ''' Clear button: puts the session client back and blanks every filter. Only the grid rows are
    ''' cleared here.
    ''' </summary>
    Private Sub dtgEquiptos_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgEquiptos.BotaoLimparClick
        Try
            Me.txtCliente.Text = Servidor.FunServ.getMTM.Cliente
            Me.txtCodigo.Text = String.Empty
            Me.txtIMEI.Text = String.Empty
            Me.txtDescricao.Text = String.Empty
            Me.cmbTipoConsulta.Value = 0
            Me.cmbTipoEquipto.Value = 0
            Me.chkInativos.Checked = False
            Me.dtgEquiptos.ListClear(False)

            ' Tells the grid to cancel its automatic clearing, because the fields and rows were
            ' already reset above.
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgEquiptos_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEquiptos.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the search request from the filters and asks the service for one page. bMais=False
    ''' starts over at row 0 and empties the grid. bMais=True appends the page at miContinuacao.
    ''' Example: the first search gets 50 rows, so the next offset is 50 and the footer button is
    ''' enabled. "Mais" then gets 20 rows, so the offset becomes 100 and the footer button is
    ''' disabled.
    ''' </summary>
    Protected Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim lRequest As New Servidor.Webservices.ScaEquiptoWS.equiptoPesqED
            ' Text summary of the criteria, shown in the grid's criteria bar. It grows with one
            ' line for each filter actually used.
            Dim sInfoMsg As New System.Text.StringBuilder
            sInfoMsg.AppendFormat("Cliente: {0}", Me.txtCliente.Text.Trim)
            lRequest.tpLista = 1
            lRequest.tpListaSpecified = True
            lRequest.clienteInc = Me.txtCliente.Text.Trim
            If Me.chkInativos.Checked Then
                ' A checked box sends ativo 2 (inactive) and an unchecked box sends 1, so the two
                ' states are never mixed in one list.
                lRequest.ativo = 2
                lRequest.ativoSpecified = True
                sInfoMsg.AppendLine()
                sInfoMsg.Append("Inativos: Sim")
            Else
                lRequest.ativo = 1
                lRequest.ativoSpecified = True
                sInfoMsg.AppendLine()
                sInfoMsg.Append("Inativos: Não")
            End If

            If Me.cmbTipoConsulta.Value = TipoConsulta.Codigo Then
                lRequest.tpLista = 2
                lRequest.tpListaSpecified = True
                ' Validation only checks that the field is not empty, so non-numeric text makes
                ' Integer.Parse throw here. The calling event handler then reports it.
                lRequest.nroIntEquip = Integer.Parse(Me.txtCodigo.Text.Trim)
                lRequest.nroIntEquipSpecified = True
                sInfoMsg.AppendLine()
                sInfoMsg.AppendFormat("Código: {0}", Me.txtCodigo.Text.Trim)
            ElseIf Me.cmbTipoConsulta.Value = TipoConsulta.Imei Then
                lRequest.tpLista = 3
                lRequest.tpListaSpecified = True
                lRequest.imei = Me.txtIMEI.Text.Trim
                sInfoMsg.AppendLine()
                sInfoMsg.AppendFormat("Imei: {0}", Me.txtIMEI.Text.Trim)
            ElseIf Me.cmbTipoConsulta.Value = TipoConsulta.TipoDescricao Then
                ' In type/description mode either filter may be left out. Validation makes sure at
                ' least one of the two is filled.
                If Me.cmbTipoEquipto.Value <> 0 Then
                    lRequest.tipoEquip = Me.cmbTipoEquipto.Value
                    lRequest.tipoEquipSpecified = True
                    sInfoMsg.AppendLine()
                    sInfoMsg.AppendFormat("Tipo Equipto: {0}", Me.cmbTipoEquipto.Text.Trim)
                End If

                If Not String.IsNullOrEmpty(Me.txtDescricao.Text.Trim) Then
                    lRequest.descricao = Me.txtDescricao.Text.Trim
                    sInfoMsg.AppendLine()
                    sInfoMsg.AppendFormat("Descrição: {0}", Me.txtDescricao.Text.Trim)
                End If
            End If

            dtgEquiptos.BarraCriteriosInfoMsg = sInfoMsg.ToString

            Dim ls As Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient
            ls = Servidor.FunServ.CreateObjWebService(GetType(Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient))

            If Not bMais Then
                dtgEquiptos.ListClear()
                miContinuacao = 0
            End If
            ' Paging window: qtdeReg rows starting at regInicial. The Specified flags are set so
            ' these optional fields are included in the request.
            lRequest.propListaED = New Servidor.Webservices.ScaEquiptoWS.propListaED
            lRequest.propListaED.qtdeReg = miQtdReg
            lRequest.propListaED.qtdeRegSpecified = True
            lRequest.propListaED.regInicial = miContinuacao
            lRequest.propListaED.regInicialSpecified = True

            ' The service returns the request object with its lista filled, so lRequest is
            ' replaced by the response.
            lRequest = ls.lista(lRequest)


            If Not lRequest.lista Is Nothing Then
                If lRequest.lista.Length > 0 Then
                    dtgEquiptos.AddElemento(lRequest.lista)
                    miContinuacao += miQtdReg
                    ' A short page means the end of the data, so the footer button that loads more
                    ' stays enabled only when exactly miQtdReg rows came back.
                    dtgEquiptos.BotaoRodapeEnabled = (miQtdReg = lRequest.lista.Length)
                Else
                    dtgEquiptos.BotaoRodapeEnabled = False
                End If
            Else
                dtgEquiptos.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Runs before a search is sent. All failed checks are warned in turn and any one of them
    ''' cancels the request. bCancelaEnvio is first set to False so a previous cancellation does not
    ''' persist.
    ''' </summary>
    Private Sub dtgEquiptos_BotaoLocalizarValida(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgEquiptos.BotaoLocalizarValida
        Try
            e.bCancelaEnvio = False
            If String.IsNullOrEmpty(Me.txtCliente.Text.Trim) Then
                FunGen.Aviso("Cliente deve ser informado.", Me.txtCliente)
                e.bCancelaEnvio = True
            End If

            If Me.cmbTipoConsulta.Value = TipoConsulta.Codigo Then
                If String.IsNullOrEmpty(Me.txtCodigo.Text.Trim) Then
                    FunGen.Aviso("Código deve ser informado.", Me.txtCodigo)
                    e.bCancelaEnvio = True
                End If
            ElseIf Me.cmbTipoConsulta.Value = TipoConsulta.Imei Then
                If String.IsNullOrEmpty(Me.txtIMEI.Text.Trim) Then
                    FunGen.Aviso("Imei deve ser informado.", Me.txtIMEI)
                    e.bCancelaEnvio = True
                End If
            ElseIf Me.cmbTipoConsulta.Value = TipoConsulta.TipoDescricao Then
                ' Fails only when both the type is blank (value 0) and the description is empty.
                If Me.cmbTipoEquipto.Value = 0 And String.IsNullOrEmpty(Me.txtDescricao.Text.Trim) Then
                    FunGen.Aviso("Tipo de Equipamento ou Descrição devem ser informados.", Me.cmbTipoEquipto)
                    e.bCancelaEnvio = True
                End If
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Confirms the picker: copies the selected row into mEquipto and sets DialogResult to OK,
    ''' which Seleciona returns. With no row selected it only warns.
    ''' </summary>
    Private Sub dtgEquiptos_BotaoOkClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles dtgEquiptos.BotaoOkClick
        Try
            If dtgEquiptos.ItemEDSelecionado IsNot Nothing Then

                mEquipto = CType(Me.dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED)
                Me.DialogResult = Windows.Forms.DialogResult.OK

            Else
                FunGen.Aviso("Equipamento deve ser selecionado.")
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the grid menu for the current selection. Add is always available and the row
    ''' actions need a selected row. Only one of Desativar or Reativar is shown, chosen by whether
    ''' the row's ativo equals 1.
    ''' </summary>
    Private Sub dtgEquiptos_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEquiptos.HabilitaItensMenuLista
        Try

            'Ativa os botões da lista
            Dim bTeveRegistroSelecionado As Boolean = Me.dtgEquiptos.ItemEDSelecionado IsNot Nothing
            Me.dtgEquiptos.getItemMenu("mnuPRLObjNovo").Enabled = True
            Me.dtgEquiptos.getItemMenu("mnuPRLObjEditar").Enabled = bTeveRegistroSelecionado
            Me.dtgEquiptos.getItemMenu("mnuPRLObjDetalhes").Enabled = bTeveRegistroSelecionado
            Me.dtgEquiptos.getItemMenu("mnuPRLObjExcluir").Enabled = bTeveRegistroSelecionado
            Me.dtgEquiptos.getItemMenu("btnDesativar").Enabled = bTeveRegistroSelecionado
            Me.dtgEquiptos.getItemMenu("btnReativar").Enabled = bTeveRegistroSelecionado

            ' With no row selected, the visibility of the two buttons is left as it was and only
            ' their Enabled state changes.
            If bTeveRegistroSelecionado Then
                Dim bAtivo As Boolean = CType(Me.dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED).ativo = 1
                Me.dtgEquiptos.getItemMenu("btnDesativar").Visible = bAtivo
                Me.dtgEquiptos.getItemMenu("btnReativar").Visible = Not bAtivo
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgEquiptos_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgEquiptos.ItemMenuClicado
        Try
            ' Dispatches grid menu items by name. "mnuPRLObjMais" loads the next page with
            ' Localizar(True) and does not start a new search.
            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Me.Novo()
                Case "mnuPRLObjEditar"
                    Me.Editar()
                Case "mnuPRLObjDetalhes"
                    Me.Detalhes()
                Case "btnDesativar"
                    Me.Desativar()
                Case "btnReativar"
                    Me.Reativar()
                Case "mnuPRLObjMais"
                    Me.Localizar(True)
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmbTipoConsulta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoConsulta.TextChanged
        Try

            If cmbTipoConsulta.Value = TipoConsulta.Codigo Then
                Me.txtCodigo.Visible = True
                Me.txtIMEI.Visible = False
                Me.txtDescricao.Visible = False
                Me.cmbTipoEquipto.Visible = False
            ElseIf cmbTipoConsulta.Value = TipoConsulta.Imei Then
                Me.txtCodigo.Visible = False
                Me.txtIMEI.Visible = True
                Me.txtDescricao.Visible = False
                Me.cmbTipoEquipto.Visible = False
            ElseIf cmbTipoConsulta.Value = TipoConsulta.TipoDescricao Then
                Me.txtCodigo.Visible = False
                Me.txtIMEI.Visible = False
                Me.txtDescricao.Visible = True
                Me.cmbTipoEquipto.Visible = True
            Else
                Me.txtCodigo.Visible = False
                Me.txtIMEI.Visible = False
                Me.txtDescricao.Visible = False
                Me.cmbTipoEquipto.Visible = False
            End If

            'Apaga os itens do grid
            Me.dtgEquiptos.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the equipment form for a new record with code 0. The list is searched again from the
    ''' first page only when the form returns OK.
    ''' </summary>
    Protected Overridable Sub Novo()
        Try
            Dim frm As New FrmEquipto(FrmEquipto.TipoTela.Inclusao, 0)
            If frm.CarregaForm() = DialogResult.OK Then
                Localizar(False)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the selected row for editing by its nroIntEquip, then refreshes the list when the form
    ''' returns OK.
    ''' </summary>
    Protected Overridable Sub Editar()
        Try
            Dim lItemED As Servidor.Webservices.ScaEquiptoWS.equiptoED = CType(Me.dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED)

            Dim frm As New FrmEquipto(FrmEquipto.TipoTela.Alteracao, lItemED.nroIntEquip)
            If frm.CarregaForm() = DialogResult.OK Then
                Localizar(False)
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the selected row read-only. The list is not refreshed, because nothing is saved in
    ''' this mode.
    ''' </summary>
    Protected Overridable Sub Detalhes()
        Try
            Dim lItemED As Servidor.Webservices.ScaEquiptoWS.equiptoED = CType(Me.dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED)

            Dim frm As New FrmEquipto(FrmEquipto.TipoTela.Detalhes, lItemED.nroIntEquip)
            frm.CarregaForm()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then sends the selected row to the service's desativa.
    ''' Localizar(False) then reloads from the first page so the row's new state is shown.
    ''' </summary>
    Protected Overridable Sub Desativar()
        Try
            If Me.dtgEquiptos.ItemEDSelecionado IsNot Nothing Then
                Dim lItemED As Servidor.Webservices.ScaEquiptoWS.equiptoED = CType(Me.dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED)
                If MsgBox(String.Format("Deseja desativar o equipamento {0}?", lItemED.nroIntEquip), MsgBoxStyle.YesNo, "Desativar Equipamento") = MsgBoxResult.Yes Then
                    Dim ls As Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient
                    ls = Servidor.FunServ.CreateObjWebService(GetType(Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient))
                    ls.desativa(lItemED)

                    Localizar(False)
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as Desativar but calls reativa on the selected row after confirmation.
    ''' </summary>
    Protected Overridable Sub Reativar()
        Try
            If Me.dtgEquiptos.ItemEDSelecionado IsNot Nothing Then
                Dim lItemED As Servidor.Webservices.ScaEquiptoWS.equiptoED = CType(Me.dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED)
                If MsgBox(String.Format("Deseja reativar o equipamento {0}?", lItemED.nroIntEquip), MsgBoxStyle.YesNo, "Reativar Equipamento") = MsgBoxResult.Yes Then
                    Dim ls As Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient
                    ls = Servidor.FunServ.CreateObjWebService(GetType(Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient))
                    ls.reativa(lItemED)
                    Localizar(False)
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the following TextChanged/CheckedChanged handlers empty the grid whenever a
    ''' filter changes, so rows from an older search are never shown next to new criteria.
    ''' </summary>
    Private Sub txtCliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCliente.TextChanged
        Try
            Me.dtgEquiptos.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub chkInativos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkInativos.CheckedChanged
        Try
            Me.dtgEquiptos.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtCodigo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigo.TextChanged
        Try
            Me.dtgEquiptos.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtIMEI_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMEI.TextChanged
        Try
            Me.dtgEquiptos.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtDescricao_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescricao.TextChanged
        Try
            Me.dtgEquiptos.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmbTipoEquipto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoEquipto.TextChanged
        Try
            Me.dtgEquiptos.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
End Namespace
