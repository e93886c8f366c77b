''' <summary>
''' A form for linking a chosen piece to vehicle types and saving those links through a SOAP
''' service. Choosing a piece in cboPeca loads two lists from the vehicle-type service: types
''' without the piece and types that already have it. The add handlers move entries into the second
''' list and mark the form as changed. Saving builds the request from the piece, the originating
''' piece and the list contents, shows a confirmation form, and calls the component service only if
''' that form is confirmed. m_listaTipoVeiculoComponentizado holds the server's last answer, and
''' DrawItem compares against it to draw new entries in bold.
''' </summary>
Public Class FrmComponenteAdicionalLista

    Private m_TipoVeiculoRN As SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient
    Private m_pecaED As SELTETOR.CdvTipoVeiculoSoapWS.pecaED = Nothing
    Private m_listaTipoVeiculoComponentizado As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    Private mPermRemover As NorteNix.Servidor.Permissoes.Permissao
    Private m_bHasChange As Boolean = False
    Private m_PecaDiferente As Boolean = False
    Private isDiversa As Boolean

    Public Sub New(ByVal bDiversa As Boolean)
        InitializeComponent()
        Try
            m_TipoVeiculoRN = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient))
            ' Both piece combos are filled with the same diverse/non-diverse flag and active
            ' status; they differ only in the last argument.
            SELTETOR.CCdvGen.montaComboPeca(cboPeca, True, IIf(bDiversa, SELTETOR.tpIndSimNao.Sim, SELTETOR.tpIndSimNao.Nao), SELTETOR.tpSituacao.Ativo, False)
            SELTETOR.CCdvGen.montaComboPeca(cboOriginaria, True, IIf(bDiversa, SELTETOR.tpIndSimNao.Sim, SELTETOR.tpIndSimNao.Nao), SELTETOR.tpSituacao.Ativo, True)
            ' This is the same piece number that salvar uses as the default originating piece when
            ' the combo has no positive value.
            cboOriginaria.Value = 158

            If bDiversa Then
                mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "ADICIONAR")
                mPermRemover = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "REMOVER")
            Else
                mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTE", "ALTERAR")
                mPermRemover = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTE", "ALTERAR")
                Me.Text = "Adicionar Componente"
            End If

            ' The OK control stays disabled until adicionar records a first change.
            btnRemover.Enabled = False
            btnRemoverTodos.Enabled = False
            btnSalvar.Enabled = False
            PrOkCancelarAjuda.Enabled = False
        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Needs m_pecaED to be set, as cboPeca_TextChanged does first; with no piece both lists are
    ''' left untouched and the cached array stays Nothing.
    ''' </summary>
    Private Sub Localizar()
        Dim pListaTiposVeiculoNaoComponentizado As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Try
            m_listaTipoVeiculoComponentizado = Nothing
            If Not m_pecaED Is Nothing Then
                'Preenchendo a lista dos tipos favoritos de veículos, ou seja, tipos de veículos que não possuem a peça componentizada
                pListaTiposVeiculoNaoComponentizado = m_TipoVeiculoRN.listaTipoVeiculoNaoComponentizado(m_pecaED)
                lstTiposVeiculoNaoComponentizado.Items.Clear()
                If Not pListaTiposVeiculoNaoComponentizado Is Nothing AndAlso pListaTiposVeiculoNaoComponentizado.Length > 0 Then
                    For Each tipoVeiculo As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In pListaTiposVeiculoNaoComponentizado
                        lstTiposVeiculoNaoComponentizado.Items.Add(tipoVeiculo)
                    Next
                End If

                'Preenchendo a lista dos tipos componentizados, ou seja, tipos de veículos que possuem a peça componentizada 
                m_listaTipoVeiculoComponentizado = m_TipoVeiculoRN.listaTipoVeiculoComponentizado(m_pecaED)
                lstTiposVeiculoComponentizado.Items.Clear()
                If Not m_listaTipoVeiculoComponentizado Is Nothing AndAlso m_listaTipoVeiculoComponentizado.Length > 0 Then
                    For Each tipoVeiculo As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In m_listaTipoVeiculoComponentizado
                        lstTiposVeiculoComponentizado.Items.Add(tipoVeiculo)
                    Next
                End If

            End If
        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only changes the lists in memory; nothing reaches the server until salvar runs. m_bHasChange
    ''' makes salvar and a later piece change treat the lists as edited.
    ''' </summary>
    Private Sub adicionar(ByVal itemFavorito As Object, ByVal bRemover As Boolean)
        Try
            m_bHasChange = True

            lstTiposVeiculoComponentizado.Items.Add(itemFavorito)
            If bRemover Then
                lstTiposVeiculoNaoComponentizado.Items.Remove(itemFavorito)
            End If
            PrOkCancelarAjuda.Enabled = True
        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub lstTiposVeiculoComponentizado_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lstTiposVeiculoComponentizado.DrawItem
        ' Index is -1 when the list paints with no items, so there is nothing to draw.
        If e.Index < 0 Then Exit Sub
        ' Read late-bound from sender, so it relies on this handler only being attached to a list
        ' whose items expose txtAbreviatura.
        Dim valor As String = sender.Items(e.Index).txtAbreviatura
        Dim tipoVeiculo As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED = sender.Items(e.Index)
        Dim fonteNegrito As Font = Nothing
        Try
            e.DrawBackground()
            Dim b As Brush
            Dim fonte As Font
            b = Brushes.Black
            ' A new bold font is made on each paint and disposed in Finally. The list's own font
            ' is never disposed here, because fonte may point to it.
            fonteNegrito = New Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
            fonte = fonteNegrito
            If Not m_listaTipoVeiculoComponentizado Is Nothing AndAlso m_listaTipoVeiculoComponentizado.Length > 0 Then

                For Each tipoVeiculoNaoComponentizado As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In m_listaTipoVeiculoComponentizado
                    ' Reference comparison: only objects returned by the last server load match
                    ' and are drawn in the normal font. Items moved over from the other list are
                    ' separate instances, so they stay bold until a reload replaces the cached
                    ' array.
                    If tipoVeiculoNaoComponentizado Is tipoVeiculo Then
                        fonte = sender.Font
                        Exit For
                    End If
                Next
            End If

            e.Graphics.DrawString(valor, fonte, b, e.Bounds.X, e.Bounds.Y)

        Catch
        Finally
            If fonteNegrito IsNot Nothing Then fonteNegrito.Dispose()
        End Try
    End Sub

    Private Sub salvar()
        Dim componenteSERVER As SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient
        Try
            ' Returns without doing anything if no piece is loaded or nothing was added since the
            ' last successful save or reload.
            If Not m_pecaED Is Nothing AndAlso m_bHasChange Then
                Dim pPecaED As SELTETOR.CdvComponenteSoapWS.pecaED
                Dim arrPecaED As SELTETOR.CdvComponenteSoapWS.tipoVeiculoED()
                Dim pPecaOriginaria As SELTETOR.CdvComponenteSoapWS.pecaED
                componenteSERVER = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient))
                pPecaED = New SELTETOR.CdvComponenteSoapWS.pecaED With {
                   .nroIntPecaSpecified = m_pecaED.nroIntPecaSpecified,
                   .nroIntPeca = m_pecaED.nroIntPeca}
                'Caso nao for mais selecionar nenhum tipo veículo é criado apensas um item para que os tipos de veículos existentes sejam excluidos
                ReDim arrPecaED(0)

                If lstTiposVeiculoComponentizado.Items.Count > 0 Then
                    For Each tipoVeiculo As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In lstTiposVeiculoComponentizado.Items
                        ' The array starts with one empty slot, and it grows only when the last
                        ' slot is already filled, so the first item fills slot 0. For example,
                        ' three items give sizes 1, 1, 2, 3 and no empty slot is left.
                        If arrPecaED(UBound(arrPecaED)) IsNot Nothing Then
                            ReDim Preserve arrPecaED(UBound(arrPecaED) + 1)
                        End If
                        Dim pTipoVeiculoED = New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED With {
                            .codTipoVeiculoSpecified = True,
                            .codTipoVeiculo = tipoVeiculo.codTipoVeiculo}
                        arrPecaED(UBound(arrPecaED)) = pTipoVeiculoED
                    Next
                Else
                    arrPecaED(0) = New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED
                End If

                ' Default originating piece, used unchanged when cboOriginaria holds no positive
                ' value.
                pPecaOriginaria = New SELTETOR.CdvComponenteSoapWS.pecaED With {
                       .nroIntPecaSpecified = True,
                       .nroIntPeca = 158,
                       .nomeReduzido = "CONJ. CHASSI/MONOBLOCO"}

                ' A chosen origin replaces the default in both objects: the number goes into the
                ' request, and the number and upper-cased text go to the confirmation form.
                If cboOriginaria.Value > 0 Then
                    pPecaED.nroIntPecaOrigem = cboOriginaria.Value
                    pPecaED.nroIntPecaOrigemSpecified = True

                    pPecaOriginaria.nroIntPeca = cboOriginaria.Value
                    pPecaOriginaria.nroIntPecaSpecified = True
                    pPecaOriginaria.nomeReduzido = cboOriginaria.Text.ToUpper
                End If

                ' Blocks a second OK click while the confirmation form is open; Finally restores
                ' the button whatever the outcome.
                PrOkCancelarAjuda.OKText = "Aguarde..."
                PrOkCancelarAjuda.OKEnabled = False

                Dim frmConferencia As New SELTETOR.FrmComponenteAdicaoConferencia(pPecaED, pPecaOriginaria, arrPecaED)
                frmConferencia.ShowDialog(Me)

                ' The service is called only when the confirmation dialog sets Prosseguir.
                ' Otherwise the changes stay pending.
                If frmConferencia.Prosseguir Then
                    componenteSERVER.incluiComponente(pPecaED, arrPecaED)
                    Call SELTETOR.CCdvGen.Aviso("Registro(s) atualizado(s) com sucesso.", "Componentes Adicionais", MsgBoxStyle.Information)
                    ' Skipped when the save was triggered by switching pieces. cboPeca.Value then
                    ' belongs to the newly chosen piece, and the caller reloads both lists right
                    ' afterwards.
                    If Not m_PecaDiferente Then
                        lstTiposVeiculoComponentizado.Items.Clear()
                        ' Reloading replaces the cached array with the saved state, so the bold
                        ' marking on newly added entries disappears. The other list is not
                        ' reloaded here.
                        m_listaTipoVeiculoComponentizado = m_TipoVeiculoRN.listaTipoVeiculoComponentizado(New SELTETOR.CdvTipoVeiculoSoapWS.pecaED With {
                                                                                                      .nroIntPecaSpecified = True,
                                                                                                      .nroIntPeca = cboPeca.Value})
                        If Not m_listaTipoVeiculoComponentizado Is Nothing AndAlso m_listaTipoVeiculoComponentizado.Length > 0 Then
                            For Each tipoVeiculo As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED In m_listaTipoVeiculoComponentizado
                                lstTiposVeiculoComponentizado.Items.Add(tipoVeiculo)
                            Next
                        End If
                    End If

                    ' Reset only after a confirmed save. If the confirmation is declined, the
                    ' edits stay pending and the next save or piece change still sees them.
                    m_bHasChange = False
                End If
            End If
        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        Finally
            PrOkCancelarAjuda.OKEnabled = True
            PrOkCancelarAjuda.OKText = "OK"
        End Try
    End Sub

    Private Sub cboPeca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeca.TextChanged
        Try
            ' The save runs while m_pecaED still refers to the previous piece, so the pending
            ' edits are stored against that piece, not the new one.
            If m_bHasChange Then
                If MsgBox("Deseja salvar as alterações?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Salvar") = MsgBoxResult.Yes Then
                    m_PecaDiferente = True
                    Call salvar()
                End If
            End If

            ' Reached whether or not the user saved; if the answer was No, the pending edits are
            ' dropped here.
            m_PecaDiferente = False
            m_bHasChange = False
            lstTiposVeiculoNaoComponentizado.Items.Clear()
            lstTiposVeiculoComponentizado.Items.Clear()
            ' With an empty text, both lists stay cleared and m_pecaED keeps the previous piece.
            If Not String.IsNullOrEmpty(cboPeca.Text) Then
                m_pecaED = New SELTETOR.CdvTipoVeiculoSoapWS.pecaED With {
                    .nroIntPecaSpecified = True,
                    .nroIntPeca = cboPeca.Value}
                Call Localizar()
            End If


        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAdicionar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try
            If lstTiposVeiculoNaoComponentizado.SelectedItems.Count > 0 Then
                ' Moves only the list's SelectedItem, even when SelectedItems holds more than one
                ' entry.
                adicionar(lstTiposVeiculoNaoComponentizado.SelectedItem, True)
            Else
                Call SELTETOR.CCdvGen.Aviso("Selecione pelo menos um Tipo de Veículo.", "Adicionar Item", MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAdicionarTodos_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionarTodos.Click
        Try
            ' Passes False so adicionar does not remove entries from the collection being
            ' enumerated. Removing during For Each would throw, so the source list is cleared once
            ' after the loop instead.
            For Each tipoVeiculo In lstTiposVeiculoNaoComponentizado.Items
                adicionar(tipoVeiculo, False)
            Next
            lstTiposVeiculoNaoComponentizado.Items.Clear()
        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        ' Shares salvar with the OK control, so both apply the same checks and confirmation.
        Call salvar()
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            Call salvar()
        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same effect as btnAdicionar, but with no warning when nothing is selected.
    ''' </summary>
    Private Sub lstTiposVeiculoNaoComponentizado_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTiposVeiculoNaoComponentizado.DoubleClick
        Try
            If lstTiposVeiculoNaoComponentizado.SelectedItems.Count > 0 Then
                adicionar(lstTiposVeiculoNaoComponentizado.SelectedItem, True)
            End If
        Catch ex As Exception
            Call NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
