' Provides a dialog to view, create or edit a group of components, with the selected vehicle type
' filtering what is shown in two list boxes: the components available and the components in the
' group. The constructor loads the group from the web service, then verificaLogado sets
' permissions and the customer code, and MontarTela sets up the screen for the requested mode.
' Picking a vehicle type rebuilds both lists from the service. The add and remove handlers keep
' the list boxes and the m_listaComponentesGrupo working set in step and raise m_bHasChange. OK or
' Cancel then runs SalvarGrupo, which sends the whole working set and raises AtualizarLista.
Imports NorteNix

Public Class FrmGrupo

    ''' <summary>
    ''' Group web service client, built by a factory call from its type and cast back; every query
    ''' and save in the form goes through it.
    ''' </summary>
    Private mGrupoRN As SELTETOR.CdvGrupoSoapWS.GrupoSoapClient = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvGrupoSoapWS.GrupoSoapClient)), SELTETOR.CdvGrupoSoapWS.GrupoSoapClient)
    ''' <summary>
    ''' Raw array returned by the service's group-component query, either unfiltered (CarregarDados)
    ''' or for the selected vehicle type (combo handler); Nothing means nothing was loaded.
    ''' </summary>
    Private m_listaComponentesTipo() As SELTETOR.CdvGrupoSoapWS.componenteED
    ''' <summary>
    ''' Working set of the group's components that SalvarGrupo sends; entries are matched by
    ''' nroIntComponente, not by reference.
    ''' </summary>
    Private m_listaComponentesGrupo As New List(Of SELTETOR.CdvGrupoSoapWS.componenteED)

    ''' <summary>
    ''' Stays an empty record when no group is passed, which is the Incluir case.
    ''' </summary>
    Private m_grupoED As New SELTETOR.CdvGrupoSoapWS.grupoED
    Private m_TipoVeiculoED As SELTETOR.CdvGrupoSoapWS.tipoVeiculoED
    Private m_tpTela As SELTETOR.tpAcaoTela

    ''' <summary>
    ''' Pending-change flag that SalvarGrupo and both OK and Cancel check before calling the
    ''' service.
    ''' </summary>
    Private m_bHasChange As Boolean = False

    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    Private mPermRemover As NorteNix.Servidor.Permissoes.Permissao
    ''' <summary>
    ''' Customer code placed on every service query; it comes from the session when logged in,
    ''' otherwise from the loaded group.
    ''' </summary>
    Private m_Credenciado As String

    ''' <summary>
    ''' Raised only after a successful save, so a listener can refresh its own list.
    ''' </summary>
    Public Event AtualizarLista()

    Public Sub New(ByVal tpTela As SELTETOR.tpAcaoTela, Optional ByVal grupoED As SELTETOR.CdvGrupoSoapWS.grupoED = Nothing)
        Try
            InitializeComponent()
            m_tpTela = tpTela

            ' Instead of using the passed object, the group is queried again by its internal
            ' number, so the form works on the service's current record.
            If Not grupoED Is Nothing Then
                Dim grupoPesq As New SELTETOR.CdvGrupoSoapWS.grupoED
                grupoPesq.nroIntGrupoSpecified = True
                grupoPesq.nroIntGrupo = grupoED.nroIntGrupo
                m_grupoED = mGrupoRN.consultaGrupo(grupoPesq)
            End If

            ' The order matters: the not-logged branch reads m_grupoED.codCredenciado, and
            ' CarregarDados in MontarTela needs m_Credenciado already set.
            verificaLogado()
            MontarTela()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    Private Sub MontarTela()
        Try
            ' The combo is filled before the mode-specific steps because verificarListaTipoVeiculo
            ' prunes its items in Exibir mode.
            SELTETOR.CCdvGen.montaComboTipoVeiculo(cboTipoVeiculo, True, SELTETOR.tpSituacao.Ativo)

            Select Case m_tpTela
                Case SELTETOR.tpAcaoTela.Exibir
                    Text = "Detalhes do Grupo"
                    txtNomeGrupo.ReadOnly = True
                    lstComponentesDisponiveis.Enabled = False
                    lstComponentesGrupo.Enabled = False
                    CarregarDados()
                    ' Runs after CarregarDados so that m_listaComponentesTipo holds all of the
                    ' group's components, with no vehicle type filter.
                    verificarListaTipoVeiculo()
                    InativarBotoes()
                Case SELTETOR.tpAcaoTela.Alterar
                    Text = "Edição do Grupo"
                    CarregarDados()
                Case SELTETOR.tpAcaoTela.Incluir
                    txtCodigoGrupo.Enabled = False
                    txtCodigoGrupo.Visible = False
                    ' Incluir has no group code to show, so the code box is hidden and the layout
                    ' is pulled up into its space.
                    AjustarTamanhoTela()
            End Select
            ' OK starts disabled in every mode; it is enabled only by a name change or a component
            ' move.
            PrOkCancelarAjuda.OKEnabled = False
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Shifts each control below the hidden code box up by 20 pixels and shrinks the group box and
    ''' form by the same amount; for example, a form 400 pixels tall becomes 380.
    ''' </summary>
    Private Sub AjustarTamanhoTela()
        txtNomeGrupo.Location = New System.Drawing.Point(txtNomeGrupo.Location.X, txtNomeGrupo.Location.Y - 20)
        txtNomeGrupo.LabelAlign = Windows.Forms.HorizontalAlignment.Left

        cboTipoVeiculo.Location = New System.Drawing.Point(cboTipoVeiculo.Location.X, cboTipoVeiculo.Location.Y - 20)
        lblDisponiveis.Location = New System.Drawing.Point(lblDisponiveis.Location.X, lblDisponiveis.Location.Y - 20)
        lblSelecionados.Location = New System.Drawing.Point(lblSelecionados.Location.X, lblSelecionados.Location.Y - 20)

        lstComponentesDisponiveis.Location = New System.Drawing.Point(lstComponentesDisponiveis.Location.X, lstComponentesDisponiveis.Location.Y - 20)
        lstComponentesGrupo.Location = New System.Drawing.Point(lstComponentesGrupo.Location.X, lstComponentesGrupo.Location.Y - 20)

        gpbGrupo.Height = gpbGrupo.Height - 20
        Size = New System.Drawing.Size(Width, Height - 20)
    End Sub


    Private Sub verificaLogado()
        Try
            ' Including and removing both read the same GRUPO/ALTERAR permission, so the two
            ' always agree.
            If SELTETOR.CCdvGen.CDVLogado Then
                mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("GRUPO", "ALTERAR")
                mPermRemover = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("GRUPO", "ALTERAR")

                ' Disabling the lists also blocks the double-click handlers, not just the buttons.
                If Not mPermIncluir.Autorizado Then
                    lstComponentesDisponiveis.Enabled = False
                    lstComponentesGrupo.Enabled = False
                End If

                btnAdicionar.SetaPermissao(mPermIncluir)
                btnAdicionarTodos.SetaPermissao(mPermIncluir)
                btnRemover.SetaPermissao(mPermRemover)
                btnRemoverTodos.SetaPermissao(mPermRemover)

                txtCodigoGrupo.ReadOnly = True
                m_Credenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            Else
                lstComponentesDisponiveis.Enabled = False
                lstComponentesGrupo.Enabled = False
                PrOkCancelarAjuda.OKEnabled = False
                m_Credenciado = m_grupoED.codCredenciado
                InativarBotoes()
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    Public Sub InativarBotoes()
        btnAdicionar.Enabled = False
        btnAdicionarTodos.Enabled = False
        btnRemover.Enabled = False
        btnRemoverTodos.Enabled = False
    End Sub


    ''' <summary>
    ''' Fills the code and name boxes and, outside Incluir, loads every component of the group
    ''' without a vehicle type filter, appending the non-null ones to the working set.
    ''' </summary>
    Private Sub CarregarDados()
        Try
            txtCodigoGrupo.Text = m_grupoED.nroSequencialGrupo
            txtNomeGrupo.Text = m_grupoED.txtNomeGrupo

            ' Cleared first so that a failed or skipped query leaves Nothing, which
            ' verificarListaTipoVeiculo treats as no components.
            m_listaComponentesTipo = Nothing

            If m_tpTela <> SELTETOR.tpAcaoTela.Incluir Then
                Dim grupoPesq As New SELTETOR.CdvGrupoSoapWS.grupoPesqED
                grupoPesq.nroIntGrupoSpecified = True
                grupoPesq.nroIntGrupo = m_grupoED.nroIntGrupo
                grupoPesq.codCredenciado = m_Credenciado
                m_listaComponentesTipo = mGrupoRN.listaComponentesGrupo(grupoPesq)
                If Not m_listaComponentesTipo Is Nothing Then
                    For Each componenteED As SELTETOR.CdvGrupoSoapWS.componenteED In m_listaComponentesTipo
                        If Not componenteED Is Nothing Then
                            m_listaComponentesGrupo.Add(componenteED)
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' In Exibir mode, keeps in the combo only the vehicle types that appear among the group's
    ''' components, plus any item whose code is 0; for example, components of types 2 and 5 against
    ''' combo items 0, 2, 3 and 5 remove only 3.
    ''' </summary>
    Private Sub verificarListaTipoVeiculo()
        Try
            Dim CodTipos As New List(Of Integer)
            Dim listaRemove As New List(Of SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED)

            If Not m_listaComponentesTipo Is Nothing Then

                For Each cpExistente As SELTETOR.CdvGrupoSoapWS.componenteED In m_listaComponentesTipo
                    If Not cpExistente.tipoVeiculoED Is Nothing Then
                        CodTipos.Add(CInt(cpExistente.tipoVeiculoED.codTipoVeiculo))
                    End If
                Next

                ' Items are collected first and removed afterwards, because removing inside an
                ' index loop would shift later indexes and skip items.
                For i As Integer = 0 To cboTipoVeiculo.Items.Count - 1
                    If Not CodTipos.Contains(CInt(TryCast(cboTipoVeiculo.Items(i), SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED).codTipoVeiculo)) AndAlso TryCast(cboTipoVeiculo.Items(i), SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED).codTipoVeiculo <> 0 Then
                        listaRemove.Add(TryCast(cboTipoVeiculo.Items(i), SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED))
                    End If
                Next

                For Each tipoVeiculoED As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In listaRemove
                    cboTipoVeiculo.Items.Remove(tipoVeiculoED)
                Next

            Else
                ' With no components loaded, every vehicle type is removed.
                cboTipoVeiculo.Items.Clear()
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Moves one item into the group list and the working set; bRemover says whether to also take
    ''' it out of the available list box.
    ''' </summary>
    Private Sub adicionarComponente(ByVal itemComponente As Object, ByVal bRemover As Boolean)
        Try
            m_bHasChange = True

            lstComponentesGrupo.Items.Add(itemComponente)
            ' Callers that enumerate the available list's Items pass False, because removing
            ' during that enumeration would change the collection; those callers clear the list
            ' afterwards.
            If bRemover Then lstComponentesDisponiveis.Items.Remove(itemComponente)
            m_listaComponentesGrupo.Add(TryCast(itemComponente, SELTETOR.CdvGrupoSoapWS.componenteED))

            ' A change enables OK only if the include permission allows it.
            PrOkCancelarAjuda.OKEnabled = mPermIncluir.Autorizado And m_bHasChange
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Returns one item to the available list and removes the first working-set entry with the same
    ''' nroIntComponente.
    ''' </summary>
    Private Sub removerComponente(ByVal itemGrupo As Object, ByVal bRemover As Boolean)
        Try
            m_bHasChange = True
            lstComponentesDisponiveis.Items.Add(itemGrupo)
            If bRemover Then lstComponentesGrupo.Items.Remove(itemGrupo)
            ' Exit For is needed: the loop bound was fixed at the start, so after a removal,
            ' continuing would index past the shortened list.
            For i As Integer = 0 To m_listaComponentesGrupo.Count - 1
                If TryCast(itemGrupo, SELTETOR.CdvGrupoSoapWS.componenteED).nroIntComponente = m_listaComponentesGrupo(i).nroIntComponente Then
                    m_listaComponentesGrupo.Remove(m_listaComponentesGrupo(i))
                    Exit For
                End If
            Next
            PrOkCancelarAjuda.OKEnabled = mPermIncluir.Autorizado And m_bHasChange
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the service call succeeded; a name shorter than 3 characters shows an
    ''' error and returns False, and no pending change returns False without calling the service.
    ''' </summary>
    Private Function SalvarGrupo() As Boolean
        Try
            prValidacao.Clear()
            If txtNomeGrupo.Text.Length < 3 Then
                prValidacao.SetError(txtNomeGrupo, "Defina o nome do grupo com pelo menos 3 caracteres.")
                Return False
            End If

            If m_bHasChange Then
                ' Fresh record used only by Incluir; Alterar replaces it below.
                Dim grupoED = New SELTETOR.CdvGrupoSoapWS.grupoED
                grupoED.codCredenciado = m_Credenciado
                grupoED.txtNomeGrupo = txtNomeGrupo.Text
                grupoED.tpSituacao = "A"

                ' Stays Nothing when the working set is empty, so no component array is sent.
                Dim listaComponentesGrupoED() As SELTETOR.CdvGrupoSoapWS.grupoComponenteED = Nothing
                If m_listaComponentesGrupo.Count > 0 Then
                    ' Sized to the working set; for example, 3 components fill indexes 0 to 2, one
                    ' wrapper each, all marked "A".
                    If Not m_listaComponentesGrupo Is Nothing Then ReDim Preserve listaComponentesGrupoED(m_listaComponentesGrupo.Count - 1)
                    Dim i As Integer = 0
                    For Each componenteED As SELTETOR.CdvGrupoSoapWS.componenteED In m_listaComponentesGrupo
                        Dim grupoCpED As New SELTETOR.CdvGrupoSoapWS.grupoComponenteED
                        grupoCpED.componenteED = componenteED
                        grupoCpED.tpSituacao = "A"
                        listaComponentesGrupoED(i) = grupoCpED
                        i += 1
                    Next
                End If

                If m_tpTela = SELTETOR.tpAcaoTela.Incluir Then
                    grupoED.listaComponentes = listaComponentesGrupoED
                    mGrupoRN.incluiGrupo(grupoED)
                ElseIf m_tpTela = SELTETOR.tpAcaoTela.Alterar Then
                    ' Alterar sends the loaded record so its identifiers are kept, with only the
                    ' name, status and component list overwritten.
                    grupoED = m_grupoED
                    grupoED.txtNomeGrupo = txtNomeGrupo.Text
                    grupoED.tpSituacao = "A"
                    grupoED.listaComponentes = listaComponentesGrupoED
                    grupoED = mGrupoRN.alteraGrupo(grupoED)
                End If

                SELTETOR.CCdvGen.Aviso("Registro(s) atualizado(s) com sucesso.", "Salvar Grupo", MsgBoxStyle.Information)
                RaiseEvent AtualizarLista()
                ' Cleared after success so a following Cancel does not ask to save again.
                m_bHasChange = False

                Return True
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

        ' Reached on an exception or when nothing had changed.
        Return False
    End Function


    ''' <summary>
    ''' Rebuilds both lists for the chosen vehicle type. For a value of 0 or less, both lists stay
    ''' empty. Components from the service's available query, and for an existing group its
    ''' components of that type, go to the group list when their nroIntComponente is in the working
    ''' set, otherwise to the available list.
    ''' </summary>
    Private Sub cboTipoVeiculo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoVeiculo.TextChanged
        Try
            lstComponentesDisponiveis.Items.Clear()
            lstComponentesGrupo.Items.Clear()

            m_listaComponentesTipo = Nothing

            Me.Cursor = Cursors.WaitCursor

            If cboTipoVeiculo.Value > 0 Then
                m_TipoVeiculoED = New SELTETOR.CdvGrupoSoapWS.tipoVeiculoED
                m_TipoVeiculoED.codTipoVeiculoSpecified = True
                m_TipoVeiculoED.codTipoVeiculo = cboTipoVeiculo.Value
                m_TipoVeiculoED.codCredenciado = m_Credenciado

                ' Queried with the type and customer code, independently of the group.
                Dim componentesDisponiveis() As SELTETOR.CdvGrupoSoapWS.componenteED = mGrupoRN.listaComponentesDisponiveis(m_TipoVeiculoED)


                If Not componentesDisponiveis Is Nothing AndAlso componentesDisponiveis.Length > 0 Then
                    For Each componenteED As SELTETOR.CdvGrupoSoapWS.componenteED In componentesDisponiveis
                        lstComponentesDisponiveis.Items.Add(componenteED)
                        'Caso o usuário resolva Incluir o Grupo a partir de um Grupo já existente
                        If m_listaComponentesGrupo.Count > 0 Then
                            For Each componenteGrupoED As SELTETOR.CdvGrupoSoapWS.componenteED In m_listaComponentesGrupo
                                If componenteED.nroIntComponente = componenteGrupoED.nroIntComponente Then
                                    lstComponentesDisponiveis.Items.Remove(componenteED)
                                    lstComponentesGrupo.Items.Add(componenteGrupoED)
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                End If


                'Carrega Lista de Componentes do Grupo no Tipo Veículo
                If m_tpTela <> SELTETOR.tpAcaoTela.Incluir Then
                    ' Same query as CarregarDados but narrowed to the selected type, so
                    ' m_listaComponentesTipo now holds only that type's components.
                    Dim grupoPesq As New SELTETOR.CdvGrupoSoapWS.grupoPesqED
                    grupoPesq.nroIntGrupoSpecified = True
                    grupoPesq.nroIntGrupo = m_grupoED.nroIntGrupo
                    grupoPesq.codTipoVeiculoSpecified = True
                    grupoPesq.codTipoVeiculo = m_TipoVeiculoED.codTipoVeiculo
                    grupoPesq.codCredenciado = m_Credenciado
                    m_listaComponentesTipo = mGrupoRN.listaComponentesGrupo(grupoPesq)
                End If

                ' Reset for each component; it records whether the component matched the working
                ' set.
                Dim bRetorno As Boolean = False
                'popular os Componentes que já estão no Grupo
                If Not m_listaComponentesTipo Is Nothing AndAlso m_listaComponentesTipo.Length > 0 Then
                    For Each componenteTipoED As SELTETOR.CdvGrupoSoapWS.componenteED In m_listaComponentesTipo
                        bRetorno = False
                        'Caso o usuário resolva Incluir o Grupo a partir de um Grupo já existente
                        If m_listaComponentesGrupo.Count > 0 Then
                            For Each componenteGrupoED As SELTETOR.CdvGrupoSoapWS.componenteED In m_listaComponentesGrupo
                                If componenteTipoED.nroIntComponente = componenteGrupoED.nroIntComponente Then
                                    lstComponentesGrupo.Items.Add(componenteTipoED)
                                    bRetorno = True
                                    Exit For
                                End If
                            Next
                        End If

                        ' A component of the group that is not in the working set, for example one
                        ' removed earlier by the user, is offered as available.
                        If Not bRetorno Then lstComponentesDisponiveis.Items.Add(componenteTipoED)
                    Next

                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        Finally
            ' The cursor is restored even when the service call throws.
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub


    Private Sub btnAdicionarTodos_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionarTodos.Click
        Try
            ' adicionarComponente is called with False because this loop is enumerating the
            ' available list's Items.
            For Each item In lstComponentesDisponiveis.Items
                adicionarComponente(item, False)
            Next
            lstComponentesDisponiveis.Items.Clear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only SelectedItem, the first selected entry, is moved, even if several are selected.
    ''' </summary>
    Private Sub btnAdicionar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try
            prValidacao.Clear()
            If lstComponentesDisponiveis.SelectedItems.Count > 0 Then
                adicionarComponente(lstComponentesDisponiveis.SelectedItem, True)
            Else
                ' The error icon is attached to the vehicle type combo rather than to the list.
                prValidacao.SetError(cboTipoVeiculo, "Selecione pelo menos um Componente.")
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub lstComponentesDisponiveis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstComponentesDisponiveis.DoubleClick
        Try
            If lstComponentesDisponiveis.SelectedItems.Count > 0 Then
                adicionarComponente(lstComponentesDisponiveis.SelectedItem, True)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    Private Sub btnRemover_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Try
            prValidacao.Clear()
            If lstComponentesGrupo.SelectedItems.Count > 0 Then
                removerComponente(lstComponentesGrupo.SelectedItem, True)
            Else
                prValidacao.SetError(cboTipoVeiculo, "Selecione pelo menos um Componente.")
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRemoverTodos_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoverTodos.Click
        Try
            ' removerComponente is called with False because this loop is enumerating the group
            ' list's Items; the list is cleared afterwards.
            For Each item In lstComponentesGrupo.Items
                removerComponente(item, False)
            Next
            lstComponentesGrupo.Items.Clear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the login itself, in addition to the list being disabled when logged out.
    ''' </summary>
    Private Sub lstComponentesGrupo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstComponentesGrupo.DoubleClick
        Try
            If SELTETOR.CCdvGen.CDVLogado Then
                If lstComponentesGrupo.SelectedItems.Count > 0 Then
                    removerComponente(lstComponentesGrupo.SelectedItem, True)
                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Sets the flag and OK from the name alone: length of 3 or more and either Incluir or a name
    ''' different from the loaded one; for example, loaded "Freios" edited to "Freio" enables OK,
    ''' and typing back "Freios" disables it.
    ''' </summary>
    Private Sub txtNomeGrupo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNomeGrupo.TextChanged
        If txtNomeGrupo.Text.Length >= 3 AndAlso (m_tpTela = SELTETOR.tpAcaoTela.Incluir Or (Not m_grupoED Is Nothing AndAlso m_grupoED.txtNomeGrupo <> txtNomeGrupo.Text)) Then
            m_bHasChange = True
            PrOkCancelarAjuda.OKEnabled = True
        Else
            m_bHasChange = False
            PrOkCancelarAjuda.OKEnabled = False
        End If

    End Sub


    ''' <summary>
    ''' Offers to save only when logged in and a change is pending; answering No clears the flag so
    ''' the change is dropped.
    ''' </summary>
    Private Sub prOkCancelarAjuda_CancelarClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Gerais.prOkCancelarAjuda.CancelarClickEventArgs) Handles PrOkCancelarAjuda.CancelarClick
        Try
            If SELTETOR.CCdvGen.CDVLogado And m_bHasChange Then
                If MsgBox("Deseja salvar as alterações?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Text) = MsgBoxResult.Yes Then
                    SalvarGrupo()
                Else
                    m_bHasChange = False
                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With a pending change, the form closes only if SalvarGrupo returns True, so a validation
    ''' error keeps it open; with no change, it closes directly.
    ''' </summary>
    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            If m_bHasChange Then
                If SalvarGrupo() Then Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
