' Lists parts fetched page by page from the SOAP part service, filtered by code, short name,
' situation, "diversa" flag and replenishment flag, and lets the user view, edit, create or flip
' the replenishment flag of selected rows. The constructor builds the service client and one
' paging object (50 rows, ascending by nomeReduzido) that Localizar reuses on every call. A fresh
' search resets its offset to zero, and each non-empty page moves it forward by the page size, so
' the grid's "more" button fetches the next page. The part form is kept in a WithEvents field so
' that its update event triggers a fresh search, and any change to a filter control clears the
' grid.
Imports SELTETOR
Imports SELTETOR.CCdvGen
Imports SELTETOR.CdvPecaSoapWS

Imports NorteNix.Util
Imports NorteNix.Util.FunGen

Imports System.Collections.Generic
Imports System.Text

Public Class FrmPecaLista

    ''' <summary>
    ''' Created once in the constructor and shared by Localizar and alteraIndicadorReposicao.
    ''' </summary>
    Private mPecaRN As PecaSoapClient
    ''' <summary>
    ''' Paging and ordering state kept across calls; inicio is the offset of the next page to
    ''' request, and tamanho is the page size.
    ''' </summary>
    Private mPropLista As CdvPecaSoapWS.propLista
    ''' <summary>
    ''' Read once at construction; it gates the edit action and both replenishment-flag actions.
    ''' </summary>
    Private mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    ''' <summary>
    ''' WithEvents ties pecaAtualizada to pecaAtualiazada; assigning a new form moves the handler to
    ''' that form, so only the most recently opened form refreshes the list.
    ''' </summary>
    Private WithEvents mFrmPeca As FrmPeca

    Public Sub New()
        Me.InitializeComponent()
        Try
            Me.mPecaRN = SELTETOR.CCdvGen.CreateWS(GetType(PecaSoapClient))
            Me.mPropLista = New SELTETOR.CdvPecaSoapWS.propLista
            ' With tamanho 50 and inicio 0 the first request asks for rows 0 to 49; after a full
            ' page inicio becomes 50.
            Me.mPropLista.tamanho = 50
            Me.mPropLista.inicio = 0
            'ordena lista de peça por nomeReduzido crescente
            Dim Ordem As New CdvPecaSoapWS.ordem
            Ordem.propriedade = "nomeReduzido"
            Ordem.asc = True
            Me.mPropLista.ordem = New CdvPecaSoapWS.ordem() {Ordem}
            ' The key joins a fixed prefix with the current environment, so each environment gets
            ' its own key.
            Me.cboNome.NomeChaveHistorico = "CDV_Peca_nomeReduzido_" & NorteNix.Servidor.FunServ.getMTM.Ambiente
            'Chama o método com o parametro de permissão desejada
            Me.mPermEditar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("PECA", "ALTERAR")
            Me.mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("PECA", "INCLUIR")
            'Seta Permissao no Grid
            Me.dtgPecas.getItemMenu("mnuPRLObjEditar").SetaPermissao(Me.mPermEditar)
            Me.dtgPecas.getItemMenu("mnuPRLObjNovo").SetaPermissao(Me.mPermIncluir)
        Catch ex As Exception
            ' Any setup failure goes to TrataErro and the form still opens, possibly with these
            ' fields left Nothing.
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Called by the grid whenever it refreshes its context menu, so menu state follows the current
    ''' selection.
    ''' </summary>
    Private Sub HabilitarItensMenu()
        Try
            'Menu de contexto
            Dim Habilita As Boolean = Me.dtgPecas.ContaItensSelecionados = 1 AndAlso Not Me.dtgPecas.ItemEDSelecionado Is Nothing
            Me.dtgPecas.getItemMenu("mnuPRLObjDetalhes").Enabled = Habilita
            Me.dtgPecas.getItemMenu("mnuPRLObjEditar").Enabled = Habilita
            If Me.dtgPecas.ContaItensSelecionados = 1 AndAlso Not Me.dtgPecas.ItemEDSelecionado Is Nothing Then
                ' With one row selected, only the opposite flag is offered: a row whose
                ' indAptaReposicao equals the "Nao" description enables mnuApta and disables
                ' mnuInapta.
                Me.dtgPecas.getItemMenu("mnuApta").Enabled = TryCast(Me.dtgPecas.ItemEDSelecionado, pecaED).indAptaReposicao.Equals(CCdvGen.EnumDescription(tpIndSimNao.Nao))
                Me.dtgPecas.getItemMenu("mnuInapta").Enabled = TryCast(Me.dtgPecas.ItemEDSelecionado, pecaED).indAptaReposicao.Equals(CCdvGen.EnumDescription(tpIndSimNao.Sim))
            Else
                ' With several rows selected, the flags may differ, so both actions are enabled.
                Habilita = Me.dtgPecas.ContaItensSelecionados > 0 AndAlso Not Me.dtgPecas.ItemEDSelecionado Is Nothing
                Me.dtgPecas.getItemMenu("mnuApta").Enabled = Habilita
                Me.dtgPecas.getItemMenu("mnuInapta").Enabled = Habilita
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With bMais False, it clears the grid and starts again at offset 0; with True, it appends the
    ''' next page using the filters currently in the controls.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            'Instancia o objeto
            Dim oPecaED As New pecaED

            If Not bMais Then
                'Limpa o grid
                If Me.dtgPecas.ContaItens() > 0 Then Me.dtgPecas.ListClear()
                Me.mPropLista.inicio = 0
            End If

            'Monta o critério da pesquisa
            Dim sCriterios As New StringBuilder

            If Not String.IsNullOrEmpty(Me.txtCodigo.Text.Trim) Then
                ' Val reads leading digits, so "12abc" searches code 12, while "abc" or "0" adds
                ' no code filter.
                If Val(Me.txtCodigo.Text) > 0 Then
                    oPecaED.nroIntPeca = CLng(Val(Me.txtCodigo.Text))
                    ' The Specified flag must be set, or the SOAP serializer omits nroIntPeca from
                    ' the request.
                    oPecaED.nroIntPecaSpecified = True

                    sCriterios.Append("Código: ")
                    sCriterios.Append(Me.txtCodigo.Text.Trim)
                    sCriterios.AppendLine()
                End If
            End If

            If Not String.IsNullOrEmpty(Me.cboNome.Text.Trim) Then
                oPecaED.nomeReduzido = Me.cboNome.Text.Trim

                sCriterios.Append("Nome Reduzido: ")
                sCriterios.Append(Me.cboNome.Text.Trim)
                sCriterios.AppendLine()
            End If

            If Me.rdoSituacaoAtivo.Checked Then
                oPecaED.tpSituacao = "A"
                sCriterios.Append("Situação: Ativo")
            ElseIf Me.rdoSituacaoInativo.Checked Then
                oPecaED.tpSituacao = "I"
                sCriterios.Append("Situação: Inativo")
            ElseIf Me.rdoSituacaoTodos.Checked Then
                oPecaED.tpSituacao = "T"
                sCriterios.Append("Situação: Todos")
            End If

            sCriterios.AppendLine()

            If Me.rdoIndDiversasSim.Checked Then
                oPecaED.indDiversa = "S"
                sCriterios.Append("Peças Diversas: Sim")
            ElseIf Me.rdoIndDiversasNao.Checked Then
                oPecaED.indDiversa = "N"
                sCriterios.Append("Peças Diversas: Não")
            Else
                sCriterios.Append("Peças Diversas: Todos")
            End If

            sCriterios.AppendLine()

            If Me.rdoReposicaoApta.Checked Then
                oPecaED.indAptaReposicao = "S"
                sCriterios.Append("Apta à Reposição: Sim")
            ElseIf Me.rdoReposicaoInapta.Checked Then
                oPecaED.indAptaReposicao = "N"
                sCriterios.Append("Apta à Reposição: Não")
            Else
                sCriterios.Append("Apta à Reposição: Todos")
            End If

            sCriterios.AppendLine()

            'Preenche o rodapé com o critério
            Me.dtgPecas.BarraCriteriosInfoMsg = sCriterios.ToString

            'Anexa dados de paginação na entidade de critério
            CType(oPecaED, CdvPecaSoapWS.appED).propLista = Me.mPropLista

            'Consulta lista
            Dim aryColPeca As CdvPecaSoapWS.pecaED() = Me.mPecaRN.lista(oPecaED)

            'Jogar o retorno dentro do grid
            If Not aryColPeca Is Nothing Then
                If aryColPeca.Length > 0 Then
                    'Adiciona item no grid
                    Me.dtgPecas.AddElemento(aryColPeca)
                    Me.dtgPecas.AjustaTamanhoColunas()
                    ' The offset advances only when rows came back, so an empty page leaves it in
                    ' place.
                    Me.mPropLista.inicio += Me.mPropLista.tamanho
                    ' The "more" button stays on only for a full page: 50 rows enables it, while
                    ' 37 rows disables it.
                    Me.dtgPecas.BotaoRodapeEnabled = Me.mPropLista.tamanho = aryColPeca.Length
                Else
                    ' On a "more" request, an empty result just disables the button without a
                    ' message.
                    If Not bMais Then SELTETOR.CCdvGen.Aviso("Nenhuma peça encontrada.", "Pesquisar Peça", MsgBoxStyle.OkOnly)
                    Me.dtgPecas.BotaoRodapeEnabled = False
                End If
            Else
                If Not bMais Then SELTETOR.CCdvGen.Aviso("Nenhuma peça encontrada.", "Pesquisar Peça", MsgBoxStyle.OkOnly)
                Me.dtgPecas.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Relies on the menu allowing this only for a single selected entity; the form loads the part
    ''' by its number.
    ''' </summary>
    Private Sub Detalhes()
        Dim objED As pecaED = DirectCast(Me.dtgPecas.ItemEDSelecionado, pecaED)
        Me.mFrmPeca = New FrmPeca(SELTETOR.tpAcaoTela.Detalhes, objED.nroIntPeca)
        FunGen.ShowForm(Me.mFrmPeca, False)
    End Sub

    Private Sub Editar()
        Dim objED As pecaED = DirectCast(Me.dtgPecas.ItemEDSelecionado, pecaED)
        Me.mFrmPeca = New FrmPeca(SELTETOR.tpAcaoTela.Editar, objED.nroIntPeca)
        FunGen.ShowForm(Me.mFrmPeca, False)
    End Sub

    ''' <summary>
    ''' Opens the form in include mode with no part number.
    ''' </summary>
    Private Sub IncluirDiverso()
        Me.mFrmPeca = New FrmPeca(SELTETOR.tpAcaoTela.Incluir)
        FunGen.ShowForm(Me.mFrmPeca, True)
    End Sub

    ''' <summary>
    ''' Gathers the selected rows, asks for confirmation with "No" as the default, sends all rows in
    ''' one service call with the new flag, and on success runs a fresh search so the grid shows the
    ''' stored values.
    ''' </summary>
    Private Sub alteraIndicadorReposicao(ByVal indAptaReposicao As String)
        Try
            Dim aryRow As Int32() = New Int32() {}
            Dim colobjED As New List(Of CdvPecaSoapWS.pecaED)
            Dim sReposicao As String

            ' Fills aryRow in place with the grid indices of the selected rows.
            Me.dtgPecas.RetornaIndicesSelecionados(aryRow)

            ' Only "S" gives the wording "aptas"; any other value is described as "inaptas".
            If indAptaReposicao.Equals("S") Then
                sReposicao = "aptas"
            Else
                sReposicao = "inaptas"
            End If

            If Not aryRow Is Nothing AndAlso aryRow.Length > 0 Then
                For i As Integer = 0 To aryRow.Length - 1
                    colobjED.Add(TryCast(Me.dtgPecas.ItemED(aryRow(i)), pecaED))
                Next

                If Not colobjED Is Nothing AndAlso colobjED.Count > 0 Then
                    If MsgBox("As peças selecionadas estarão " & sReposicao & " à reposição. Deseja Confirmar?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Altera indicador de reposição") = MsgBoxResult.Yes Then
                        ' The service returns a Boolean; False gives a failure notice, and the
                        ' grid is left as it is.
                        Dim bSucesso As Boolean = Me.mPecaRN.alteraIndicadorReposicao(colobjED.ToArray, indAptaReposicao)
                        If bSucesso Then
                            SELTETOR.CCdvGen.Aviso("Operação realizada com sucesso!", "Altera indicador de reposição", MsgBoxStyle.OkOnly)
                            'atualiza peças relacionadas
                            pecaAtualiazada()
                        Else
                            SELTETOR.CCdvGen.Aviso("Não foi possível realizar a operação!", "Altera indicador de reposição", MsgBoxStyle.Information)
                        End If
                    End If
                Else
                    SELTETOR.CCdvGen.Aviso("Nenhuma peça selecionada.", Me.Text, MsgBoxStyle.OkOnly)
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
#Region " Controles "

    Private Sub dtgPecas_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgPecas.BotaoLimparClick
        Try
            If Me.dtgPecas.ContaItens > 0 Then Me.dtgPecas.ListClear()
            ResetaCamposPesquisa(Me.Controls)
            Me.rdoSituacaoAtivo.Checked = True
            Me.rdoIndDiversasTodos.Checked = True
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPecas.BotaoLocalizarEnvia
        Try
            'Pesquisar
            Me.Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPecas.BotaoMaisClick
        Try
            ' Fetches the next page with the offset left by the previous call.
            Me.Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Also called directly after a flag change; it reloads from offset 0, so pages loaded beyond
    ''' the first are dropped.
    ''' </summary>
    Public Sub pecaAtualiazada() Handles mFrmPeca.pecaAtualizada
        Try
            Me.Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps stored codes for display text in two columns; all other columns keep their raw values.
    ''' </summary>
    Private Sub dtgPecas_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgPecas.CellAddValue
        Try
            Select Case e.ColunaED.Name
                Case "indDiversa"
                    With CType(e.ObjetoED, pecaED)
                        e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(.indDiversa)
                    End With
                Case "tpSituacao"
                    With CType(e.ObjetoED, pecaED)
                        e.ValorCelula = CCdvGen.BuscaDescricaoSituacao(.tpSituacao)
                    End With
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPecas.HabilitaItensMenuLista
        Try
            Me.HabilitarItensMenu()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgPecas.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Me.Detalhes()
                Case "mnuPRLObjEditar"
                    ' Edit and both flag actions check the permission again at click time, and
                    ' unauthorized clicks are silently ignored.
                    If Me.mPermEditar.Autorizado Then Me.Editar()
                Case "mnuApta"
                    If Me.mPermEditar.Autorizado Then Me.alteraIndicadorReposicao(CCdvGen.EnumDescription(tpIndSimNao.Sim))
                Case "mnuInapta"
                    If Me.mPermEditar.Autorizado Then Me.alteraIndicadorReposicao(CCdvGen.EnumDescription(tpIndSimNao.Nao))
                Case "mnuPRLObjNovo"
                    Me.IncluirDiverso()
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub cboNome_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNome.TextChanged
        Try
            ' Clears the grid so rows from the previous name filter are not shown under a new one.
            Me.dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves two radio groups; CheckedChanged fires for the option losing its check as
    ''' well as the one gaining it.
    ''' </summary>
    Private Sub rdoSituacaoAtivo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSituacaoAtivo.CheckedChanged, rdoReposicaoApta.CheckedChanged
        Try
            Me.dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoSituacaoInativo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSituacaoInativo.CheckedChanged, rdoReposicaoInapta.CheckedChanged
        Try
            Me.dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoSituacaoTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSituacaoTodos.CheckedChanged, rdoReposicaoTodos.CheckedChanged
        Try
            Me.dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoIndDiversasSim_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIndDiversasSim.CheckedChanged
        Try
            Me.dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoIndDiversasNao_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIndDiversasNao.CheckedChanged
        Try
            Me.dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoIndDiversasTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIndDiversasTodos.CheckedChanged
        Try
            Me.dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
