' A Windows Forms dialog that maintains, for one part (peça) and one credenciado, which vehicle
' types are linked as additional components. Choosing a part fills two list boxes from the
' vehicle-type web service: available types and already saved types. Moving items between the
' lists sets m_bHasChange, and saving sends the whole selected list to the component service in
' one call. When CDVLogado is true, the credenciado comes from the session and permissions gate
' the move buttons; otherwise it is picked in cbCredenciado and the lists stay disabled. Changing
' either combo or pressing Cancel offers to save pending changes first.
Imports System.Windows.Forms

Public Class FrmComponenteAdicionalCredenciadoLista

#Region " Atributos "

    'Web Services
    Private m_TipoVeiculoRN As SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient = _
        SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient))

    'Listas
    Private m_selecionadosLista As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()

    'Estruturas de Dados
    Private m_listaNaoExcluidos As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
    ''' <summary>
    ''' Part currently loaded, built in cboPeca_TextChanged from cboPeca.Value; while Nothing,
    ''' Localizar and salvarFavoritos do nothing.
    ''' </summary>
    Private m_pecaED As SELTETOR.CdvTipoVeiculoSoapWS.pecaED = Nothing

    'Permissão
    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    ''' <summary>
    ''' Both permissions are assigned only in the logged-in branch of verificaLogado.
    ''' </summary>
    Private mPermRemover As NorteNix.Servidor.Permissoes.Permissao

    'Outros
    Private m_bHasChange As Boolean = False
    ''' <summary>
    ''' True only while a save is triggered by a part change, so salvarFavoritos skips reloading the
    ''' selected list for the part being left.
    ''' </summary>
    Private m_PecaDiferente As Boolean = False
    ''' <summary>
    ''' Set by validaRemoverFavorito to tell removerFavorito which kind of approval allowed the
    ''' removal; both are reset at the start of each removerFavorito call.
    ''' </summary>
    Private m_bRemovidoNaoFavorito As Boolean
    Private m_bRemovidoFavorito As Boolean
    ''' <summary>
    ''' Credenciado code sent with every web service call; an empty value blocks both loading and
    ''' saving.
    ''' </summary>
    Private m_sCredenciado As String = ""

#End Region

#Region " Construtor "

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
#Region "Tratamento de Erros"
        Try
            verificaLogado()
            ' Fills the part combo. Save stays disabled until an add or remove sets it from the
            ' include permission.
            SELTETOR.CCdvGen.montaComboPeca(cboPeca, True, SELTETOR.tpIndSimNao.Sim, SELTETOR.tpSituacao.Ativos)
            btnSalvar.Enabled = False

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region

    End Sub

#End Region

#Region " Metodos "

    Private Sub verificaLogado()
#Region "Tratamento de Erros"
        Try

            ' Logged-in mode hides the credenciado panel and moves the lower panels up into its
            ' place. pnlTipoVeiculo.Top is read before it is overwritten, so this order of
            ' assignments matters. The form then shrinks by the hidden panel's height plus a
            ' 6-pixel gap.
            If SELTETOR.CCdvGen.CDVLogado Then

                pnlPecas.Top = pnlTipoVeiculo.Top
                pnlTipoVeiculo.Top = pnlCredenciado.Top

                pnlCredenciado.Visible = False
                Me.Height -= (pnlCredenciado.Height + 6)

                'Verificação de permissões de incluir e remover Tipos de Veículo
                mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "ADICIONAR")
                mPermRemover = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "REMOVER")

                'Setando as permissões
                btnAdicionar.SetaPermissao(mPermIncluir)
                btnAdicionarTodos.SetaPermissao(mPermIncluir)
                btnRemover.SetaPermissao(mPermRemover)
                btnRemoverTodos.SetaPermissao(mPermRemover)

                ' The credenciado comes from the session, not from the combo.
                m_sCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente

            Else

                ' Without a login the lists, OK and move buttons are disabled, so the user can
                ' only pick a credenciado and a part to view the data.
                lstTiposVeiculo.Enabled = False
                lstTiposSelecionados.Enabled = False
                PrOkCancelarAjuda.OKEnabled = False

                btnAdicionar.Enabled = False
                btnAdicionarTodos.Enabled = False
                btnRemover.Enabled = False
                btnRemoverTodos.Enabled = False

                SELTETOR.CCdvGen.montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.Ativo)

            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    ''' <summary>
    ''' Loads both lists for m_pecaED and m_sCredenciado. It expects the lists already cleared, as
    ''' cboPeca_TextChanged does before calling it.
    ''' </summary>
    Private Sub Localizar()
#Region "Tratamento de Erros"
        Try
            m_selecionadosLista = Nothing

            'Selecionando o credenciado passado, caso não seja nulo
            If Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                ' Publishes the chosen credenciado to the shared CdvSelecionado property before
                ' querying.
                SELTETOR.CdvPropriedades.CdvSelecionado = cbCredenciado.Text
            End If

            'Verificações
            If Not String.IsNullOrEmpty(m_sCredenciado.Trim) AndAlso m_pecaED IsNot Nothing Then

                ' Every candidate type is first added as available. Each saved type then goes to
                ' the selected list, and any available entry with the same codTipoVeiculo is
                ' removed. Example: available {1,2,3} and saved {2} leave available {1,3} and
                ' selected {2}. Matching is by code because the saved objects are not the same
                ' instances as the ones in the available list.
                Dim lista As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED() = m_TipoVeiculoRN.listaTipoVeiculoComponentesAdicionais(m_pecaED, m_sCredenciado)

                If lista IsNot Nothing AndAlso lista.Length > 0 Then

                    For Each item As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In lista
                        lstTiposVeiculo.Items.Add(item)
                    Next

                End If

                Me.m_selecionadosLista = m_TipoVeiculoRN.listaTipoVeiculoComponentesAdicionaisSalvos(m_pecaED, m_sCredenciado)

                If Me.m_selecionadosLista IsNot Nothing AndAlso Me.m_selecionadosLista.Length > 0 Then
                    For Each tipoVeiculo As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In Me.m_selecionadosLista
                        lstTiposSelecionados.Items.Add(tipoVeiculo)
                        If lista IsNot Nothing Then

                            For Each tipoVeiculo2 As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In lista
                                If tipoVeiculo2.codTipoVeiculo = tipoVeiculo.codTipoVeiculo Then
                                    lstTiposVeiculo.Items.Remove(tipoVeiculo2)
                                End If
                            Next

                        End If
                    Next
                End If

            End If
            
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    ''' <summary>
    ''' bRemover is False when the caller clears the source list itself, so btnAdicionarTodos_Click
    ''' does not change the collection it is enumerating.
    ''' </summary>
    Private Sub adicionarFavorito(ByVal itemFavorito As Object, ByVal bRemover As Boolean)
#Region "Tratamento de Erros"
        Try

            m_bHasChange = True
            lstTiposSelecionados.Items.Add(itemFavorito)
            If bRemover Then lstTiposVeiculo.Items.Remove(itemFavorito)

            ' Save becomes enabled only if the user holds the include permission.
            btnSalvar.Enabled = mPermIncluir.Autorizado

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    ''' <summary>
    ''' Moves a selected type back to the available list after validaRemoverFavorito approves it. A
    ''' type that is no longer a favorite is dropped rather than made available again. A refused
    ''' item is recorded in m_listaNaoExcluidos so btnRemoverTodos_Click can restore it.
    ''' </summary>
    Private Sub removerFavorito(ByVal itemFavorito As Object, ByVal bRemover As Boolean)
