Imports NorteNix.Util
Imports NorteNix.Servidor
Imports SELTETOR
Imports SELTETOR.CdvTipoVeiculoSoapWS

''' <summary>
''' Favourite vehicle types of a credenciado (listaFavoritos). Novo adds the type chosen among the
''' ones not yet favourite (listaNaoFavoritos, incluiFavoritos); Detalhes opens
''' FrmFavoritoTipoVeiculo.
''' </summary>
Public Class FrmFavoritoTipoVeiculoLista

    ''' <summary>
    ''' One service client per form instance serves both the favourites list and the non-favourite
    ''' combo.
    ''' </summary>
    Private mTipoVeiculoRN As TipoVeiculoSoapClient = CCdvGen.CreateWS(GetType(TipoVeiculoSoapClient))

    Public Sub New()
        InitializeComponent()
        Try
            ' With a logged-in CDV the credenciado selector is hidden, and the combo moves into
            ' its place. The combo is filled at once because the selection event that normally
            ' fills it will not fire.
            If CCdvGen.CDVLogado Then
                cbCredenciado.Visible = False
                cboNaoFavorito.Top = cbCredenciado.Top
                dtgFavoritos.Colunas("codCredenciado").Visible = False
                MontaComboNaoFavoritos()
            Else
                CCdvGen.montaComboCredenciado(cbCredenciado, False, tpSituacao.Ativos)
            End If

            ' Only Novo is permission-gated, by INCLUIR on TIPOVEICULOFAVORITO. Detalhes waits for
            ' HabilitaMenus.
            dtgFavoritos.getItemMenu("mnuPRLObjNovo").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("TIPOVEICULOFAVORITO", "INCLUIR"))
            dtgFavoritos.getItemMenu("mnuPRLObjDetalhes").Enabled = False
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function Credenciado() As String
        ' IIf evaluates both the session client and the combo text on every call, then returns the
        ' one matching CDVLogado.
        Return IIf(CCdvGen.CDVLogado, FunServ.getMTM.Cliente, cbCredenciado.Text)
    End Function

    ''' <summary>
    ''' A blank tipoVeiculoED is added ahead of the service result, so index 0 is never a real
    ''' vehicle type. Novo depends on this.
    ''' </summary>
    Private Sub MontaComboNaoFavoritos()
        cboNaoFavorito.Clear()
        If String.IsNullOrEmpty(Credenciado()) Then Exit Sub
        cboNaoFavorito.AddItem(New tipoVeiculoED, -1)
        Dim tipos() As tipoVeiculoED = mTipoVeiculoRN.listaNaoFavoritos(New tipoVeiculoFavoritoED With {.codCredenciado = Credenciado()})
        ' When the service returns Nothing, only the blank entry remains.
        If tipos IsNot Nothing Then cboNaoFavorito.AddItem(tipos)
        cboNaoFavorito.DisplayMember = "txtDescricao"
        cboNaoFavorito.ValueMember = "codTipoVeiculo"
    End Sub

    ''' <summary>
    ''' Lists every favourite of the credenciado with no paging or text filter. Each call clears the
    ''' grid and reloads everything.
    ''' </summary>
    Private Sub Localizar()
        Try
            prValidacao.Clear()
            If String.IsNullOrEmpty(Credenciado()) Then
                prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
                Exit Sub
            End If
            dtgFavoritos.ListClear()
            ' The criteria bar is empty for a logged-in CDV, since the credenciado is implicit
            ' there.
            dtgFavoritos.BarraCriteriosInfoMsg = IIf(CCdvGen.CDVLogado, "", "Credenciado: " & Credenciado())

            Dim lista() As tipoVeiculoFavoritoED = mTipoVeiculoRN.listaFavoritos(New tipoVeiculoFavoritoED With {.codCredenciado = Credenciado()})
            If lista IsNot Nothing AndAlso lista.Length > 0 Then
                dtgFavoritos.AddElemento(lista)
                dtgFavoritos.AjustaTamanhoColunas()
            Else
                ' The warning appears whenever the service returns Nothing or an empty array.
                CCdvGen.Aviso("Nenhum Tipo de Veículo favorito encontrado.", Me.Text, MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Novo()
        prValidacao.Clear()
        ' Index -1 (no choice) and index 0 (the blank entry) are both refused.
        If cboNaoFavorito.SelectedIndex <= 0 Then
            prValidacao.SetError(cboNaoFavorito, "Selecione o Tipo de Veículo a incluir nos favoritos.")
            Exit Sub
        End If
        ' The selected tipoVeiculoED object from the combo is sent as-is, wrapped in a one-element
        ' array with the current credenciado.
        mTipoVeiculoRN.incluiFavoritos(New tipoVeiculoED() {CType(cboNaoFavorito.SelectedItem, tipoVeiculoED)}, Credenciado())
        CCdvGen.Aviso("Tipo de Veículo favorito incluído com sucesso.", Me.Text, MsgBoxStyle.Information)
        ' Rebuilding the combo removes the type just added before the grid is reloaded.
        MontaComboNaoFavoritos()
        Localizar()
    End Sub

#Region " Eventos "

    Private Sub cbCredenciado_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCredenciado.SelectedIndexChanged
        Try
            ' Favourites of the previous credenciado are cleared, and the combo is refilled with
            ' the types the new one lacks.
            dtgFavoritos.ListClear()
            MontaComboNaoFavoritos()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFavoritos_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgFavoritos.BotaoLocalizarEnvia
        Localizar()
    End Sub

    Private Sub dtgFavoritos_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgFavoritos.BotaoLimparClick
        Try
            dtgFavoritos.ListClear()
            ' Resets the combo to its blank entry. Cancelling the automatic clear keeps the grid
            ' from applying its own reset.
            If cboNaoFavorito.Items.Count > 0 Then cboNaoFavorito.SelectedIndex = 0
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFavoritos_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgFavoritos.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Novo()
                Case "mnuPRLObjDetalhes"
                    If dtgFavoritos.ItemEDSelecionado IsNot Nothing Then
                        ' The details form receives the selected row's tipoVeiculoFavoritoED.
                        ' Nothing opens when no item is selected.
                        FunGen.ShowForm(New FrmFavoritoTipoVeiculo(CType(dtgFavoritos.ItemEDSelecionado, tipoVeiculoFavoritoED)), True)
                    End If
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFavoritos_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgFavoritos.CellAddValue
        Try
            Dim favorito As tipoVeiculoFavoritoED = CType(e.ObjetoED, tipoVeiculoFavoritoED)
            Select Case e.ColunaED.Name
                Case "txtDescricao"
                    ' The description is read from the nested tipoVeiculo, and the cell is left as
                    ' is when that is Nothing.
                    If favorito.tipoVeiculo IsNot Nothing Then e.ValorCelula = favorito.tipoVeiculo.txtDescricao
                Case "tpSituacao"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSituacao(favorito.tpSituacao)
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Detalhes is enabled only while exactly one row is selected. No other menu item changes here.
    ''' </summary>
    Private Sub HabilitaMenus() Handles dtgFavoritos.HabilitaItensMenuLista, dtgFavoritos.SelectionChanged
        dtgFavoritos.getItemMenu("mnuPRLObjDetalhes").Enabled = (dtgFavoritos.ContaItensSelecionados = 1)
    End Sub

#End Region

End Class
