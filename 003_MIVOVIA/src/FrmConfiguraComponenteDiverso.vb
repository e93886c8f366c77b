' Lets the user choose which vehicle types are linked, as additional components, to one part
' (peça) for one credenciado, by moving items between an available list and a selected list and
' saving through web services. Choosing a credenciado or a part clears both lists; a part choice
' then rebuilds m_pecaED and calls Localizar to reload them from the server. The add and remove
' handlers go through adicionarFavorito and removerFavorito, which set m_bHasChange and enable
' Save. salvarFavoritos sends the whole selected list. Before either combo changes the context,
' pending edits trigger a save prompt.
Imports NorteNix
Imports NorteNix.Util
Imports NorteNix.Controls
Imports NorteNix.Servidor
Imports NorteNix.Servidor.Permissoes

Imports SELTETOR
Imports SELTETOR.CCdvGen
Imports SELTETOR.CdvTipoVeiculoWS
Imports SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImplClient

Public Class FrmConfiguraComponenteDiverso

    ''' <summary>
    ''' Single client for the vehicle-type service, used for both list queries and the removal
    ''' check.
    ''' </summary>
    Private m_TipoVeiculoRN As CdvTipoVeiculoRNImplClient = FunServ.CreateObjWebService(GetType(CdvTipoVeiculoRNImplClient))
    ''' <summary>
    ''' Last saved selection read from the server, by Localizar or after a save; reset to Nothing at
    ''' the start of Localizar, so it stays empty when the query is skipped.
    ''' </summary>
    Private m_selecionadosLista As tipoVeiculoED()
    ''' <summary>
    ''' Items whose removal was refused; btnRemoverTodos resets it before its loop and puts its
    ''' items back into the selected list afterwards.
    ''' </summary>
    Private m_listaNaoExcluidos As tipoVeiculoED()
    ''' <summary>
    ''' Part the lists belong to; while it is Nothing, Localizar and salvarFavoritos do nothing.
    ''' </summary>
    Private m_pecaED As pecaED = Nothing

    Private mPermIncluir As Permissao
    Private mPermRemover As Permissao

    ''' <summary>
    ''' Set by every add or remove, cleared after a save or a combo change; gates salvarFavoritos
    ''' and the save prompts.
    ''' </summary>
    Private m_bHasChange As Boolean = False

    ''' <summary>
    ''' True only while a save is triggered by a part change, so salvarFavoritos skips reloading the
    ''' selected list.
    ''' </summary>
    Dim m_PecaDiferente As Boolean = False
    ''' <summary>
    ''' Set only by validaRemoverFavorito and read right after it by removerFavorito, to know which
    ''' way a removal was allowed.
    ''' </summary>
    Private m_bRemovidoNaoFavorito As Boolean
    Private m_bRemovidoFavorito As Boolean
    ''' <summary>
    ''' Credenciado code: taken from the session client when logged in, otherwise from the combo
    ''' text. Empty blocks queries and saves.
    ''' </summary>
    Private m_sCredenciado As String = ""

    Sub New()
        Try

            InitializeComponent()

            ' Must follow InitializeComponent because it moves and hides panels and sets button
            ' permissions.
            verificaLogado()
            montaComboPeca(cboPeca, True, tpIndSimNao.Sim, tpSituacao.Ativos)

            ' Stays disabled until adicionarFavorito or removerFavorito records a change.
            btnSalvar.Enabled = False

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Two modes. When logged in, the credenciado is fixed to the session client and its panel is
    ''' hidden: the part panel takes the tipo veículo panel's slot, which takes the credenciado
    ''' panel's slot. The buttons follow the CDV ADICIONAR/REMOVER permissions. Otherwise the lists,
    ''' buttons and OK are disabled, and the credenciado combo is filled, so the form only shows
    ''' data.
    ''' </summary>
    Private Sub verificaLogado()
        Try

            If (CCdvGen.CDVLogado) Then

                pnlPecas.Top = pnlTipoVeiculo.Top
                pnlTipoVeiculo.Top = pnlCredenciado.Top
                pnlCredenciado.Visible = False
                ' Removes the hidden panel's height plus a 6-pixel gap, e.g. a 40-pixel panel
                ' shrinks the form by 46.
                Me.Height = Me.Height - (pnlCredenciado.Height + 6)

                mPermIncluir = CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "ADICIONAR")
                mPermRemover = CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "REMOVER")

                btnAdicionar.SetaPermissao(mPermIncluir)
                btnAdicionarTodos.SetaPermissao(mPermIncluir)
                btnRemover.SetaPermissao(mPermRemover)
                btnRemoverTodos.SetaPermissao(mPermRemover)

                m_sCredenciado = FunServ.getMTM.Cliente


            Else

                lstTiposVeiculo.Enabled = False
                lstTiposSelecionados.Enabled = False

                PrOkCancelarAjuda.OKEnabled = False

                btnAdicionar.Enabled = False
                btnAdicionarTodos.Enabled = False
                btnRemover.Enabled = False
                btnRemoverTodos.Enabled = False

                montaComboCredenciado(cboCredenciado, False, tpSituacao.Ativo)

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Callers clear both lists first. Fills the available list with the credenciado's types and
    ''' the selected list with the saved ones, then takes saved types out of the available list so
    ''' each type shows in one list only.
    ''' </summary>
    Private Sub Localizar()
        Try

            m_selecionadosLista = Nothing

            ' Needs both a credenciado and a part; a credenciado of only spaces counts as empty
            ' because of Trim.
            If Not (String.IsNullOrEmpty(m_sCredenciado.Trim) Or m_pecaED Is Nothing) Then
                Dim vListaFavoritos As tipoVeiculoED() = m_TipoVeiculoRN.listaTipoVeiculoComponentesAdicionais(m_pecaED, m_sCredenciado)

                If Not (vListaFavoritos Is Nothing) Then
                    If vListaFavoritos.Length > 0 Then
                        For Each fav As tipoVeiculoED In vListaFavoritos
                            lstTiposVeiculo.Items.Add(fav)
                        Next
                    End If
                End If

                m_selecionadosLista = m_TipoVeiculoRN.listaTipoVeiculoComponentesAdicionaisSalvos(m_pecaED, m_sCredenciado)


                If Not (m_selecionadosLista Is Nothing) Then
                    If m_selecionadosLista.Length > 0 Then
                        For Each selecionado As tipoVeiculoED In m_selecionadosLista
                            lstTiposSelecionados.Items.Add(selecionado)

                            If Not (vListaFavoritos Is Nothing) Then
                                ' Matched by codTipoVeiculo because the two service calls return
                                ' separate objects. Removing the favorito object works because
                                ' that same object was added above. Example: available codes 1, 2
                                ' and 3 with code 2 saved leaves 1 and 3 available and 2 selected.
                                For Each favorito As tipoVeiculoED In vListaFavoritos
                                    If favorito.codTipoVeiculo = selecionado.codTipoVeiculo Then
                                        lstTiposVeiculo.Items.Remove(favorito)
                                    End If
                                Next
                            End If
                        Next
                    End If
                End If

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' bRemover is False for Add All, which clears the source list after its loop rather than
    ''' removing from the collection it is enumerating. Save is enabled only if the include
    ''' permission is authorized.
    ''' </summary>
    Private Sub adicionarFavorito(ByVal itemFavorito As Object, ByVal bRemover As Boolean)
        Try

            m_bHasChange = True

            lstTiposSelecionados.Items.Add(itemFavorito)
            If bRemover Then lstTiposVeiculo.Items.Remove(itemFavorito)
            btnSalvar.Enabled = mPermIncluir.Autorizado()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A removed item goes back to the available list only when the server allowed it. An item the
    ''' user removed after the not-a-favorite warning is not returned there. A refused item is
    ''' appended to m_listaNaoExcluidos.
    ''' </summary>
    Private Sub removerFavorito(ByVal itemFavorito As Object, ByVal bRemover As Boolean)
        Try

            ' Reset here because validaRemoverFavorito only ever sets these to True.
            m_bRemovidoNaoFavorito = False
            m_bRemovidoFavorito = False

            If (validaRemoverFavorito(TryCast(itemFavorito, tipoVeiculoED))) Then
                If Not m_bRemovidoNaoFavorito Then
                    lstTiposVeiculo.Items.Add(itemFavorito)
                End If
                m_bHasChange = True
                ' Remove All passes False and clears the list itself after enumerating it.
                If (bRemover AndAlso (m_bRemovidoFavorito Or m_bRemovidoNaoFavorito)) Then
                    lstTiposSelecionados.Items.Remove(itemFavorito)
                End If
                btnSalvar.Enabled = mPermIncluir.Autorizado()
            Else

                If (m_listaNaoExcluidos Is Nothing) Then
                    ReDim m_listaNaoExcluidos(0)
                Else
                    ' Grows the array by one, keeping its contents, e.g. upper bound 1 becomes 2,
                    ' and the new item goes to index 2.
                    ReDim Preserve m_listaNaoExcluidos(m_listaNaoExcluidos.GetUpperBound(0) + 1)
                End If
                m_listaNaoExcluidos((m_listaNaoExcluidos.GetUpperBound(0))) = itemFavorito

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the credenciado into the item itself before asking the server. If the server allows
    ''' removal, the favorite flag is set. If not, the user is asked; Yes sets the non-favorite flag
    ''' and No returns False. A True result always leaves exactly one flag set.
    ''' </summary>
    Private Function validaRemoverFavorito(ByVal iTipoVeiculoED As tipoVeiculoED) As Boolean

        iTipoVeiculoED.codCredenciado = m_sCredenciado

        Dim podeRemover As Boolean = m_TipoVeiculoRN.testaExcluiComponenteAdicional(iTipoVeiculoED)

        If (podeRemover) Then
            m_bRemovidoFavorito = True
            Return True
        End If

        If (MsgBox("O tipo de veículo " + UCase(iTipoVeiculoED.txtDescricao) + " não esta mais na sua lista de favoritos. Deseja remove-lo da lista do componente mesmo assim?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then
            m_bRemovidoNaoFavorito = True
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Converts each selected CdvTipoVeiculoWS item into the component service's own proxy type and
    ''' sends the whole list in one call. Exceptions are rethrown so each caller decides; OK then
    ''' stays open and m_bHasChange remains True.
    ''' </summary>
    Private Sub salvarFavoritos()
        Try

            If Not String.IsNullOrEmpty(m_sCredenciado) AndAlso m_pecaED IsNot Nothing AndAlso m_bHasChange Then

                Dim mCmpRn As SELTETOR.CdvComponenteWS.CdvComponenteRNImplClient = FunServ.CreateObjWebService(GetType(SELTETOR.CdvComponenteWS.CdvComponenteRNImplClient))
                Dim vPecaED As SELTETOR.CdvComponenteWS.pecaED = New SELTETOR.CdvComponenteWS.pecaED With {.nroIntPecaSpecified = Me.m_pecaED.nroIntPecaSpecified, _
                     .nroIntPeca = Me.m_pecaED.nroIntPeca}
                Dim vTipoVeiculoED As SELTETOR.CdvComponenteWS.tipoVeiculoED()
                ' Starts with one empty slot and grows only when the last slot is filled, so three
                ' items land at indexes 0, 1 and 2 with no trailing Nothing.
                ReDim vTipoVeiculoED(0)


                If (lstTiposSelecionados.Items.Count > 0) Then
                    For Each itemED As Object In lstTiposSelecionados.Items
                        Dim iTipoVeiculoED As SELTETOR.CdvTipoVeiculoWS.tipoVeiculoED = itemED
                        If (Not vTipoVeiculoED(UBound(vTipoVeiculoED)) Is Nothing) Then
                            ReDim Preserve vTipoVeiculoED(UBound(vTipoVeiculoED) + 1)
                        End If
                        Dim vComponenteAdicional As CdvComponenteWS.tipoVeiculoED = New CdvComponenteWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, _
                                                                                                                    .codTipoVeiculo = iTipoVeiculoED.codTipoVeiculo, _
                                                                                                                    .codCredenciado = m_sCredenciado}
                        vTipoVeiculoED(UBound(vTipoVeiculoED)) = vComponenteAdicional
                    Next itemED
                Else
                    ' With nothing selected, one element holding only the credenciado is still
                    ' sent; codTipoVeiculoSpecified stays False.
                    vTipoVeiculoED(0) = New CdvComponenteWS.tipoVeiculoED With {.codCredenciado = m_sCredenciado}
                End If

                mCmpRn.incluirComponenteAdicional(vPecaED, vTipoVeiculoED)

                MsgBox("Registro(s) atualizado(s) com sucesso.", MsgBoxStyle.Information)
                ' Reloads the selected list for cboPeca.Value; the available list is not reloaded.
                If Not m_PecaDiferente Then
                    lstTiposSelecionados.Items.Clear()
                    m_selecionadosLista = m_TipoVeiculoRN.listaTipoVeiculoComponentesAdicionaisSalvos(New SELTETOR.CdvTipoVeiculoWS.pecaED With {.nroIntPecaSpecified = True, _
                                                                                                                                                  .nroIntPeca = cboPeca.Value}, m_sCredenciado)
                    If Not (m_selecionadosLista Is Nothing) Then
                        If m_selecionadosLista.Length > 0 Then
                            For Each selecionado As SELTETOR.CdvTipoVeiculoWS.tipoVeiculoED In m_selecionadosLista
                                lstTiposSelecionados.Items.Add(selecionado)
                            Next
                        End If
                    End If
                    m_PecaDiferente = False
                End If
                m_bHasChange = False
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub cboCredenciado_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCredenciado.TextChanged
        Try

            ' Prompts only when logged in with pending changes; edits are dropped either way.
            If (CDVLogado And (m_bHasChange)) Then
                If (MsgBox("Deseja salvar as alterações?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then
                    salvarFavoritos()
                End If
            End If

            m_bHasChange = False

            lstTiposVeiculo.Items.Clear()
            lstTiposSelecionados.Items.Clear()

            If (Not String.IsNullOrEmpty(cboCredenciado.Text)) Then
                m_sCredenciado = cboCredenciado.Text
                ' Clears the part, so a part must be chosen again for the new credenciado.
                cboPeca.SelectedIndex = -1
            Else
                m_sCredenciado = String.Empty
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cboPeca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeca.TextChanged
        Try

            If (CDVLogado And (m_bHasChange)) Then
                If (MsgBox("Deseja salvar as alterações?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then
                    ' cboPeca.Value already refers to the new part while m_pecaED still holds the
                    ' old one. Without this flag, the post-save reload would fill the list with
                    ' the new part's data.
                    m_PecaDiferente = True
                    salvarFavoritos()
                End If
            End If

            m_PecaDiferente = False
            m_bHasChange = False

            lstTiposVeiculo.Items.Clear()
            lstTiposSelecionados.Items.Clear()

            If Not (String.IsNullOrEmpty(cboPeca.Text)) Then
                ' A logged-in user's credenciado is fixed; otherwise a credenciado must be chosen
                ' before the query.
                If (CDVLogado OrElse Not String.IsNullOrEmpty(cboCredenciado.Text)) Then
                    Me.m_pecaED = New SELTETOR.CdvTipoVeiculoWS.pecaED With {.nroIntPecaSpecified = True, _
                                                                             .nroIntPeca = cboPeca.Value}
                    Localizar()
                ElseIf Not CDVLogado Then
                    NorteNix.Util.FunGen.Aviso("É necessário selecionar um credenciado para executar a consulta.", Nothing)
                End If

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub


    Private Sub btnAdicionarTodos_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnAdicionarTodos.Click
        Try

            For Each ItemFavorito As Object In lstTiposVeiculo.Items
                adicionarFavorito(ItemFavorito, False)
            Next ItemFavorito

            ' Cleared after the loop, since adicionarFavorito was told not to remove during
            ' enumeration.
            lstTiposVeiculo.Items.Clear()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAdicionar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try

            ' Only SelectedItem, the first selected entry, is moved even when several are
            ' selected.
            If (lstTiposVeiculo.SelectedItems.Count > 0) Then
                adicionarFavorito(lstTiposVeiculo.SelectedItem, True)
            Else
                NorteNix.Util.FunGen.Aviso("Selecione pelo menos um Tipo de Veículo.", Nothing)
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub lstTiposVeiculo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTiposVeiculo.DoubleClick
        Try

            If (lstTiposVeiculo.SelectedItems.Count > 0) Then
                adicionarFavorito(lstTiposVeiculo.SelectedItem, True)
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRemover_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Try

            If (lstTiposSelecionados.SelectedItems.Count > 0) Then
                removerFavorito(lstTiposSelecionados.SelectedItem, True)
            Else
                NorteNix.Util.FunGen.Aviso("Selecione pelo menos um Tipo de Veículo Favorito.", Nothing)
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Tries every selected item, clears the list, then re-adds the items whose removal the server
    ''' refused and the user declined.
    ''' </summary>
    Private Sub btnRemoverTodos_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnRemoverTodos.Click
        Try


            m_listaNaoExcluidos = Nothing

            For Each itemDeFavorito As Object In lstTiposSelecionados.Items
                removerFavorito(itemDeFavorito, False)
            Next itemDeFavorito

            lstTiposSelecionados.Items.Clear()

            If Not (m_listaNaoExcluidos Is Nothing) Then
                If m_listaNaoExcluidos.Length > 0 Then
                    For Each naoExcluido As SELTETOR.CdvTipoVeiculoWS.tipoVeiculoED In m_listaNaoExcluidos
                        lstTiposSelecionados.Items.Add(naoExcluido)
                    Next
                End If
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub lstTiposSelecionados_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTiposSelecionados.DoubleClick
        Try
            ' Double-click removal works only when logged in, unlike the Remove button, which
            ' relies on its permission state.
            If (CCdvGen.CDVLogado()) Then
                If (lstTiposSelecionados.SelectedItems.Count > 0) Then
                    removerFavorito(lstTiposSelecionados.SelectedItem, True)
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub
    Private Sub prOkCancelarAjuda_CancelarClick(ByVal sender As Object, ByVal e As Controls.Gerais.prOkCancelarAjuda.CancelarClickEventArgs) Handles PrOkCancelarAjuda.CancelarClick
        Try

            ' On No, the change flag is dropped so no later prompt repeats the question.
            If (CDVLogado And (m_bHasChange)) Then
                If (MsgBox("Deseja salvar as alterações?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then
                    salvarFavoritos()
                Else
                    m_bHasChange = False
                End If
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try

            ' salvarFavoritos does nothing unless there is a change, a part and a credenciado. A
            ' failed save throws, so the form stays open with the edits.
            salvarFavoritos()
            Me.Close()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try
            ' A failed save is reported here and the change flag stays set, so the edits can be
            ' saved again.
            salvarFavoritos()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
