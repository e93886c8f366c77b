' Searches vehicle components through the CdvComponente web service and shows them in the
' dtgComponentes grid, either as a hierarchy under one vehicle type or as a flat descriptive list.
' The constructor fills the filter combos and ties the grid's Detalhes and Editar menu items to
' permissions. The grid's search event runs Localizar, which builds the service filter and a
' readable summary of the criteria from the same controls. The Detalhes and Editar menu items open
' forms with the full record that Converter fetches for the selected row. Changing any filter
' empties the grid, and an update reported by the edit form reruns the search, and each handler
' passes exceptions to FunGen.TrataErro.
Imports SELTETOR

Public Class FrmComponenteLista

    ''' <summary>
    ''' Declared WithEvents so that componenteAtualizado from the most recently opened edit form is
    ''' handled below. Opening another edit form replaces this reference and moves the subscription
    ''' to the new form.
    ''' </summary>
    Private WithEvents oFormEditar As FrmComponenteEditar

    Public Sub New()
        InitializeComponent()
        Try
            ' The combos are filled before the form is shown. Localizar reads their Value and
            ' treats 0 or less as "no filter".
            SELTETOR.CCdvGen.montaComboTipoVeiculo(cboTipoVeiculo, True, SELTETOR.tpSituacao.Ativo)
            SELTETOR.CCdvGen.montaComboPeca(cboPeca, True, SELTETOR.tpIndSimNao.Sim, SELTETOR.tpSituacao.Todos)
            ' Detalhes needs the CONSULTAR permission and Editar needs ALTERAR on COMPONENTE.
            ' HabilitaItensMenuLista then switches Enabled according to the selection.
            dtgComponentes.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTE", "CONSULTAR"))
            dtgComponentes.getItemMenu("mnuPRLObjEditar").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTE", "ALTERAR"))
            pnlExcludente.Visible = False
            lblExcludente.Visible = False
            dtgComponentes.BarraCriteriosAltura = 150
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one componenteED filter and a criteria text from the form's controls, clears the
    ''' grid, then queries. In hierarchical mode a vehicle type is required: without one the combo
    ''' is marked with an error and no query is made.
    ''' </summary>
    Private Sub Localizar()
        Dim componente As CdvComponenteWS.componenteED
        Dim oComponenteRN As CdvComponenteWS.CdvComponenteRNImplClient
        Dim listaHierarquica As CdvComponenteWS.componenteHierarquicoReduzED()
        Dim componenteHierarquico As CdvComponenteWS.componenteHierarquicoReduzED
        Dim lista As CdvComponenteWS.componenteHierarquicoReduzED()
        Dim criterios As System.Text.StringBuilder

        Try
            ' Removes any earlier "Informe o tipo de veículo" marker, so it only shows while that
            ' error still applies.
            prValidacao.Clear()

            'Cria o objeto para passar parâmetros de pesquisa
            componente = New CdvComponenteWS.componenteED
            ' A new service client is created for each search.
            oComponenteRN = DirectCast(NorteNix.Servidor.FunServ.CreateObjWebService(GetType(CdvComponenteWS.CdvComponenteRNImplClient)), CdvComponenteWS.CdvComponenteRNImplClient)

            If dtgComponentes.ContaItens > 0 Then
                'Retira todas as peças da lista
                dtgComponentes.ListClear()
            End If

            'Parâmetros de Pesquisa
            criterios = New System.Text.StringBuilder
            criterios.Append("Ordenação: ")

            If rdoOrdenacaoSim.Checked Then
                criterios.Append("Sim")
            Else
                criterios.Append("Não")
            End If
            criterios.AppendLine()

            If cboTipoVeiculo.Value > 0 Then
                componente.tipoVeiculoED = New CdvComponenteWS.tipoVeiculoED
                componente.tipoVeiculoED.codTipoVeiculo = cboTipoVeiculo.Value
                ' The proxy sends a value-type field only when its Specified flag is True. Without
                ' this flag the service would receive no vehicle-type filter.
                componente.tipoVeiculoED.codTipoVeiculoSpecified = True

                criterios.Append("Tipo Veículo: ")
                criterios.Append(cboTipoVeiculo.Text.Trim)
                criterios.AppendLine()
            End If

            If cboPeca.Value > 0 Then
                componente.pecaED = New CdvComponenteWS.pecaED
                componente.pecaED.nroIntPeca = cboPeca.Value
                componente.pecaED.nroIntPecaSpecified = True

                criterios.Append("Peça: ")
                criterios.Append(cboPeca.Text.Trim)
                criterios.AppendLine()
            End If

            criterios.Append("Monitorado: ")
            If rdoMonitoradoSim.Checked Then
                componente.indMonitoria = "S"
                criterios.Append("Sim")
            ElseIf rdoMonitoradoNao.Checked Then
                componente.indMonitoria = "N"
                criterios.Append("Não")
            Else
                criterios.Append("Todos")
            End If
            criterios.AppendLine()

            criterios.Append("Principal: ")
            If rdoPrincipalSim.Checked Then
                componente.indComponentePrincipal = "S"
                criterios.Append("Sim")
            ElseIf rdoPrincipalNao.Checked Then
                componente.indComponentePrincipal = "N"
                criterios.Append("Não")
            Else
                criterios.Append("Todos")
            End If
            criterios.AppendLine()

            dtgComponentes.BarraCriteriosInfoMsg = criterios.ToString

            'Localiza a listagem
            If rdoOrdenacaoSim.Checked Then
                'Hierárquica
                If cboTipoVeiculo.Value > 0 Then
                    ' The service returns one root node, which is kept in a one-element array.
                    ' Whether results exist is then decided by whether that element is Nothing.
                    ReDim listaHierarquica(0)
                    listaHierarquica(0) = oComponenteRN.listaHierarquicaComponentes(componente)
                    If Not (listaHierarquica Is Nothing) AndAlso (listaHierarquica.Length > 0) Then
                        If Not (listaHierarquica(0) Is Nothing) Then
                            'Adiciona os componentes na lista
                            dtgComponentes.AddElemento(listaHierarquica(0))
                            If Not (listaHierarquica(0).listaFilhos Is Nothing) Then
                                ' Rows are added in this order: the root, then each child followed
                                ' by that child's own children as one batch. For a root with
                                ' children A and B, the grid reads root, A, A's children, B, B's
                                ' children.
                                For Each componenteHierarquico In listaHierarquica(0).listaFilhos
                                    dtgComponentes.AddElemento(componenteHierarquico)
                                    If Not (componenteHierarquico.listaFilhos Is Nothing) Then
                                        dtgComponentes.AddElemento(componenteHierarquico.listaFilhos)
                                    End If
                                Next
                                dtgComponentes.AjustaTamanhoColunas()
                                ' Selects the first row, which is the root node.
                                dtgComponentes.SelecionarLinha(0)
                            End If
                        Else
                            NorteNix.Util.FunGen.Aviso("Nenhum componente encontrado.")
                        End If
                    Else
                        NorteNix.Util.FunGen.Aviso("Nenhum componente encontrado.")
                    End If
                Else
                    ' The error icon on the combo is the only feedback in this case, and the grid
                    ' stays empty.
                    prValidacao.SetError(cboTipoVeiculo, "Informe o tipo de veículo.")
                End If
            Else
                'Descritiva
                lista = oComponenteRN.listaHierarquicaDescReduzida(componente)
                If Not (lista Is Nothing) AndAlso (lista.Length > 0) Then
                    dtgComponentes.AddElemento(lista)
                    dtgComponentes.AjustaTamanhoColunas()
                Else
                    NorteNix.Util.FunGen.Aviso("Nenhum componente encontrado.")
                End If
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens FrmComponente for the selected row, using the full record fetched by Converter.
    ''' Nothing happens if no row is selected.
    ''' </summary>
    Private Sub Detalhes()
        Try
            If Not (dtgComponentes.ItemEDSelecionado Is Nothing) Then
                Dim oForm As New FrmComponente(Converter(dtgComponentes.ItemEDSelecionado))
                NorteNix.Util.FunGen.ShowForm(oForm, False)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The form is kept in oFormEditar so that its componenteAtualizado event can refresh this
    ''' list.
    ''' </summary>
    Private Sub Editar()
        Try
            If Not (dtgComponentes.ItemEDSelecionado Is Nothing) Then
                oFormEditar = New FrmComponenteEditar(Converter(dtgComponentes.ItemEDSelecionado))
                NorteNix.Util.FunGen.ShowForm(oFormEditar, False)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Grid rows hold reduced hierarchical records, while the detail and edit forms take a full
    ''' componenteED. This method casts the grid's selected item to componenteHierarquicoReduzED and
    ''' calls consulta with its nroIntComponente. A failed cast or service error propagates to the
    ''' calling handler.
    ''' </summary>
    Private Function Converter(ByVal item As Object) As SELTETOR.CdvComponenteWS.componenteED
        Dim componente As CdvComponenteWS.componenteED
        Dim oComponenteRN As CdvComponenteWS.CdvComponenteRNImplClient
        Dim comp As CdvComponenteWS.componenteHierarquicoReduzED

        componente = New CdvComponenteWS.componenteED()
        oComponenteRN = DirectCast(NorteNix.Servidor.FunServ.CreateObjWebService(GetType(CdvComponenteWS.CdvComponenteRNImplClient)), CdvComponenteWS.CdvComponenteRNImplClient)

        comp = DirectCast(dtgComponentes.ItemEDSelecionado, CdvComponenteWS.componenteHierarquicoReduzED)
        componente.nroIntComponente = comp.nroIntComponente
        componente.nroIntComponenteSpecified = True
        componente = oComponenteRN.consulta(componente)
        Converter = componente
    End Function

