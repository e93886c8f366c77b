Imports NorteNix.Util
Imports NorteNix.Servidor
Imports SELTETOR
Imports SELTETOR.CdvEstoqueSoapWS

''' <summary>
''' Stock inventory of a credenciado by part (listaEstoqueInventario), with the last revision of
''' each part. Details open FrmInventarioEstoqueDetalhes; Observações writes the same note on every
''' selected part (alteraObservacoesInventario).
''' </summary>
Public Class FrmInventarioEstoque

    ''' <summary>
    ''' Service client for inventory queries and note updates, shared by Localizar and Observacoes.
    ''' </summary>
    Private mEstoqueRN As EstoqueSoapClient = CCdvGen.CreateWS(GetType(EstoqueSoapClient))

    Public Sub New()
        InitializeComponent()
        Try
            ' A logged-in CDV sees only its own inventory, so the credenciado filter is hidden.
            If CCdvGen.CDVLogado Then
                cbCredenciado.Visible = False
                ' The part filter moves up into the hidden selector's place.
                txtPeca.Top = cbCredenciado.Top
            Else
                ' Non-CDV users pick from active credenciados only.
                CCdvGen.montaComboCredenciado(cbCredenciado, False, tpSituacao.Ativos)
            End If

            ' Observações requires ALTERAR on ESTOQUE. Both menu items start disabled until
            ' HabilitaMenus sees a selection.
            dtgInventario.getItemMenu("mnuPRLObjObs").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "ALTERAR"))
            dtgInventario.getItemMenu("mnuPRLObjDetalhes").Enabled = False
            dtgInventario.getItemMenu("mnuPRLObjObs").Enabled = False
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function Credenciado() As String
        ' IIf evaluates both candidates, so the combo and the session are each read on every call.
        Return IIf(CCdvGen.CDVLogado, FunServ.getMTM.Cliente, cbCredenciado.Text)
    End Function

    Private Sub Localizar()
        Try
            prValidacao.Clear()
            If String.IsNullOrEmpty(Credenciado()) Then
                prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
                Exit Sub
            End If

            ' Each search clears the grid and reloads everything, with no paging.
            dtgInventario.ListClear()
            Dim sCriterios As New System.Text.StringBuilder
            If Not CCdvGen.CDVLogado Then sCriterios.Append("Credenciado: ").Append(Credenciado()).AppendLine()
            If Not String.IsNullOrEmpty(txtPeca.Text.Trim) Then sCriterios.Append("Peça: ").Append(txtPeca.Text.Trim).AppendLine()
            dtgInventario.BarraCriteriosInfoMsg = sCriterios.ToString

            ' The trimmed part text goes to the service even when blank. The credenciado is the
            ' only required filter.
            Dim lista() As estoqueInventarioVO = mEstoqueRN.listaEstoqueInventario(Credenciado(), txtPeca.Text.Trim)
            If lista IsNot Nothing AndAlso lista.Length > 0 Then
                dtgInventario.AddElemento(lista)
                dtgInventario.AjustaTamanhoColunas()
            Else
                CCdvGen.Aviso("Nenhum item de inventário encontrado.", Me.Text, MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Detalhes()
        If dtgInventario.ItemEDSelecionado IsNot Nothing Then
            ' The details form opens in Detalhes mode with the selected estoqueInventarioVO.
            Dim frm As New FrmInventarioEstoqueDetalhes(tpAcaoTela.Detalhes, CType(dtgInventario.ItemEDSelecionado, estoqueInventarioVO))
            FunGen.ShowForm(frm, True)
        End If
    End Sub

    Private Sub Observacoes()
        Dim iLinhas(-1) As Integer
        dtgInventario.RetornaIndicesSelecionados(iLinhas)
        ' Returns without action when no row is selected.
        If iLinhas Is Nothing OrElse iLinhas.Length = 0 Then Exit Sub

        ' The dialog is told whether several rows are being changed. Only a single row pre-fills
        ' its current note, since several rows may hold different ones.
        Dim frm As New SELTETOR.FrmObservacaoInventario(iLinhas.Length > 1)
        If iLinhas.Length = 1 Then frm.TextoInformado = CType(dtgInventario.ItemED(iLinhas(0)), estoqueInventarioVO).txtObs
        FunGen.ShowForm(frm, True)

        ' Nothing is written unless the dialog reports Prosseguir.
        If frm.Prosseguir Then
            For Each i As Integer In iLinhas
                ' One service call per row with the same text. If a call throws, the rows already
                ' handled keep the new note, and the loop stops before the success message and the
                ' reload.
                mEstoqueRN.alteraObservacoesInventario(CType(dtgInventario.ItemED(i), estoqueInventarioVO).nroIntEstoqueInventario, frm.TextoInformado)
            Next
            CCdvGen.Aviso("Alteração realizada com sucesso.", "Observações de Inventário", MsgBoxStyle.OkOnly)
            Localizar()
        End If
    End Sub

#Region " Eventos "

    Private Sub dtgInventario_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgInventario.BotaoLocalizarEnvia
        Localizar()
    End Sub

    Private Sub dtgInventario_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgInventario.BotaoLimparClick
        Try
            dtgInventario.ListClear()
            ' The search fields are reset through ResetaCamposPesquisa. The grid's automatic clear
            ' is cancelled so it does not run as well.
            CCdvGen.ResetaCamposPesquisa(Me.Controls)
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgInventario_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgInventario.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Detalhes()
                Case "mnuPRLObjObs"
                    Observacoes()
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgInventario_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgInventario.DoubleClick
        Try
            ' Double-click opens details only when exactly one row is selected, matching the
            ' Detalhes menu rule.
            If dtgInventario.ContaItensSelecionados = 1 Then Detalhes()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgInventario_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgInventario.CellAddValue
        Try
            Dim vo As estoqueInventarioVO = CType(e.ObjetoED, estoqueInventarioVO)
            Select Case e.ColunaED.Name
                Case "dthInventario"
                    ' The date is shown only when dthInventarioSpecified is set. Otherwise the
                    ' cell is blank rather than showing the default date.
                    e.ValorCelula = IIf(vo.dthInventarioSpecified, vo.dthInventario.ToShortDateString, "")
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitaMenus() Handles dtgInventario.HabilitaItensMenuLista, dtgInventario.ItemCheckBoxChanged, dtgInventario.SelectionChanged
        Dim iLinhas(-1) As Integer
        ' Detalhes needs exactly one selected row, while Observações is enabled by the Boolean
        ' returned from RetornaIndicesSelecionados.
        dtgInventario.getItemMenu("mnuPRLObjDetalhes").Enabled = (dtgInventario.ContaItensSelecionados = 1)
        ' Observações goes to the ticked parts.
        dtgInventario.getItemMenu("mnuPRLObjObs").Enabled = dtgInventario.RetornaIndicesSelecionados(iLinhas)
    End Sub

#End Region

End Class