#Region "Tratamento de Erros"
        Try

            m_bRemovidoNaoFavorito = False
            m_bRemovidoFavorito = False

            If validaRemoverFavorito(TryCast(itemFavorito, SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED)) Then

                'recolocando na lista de tipo de veículo os tipos que não são mais favoritos
                If Not m_bRemovidoNaoFavorito Then lstTiposVeiculo.Items.Add(itemFavorito)

                'removendo da lista de tipo de veículo selecionados
                m_bHasChange = True
                ' With bRemover False the caller, btnRemoverTodos_Click, clears and rebuilds the
                ' selected list itself.
                If bRemover Then
                    If m_bRemovidoFavorito Or m_bRemovidoNaoFavorito Then
                        lstTiposSelecionados.Items.Remove(itemFavorito)
                    End If
                End If

                btnSalvar.Enabled = mPermIncluir.Autorizado

            Else

                ' The array grows by one slot per refusal: Nothing becomes a single slot at index
                ' 0, and each later refusal extends the upper bound by one, so three refusals give
                ' indices 0 to 2.
                If m_listaNaoExcluidos Is Nothing Then
                    ReDim m_listaNaoExcluidos(0)
                Else
                    ReDim Preserve m_listaNaoExcluidos(m_listaNaoExcluidos.GetUpperBound(0) + 1)
                End If

                m_listaNaoExcluidos(m_listaNaoExcluidos.GetUpperBound(0)) = DirectCast(itemFavorito, SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED)

            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

