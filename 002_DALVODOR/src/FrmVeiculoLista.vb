''' <summary>
''' Lists vehicles in a paged grid, filtered by plate, chassis and notes, and opens the vehicle form
''' to view, edit or add a record. Localizar builds the filter, calls the web service's lista with
''' mPropLista, and appends the rows to the grid. mPropLista holds the paging cursor across calls: a
''' new search resets it, and each "Mais" click moves it forward by one page. Permissions read in
''' the constructor decide whether "Novo" is available. When the open FrmVeiculo raises
''' AtualizarLista, the grid reloads from the first page.
''' </summary>
Public Class FrmVeiculoLista

    Private WithEvents oFormEditar As FrmComponenteEditar
    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    Private mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    Private mPropLista As New SELTETOR.CdvVeiculoWS.propriedadesLista
    ''' <summary>
    ''' Declared WithEvents, so each new assignment in Detalhes, Editar or Novo unhooks the previous
    ''' form; only the most recently opened FrmVeiculo can trigger a reload.
    ''' </summary>
    Private WithEvents mFrmVeiculo As FrmVeiculo

    Public Sub New()

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        Try
            ' Both permissions come from the "CDV" permission object for the "VEICULO" resource,
            ' with actions "INCLUIR" and "ALTERAR".
            mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "INCLUIR")
            mPermEditar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "ALTERAR")

            'verifica as permisoes de inclusao e alteracao
            Me.dtgVeiculos.getItemMenu("mnuPRLObjNovo").SetaPermissao(mPermIncluir)
            ' The "Novo" item is disabled up front, and ItemMenuClicado checks
            ' mPermIncluir.Autorizado again before it opens the form.
            Me.dtgVeiculos.getItemMenu("mnuPRLObjNovo").Enabled = IIf(mPermIncluir.Autorizado, True, False)

            Me.dtgVeiculos.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermIncluir)
            Me.dtgVeiculos.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)

            'Configuraçao da paginação
            mPropLista = New SELTETOR.CdvVeiculoWS.propriedadesLista
            ' Page size of 50 from offset 0. Localizar advances primeiro by this amount after each
            ' non-empty page.
            mPropLista.quantidade = 50
            mPropLista.primeiro = 0

            Dim ordem As New SELTETOR.CdvVeiculoWS.ordem
            ordem.propriedade = "txtPlaca"
            ordem.crescente = True

            ' The order array has one entry, so results come sorted by plate in ascending order.
            mPropLista.ordenacao = New SELTETOR.CdvVeiculoWS.ordem() {ordem}

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub
    ''' <summary>
    ''' bMais is False for a new search, which clears the grid and restarts at offset 0. It is True
    ''' for "Mais", which keeps the rows and continues from the stored offset.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)

        Try
            Dim oVeiculo As New SELTETOR.CdvVeiculoWS.veiculoED

            ' A new web service client is created on every call rather than being kept in a field.
            Dim oWs As SELTETOR.CdvVeiculoWS.CdvVeiculoRNImplClient = NorteNix.Servidor.FunServ.CreateObjWebService(GetType(SELTETOR.CdvVeiculoWS.CdvVeiculoRNImplClient))

            'se Mais for false, é a primeira vez do localizar.
            '            Então tem que limpar a lista e colocar o cursor da paginação na primeira
            '            pagina sempre
            If Not bMais Then
                If dtgVeiculos.ContaItens > 0 Then
                    dtgVeiculos.ListClear()

                End If
                ' Without this reset, a new search would continue from the offset left over from
                ' the previous search.
                mPropLista.primeiro = 0
            End If

            Dim sbMsg As New Text.StringBuilder
            ' The plate is used only when it is exactly 7 characters after trimming. Any other
            ' length leaves the plate filter out, and nothing warns the user.
            If cbVeiculoPlaca.Text.Trim.Length = 7 Then
                oVeiculo.txtPlaca = cbVeiculoPlaca.Text.Trim
                sbMsg.Append("Placa: ")
                sbMsg.Append(cbVeiculoPlaca.Text.Trim)
                sbMsg.AppendLine()
            End If

            ' The chassis filter applies only for 1 to 20 trimmed characters. Longer input is
            ' ignored silently.
            If cbVeiculoChassi.Text.Trim.Length > 0 And cbVeiculoChassi.Text.Trim.Length <= 20 Then
                oVeiculo.txtChassi = cbVeiculoChassi.Text.Trim
                sbMsg.Append("Chassi: ")
                sbMsg.Append(cbVeiculoChassi.Text.Trim)
                sbMsg.AppendLine()
            End If

            If Not String.IsNullOrEmpty(txtObservacao.Text.Trim) Then
                oVeiculo.txtObs = txtObservacao.Text.Trim
                sbMsg.Append("Observação: ")
                sbMsg.Append(txtObservacao.Text.Trim)
                sbMsg.AppendLine()
            End If

            ' The criteria bar lists only the filters actually placed in oVeiculo.
            Me.dtgVeiculos.BarraCriteriosInfoMsg = sbMsg.ToString

            ' Fields left unset on oVeiculo act as no filter, so an empty form requests every
            ' vehicle one page at a time.
            Dim aVeiculos() As SELTETOR.CdvVeiculoWS.veiculoED = oWs.lista(oVeiculo, mPropLista)

            If Not aVeiculos Is Nothing AndAlso aVeiculos.Length > 0 Then

                dtgVeiculos.AddElemento(aVeiculos)

                Me.dtgVeiculos.AjustaTamanhoColunas()

                'alterações para o perfmance da paginação.
                mPropLista.primeiro += mPropLista.quantidade

                ' A full page only suggests that more rows may exist. If the total is an exact
                ' multiple of 50, the next "Mais" returns nothing and lands in the Else branch.
                dtgVeiculos.BotaoRodapeEnabled = mPropLista.quantidade = aVeiculos.Length

            Else

                ' The "not found" warning appears only for a new search. An empty "Mais" page just
                ' disables the button.
                If Not (bMais) Then
                    NorteNix.Util.FunGen.Aviso("Nenhum veículo encontrado.", Nothing)
                End If

                dtgVeiculos.BotaoRodapeEnabled = False

            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub
    Private Sub Detalhes()


        Try
            ' Nothing happens when no row is selected, so no form opens.
            If Not dtgVeiculos.ItemEDSelecionado Is Nothing Then

                Me.mFrmVeiculo = New FrmVeiculo( _
                                             SELTETOR.tpAcaoTela.Detalhe, _
                                             dtgVeiculos.ItemEDSelecionado)

                NorteNix.Util.FunGen.ShowForm(mFrmVeiculo, False)

            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub
    Private Sub Editar()
        Try

            If Not dtgVeiculos.ItemEDSelecionado Is Nothing Then

                Me.mFrmVeiculo = New FrmVeiculo(SELTETOR.tpAcaoTela.Alterar, _
                             dtgVeiculos.ItemEDSelecionado)

                NorteNix.Util.FunGen.ShowForm(mFrmVeiculo, False)

            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub Novo()

        ' A new record passes Nothing as its object, while Detalhes and Editar pass the selected
        ' row.
        Me.mFrmVeiculo = New FrmVeiculo(SELTETOR.tpAcaoTela.Incluir, Nothing)

        NorteNix.Util.FunGen.ShowForm(mFrmVeiculo, False)

    End Sub

    Private Sub FrmVeiculoLista_AtualizarLista() Handles mFrmVeiculo.AtualizarLista

        ' The grid is cleared here, and Localizar(False) clears it again only when it still has
        ' items.
        dtgVeiculos.ListClear()
        dtgVeiculos_BotaoLocalizarEnvia(Me, Nothing)

    End Sub
    Private Sub dtgVeiculos_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgVeiculos.BotaoLimparClick
        Try
            If dtgVeiculos.ContaItens > 0 Then
                dtgVeiculos.ListClear()
            End If
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)
            ' The grid's automatic clearing is cancelled because this handler has already cleared
            ' the grid and reset the search fields itself.
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgVeiculos_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgVeiculos.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub
    Private Sub dtgVeiculos_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgVeiculos.CellAddValue
        Try
            Dim oVeiculo As SELTETOR.CdvVeiculoWS.veiculoED =
                                             e.ObjetoED

            Select Case e.ColunaED.Name
                Case "marcaModeloVeiculo"
                    ' Marca/Modelo and Aut. Calmetec have no DataPropertyName and build their cells
                    ' by event, so their text comes only from this handler.
                    e.ValorCelula = oVeiculo.modelo.marcaED.nomeMarca & "/" & oVeiculo.modelo.nomeModelo
                Case "AutCalmetec"
                    ' Only the exact value "S" shows "Sim". Any other value, including lowercase
                    ' or empty, shows "Não".
                    e.ValorCelula = IIf(oVeiculo.indAutorizadoCalmetec = "S", "Sim", "Não")
            End Select

            oVeiculo = Nothing
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgVeiculos_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgVeiculos.HabilitaItensMenuLista
        Try

            'detalhes
            dtgVeiculos.getItemMenu("mnuPRLObjDetalhes").Enabled =
                (dtgVeiculos.ContaItensSelecionados = 1) AndAlso Not dtgVeiculos.ItemEDSelecionado Is Nothing
            dtgVeiculos.getItemMenu("mnuPRLObjEditar").Enabled =
                (dtgVeiculos.ContaItensSelecionados = 1) AndAlso Not dtgVeiculos.ItemEDSelecionado Is Nothing

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgVeiculos_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgVeiculos.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Detalhes()
                Case "mnuPRLObjNovo"
                    If mPermIncluir.Autorizado Then
                        Novo()
                    End If
                Case "mnuPRLObjEditar"
                    Editar()
            End Select

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub FrmVeiculoLista_componenteAtualizado() Handles oFormEditar.componenteAtualizado
        Try
            dtgVeiculos.ListClear()
            ' Reloads from the first page with the current search fields.
            Localizar(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgVeiculos_BotaoMaisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgVeiculos.BotaoMaisClick
        Try
            ' Keeps the rows already in the grid and asks for the page that starts at the stored
            ' mPropLista.primeiro.
            Localizar(True)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
