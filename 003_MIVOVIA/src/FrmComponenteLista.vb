Option Explicit On
Imports System.Text
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Util
Imports NorteNix.Util.Relatorios
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Listas
Imports NorteNix.Controls.Wizards

Imports SELTETOR
Imports SELTETOR.CCdvGen

Public Class FrmComponenteLista
#Region "Variáveis"
    ''' <summary>
    ''' Declared WithEvents so the componenteAtualizado event of the edit form is caught by the
    ''' componenteAtualizado handler at the end of the class, which reruns the search.
    ''' </summary>
    Private WithEvents oFormEditar As FrmComponenteEditar
    ''' <summary>
    ''' Reassigned on every bulk block change; WithEvents moves the event subscription to each new
    ''' instance.
    ''' </summary>
    Private WithEvents mFrmAlteraBloqueioComponente As FrmAlteraBloqueioComponente
    ''' <summary>
    ''' Same pattern as the block dialog: each new instance's componenteAtualizado triggers a list
    ''' refresh.
    ''' </summary>
    Private WithEvents mFrmAlteraExigeRT As FrmAlteraExigeRT
    Private WithEvents oFormNovo As FrmComponenteAdicionalLista
#End Region

#Region "Construtor"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

            ' Fills the filter combos before the grid is used; Localizar treats a combo Value of
            ' zero or less as no selection.
            SELTETOR.CCdvGen.montaComboTipoVeiculo(Me.cboTipoVeiculo, True, tpSituacao.Ativo)
            SELTETOR.CCdvGen.montaComboPeca(Me.cboPeca, True, tpIndSimNao.Sim, tpSituacao.Ativo, False)

            ' Menu permissions come from the "CDV" permission set. HabilitaItensMenuLista later
            ' toggles Enabled on the same items according to the selection.
            Me.dtgComponentes.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(goPermObjAcao("CDV").getPermissao("COMPONENTE", "CONSULTAR"))
            Me.dtgComponentes.getItemMenu("mnuPRLObjEditar").SetaPermissao(goPermObjAcao("CDV").getPermissao("COMPONENTE", "ALTERAR"))

            Me.pnlExcludente.Visible = False
            Me.lblExcludente.Visible = False
        Catch ex As Exception
            ' Errors while loading combos or permissions are passed to FunGen.TrataErro, so the
            ' form still opens.
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Builds a componenteED filter and a readable summary of the criteria, then queries the
    ''' service in one of two modes. Ordered mode needs a vehicle type and shows a hierarchy; the
    ''' other mode returns a flat list.
    ''' </summary>
    Private Sub Localizar()
        Try
            ' Clears any "Informe o tipo de veículo" mark left by an earlier attempt before
            ' validating again.
            Me.prValidacao.Clear()

            ' The filter starts empty. Each criterion is set only when chosen, and Specified flags
            ' stay False otherwise, so XmlSerializer omits those value fields and the service does
            ' not filter on them.
            Dim componentedEDFiltro As New CdvComponenteSoapWS.componenteED
            Dim componenteServ = CType(SELTETOR.CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient)), CdvComponenteSoapWS.ComponenteSoapClient)

            If Me.dtgComponentes.ContaItens > 0 Then
                Me.dtgComponentes.ListClear()
            End If

            Dim barraCriterios As New StringBuilder
            barraCriterios.Append("Ordenação: ")
            If Me.rdoOrdenacaoSim.Checked Then
                barraCriterios.Append("Sim")
            Else
                barraCriterios.Append("Não")
            End If
            barraCriterios.AppendLine()

            ' The vehicle type is sent only when a positive code is selected. Otherwise
            ' tipoVeiculoED stays Nothing and the criteria text has no vehicle line.
            If cboTipoVeiculo.Value() > 0 Then
                componentedEDFiltro.tipoVeiculoED() = New CdvComponenteSoapWS.tipoVeiculoED()
                componentedEDFiltro.tipoVeiculoED().codTipoVeiculo = CType(Me.cboTipoVeiculo.Value(), Long)
                ' Without this flag, codTipoVeiculo would not be serialized and the service would
                ' not receive the chosen code.
                componentedEDFiltro.tipoVeiculoED.codTipoVeiculoSpecified = True
                barraCriterios.Append("Tipo Veículo: ")
                barraCriterios.Append(Me.cboTipoVeiculo.Text.Trim)
                barraCriterios.AppendLine()
            End If
            If cboPeca.Value() > 0 Then
                componentedEDFiltro.pecaED() = New CdvComponenteSoapWS.pecaED()
                componentedEDFiltro.pecaED().nroIntPeca = CType(Me.cboPeca.Value(), Long)
                componentedEDFiltro.pecaED().nroIntPecaSpecified = True
                barraCriterios.Append("Peça: ")
                barraCriterios.Append(Me.cboPeca.Text.Trim)
                barraCriterios.AppendLine()
            End If

            barraCriterios.Append("Monitorado: ")
            If Me.rdoMonitoradoSim.Checked Then
                componentedEDFiltro.indMonitoria = "S"
                barraCriterios.Append("Sim")
            ElseIf Me.rdoMonitoradoNao.Checked Then
                componentedEDFiltro.indMonitoria = "N"
                barraCriterios.Append("Não")
            Else

                barraCriterios.Append("Todos")
            End If
            barraCriterios.AppendLine()

            barraCriterios.Append("Principal: ")
            If Me.rdoPrincipalSim.Checked Then
                componentedEDFiltro.indComponentePrincipal = "S"
                barraCriterios.Append("Sim")
            ElseIf Me.rdoPrincipalNao.Checked Then
                componentedEDFiltro.indComponentePrincipal = "N"
                barraCriterios.Append("Não")
            Else
                barraCriterios.Append("Todos")
            End If
            barraCriterios.AppendLine()

            barraCriterios.Append("Exige RT: ")
            If Me.rdoRTSim.Checked Then
                componentedEDFiltro.indExigeRT = "S"
                barraCriterios.Append("Sim")
            ElseIf Me.rdoRTNao.Checked Then
                componentedEDFiltro.indExigeRT = "N"
                barraCriterios.Append("Não")
            Else
                barraCriterios.Append("Todos")
            End If
            barraCriterios.AppendLine()

            barraCriterios.Append("Respeita Bloqueio: ")
            If Me.rdoBloqueioSim.Checked Then
                componentedEDFiltro.indRespeitaBloqueio = "S"
                barraCriterios.Append("Sim")
            ElseIf Me.rdoBloqueioNao.Checked Then
                componentedEDFiltro.indRespeitaBloqueio = "N"
                barraCriterios.Append("Não")
            Else
                barraCriterios.Append("Todos")
            End If
            barraCriterios.AppendLine()

            barraCriterios.Append("Prazo Inclusão: ")
            If Me.rdoPrazoSim.Checked Then
                componentedEDFiltro.indPrazoInclusao = "S"
                barraCriterios.Append("Sim")
            ElseIf Me.rdoPrazoNao.Checked Then
                componentedEDFiltro.indPrazoInclusao = "N"
                barraCriterios.Append("Não")
            Else
                barraCriterios.Append("Todos")
            End If
            barraCriterios.AppendLine()

            ' The criteria bar is set before the query, so it is updated even if the search then
            ' stops on validation or finds nothing.
            Me.dtgComponentes.BarraCriteriosInfoMsg = barraCriterios.ToString()

            ' Ordered (hierarchical) mode requires a vehicle type. Without one, the combo gets an
            ' error mark and no service call is made.
            If rdoOrdenacaoSim.Checked() Then
                If (Me.cboTipoVeiculo.Value() > 0) Then
                    Dim o As CdvComponenteSoapWS.componenteHierarquicoVO
                    ' One-element array holding the single root object the service returns. Its
                    ' length is always 1, so the empty case is detected by os(0) being Nothing.
                    Dim os(0) As CdvComponenteSoapWS.componenteHierarquicoVO

                    os(0) = componenteServ.listaHierarquicaComponentes(componentedEDFiltro)
                    If os IsNot Nothing AndAlso os.Length() > 0 Then
                        o = os(0)
                        If o IsNot Nothing Then
                            ' Rows are added root first, then each child followed by that child's
                            ' own listaFilhos. Example: root R with children A (children A1, A2)
                            ' and B gives rows R, A, A1, A2, B. Deeper levels are not expanded.
                            Me.dtgComponentes.AddElemento(o)
                            If os(0).listaFilhos IsNot Nothing Then
                                For Each item As CdvComponenteSoapWS.componenteHierarquicoVO In o.listaFilhos
                                    Me.dtgComponentes.AddElemento(item)
                                    If item.listaFilhos IsNot Nothing Then
                                        Me.dtgComponentes.AddElemento(item.listaFilhos)
                                    End If
                                Next
                                ' Column resizing and selecting the first row happen only when the
                                ' root has children; a childless root is added without them.
                                Me.dtgComponentes.AjustaTamanhoColunas()
                                Me.dtgComponentes.SelecionarLinha(0)
                            End If
                        Else
                            SELTETOR.CCdvGen.Aviso("Nenhum componente encontrado.", "Pesquisar Componente(s)", vbOKOnly)
                            Exit Sub
                        End If
                    Else
                        SELTETOR.CCdvGen.Aviso("Nenhum componente encontrado.", "Pesquisar Componente(s)", vbOKOnly)
                        Exit Sub
                    End If
                Else
                    Me.prValidacao.SetError(Me.cboTipoVeiculo, "Informe o tipo de veículo.")
                    Exit Sub
                End If
            Else
                ' Flat mode has no vehicle-type requirement and adds the whole returned array in
                ' one call.
                Dim os() As CdvComponenteSoapWS.componenteHierarquicoVO
                os = componenteServ.listaHierarquicaDescReduzida(componentedEDFiltro)
                If os IsNot Nothing AndAlso os.Length() > 0 Then
                    Me.dtgComponentes.AddElemento(os)
                    Me.dtgComponentes.AjustaTamanhoColunas()
                Else
                    SELTETOR.CCdvGen.Aviso("Nenhum componente encontrado.", "Pesquisar Componente(s)", vbOKOnly)
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the full component record read-only. Converter reloads it from the service, so the
    ''' form shows current data rather than the grid row.
    ''' </summary>
    Private Sub Detalhes()
        Dim form As FrmComponente
        Try
            If Me.dtgComponentes.ItemEDSelecionado() IsNot Nothing Then
                form = New MIVOVIA.FrmComponente(Converter(Me.dtgComponentes.ItemEDSelecionado), SELTETOR.tpAcaoTela.Detalhes)
                NorteNix.Util.FunGen.ShowForm(form, False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Target of the grid's Edit menu item. The form's componenteAtualizado is wired with
    ''' AddHandler, because this local form is not a WithEvents field, so saving refreshes the list.
    ''' </summary>
    Private Sub EditarNovo()
        Dim form As FrmComponente
        Try
            If Me.dtgComponentes.ItemEDSelecionado() IsNot Nothing Then
                form = New MIVOVIA.FrmComponente(Converter(Me.dtgComponentes.ItemEDSelecionado), SELTETOR.tpAcaoTela.Editar)
                AddHandler form.componenteAtualizado, AddressOf componenteAtualizado
                NorteNix.Util.FunGen.ShowForm(form, False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens FrmComponenteEditar through the oFormEditar field. WithEvents on that field connects
    ''' its update event to the refresh handler.
    ''' </summary>
    Private Sub Editar()
        Try
            If Me.dtgComponentes.ItemEDSelecionado() IsNot Nothing Then
                Me.oFormEditar = New FrmComponenteEditar(Converter(Me.dtgComponentes.ItemEDSelecionado))
                NorteNix.Util.FunGen.ShowForm(Me.oFormEditar, False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the additional-component list. The constructor argument is False.
    ''' </summary>
    Private Sub NovoComponente()
        Try
            Me.oFormNovo = New FrmComponenteAdicionalLista(False)
            NorteNix.Util.FunGen.ShowForm(Me.oFormNovo, False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a key-only componenteED from the grid's currently selected row and returns the full
    ''' record from consulta. The key is read from the grid selection, which every caller also
    ''' passes in as item.
    ''' </summary>
    Private Function Converter(ByVal item As Object) As CdvComponenteSoapWS.componenteED
        Dim componenteED As New CdvComponenteSoapWS.componenteED
        Dim componenteServ = CType(SELTETOR.CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient)), CdvComponenteSoapWS.ComponenteSoapClient)
        componenteED.nroIntComponente = CType(Me.dtgComponentes.ItemEDSelecionado, CdvComponenteSoapWS.componenteHierarquicoVO).nroIntComponente
        ' Marks the key as present so it is serialized in the consulta request.
        componenteED.nroIntComponenteSpecified = True
        componenteED = componenteServ.consulta(componenteED)
        Return componenteED
    End Function

#Region "Alterar"
    ''' <summary>
    ''' Opens the RT-requirement dialog for all selected rows. If the dialog is already disposed
    ''' when its constructor returns, nothing is shown and the list is refreshed instead.
    ''' </summary>
    Public Sub alteraIndExigeRT()
        Try
            Me.mFrmAlteraExigeRT = New FrmAlteraExigeRT(Me.listaEstoqueSelecionado)
            If Not mFrmAlteraExigeRT.IsDisposed Then
                FunGen.ShowForm(Me.mFrmAlteraExigeRT, True)
            Else
                Me.componenteAtualizado()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as alteraIndExigeRT, but for the block indicator of the selected components.
    ''' </summary>
    Public Sub alteraIndBloqueio()
        Try
            Me.mFrmAlteraBloqueioComponente = New FrmAlteraBloqueioComponente(Me.listaEstoqueSelecionado)
            If Not mFrmAlteraBloqueioComponente.IsDisposed Then
                FunGen.ShowForm(Me.mFrmAlteraBloqueioComponente, True)
            Else
                Me.componenteAtualizado()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the selected rows as componenteHierarquicoVO, in the order of the indices returned
    ''' by the grid. Example: indices {2, 5} give ItemED(2), ItemED(5). Returns Nothing when nothing
    ''' is selected or when an error is handled.
    ''' </summary>
    Public Function listaEstoqueSelecionado() As List(Of CdvComponenteSoapWS.componenteHierarquicoVO)
        Try
            Dim iRetLinhas() As Integer = New Integer() {}
            Dim lista As New List(Of CdvComponenteSoapWS.componenteHierarquicoVO)
            Dim item As CdvComponenteSoapWS.componenteHierarquicoVO
            Dim i As Integer

            'Recupera as linhas selecionadas
            Me.dtgComponentes.RetornaIndicesSelecionados(iRetLinhas)
            If iRetLinhas IsNot Nothing AndAlso iRetLinhas.Length > 0 Then
                For i = 0 To iRetLinhas.Length - 1
                    item = CType(Me.dtgComponentes.ItemED(iRetLinhas(i)), CdvComponenteSoapWS.componenteHierarquicoVO)
                    lista.Add(item)
                Next
                If lista IsNot Nothing AndAlso lista.Count > 0 Then
                    Return lista
                End If
            End If
            ' Callers receive Nothing, not an empty list, when there is no selection.
            Return Nothing
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

#End Region

#End Region

#Region "Eventos"

    Private Sub dtgComponentes_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgComponentes.BotaoLimparClick
        Try
            'Para verficar se há itens na lista 
            If Me.dtgComponentes.ContaItens > 0 Then
                Me.dtgComponentes.ListClear()
            End If

            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)

            Me.rdoMonitoradoTodos.Checked = True
            Me.rdoPrincipalTodos.Checked = True

            ' Tells the grid not to run its own automatic clearing, since this handler has already
            ' reset the list and fields.
            e.bCancelaLimpezaAutomatica = True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The grid's search button is the only trigger of Localizar besides the refresh after updates.
    ''' </summary>
    Private Sub dtgComponentes_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As EventArgs) Handles dtgComponentes.BotaoLocalizarEnvia
        Try
            Me.Localizar()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Called per cell to format values. Indicator codes become Sim/Não text and tpSituacao becomes
    ''' a situation description. Columns not listed keep the value the grid assigns.
    ''' </summary>
    Private Sub dtgComponentes_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgComponentes.CellAddValue
        Try
            Dim objED As CdvComponenteSoapWS.componenteHierarquicoVO = CType(e.ObjetoED, CdvComponenteSoapWS.componenteHierarquicoVO)
            Select Case e.ColunaED.Name
                Case "indComponentePrincipal"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(objED.indComponentePrincipal)
                Case "indMonitoria"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(objED.indMonitoria)

                Case "indExcludente"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(objED.indExcludente)

                Case "nroOrdenacaoComponente"
                    ' The order number is written only when the service flagged it as present;
                    ' otherwise the cell keeps the grid's own value, so an absent order is not
                    ' shown as 0.
                    If objED.nroOrdenacaoComponenteSpecified Then
                        e.ValorCelula = CStr(objED.nroOrdenacaoComponente)
                    End If

                Case "indDesmonteObrigatorio"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(objED.indDesmonteObrigatorio)


                Case "tpSituacao"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSituacao(objED.tpSituacao)

            End Select
            objED = Nothing

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Details and edit work on exactly one row. The RT and block changes accept one or more rows,
    ''' matching listaEstoqueSelecionado.
    ''' </summary>
    Private Sub dtgComponentes_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As EventArgs) Handles dtgComponentes.HabilitaItensMenuLista
        Try
            Dim Habilita As Boolean = (Me.dtgComponentes.ContaItensSelecionados() = 1 AndAlso Me.dtgComponentes.ItemEDSelecionado IsNot Nothing)
            Me.dtgComponentes.getItemMenu("mnuPRLObjDetalhes").Enabled = Habilita
            Me.dtgComponentes.getItemMenu("mnuPRLObjEditar").Enabled = Habilita
            Me.dtgComponentes.getItemMenu("mnuExigeRT").Enabled = (Me.dtgComponentes.ContaItensSelecionados() >= 1 AndAlso Me.dtgComponentes.ItemEDSelecionado IsNot Nothing)
            Me.dtgComponentes.getItemMenu("mnuBloqueio").Enabled = (Me.dtgComponentes.ContaItensSelecionados() >= 1 AndAlso Me.dtgComponentes.ItemEDSelecionado IsNot Nothing)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Routes grid menu item names to the actions above. Unknown names are ignored.
    ''' </summary>
    Private Sub dtgComponentes_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgComponentes.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Me.Detalhes()
                Case "mnuPRLObjEditar"
                    Me.EditarNovo()
                Case "mnuExigeRT"
                    Me.alteraIndExigeRT()
                Case "mnuBloqueio"
                    Me.alteraIndBloqueio()
                Case "mnuPRLObjNovo"
                    Me.NovoComponente()
            End Select

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any change of filter empties the grid, so results never sit beside criteria that did not
    ''' produce them. CheckedChanged fires for both the radio turning on and the one turning off, so
    ''' a switch clears twice with no other effect.
    ''' </summary>
    Private Sub rdoMonitoradoSim_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoMonitoradoSim.CheckedChanged
        Try
            Me.dtgComponentes.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoMonitoradoNao_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoMonitoradoNao.CheckedChanged
        Try
            Me.dtgComponentes.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoMonitoradoTodos_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoMonitoradoTodos.CheckedChanged
        Try
            Me.dtgComponentes.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Shared by the Principal and Exige RT "Sim" radios; both only clear the list.
    ''' </summary>
    Private Sub rdoPrincipalSim_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoPrincipalSim.CheckedChanged, rdoRTSim.CheckedChanged
        Try
            Me.dtgComponentes.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoPrincipalNao_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoPrincipalNao.CheckedChanged, rdoRTNao.CheckedChanged
        Try
            Me.dtgComponentes.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoPrincipalTodos_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoPrincipalTodos.CheckedChanged, rdoRTTodos.CheckedChanged
        Try
            Me.dtgComponentes.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' TextChanged also fires when the combo is filled or reset, which clears the grid then as
    ''' well.
    ''' </summary>
    Private Sub cboTipoVeiculo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoVeiculo.TextChanged

        Try
            Me.dtgComponentes.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub cboPeca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeca.TextChanged
        Try
            Me.dtgComponentes.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Refresh path for all three WithEvents dialogs and for the disposed-dialog case in the change
    ''' methods. It reruns the search through the Localizar button handler, which does not read its
    ''' arguments, so Nothing is passed.
    ''' </summary>
    Private Sub componenteAtualizado() Handles oFormEditar.componenteAtualizado, mFrmAlteraBloqueioComponente.componenteAtualizado, mFrmAlteraExigeRT.componenteAtualizado
        Try
            Me.dtgComponentes.ListClear()
            ' The search reuses the current filter controls. In ordered mode with no vehicle type
            ' selected, the refresh leaves the grid empty and marks the combo.
            Me.dtgComponentes_BotaoLocalizarEnvia(Me, Nothing)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub


End Class