#Region " validaRemoverFavorito "
    ''' <summary>
    ''' Asks the service whether the type can be removed. Before asking, it writes m_sCredenciado
    ''' into the passed item, which changes the list item itself. If the service says no, the type
    ''' is no longer a favorite, and the user may still confirm the removal: Yes sets
    ''' m_bRemovidoNaoFavorito and returns True, while No returns False. If the service says yes,
    ''' m_bRemovidoFavorito is set.
    ''' </summary>
    Private Function validaRemoverFavorito(ByVal iTipoVeiculoED As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED) As Boolean

        'permissão para retirar da lista
        iTipoVeiculoED.codCredenciado = m_sCredenciado
        If Not m_TipoVeiculoRN.testaExcluiComponenteAdicional(iTipoVeiculoED) Then
            If MsgBox("O tipo de veículo " + UCase(iTipoVeiculoED.txtDescricao) + " não esta mais na sua lista de favoritos. " + _
                    "Deseja remove-lo da lista do componente mesmo assim?", _
                    MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmar") = MsgBoxResult.Yes Then
                m_bRemovidoNaoFavorito = True
                Return True
            End If
            Return False
        Else
            m_bRemovidoFavorito = True
            Return True
        End If

    End Function
#End Region

    ''' <summary>
    ''' Saves only when a credenciado, a part and a pending change all exist, so the OK button on an
    ''' unchanged form just closes it.
    ''' </summary>
    Private Sub salvarFavoritos()
#Region "Tratamento de Erros"
        Try

            If Not String.IsNullOrEmpty(m_sCredenciado) AndAlso m_pecaED IsNot Nothing AndAlso m_bHasChange Then

                Dim m_ComponenteRN As SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient = _
                    SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient))

                'Verificação necessária para campos onde haviam dados na primeira peça pesquisada e, ao pesquisar uma nova peça, o campo não é preenchido
                Dim pecaED As New SELTETOR.CdvComponenteSoapWS.pecaED() With _
                    {.nroIntPecaSpecified = m_pecaED.nroIntPecaSpecified, _
                     .nroIntPeca = m_pecaED.nroIntPeca}

                ' The array starts with one empty slot and grows only when its last slot is
                ' already filled. The first item therefore fills index 0, and three selected items
                ' give a length of 3 with no empty slot. If the selection is empty, the single
                ' element carries only codCredenciado, so the call still identifies the
                ' credenciado with no vehicle types.
                Dim ComponenteTipoVeiculoED As SELTETOR.CdvComponenteSoapWS.tipoVeiculoED() = New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED(0) {}

                If lstTiposSelecionados.Items.Count > 0 Then
                    ' Every selected item is expected to be a vehicle-type entity from the
                    ' vehicle-type service; each is copied into the component service's own
                    ' tipoVeiculoED type.
                    For Each item As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In lstTiposSelecionados.Items
                        If ComponenteTipoVeiculoED(UBound(ComponenteTipoVeiculoED)) IsNot Nothing Then
                            ReDim Preserve ComponenteTipoVeiculoED(UBound(ComponenteTipoVeiculoED) + 1)
                        End If

                        Dim iTipoVeiculoCAED As New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED
                        iTipoVeiculoCAED.codTipoVeiculoSpecified = True
                        iTipoVeiculoCAED.codTipoVeiculo = item.codTipoVeiculo
                        iTipoVeiculoCAED.codCredenciado = m_sCredenciado
                        ComponenteTipoVeiculoED(UBound(ComponenteTipoVeiculoED)) = iTipoVeiculoCAED
                    Next

                Else
                    ComponenteTipoVeiculoED(0) = New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED
                    ComponenteTipoVeiculoED(0).codCredenciado = m_sCredenciado
                End If

                ' The whole current selection goes in one call rather than as individual additions
                ' and removals.
                m_ComponenteRN.incluiComponenteAdicional(pecaED, ComponenteTipoVeiculoED)
                SELTETOR.CCdvGen.Aviso("Registro(s) atualizado(s) com sucesso.", "Componentes Adicionais", MsgBoxStyle.Information)

                ' After an ordinary save, the selected list is reloaded from the service for the
                ' part in cboPeca, so it shows what was actually stored.
                If m_PecaDiferente = False Then

                    lstTiposSelecionados.Items.Clear()
                    Me.m_selecionadosLista = m_TipoVeiculoRN.listaTipoVeiculoComponentesAdicionaisSalvos(New SELTETOR.CdvTipoVeiculoSoapWS.pecaED() With _
                        {.nroIntPecaSpecified = True, .nroIntPeca = CLng(cboPeca.Value)}, m_sCredenciado)

                    If Me.m_selecionadosLista IsNot Nothing AndAlso Me.m_selecionadosLista.Length > 0 Then
                        For Each tipoVeiculo As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In Me.m_selecionadosLista
                            lstTiposSelecionados.Items.Add(tipoVeiculo)
                        Next
                    End If

                    m_PecaDiferente = False

                End If

                ' Clearing the flag keeps later combo changes and Cancel from asking to save
                ' again.
                m_bHasChange = False

            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

#End Region

#Region " Eventos dos Controles do Form "

    ''' <summary>
    ''' Pending changes belong to the previous credenciado, so saving is offered before
    ''' m_sCredenciado is replaced. The lists are cleared whatever the answer, so an unsaved change
    ''' is lost.
    ''' </summary>
    Private Sub cboCredenciado_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbCredenciado.TextChanged
