Imports NorteNix.Util
Imports NorteNix.Servidor
Imports SELTETOR
Imports SELTETOR.CdvMarcaSoapWS

''' <summary>
''' Favourite brands of a credenciado (listaFavoritos). Novo adds the brand chosen among the ones
''' not yet favourite (listaReduzidaNaoFavoritos, incluiFavoritos); Ativar and Inativar act on the
''' selected rows; Detalhes opens FrmFavoritoMarca.
''' </summary>
Public Class FrmFavoritoMarcaLista

    ''' <summary>
    ''' Service client created once per form instance; every favourites query and change on this
    ''' screen goes through it.
    ''' </summary>
    Private mMarcaRN As MarcaSoapClient = CCdvGen.CreateWS(GetType(MarcaSoapClient))
    ''' <summary>
    ''' Paging and sort state sent with each listaFavoritos call: page size, start offset, and
    ''' ascending order by marcaED.nomeMarca. Localizar resets and advances the offset.
    ''' </summary>
    Private mPropLista As New propLista

    Public Sub New()
        InitializeComponent()
        Try
            ' A logged-in CDV works only on its own credenciado. The selector is hidden, the brand
            ' filter moves into its place, and the non-favourite combo sits 26 pixels below it.
            ' The combo is filled here because no credenciado selection event will fire to fill
            ' it.
            If CCdvGen.CDVLogado Then
                cbCredenciado.Visible = False
                txtMarca.Top = cbCredenciado.Top
                cboNaoFavorita.Top = txtMarca.Top + 26
                dtgFavoritos.Colunas("codCredenciado").Visible = False
                MontaComboNaoFavoritas()
            Else
                ' Otherwise the selector lists only active credenciados. The non-favourite combo
                ' stays empty until cbCredenciado_SelectedIndexChanged fills it for the chosen
                ' one.
                CCdvGen.montaComboCredenciado(cbCredenciado, False, tpSituacao.Ativos)
            End If

            mPropLista.tamanho = 50
            mPropLista.inicio = 0
            mPropLista.ordem = New ordem() {New ordem With {.propriedade = "marcaED.nomeMarca", .asc = True}}

            ' Novo needs INCLUIR on MARCAFAVORITO, and both Ativar and Inativar need ALTERAR.
            ' Detalhes starts disabled until HabilitaMenus sees exactly one selected row.
            dtgFavoritos.getItemMenu("mnuPRLObjNovo").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("MARCAFAVORITO", "INCLUIR"))
            dtgFavoritos.getItemMenu("mnuPRLObjAtivar").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("MARCAFAVORITO", "ALTERAR"))
            dtgFavoritos.getItemMenu("mnuPRLObjInativar").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("MARCAFAVORITO", "ALTERAR"))
            dtgFavoritos.getItemMenu("mnuPRLObjDetalhes").Enabled = False
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function Credenciado() As String
        ' IIf evaluates both branches before choosing, so the combo text and the session client
        ' are both read on every call. Empty text here means no credenciado is chosen, and callers
        ' stop on that.
        Return IIf(CCdvGen.CDVLogado, FunServ.getMTM.Cliente, cbCredenciado.Text)
    End Function

    ''' <summary>
    ''' Rebuilds the "not yet favourite" combo for the current credenciado, leaving it empty when
    ''' there is none. A blank marcaVO goes in first, so a real brand is never at index 0. Novo
    ''' relies on this.
    ''' </summary>
    Private Sub MontaComboNaoFavoritas()
        cboNaoFavorita.Clear()
        If String.IsNullOrEmpty(Credenciado()) Then Exit Sub
        cboNaoFavorita.AddItem(New marcaVO, -1)
        Dim marcas() As marcaVO = mMarcaRN.listaReduzidaNaoFavoritos(New marcaFavoritoED With {.codCredenciado = Credenciado()})
        ' A Nothing result leaves only the blank entry, so Novo cannot proceed.
        If marcas IsNot Nothing Then cboNaoFavorita.AddItem(marcas)
        cboNaoFavorita.DisplayMember = "nomeMarca"
        cboNaoFavorita.ValueMember = "nroIntMarca"
    End Sub

    ''' <summary>
    ''' bMais = False starts a new search from offset 0 and clears the grid. bMais = True appends
    ''' the next page after the rows already shown.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            prValidacao.Clear()
            If String.IsNullOrEmpty(Credenciado()) Then
                prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
                Exit Sub
            End If
            If Not bMais Then
                dtgFavoritos.ListClear()
                mPropLista.inicio = 0
            End If

            ' The filter carries mPropLista itself, so the service receives the current offset,
            ' page size and order. The marcaED name filter is attached only when the trimmed brand
            ' text is not blank.
            Dim filtro As New marcaFavoritoED With {.codCredenciado = Credenciado(), .propLista = mPropLista}
            Dim sCriterios As New System.Text.StringBuilder
            ' The criteria bar shows the credenciado only when a selector is visible. It also
            ' shows the brand text when one was typed.
            If Not CCdvGen.CDVLogado Then sCriterios.Append("Credenciado: ").Append(Credenciado()).AppendLine()
            If Not String.IsNullOrEmpty(txtMarca.Text.Trim) Then
                filtro.marcaED = New marcaED With {.nomeMarca = txtMarca.Text.Trim}
                sCriterios.Append("Marca: ").Append(txtMarca.Text.Trim).AppendLine()
            End If
            dtgFavoritos.BarraCriteriosInfoMsg = sCriterios.ToString

            Dim lista() As marcaFavoritoED = mMarcaRN.listaFavoritos(filtro)
            If lista IsNot Nothing AndAlso lista.Length > 0 Then
                dtgFavoritos.AddElemento(lista)
                dtgFavoritos.AjustaTamanhoColunas()
                ' The offset moves one page forward only after rows arrive. The Mais button stays
                ' enabled only for a full page. With size 50, a page of 50 rows gives offset 50
                ' and the button on; a page of 37 turns it off.
                mPropLista.inicio += mPropLista.tamanho
                dtgFavoritos.BotaoRodapeEnabled = (mPropLista.tamanho = lista.Length)
            Else
                ' An empty extra page just disables Mais with no message. Only a fresh search with
                ' no rows warns the user.
                If Not bMais Then CCdvGen.Aviso("Nenhuma Marca favorita encontrada.", Me.Text, MsgBoxStyle.OkOnly)
                dtgFavoritos.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Novo()
        prValidacao.Clear()
        ' SelectedIndex -1 (nothing chosen) and 0 (the blank entry) are both rejected.
        If cboNaoFavorita.SelectedIndex <= 0 Then
            prValidacao.SetError(cboNaoFavorita, "Selecione a Marca a incluir nos favoritos.")
            Exit Sub
        End If
        Dim marca As marcaVO = CType(cboNaoFavorita.SelectedItem, marcaVO)
        ' The chosen marcaVO is copied into a new marcaED. nroIntMarcaSpecified is set so the
        ' service call carries the numeric brand id, not just the name.
        mMarcaRN.incluiFavoritos(New marcaED() {New marcaED With {.nroIntMarca = marca.nroIntMarca, .nroIntMarcaSpecified = True, .nomeMarca = marca.nomeMarca}}, Credenciado())
        CCdvGen.Aviso("Marca favorita incluída com sucesso.", Me.Text, MsgBoxStyle.Information)
        ' The combo is rebuilt first so the brand just added drops out of the non-favourite list.
        ' The grid then reloads from the first page.
        MontaComboNaoFavoritas()
        Localizar(False)
    End Sub

    ''' <summary>
    ''' bAtivar chooses between ativaFavoritos and inativaFavoritos. Both receive every selected row
    ''' in one call.
    ''' </summary>
    Private Sub AtivarInativar(ByVal bAtivar As Boolean)
        Dim iLinhas(-1) As Integer
        ' iLinhas is filled in place with the indices of the selected rows. An empty or Nothing
        ' result makes the method return without calling the service.
        dtgFavoritos.RetornaIndicesSelecionados(iLinhas)
        If iLinhas Is Nothing OrElse iLinhas.Length = 0 Then Exit Sub

        Dim lista As New List(Of marcaFavoritoED)
        For Each i As Integer In iLinhas
            lista.Add(CType(dtgFavoritos.ItemED(i), marcaFavoritoED))
        Next
        If bAtivar Then
            mMarcaRN.ativaFavoritos(lista.ToArray)
            CCdvGen.Aviso("Marca(s) favorita(s) ativada(s) com sucesso.", Me.Text, MsgBoxStyle.Information)
        Else
            mMarcaRN.inativaFavoritos(lista.ToArray)
            CCdvGen.Aviso("Marca(s) favorita(s) inativada(s) com sucesso.", Me.Text, MsgBoxStyle.Information)
        End If
        ' Reloading restarts at offset 0, so extra pages loaded with Mais are dropped and the
        ' situations shown are refreshed.
        Localizar(False)
    End Sub

#Region " Eventos "

    Private Sub cbCredenciado_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCredenciado.SelectedIndexChanged
        Try
            ' Rows listed for the previous credenciado are removed before its non-favourite brands
            ' are reloaded.
            dtgFavoritos.ListClear()
            MontaComboNaoFavoritas()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFavoritos_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgFavoritos.BotaoLocalizarEnvia
        Localizar(False)
    End Sub

    Private Sub dtgFavoritos_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgFavoritos.BotaoMaisClick
        Localizar(True)
    End Sub

    Private Sub dtgFavoritos_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgFavoritos.BotaoLimparClick
        Try
            dtgFavoritos.ListClear()
            txtMarca.Text = ""
            ' Clearing resets the combo to its blank entry when it has one. Setting
            ' bCancelaLimpezaAutomatica keeps the grid from doing its own reset on top of this.
            If cboNaoFavorita.Items.Count > 0 Then cboNaoFavorita.SelectedIndex = 0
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
                    ' Detalhes opens only when a selected item exists. The form is built from that
                    ' row's marcaFavoritoED.
                    If dtgFavoritos.ItemEDSelecionado IsNot Nothing Then
                        FunGen.ShowForm(New FrmFavoritoMarca(CType(dtgFavoritos.ItemEDSelecionado, marcaFavoritoED)), True)
                    End If
                Case "mnuPRLObjAtivar"
                    AtivarInativar(True)
                Case "mnuPRLObjInativar"
                    AtivarInativar(False)
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFavoritos_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgFavoritos.CellAddValue
        Try
            Dim favorito As marcaFavoritoED = CType(e.ObjetoED, marcaFavoritoED)
            Select Case e.ColunaED.Name
                Case "nomeMarca"
                    ' The brand name comes from the nested marcaED. When that is Nothing, the cell
                    ' keeps the grid's own value.
                    If favorito.marcaED IsNot Nothing Then e.ValorCelula = favorito.marcaED.nomeMarca
                Case "tpSituacao"
                    ' The stored situation code is turned into its description for display.
                    e.ValorCelula = CCdvGen.BuscaDescricaoSituacao(favorito.tpSituacao)
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Detalhes needs exactly one row. Ativar is offered while an inactive row is selected and
    ''' Inativar while an active one is.
    ''' </summary>
    Private Sub HabilitaMenus() Handles dtgFavoritos.HabilitaItensMenuLista, dtgFavoritos.ItemCheckBoxChanged, dtgFavoritos.SelectionChanged
        Dim iLinhas(-1) As Integer
        dtgFavoritos.RetornaIndicesSelecionados(iLinhas)
        Dim bAtivo As Boolean = False, bInativo As Boolean = False
        If iLinhas IsNot Nothing Then
            For Each i As Integer In iLinhas
                ' Only situation "A" counts as active, and any other value counts as inactive. A
                ' mixed selection therefore enables both Ativar and Inativar.
                If CType(dtgFavoritos.ItemED(i), marcaFavoritoED).tpSituacao = "A" Then bAtivo = True Else bInativo = True
            Next
        End If
        dtgFavoritos.getItemMenu("mnuPRLObjDetalhes").Enabled = (dtgFavoritos.ContaItensSelecionados = 1)
        dtgFavoritos.getItemMenu("mnuPRLObjAtivar").Enabled = bInativo
        dtgFavoritos.getItemMenu("mnuPRLObjInativar").Enabled = bAtivo
    End Sub

#End Region

End Class