#Region "dtgComponentes"

    Private Sub dtgComponentes_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgComponentes.BotaoLimparClick
        Try
            If dtgComponentes.ContaItens > 0 Then
                'Retira todas as peças da lista
                dtgComponentes.ListClear()
            End If

            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)
            ' Checking these radios raises their CheckedChanged handlers, which clear the grid
            ' again. The grid is already empty at this point.
            rdoMonitoradoTodos.Checked = True
            rdoPrincipalTodos.Checked = True
            e.bCancelaLimpezaAutomatica = True

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgComponentes_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgComponentes.BotaoLocalizarEnvia
        Try
            Localizar()

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs for each cell as a row is filled. It turns S/N flags and situation codes into display
    ''' text through CCdvGen. Columns not listed here keep the value the grid supplies.
    ''' </summary>
    Private Sub dtgComponentes_CellAddValue(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgComponentes.CellAddValue
        Try
            Dim componenteHierarquico As SELTETOR.CdvComponenteWS.componenteHierarquicoReduzED

            componenteHierarquico = DirectCast(e.ObjetoED, SELTETOR.CdvComponenteWS.componenteHierarquicoReduzED)

            Select Case e.ColunaED.Name

                Case "indComponentePrincipal"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(componenteHierarquico.indComponentePrincipal)

                Case "indMonitoria"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(componenteHierarquico.indMonitoria)

                Case "indExcludente"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(componenteHierarquico.indExcludente)

                Case "nroOrdenacaoComponente"
                    ' When the ordering number is not Specified, the cell is left unchanged rather
                    ' than showing 0.
                    If componenteHierarquico.nroOrdenacaoComponenteSpecified Then
                        e.ValorCelula = CStr(componenteHierarquico.nroOrdenacaoComponente)
                    End If

                Case "indDesmonteObrigatorio"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(componenteHierarquico.indDesmonteObrigatorio)

                Case "tpSituacao"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSituacao(componenteHierarquico.tpSituacao)

            End Select
            componenteHierarquico = Nothing
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Detalhes and Editar are enabled only when exactly one row is selected and that row has a
    ''' backing object.
    ''' </summary>
    Private Sub dtgComponentes_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgComponentes.HabilitaItensMenuLista
        Try
            'Menu Detalhes
            dtgComponentes.getItemMenu("mnuPRLObjDetalhes").Enabled = (dtgComponentes.ContaItensSelecionados = 1 AndAlso Not dtgComponentes.ItemEDSelecionado Is Nothing)
            'Menu Editar
            dtgComponentes.getItemMenu("mnuPRLObjEditar").Enabled = (dtgComponentes.ContaItensSelecionados = 1 AndAlso Not dtgComponentes.ItemEDSelecionado Is Nothing)

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgComponentes_ItemMenuClicado(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgComponentes.ItemMenuClicado
        Try
            ' The tool names match the ones given permissions in the constructor.
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Call Detalhes()
                Case "mnuPRLObjEditar"
                    Call Editar()
            End Select
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Combos de Critério"

    ''' <summary>
    ''' Each filter change empties the grid so that the rows shown never belong to different
    ''' criteria. The user must search again after a change. CheckedChanged fires for both the radio
    ''' being unchecked and the one being checked, so one switch clears the grid twice.
    ''' </summary>
    Private Sub rdoMonitoradoSim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMonitoradoSim.CheckedChanged
        Try
            dtgComponentes.ListClear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoMonitoradoNao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMonitoradoNao.CheckedChanged
        Try
            dtgComponentes.ListClear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoMonitoradoTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMonitoradoTodos.CheckedChanged
        Try
            dtgComponentes.ListClear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoPrincipalSim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPrincipalSim.CheckedChanged
        Try
            dtgComponentes.ListClear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoPrincipalNao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPrincipalNao.CheckedChanged
        Try
            dtgComponentes.ListClear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoPrincipalTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPrincipalTodos.CheckedChanged
        Try
            dtgComponentes.ListClear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' TextChanged fires while the user types as well as when an item is picked, so any edit of the
    ''' combo text clears the results.
    ''' </summary>
    Private Sub cboTipoVeiculo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipoVeiculo.TextChanged
        Try
            dtgComponentes.ListClear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cboPeca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeca.TextChanged
        Try
            dtgComponentes.ListClear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' After the edit form reports a save, the grid is cleared and the search runs again with the
    ''' current filters, so the edited row shows the stored data. The search handler ignores its
    ''' EventArgs, so passing Nothing has no effect.
    ''' </summary>
    Private Sub FrmComponenteEditar_componenteAtualizado() Handles oFormEditar.componenteAtualizado
        Try
            dtgComponentes.ListClear()
            dtgComponentes_BotaoLocalizarEnvia(Me, Nothing)

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