#Region "Tratamento de Erros"
        Try

            If SELTETOR.CCdvGen.CDVLogado And m_bHasChange Then
                If MsgBox("Deseja salvar as alterações?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Salvar") = MsgBoxResult.Yes Then
                    salvarFavoritos()
                End If
            End If

            m_bHasChange = False
            lstTiposVeiculo.Items.Clear()
            lstTiposSelecionados.Items.Clear()

            If Not String.IsNullOrEmpty(cbCredenciado.Text) Then

                m_sCredenciado = cbCredenciado.Text
                ' Resetting the part forces the user to pick a part again for the new credenciado.
                cboPeca.SelectedIndex = -1

            Else
                m_sCredenciado = String.Empty
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    Private Sub cboPeca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeca.TextChanged

#Region "Tratamento de Erros"
        Try

            If SELTETOR.CCdvGen.CDVLogado And m_bHasChange Then
                If MsgBox("Deseja salvar as alterações?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Salvar") = MsgBoxResult.Yes Then
                    ' The save runs while m_pecaED still holds the previous part, so pending
                    ' changes go to that part. The flag tells salvarFavoritos not to reload lists
                    ' that are cleared right after.
                    m_PecaDiferente = True
                    salvarFavoritos()
                End If
            End If

            m_PecaDiferente = False
            m_bHasChange = False
            lstTiposVeiculo.Items.Clear()
            lstTiposSelecionados.Items.Clear()

            If Not String.IsNullOrEmpty(cboPeca.Text) Then

                ' A part is loaded when logged in or when a credenciado has been chosen; otherwise
                ' the user is told to choose one first.
                If SELTETOR.CCdvGen.CDVLogado OrElse Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                    m_pecaED = New SELTETOR.CdvTipoVeiculoSoapWS.pecaED() With {.nroIntPecaSpecified = True, .nroIntPeca = CLng(cboPeca.Value)}
                    Me.Localizar()
                ElseIf Not SELTETOR.CCdvGen.CDVLogado Then
                    SELTETOR.CCdvGen.Aviso("É necessário selecionar um credenciado para executar a consulta.", _
                                           "Pesquisar Componente Adicional", MsgBoxStyle.OkOnly)
                End If

            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region

    End Sub

    ''' <summary>
    ''' Adds every available type without touching the source list during the loop, then empties
    ''' that list once.
    ''' </summary>
    Private Sub btnAdicionarTodos_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnAdicionarTodos.Click

#Region "Tratamento de Erros"
        Try

            For Each item As Object In lstTiposVeiculo.Items
                adicionarFavorito(item, False)
            Next

            lstTiposVeiculo.Items.Clear()

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region

    End Sub

    ''' <summary>
    ''' Only SelectedItem, the first selected entry, is moved even if several are selected.
    ''' </summary>
    Private Sub btnAdicionar_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnAdicionar.Click
#Region "Tratamento de Erros"
        Try
            If lstTiposVeiculo.SelectedItems.Count > 0 Then
                adicionarFavorito(lstTiposVeiculo.SelectedItem, True)
            Else
                SELTETOR.CCdvGen.Aviso("Selecione pelo menos um Tipo de Veículo.", "Adicionar Item", MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    Private Sub lstTiposVeiculo_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstTiposVeiculo.DoubleClick
#Region "Tratamento de Erros"
        Try
            If lstTiposVeiculo.SelectedItems.Count > 0 Then
                adicionarFavorito(lstTiposVeiculo.SelectedItem, True)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    Private Sub btnRemover_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnRemover.Click
#Region "Tratamento de Erros"
        Try

            If lstTiposSelecionados.SelectedItems.Count > 0 Then
                removerFavorito(lstTiposSelecionados.SelectedItem, True)
            Else
                SELTETOR.CCdvGen.Aviso("Selecione pelo menos um Tipo de Veículo Favorito.", "Remover Item", MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    ''' <summary>
    ''' m_listaNaoExcluidos is reset so only refusals from this pass are restored. Items are
    ''' processed with bRemover False, then the selected list is cleared and the refused types are
    ''' put back.
    ''' </summary>
    Private Sub btnRemoverTodos_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnRemoverTodos.Click
#Region "Tratamento de Erros"
        Try

            m_listaNaoExcluidos = Nothing
            For Each item As Object In lstTiposSelecionados.Items
                removerFavorito(item, False)
            Next
            lstTiposSelecionados.Items.Clear()

            If m_listaNaoExcluidos IsNot Nothing AndAlso m_listaNaoExcluidos.Length > 0 Then
                For Each item As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In m_listaNaoExcluidos
                    lstTiposSelecionados.Items.Add(item)
                Next
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    ''' <summary>
    ''' Removal by double-click works only in logged-in mode.
    ''' </summary>
    Private Sub lstTiposSelecionados_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstTiposSelecionados.DoubleClick
#Region "Tratamento de Erros"
        Try

            If SELTETOR.CCdvGen.CDVLogado Then
                If lstTiposSelecionados.SelectedItems.Count > 0 Then
                    removerFavorito(lstTiposSelecionados.SelectedItem, True)
                End If
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    ''' <summary>
    ''' Answering No discards the pending change flag without restoring the lists.
    ''' </summary>
    Private Sub prOkCancelarAjuda_CancelarClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Gerais.prOkCancelarAjuda.CancelarClickEventArgs) Handles PrOkCancelarAjuda.CancelarClick
#Region "Tratamento de Erros"
        Try
            If SELTETOR.CCdvGen.CDVLogado And m_bHasChange Then
                If MsgBox("Deseja salvar as alterações?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Salvar") = MsgBoxResult.Yes Then
                    salvarFavoritos()
                Else
                    m_bHasChange = False
                End If
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    ''' <summary>
    ''' Saving is a no-op without pending changes; the form closes either way.
    ''' </summary>
    Private Sub prOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles PrOkCancelarAjuda.OKClick
#Region "Tratamento de Erros"
        Try
            salvarFavoritos()
            Me.Close()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
#End Region
    End Sub

    ''' <summary>
    ''' Saves without closing the form, leaving the lists available for further edits.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        salvarFavoritos()
    End Sub

#End Region


End Class
