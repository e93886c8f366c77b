Imports NorteNix.Util
Imports SELTETOR
Imports SELTETOR.FuncoesGrid
Imports System.Windows.Forms
Imports NorteNix.Controls.Listas.Commands

Partial Public Class FrmEstoqueLista
    Inherits System.Windows.Forms.Form

#Region "Métodos"

#Region "[Botão] Estoque"

#Region " Alterar Status de Estoque "

    ''' <summary>
    ''' Reads the grid's selected row indexes, keeps only the eligible rows, asks for a
    ''' justification, and then deactivates all kept rows in a single excluirEstoqueLista call.
    ''' </summary>
    Private Sub InativarEstoque()
        Try

            ' iLinhas starts as a zero-length array. The test below treats Nothing and zero length
            ' alike.
            Dim iLinhas(-1) As Integer, lstEstoque As New List(Of CdvEstoqueSoapWS.estoqueVO)

            dtgEstoque.RetornaIndicesSelecionados(iLinhas)

            ' With no row selected at all, the method ends without any message. The "Nenhum
            ' componente" notice appears only when rows were selected but none qualified.
            If iLinhas IsNot Nothing AndAlso iLinhas.Length > 0 Then

                For i As Integer = 0 To iLinhas.Length - 1

                    ' Only rows whose indReservado is exactly "N" are deactivated. Other rows are
                    ' dropped without notice, and if every selected row is dropped the user sees
                    ' "Nenhum componente selecionado."
                    If TryCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO).indReservado = "N" Then
                        lstEstoque.Add(DirectCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO))
                    End If
                Next

                If lstEstoque IsNot Nothing AndAlso lstEstoque.Count > 0 Then
                    ' The flag tells the justification form whether more than one item is
                    ' affected.
                    Dim Frm As New SELTETOR.FrmJustificativaExclusao(lstEstoque.Count > 1)
                    ' Shown modally (True), so Frm.Prosseguir and the justification are read only
                    ' after the user closes the form.
                    FunGen.ShowForm(Frm, True)

                    If Frm.Prosseguir Then
                        ' Nothing is deactivated unless the user confirms in the justification
                        ' form. The list is refreshed only after success.
                        mEstoqueRN.excluirEstoqueLista(lstEstoque.ToArray, Frm.JustificativaExclusao)
                        SELTETOR.CCdvGen.Aviso("Exclusão realizada com sucesso.", "Inativar Estoque", MsgBoxStyle.OkOnly)
                        Localizar(False)
                    End If
                Else
                    SELTETOR.CCdvGen.Aviso("Nenhum componente selecionado.", "Inativar Estoque", MsgBoxStyle.OkOnly)
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike InativarEstoque, no row is filtered out. Every selected row goes to one
    ''' reativarEstoque call after a Yes/No confirmation.
    ''' </summary>
    Private Sub AtivarEstoque()
        Try

            Dim iLinhas(-1) As Integer, lstEstoque As New List(Of CdvEstoqueSoapWS.estoqueVO)

            dtgEstoque.RetornaIndicesSelecionados(iLinhas)

            If iLinhas IsNot Nothing AndAlso iLinhas.Length > 0 Then

                For i As Integer = 0 To iLinhas.Length - 1
                    ' DirectCast throws if a row is not an estoqueVO. The Catch below then reports
                    ' the error and nothing is activated.
                    lstEstoque.Add(DirectCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO))
                Next

                If lstEstoque IsNot Nothing AndAlso lstEstoque.Count > 0 Then

                    ' DefaultButton2 makes "No" the default, so pressing Enter does not activate
                    ' the items.
                    If MsgBox("Deseja realmente ATIVAR o item selecionado?", CType(CType(Microsoft.VisualBasic.MsgBoxStyle.DefaultButton2 + Microsoft.VisualBasic.MsgBoxStyle.YesNo, MsgBoxStyle) + Microsoft.VisualBasic.MsgBoxStyle.Question, MsgBoxStyle), "Ativar Estoque") = Microsoft.VisualBasic.MsgBoxResult.Yes Then

                        ' The whole selection goes in a single call, and success is announced only
                        ' if that call returns without an exception.
                        mEstoqueRN.reativarEstoque(lstEstoque.ToArray)
                        SELTETOR.CCdvGen.Aviso("Ativação realizada com sucesso.", "Ativar Estoque", MsgBoxStyle.OkOnly)
                        Localizar(False)
                    End If
                Else
                    SELTETOR.CCdvGen.Aviso("Nenhum componente selecionado.", "Ativar Estoque", MsgBoxStyle.OkOnly)
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns Nothing, never an empty list, when nothing is selected or an error occurs.
    ''' </summary>
    Public Function listaEstoqueSelecionado() As List(Of CdvEstoqueSoapWS.estoqueVO)
        Try
            Dim iLinhas(-1) As Integer, lstEstoque As New List(Of CdvEstoqueSoapWS.estoqueVO)

            dtgEstoque.RetornaIndicesSelecionados(iLinhas)

            If iLinhas IsNot Nothing AndAlso iLinhas.Length > 0 Then

                For i As Integer = 0 To iLinhas.Length - 1
                    lstEstoque.Add(TryCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO))
                Next

                If lstEstoque IsNot Nothing AndAlso lstEstoque.Count > 0 Then
                    Return lstEstoque
                End If

            End If

            Return Nothing
        Catch ex As Exception
            ' The error is shown before Nothing is returned, so a caller cannot tell a failure
            ' from an empty selection.
            TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Opens the reconditioning confirmation for the current selection. The form is shown modally,
    ''' so this method returns only after it closes.
    ''' </summary>
    Private Sub RecondicionarEstoque()
        Try
            ' The selection goes straight to the form and may be Nothing. The form is shown only
            ' if its constructor left it undisposed.
            mFrmConfirmaAvaliacao = New FrmConfirmaAvaliacao(listaEstoqueSelecionado(), SELTETOR.tpAvaliacaoEstoque.Recondicionar)
            If Not mFrmConfirmaAvaliacao.IsDisposed Then
                FunGen.ShowForm(mFrmConfirmaAvaliacao, True)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Collects the selected rows that HabilitaIdentificacao accepts into an array, then hands the
    ''' array to GerarEtiquetaIdentificacao to produce labels.
    ''' </summary>
    Private Sub Identificacao()
        Try
            Dim iLinhas(-1) As Integer, arrEstoque() As CdvEstoqueSoapWS.estoqueVO = Nothing

            dtgEstoque.RetornaIndicesSelecionados(iLinhas)

            If iLinhas IsNot Nothing AndAlso iLinhas.Length > 0 Then

                For i As Integer = 0 To iLinhas.Length - 1
                    ' Only rows accepted by HabilitaIdentificacao get a label. The array grows one
                    ' slot per accepted row.
                    If HabilitaIdentificacao(TryCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO)) Then
                        If arrEstoque Is Nothing Then
                            ' First accepted row: the array is created with one slot, index 0.
                            ReDim arrEstoque(0)
                            arrEstoque(0) = TryCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO)
                        Else
                            ' Each later row grows the array by one and writes at the new upper
                            ' bound. Three accepted rows take lengths 1, 2 and 3, filled at
                            ' indexes 0, 1 and 2.
                            ReDim Preserve arrEstoque(UBound(arrEstoque) + 1)
                            arrEstoque(UBound(arrEstoque)) = TryCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO)
                        End If
                    End If
                Next

                If arrEstoque IsNot Nothing AndAlso arrEstoque.Length > 0 Then
                    ' Labels are generated only when at least one row passed
                    ' HabilitaIdentificacao. Otherwise the user is told that none of the selected
                    ' rows has a label.
                    SELTETOR.CCdvGen.GerarEtiquetaIdentificacao(arrEstoque)
                Else
                    SELTETOR.CCdvGen.Aviso("Nenhum componente selecionado possui etiqueta.", "Emitir Etiquetas", MsgBoxStyle.OkOnly)
                End If

                ' The list is refreshed whether or not any label was generated.
                Localizar(False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the same observation text into every eligible selected row, after the user types it
    ''' in FrmObservacaoEstoque and confirms.
    ''' </summary>
    Private Sub ObservacaoEstoque()
        Try
            Dim iLinhas(-1) As Integer, lstEstoque As New List(Of CdvEstoqueSoapWS.estoqueVO)

            dtgEstoque.RetornaIndicesSelecionados(iLinhas)

            If iLinhas IsNot Nothing AndAlso iLinhas.Length > 0 Then

                For i As Integer = 0 To iLinhas.Length - 1
                    ' Rows that are reserved ("S") or already have an outgoing invoice are
                    ' skipped. Note the test is "S" here but "N" in InativarEstoque, so a row with
                    ' any other value is handled differently by the two actions.
                    Dim bReservado As Boolean = TryCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO).indReservado = "S"
                    ' bBaixado tests the Specified flag, that is, whether the row carries an
                    ' outgoing-invoice key, not that key's value.
                    Dim bBaixado As Boolean = TryCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO).nroIntNotaFiscalSaidaSpecified

                    ' Example: indReservado "N" with no outgoing invoice is kept; "S", or any row
                    ' with an outgoing invoice, is skipped.
                    If Not bReservado And Not bBaixado Then
                        lstEstoque.Add(DirectCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO))
                    End If
                Next

                If lstEstoque IsNot Nothing AndAlso lstEstoque.Count > 0 Then
                    ' The flag tells the form whether the text will apply to more than one item.
                    Dim Frm As New SELTETOR.FrmObservacaoEstoque(lstEstoque.Count > 1)
                    ' Modal, so Prosseguir and TextoInformado are read after the form closes.
                    FunGen.ShowForm(Frm, True)

                    If Frm.Prosseguir Then
                        For Each itemEstoque As CdvEstoqueSoapWS.estoqueVO In lstEstoque
                            ' Each row is reloaded from the service before txtObs is overwritten,
                            ' so the update sends the stored record rather than the grid's
                            ' summary. The same text goes to every item, one call per item. If a
                            ' call fails midway, the items already saved stay changed and the
                            ' error is reported.
                            Dim estoqueED As CdvEstoqueSoapWS.estoqueED = mEstoqueRN.consulta(New CdvEstoqueSoapWS.estoqueED With {.nroIntEstoqueSpecified = True, .nroIntEstoque = itemEstoque.nroIntEstoque})
                            estoqueED.txtObs = Frm.TextoInformado
                            mEstoqueRN.alteraEstoque(estoqueED)
                        Next

                        SELTETOR.CCdvGen.Aviso("Alteração realizada com sucesso.", "Observações de Estoque", MsgBoxStyle.OkOnly)
                        Localizar(False)
                    End If
                Else
                    SELTETOR.CCdvGen.Aviso("Nenhum componente selecionado.", "Observações de Estoque", MsgBoxStyle.OkOnly)
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the situation of every selected row to 'Não Aceito', with no eligibility filter, after
    ''' a Yes/No prompt whose default is No.
    ''' </summary>
    Private Sub BotaoNaoAceita()
        Try
            Dim iLinhas(-1) As Integer, lstEstoque As New List(Of CdvEstoqueSoapWS.estoqueVO)

            dtgEstoque.RetornaIndicesSelecionados(iLinhas)

            If iLinhas IsNot Nothing AndAlso iLinhas.Length > 0 Then

                For i As Integer = 0 To iLinhas.Length - 1
                    ' DirectCast throws on a non-estoqueVO row. The Catch reports it and nothing
                    ' is changed.
                    lstEstoque.Add(DirectCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO))
                Next

                If lstEstoque IsNot Nothing AndAlso lstEstoque.Count > 0 Then

                    If MsgBox("Deseja alterar a sit. de estoque dos itens selecionados para 'Não Aceito'?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Situação Estoque") = MsgBoxResult.Yes Then

                        For Each itemEstoque As CdvEstoqueSoapWS.estoqueVO In lstEstoque
                            ' Each row is reloaded first so only the situation code changes. Code
                            ' 2 is written to every selected item regardless of its current
                            ' situation.
                            Dim estoqueED As CdvEstoqueSoapWS.estoqueED = mEstoqueRN.consulta(New CdvEstoqueSoapWS.estoqueED With {.nroIntEstoqueSpecified = True, .nroIntEstoque = itemEstoque.nroIntEstoque})
                            ' Only the situation field of the reloaded record changes. All its
                            ' other fields are sent back as the service returned them.
                            estoqueED.codSitPecaEstoque = tpCodSitPecaEstoque.NaoAceito
                            mEstoqueRN.alteraEstoque(estoqueED)
                        Next

                        SELTETOR.CCdvGen.Aviso("Alteração realizada com sucesso.", "Situação de Estoque", MsgBoxStyle.OkOnly)
                        Localizar(False)
                    End If
                Else
                    SELTETOR.CCdvGen.Aviso("Nenhum componente selecionado.", "Situação de Estoque", MsgBoxStyle.OkOnly)
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "1.4 Editar"

    ''' <summary>
    ''' mFrmEstoque is handled by estoqueAtualizado, so a save in this form refreshes the list.
    ''' Assigning a new form to this WithEvents field moves the handler to the new instance, so an
    ''' earlier edit form that is still open no longer triggers the refresh.
    ''' </summary>
    Private Sub Editar(ByVal estoqueED As CdvEstoqueSoapWS.estoqueED)
        Try
            mFrmEstoque = New FrmEstoque(SELTETOR.tpAcaoTela.Editar, estoqueED)
            ' This form is non-modal, unlike assembly and dismantling, so the list stays usable
            ' while editing.
            FunGen.ShowForm(mFrmEstoque, False)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub Montar(ByVal estoqueED As CdvEstoqueSoapWS.estoqueED)
        Try
            ' mFrmEstoqueMontagem is also handled by estoqueAtualizado. The form is shown modally
            ' only if its constructor left it undisposed.
            mFrmEstoqueMontagem = New FrmEstoqueMontagem(estoqueED)
            If Not mFrmEstoqueMontagem.IsDisposed Then FunGen.ShowForm(mFrmEstoqueMontagem, True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "1.5 Detalhes"

    ''' <summary>
    ''' tpAcaoTela.Excluir opens FrmEstoque for viewing. The form is kept in a local variable, not a
    ''' WithEvents field, so its events do not refresh this list.
    ''' </summary>
    Private Sub Detalhes(ByVal estoqueED As CdvEstoqueSoapWS.estoqueED)
        Try
            Dim frm As New FrmEstoque(SELTETOR.tpAcaoTela.Excluir, estoqueED)
            FunGen.ShowForm(frm, False)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' m_bAcoplado chooses the path. The coupled path passes the grid row itself to
    ''' FrmConfirmaDesmonte; the other path reloads the record through consultaEstoqueED and passes
    ''' that to FrmEstoqueDesmonte.
    ''' </summary>
    Private Sub Desmontar()
        Try
            ' Only the single focused row is used here, not the multi-selection. If the
            ' confirmation form is already disposed after construction, the list is refreshed
            ' directly instead.
            If m_bAcoplado Then
                mFrmConfirmaDesmonte = New FrmConfirmaDesmonte(TryCast(dtgEstoque.ItemEDSelecionado, CdvEstoqueSoapWS.estoqueVO))
                If Not mFrmConfirmaDesmonte.IsDisposed Then
                    FunGen.ShowForm(mFrmConfirmaDesmonte, True)
                Else
                    ' Runs the same refresh that the child forms trigger through their
                    ' estoqueAtualizado event.
                    estoqueAtualizado()
                End If
            Else
                mFrmEstoqueDesmonte = New FrmEstoqueDesmonte(consultaEstoqueED(DirectCast(dtgEstoque.ItemEDSelecionado, CdvEstoqueSoapWS.estoqueVO)))
                If Not mFrmEstoqueDesmonte.IsDisposed Then FunGen.ShowForm(mFrmEstoqueDesmonte, True)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region


#Region "2 Baixar"

    ''' <summary>
    ''' Reloads every selected row from the service and opens the outgoing-invoice form with the
    ''' full records, so the selected items can be written off together.
    ''' </summary>
    Private Sub BaixaMultipla()
        Try
            Dim iLinhas(-1) As Integer, lstEstoque As New List(Of CdvEstoqueSoapWS.estoqueED)

            dtgEstoque.RetornaIndicesSelecionados(iLinhas)

            If iLinhas IsNot Nothing AndAlso iLinhas.Length > 0 Then

                For i As Integer = 0 To iLinhas.Length - 1
                    ' Rows are reloaded one call each. A failed lookup stops the write-off
                    ' after the error has been shown.
                    Dim estoqueConsultado As CdvEstoqueSoapWS.estoqueED = consultaEstoqueED(TryCast(dtgEstoque.ItemED(iLinhas(i)), CdvEstoqueSoapWS.estoqueVO))
                    ' consultaEstoqueED has already shown the error, so the method leaves without
                    ' a second message. No form opens, even when earlier rows loaded.
                    If estoqueConsultado Is Nothing Then Exit Sub
                    lstEstoque.Add(estoqueConsultado)
                Next

                If lstEstoque IsNot Nothing AndAlso lstEstoque.Count > 0 Then

                    ' The invoice form is non-modal and receives the freshly loaded records, not
                    ' the grid rows.
                    mFrmNotafiscalSaida = New FrmNotaFiscalSaida(lstEstoque, tpAcaoTela.Adicionar)
                    ' mFrmNotafiscalSaida is not among the forms listed in estoqueAtualizado's
                    ' Handles clause, so closing it does not refresh this list.
                    FunGen.ShowForm(mFrmNotafiscalSaida, False)

                Else
                    SELTETOR.CCdvGen.Aviso("Nenhum componente selecionado.", "Baixar Estoque", MsgBoxStyle.OkOnly)
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#End Region

#Region "Funções"

    ''' <summary>
    ''' Reloads the full record for one grid row. It returns Nothing after reporting any service
    ''' error, and Desmontar and BaixaMultipla depend on that.
    ''' </summary>
    Private Function consultaEstoqueED(ByVal itemSelecionadoED As CdvEstoqueSoapWS.estoqueVO) As CdvEstoqueSoapWS.estoqueED
        Try
            ' The Specified flag has to be set or the SOAP serializer omits nroIntEstoque and the
            ' query carries no key.
            Dim estoqueED As New CdvEstoqueSoapWS.estoqueED With {.nroIntEstoqueSpecified = True, .nroIntEstoque = itemSelecionadoED.nroIntEstoque}

            Return mEstoqueRN.consulta(estoqueED)

        Catch ex As Exception
            TrataErro(ex)
            Return Nothing
        End Try

    End Function
 
#End Region
 

#End Region

#Region "Rotinas de apoio - Geral"

    ''' <summary>
    ''' Shows or hides the invoice, supplier and other-options filters together, so the three are
    ''' always in the same state.
    ''' </summary>
    Private Sub HabilitaDesabilitaPesquisaAvancada(ByVal habilita As Boolean)
        Try
            If habilita Then
                Me.CdvNotaFiscalCompra.Visible = True
                Me.gbOutrasOpcoes.Visible = True
                Me.CdvFornecedor.Visible = True
            Else
                Me.CdvNotaFiscalCompra.Visible = False
                Me.gbOutrasOpcoes.Visible = False
                Me.CdvFornecedor.Visible = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
 

#Region "Grid"

    ''' <summary>
    ''' Colours a whole row red. For example, iTotalColunas = 5 colours columns 0 through 5, six
    ''' cells.
    ''' </summary>
    Private Sub destacarDesmontadosTotal(ByVal iLinhaED As Integer, ByVal iTotalColunas As Integer)
        ' The loop is inclusive, so iTotalColunas must be the last column index, not the column
        ' count. The same applies to the other highlight routines.
        For iColunas As Integer = 0 To iTotalColunas
            dtgEstoque.ItemForeColor(iLinhaED, iColunas) = Color.Red
        Next
    End Sub

    ''' <summary>
    ''' Same row loop as destacarDesmontadosTotal, in green.
    ''' </summary>
    Private Sub destacarReservados(ByVal iLinhaED As Integer, ByVal iTotalColunas As Integer)
        For iColunas As Integer = 0 To iTotalColunas
            dtgEstoque.ItemForeColor(iLinhaED, iColunas) = Color.Green
        Next
    End Sub

    ''' <summary>
    ''' Same row loop, in purple.
    ''' </summary>
    Private Sub destacarRecond(ByVal iLinhaED As Integer, ByVal iTotalColunas As Integer)
        For iColunas As Integer = 0 To iTotalColunas
            dtgEstoque.ItemForeColor(iLinhaED, iColunas) = Color.Purple
        Next
    End Sub

    ''' <summary>
    ''' Only sets bold and leaves the colour alone, so it can be combined with any of the colour
    ''' routines on the same row.
    ''' </summary>
    Private Sub destacarConjuntos(ByVal iLinhaED As Integer, ByVal iTotalColunas As Integer)
        For iColunas As Integer = 0 To iTotalColunas
            dtgEstoque.ItemFontBold(iLinhaED, iColunas) = True
        Next
    End Sub

#End Region

    ''' <summary>
    ''' Lays out the search area. It positions the search tab under the credentialed panel, stacks
    ''' the filters, widens all filters to the widest one, sizes pnFiltros and the grid's criteria
    ''' bar, and finally maximises the form.
    ''' </summary>
    Private Sub DimensionarPaineis(Optional ByVal bMaisFiltros As Boolean = False, Optional ByVal bClick As Boolean = False)

        Dim iTopoPesquisa As Integer

        If SELTETOR.CCdvGen.CDVLogado Then
            ' A logged-in user gets the search tab 5 px below the credentialed panel. Otherwise
            ' the tab takes the panel's position.
            iTopoPesquisa = Me.pnCredenciado.Location.Y + Me.pnCredenciado.Height + 5
        Else
            iTopoPesquisa = Me.pnCredenciado.Location.Y
        End If
 

        Me.tabPesquisa.Location = New Point(Me.pnCredenciado.Location.X, iTopoPesquisa)
        ' CdvVeiculo goes 5 px below gbEstoque.
        Me.CdvVeiculo.Location = New Point(Me.CdvVeiculo.Location.X, Me.gbEstoque.Location.Y + Me.gbEstoque.Height + 5)

        ' gbOutrasOpcoes goes 3 px below the supplier control, aligned to its left edge.
        Me.gbOutrasOpcoes.Location = New Point(Me.CdvFornecedor.Location.X, Me.CdvFornecedor.Location.Y + Me.CdvFornecedor.Height + 3)

        ' Tab height is gbEstoque plus CdvVeiculo plus a 50 px margin.
        Me.tabPesquisa.Height = Me.gbEstoque.Height + Me.CdvVeiculo.Height + 50
        ' This height is computed from tabPesquisa's current position, before it is moved to (9,
        ' 8) at the end. Moving that line up would change the result.
        Me.pnFiltros.Height = Me.tabPesquisa.Location.Y + Me.tabPesquisa.Height + Me.cbMarcarTodos.Height - (Me.pnFiltros.Location.Y + 25)

        'Alinhando os filtros
        Dim lstWidth() As Integer = {Me.CdvVeiculo.Width, Me.CdvNotaFiscalCompra.Width, Me.CdvFornecedor.Width, Me.gbEstoque.Width, Me.gbOutrasOpcoes.Width}

        Dim iWidthMax As Integer = 0

        ' Example: widths {400, 350, 420, 380, 300} give 420. gbEstoque becomes 420, the inner
        ' filters 418, pnFiltros 455 and tabPesquisa 445.
        For i As Integer = 0 To lstWidth.Length - 1
            If lstWidth(i) > iWidthMax Then iWidthMax = lstWidth(i)
        Next

        Me.gbEstoque.Width = iWidthMax

        Me.CdvVeiculo.MinLarguraGB = iWidthMax - 2
        Me.CdvNotaFiscalCompra.MinLarguraGB = iWidthMax - 2
        Me.CdvFornecedor.Largura = iWidthMax - 2
        Me.gbOutrasOpcoes.Width = iWidthMax - 2

        Me.pnFiltros.Width = iWidthMax + 35

        Me.tabPesquisa.Width = iWidthMax + 25

        Dim contadorAlturaCriterios As Integer = 0
        ' Without a logged-in credentialed user, the credentialed panel is visible. Its height
        ' plus 10 is added to the criteria bar, and pnFiltros gets an extra 80 px.
        If Not SELTETOR.CCdvGen.CDVLogado Then
            contadorAlturaCriterios = contadorAlturaCriterios + pnCredenciado.Height + 10
            Me.pnFiltros.Height += 80
        End If

        ' Example: pnFiltros at 200 px. Logged in, the bar is 200 + 10 = 210. Not logged in, with
        ' a 30 px panel, pnFiltros grows to 280 and the bar is 30 + 10 + 280 + 10 = 330.
        contadorAlturaCriterios = contadorAlturaCriterios + Me.pnFiltros.Height + 10
        ' The criteria bar height is pnFiltros.Height + 10, plus the credentialed panel when that
        ' panel is shown.
        Me.dtgEstoque.BarraCriteriosAltura = contadorAlturaCriterios

        ' The final position is fixed at (9, 8), whatever position was computed above. The
        ' checkbox is then placed 5 px under the tab.
        Me.tabPesquisa.Location = New Point(9, 8)
        Me.cbMarcarTodos.Location = New Point(Me.tabPesquisa.Location.X, Me.tabPesquisa.Location.Y + Me.tabPesquisa.Height + 5)

        Me.WindowState = FormWindowState.Maximized


    End Sub
 
#End Region

#Region "Rotinas de apoio - Tela"
    Private Function RetornaNomeComponente(ByVal nomeReduzido As String) As String
        ' "a|b" returns "b" and "a|b|c" also returns "b". A name without "|" is returned whole.
        Dim arrPartes() As String = Split(nomeReduzido, "|")
        If arrPartes.Length > 1 Then
            Return arrPartes(1)
        Else
            Return arrPartes(0)
        End If
    End Function


    ''' <summary>
    ''' Clears the grid, resets every search field, then applies this screen's defaults. The
    ''' defaults must come after ResetaCamposPesquisa, or they would be overwritten.
    ''' </summary>
    Private Sub Limpar()
        Try
            Me.dtgEstoque.ListClear()
            dtgEstoque.ContadorPlural = "itens listados"
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)
            Me.rbAtivos.Checked = True
            Me.chkDesmontado.Checked = False
            Me.chkControlado.Checked = False
            Me.cbNFVReservado.SelectedIndex = 0
            ' These indexes assume each combo has enough items. cbNFVBaixado defaults to index 2,
            ' unlike the others.
            Me.cbNFVBaixado.SelectedIndex = 2
            Me.cbInaptas.SelectedIndex = 0
            Me.cbSituacaoEtiqueta.SelectedIndex = 0

            ' Focus returns to the stock code box, the first filter Localizar reads after the
            ' credentialed and situation filters.
            cbEstoqueSequencial.Focus()

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the filters and the error marks without running a search.
    ''' </summary>
    Private Sub LimparAtalhos()
        Try
            ' Passing Nothing runs the validation just to clear and recompute the error marks
            ' without touching a search.
            Me.dtgEstoque_BotaoLocalizarValida(Me, Nothing)

            ' A logged-in user's credentialed code comes from the session in Localizar, so nothing
            ' needs to be kept across Limpar.
            If SELTETOR.CCdvGen.CDVLogado Then
                Me.Limpar()

            Else
                ' Limpar resets the search fields, so the chosen credentialed value is saved first
                ' and restored after. The Text is set before the Value.
                Dim Credenciado As Object = cbCredenciado.Value
                Me.Limpar()
                cbCredenciado.Text = CType(Credenciado, String)
                cbCredenciado.Value = Credenciado

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The five child forms named in the Handles clause all lead here. Detalhes,
    ''' RecondicionarEstoque and BaixaMultipla open forms that are not listed.
    ''' </summary>
    Private Sub estoqueAtualizado() Handles mFrmEstoqueBaixa.estoqueAtualizado, mFrmEstoque.estoqueAtualizado, mFrmConfirmaDesmonte.estoqueAtualizado, mFrmEstoqueMontagem.estoqueAtualizado, mFrmEstoqueDesmonte.estoqueAtualizado
        Try
            ' This runs when any child stock form reports a change. It re-runs the search through
            ' BotaoLocalizarEnvia, which skips the filter validation.
            Me.dtgEstoque.ListClear()
            dtgEstoque.ContadorPlural = "itens listados"
            ' Ends in Localizar(False), so paging restarts from the first row.
            Me.dtgEstoque_BotaoLocalizarEnvia(Me, Nothing)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
 
 
#End Region

#Region "Pesquisa"

    ''' <summary>
    ''' bMais False starts a new search from the first row; True appends the next page from the
    ''' offset the previous call left in mPropLista.inicio.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        ' Builds an estoquePesqED from the filter controls, together with a readable criteria text
        ' for the grid's bar. It then fetches one page with listaEstoqueNovo, using the shared
        ' mPropLista paging state, and the total with contaEstoque.
        Try
            dtgEstoque.ContadorPlural = "itens listados"
            If Not bMais Then
                If dtgEstoque.ContaItens > 0 Then
                    dtgEstoque.ListClear()
                End If
                mPropLista.inicio = 0
                cbMarcarTodos.Checked = False
            End If
            ' The "more" button stays disabled during the search. It is re-enabled below only when
            ' a full page comes back.
            dtgEstoque.BotaoRodapeEnabled = False
            dtgEstoque.InfoStatus = ""

            Dim objEstoqueED As New CdvEstoqueSoapWS.estoquePesqED
            Dim objEstoqueList() As CdvEstoqueSoapWS.estoqueVO
            Dim strCriterios As New System.Text.StringBuilder

            'Credenciado / Pátio
            If CCdvGen.CDVLogado Then
                ' When logged in, the session's client code is always used and the combo is
                ' ignored. That value is also left out of the criteria text.
                objEstoqueED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            ElseIf Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                objEstoqueED.codCredenciado = cbCredenciado.Text
                strCriterios.Append("Credenciado: ").Append(cbCredenciado.Text).AppendLine()
            End If
            ' Index 0 of the yard combo is never sent as a filter.
            If cbPatio.SelectedIndex > 0 Then
                objEstoqueED.nroIntCredenciadoPatio = CLng(cbPatio.Value)
                objEstoqueED.nroIntCredenciadoPatioSpecified = True
                strCriterios.Append("Pátio: ").Append(cbPatio.Text).AppendLine()
            End If

            'Situação
            If rbAtivos.Checked Then
                objEstoqueED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativos)
                strCriterios.Append("Situação: Ativos").AppendLine()
            ElseIf rbInativos.Checked Then
                objEstoqueED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Inativos)
                strCriterios.Append("Situação: Inativos").AppendLine()
            ElseIf rbExcluidos.Checked Then
                objEstoqueED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Excluidos)
                strCriterios.Append("Situação: Excluídos").AppendLine()
            Else
                strCriterios.Append("Situação: Todos").AppendLine()
            End If

            'Código de estoque: um código ou um intervalo
            If Not String.IsNullOrEmpty(cbEstoqueSequencial.Text.Trim()) Then
                objEstoqueED.nroSequencialCdv = cbEstoqueSequencial.Text.Trim()
                objEstoqueED.nroSequencialCdvSpecified = True
                strCriterios.Append("Código Estoque: ").Append(cbEstoqueSequencial.Text.Trim()).AppendLine()
            End If
            ' The range can be sent together with the single code above. An empty end uses the
            ' start: De "100" with Até empty sends 100 to 100.
            If Not String.IsNullOrEmpty(txtEstoqueSeqDe.Text.Trim()) Then
                objEstoqueED.nroSequencialCdvIni = txtEstoqueSeqDe.Text.Trim()
                objEstoqueED.nroSequencialCdvIniSpecified = True
                objEstoqueED.nroSequencialCdvFim = IIf(String.IsNullOrEmpty(txtEstoqueSeqAte.Text.Trim()), txtEstoqueSeqDe.Text.Trim(), txtEstoqueSeqAte.Text.Trim())
                objEstoqueED.nroSequencialCdvFimSpecified = True
                strCriterios.Append("Código Estoque: ").Append(objEstoqueED.nroSequencialCdvIni).Append(" Até ").Append(objEstoqueED.nroSequencialCdvFim).AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbOriginarioSequencial.Text.Trim()) Then
                objEstoqueED.estoqueOrigem = New CdvEstoqueSoapWS.estoqueED
                objEstoqueED.estoqueOrigem.nroSequencialCdv = cbOriginarioSequencial.Text.Trim()
                objEstoqueED.estoqueOrigem.nroSequencialCdvSpecified = True
                strCriterios.Append("Código Originário: ").Append(cbOriginarioSequencial.Text.Trim()).AppendLine()
            End If

            ' Both dates are required. A period with only one end filled is ignored here.
            If Not String.IsNullOrEmpty(dhEstoquePeriodoEntrada.Text) And Not String.IsNullOrEmpty(dhEstoqueAte.Text) Then
                objEstoqueED.dtEntradaIni = dhEstoquePeriodoEntrada.TextMask
                objEstoqueED.dtEntradaIniSpecified = True
                objEstoqueED.dtEntradaFim = dhEstoqueAte.TextMask
                objEstoqueED.dtEntradaFimSpecified = True
                strCriterios.Append("Período de Entrada: ").Append(dhEstoquePeriodoEntrada.TextMask).Append(" Até ").Append(dhEstoqueAte.TextMask).AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbEstoqueSituacao.Text) Then
                objEstoqueED.codSitPecaEstoque = cbEstoqueSituacao.Value
                objEstoqueED.codSitPecaEstoqueSpecified = True
                strCriterios.Append("Situação do Estoque: ").Append(cbEstoqueSituacao.Text.Trim()).AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbAcoplado.Text) Then
                objEstoqueED.indAcoplado = cbAcoplado.Value.ToString()
                strCriterios.Append("Acoplado: ").Append(cbAcoplado.Text.Trim()).AppendLine()
            Else
                objEstoqueED.indAcoplado = CCdvGen.EnumDescription(tpIndAcoplada.Todos)
                strCriterios.Append("Acoplado: Todos").AppendLine()
            End If

            If chkDesmontado.Checked Then
                objEstoqueED.indDesmontado = "S"
                strCriterios.Append("Desmontados").AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbValidadoRT.Text) Then
                objEstoqueED.indResponsavelTecnico = cbValidadoRT.Value.ToString()
                strCriterios.Append("Validado RT: ").Append(cbValidadoRT.Text.Trim()).AppendLine()
            End If

            If Not String.IsNullOrEmpty(txtObsEstoque.Text.Trim()) Then
                objEstoqueED.txtObs = txtObsEstoque.Text.Trim()
                strCriterios.Append("Observação: ").Append(txtObsEstoque.Text.Trim()).AppendLine()
            End If

            'Componente
            objEstoqueED.componenteED = New CdvEstoqueSoapWS.componenteED
            If txtEstoqueComponente.Visible AndAlso Not String.IsNullOrEmpty(txtEstoqueComponente.Text.Trim()) Then
                objEstoqueED.componenteED.pecaED = New CdvEstoqueSoapWS.pecaED With {.nomeReduzido = txtEstoqueComponente.Text.Trim()}
                strCriterios.Append("Nome Componente: ").Append(txtEstoqueComponente.Text.Trim()).AppendLine()
            End If
            ' The component combo is read only when a vehicle type is chosen. The vehicle type
            ' itself is sent whenever it has a name.
            If Not String.IsNullOrEmpty(CdvVeiculo.Nome_TipoVeiculo) Then
                If cbEstoqueComponente.Visible AndAlso cbEstoqueComponente.SelectedIndex > 0 AndAlso cbEstoqueComponente.Value > 0 Then
                    objEstoqueED.componenteED.nroIntComponente = cbEstoqueComponente.Value
                    objEstoqueED.componenteED.nroIntComponenteSpecified = True
                    strCriterios.Append("Nome Componente: ").Append(cbEstoqueComponente.Text).AppendLine()
                End If
                objEstoqueED.componenteED.tipoVeiculoED = New CdvEstoqueSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo}
                strCriterios.Append("Tipo Veículo: ").Append(CdvVeiculo.Nome_TipoVeiculo).AppendLine()
            End If
            If chkControlado.Checked Then
                objEstoqueED.componenteED.indMonitoria = "S"
                strCriterios.Append("Apenas Controlados").AppendLine()
            End If
            If Not String.IsNullOrEmpty(cbInaptas.Text) Then
                If objEstoqueED.componenteED.pecaED Is Nothing Then objEstoqueED.componenteED.pecaED = New CdvEstoqueSoapWS.pecaED
                ' The answer is inverted. "Sim" (looking for inapt parts) sends indAptaReposicao
                ' "N", and any other text sends "S".
                objEstoqueED.componenteED.pecaED.indAptaReposicao = IIf(cbInaptas.Text.Equals("Sim"), "N", "S")
                strCriterios.Append("Inaptas: ").Append(cbInaptas.Text.Trim).AppendLine()
            End If
            If Not String.IsNullOrEmpty(cbRecond.Text) Then
                objEstoqueED.indRecond = cbRecond.Value.ToString()
                strCriterios.Append("Recondicionada: ").Append(cbRecond.Text.Trim).AppendLine()
            End If

            'Veículo: placa, chassi ou marca/modelo/ano
            If Not String.IsNullOrEmpty(CdvVeiculo.Txt_Placa.Trim) Then
                objEstoqueED.veiculoED = New CdvEstoqueSoapWS.veiculoED With {.txtPlaca = CdvVeiculo.Txt_Placa.Trim()}
                strCriterios.Append("Placa: ").Append(CdvVeiculo.Txt_Placa.Trim()).AppendLine()
            ElseIf Not String.IsNullOrEmpty(CdvVeiculo.Txt_Chassi.Trim) Then
                objEstoqueED.veiculoED = New CdvEstoqueSoapWS.veiculoED With {.txtChassi = CdvVeiculo.Txt_Chassi.Trim()}
                strCriterios.Append("Chassi: ").Append(CdvVeiculo.Txt_Chassi.Trim()).AppendLine()
            Else
                If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Marca) Then
                    objEstoqueED.modeloED = New CdvEstoqueSoapWS.modeloED With {.marcaED = New CdvEstoqueSoapWS.marcaED}
                    ' A known key is preferred. Cod_Marca > 0 sends the brand key; otherwise the
                    ' typed name is sent. The model below follows the same rule.
                    If CdvVeiculo.Cod_Marca > 0 Then
                        objEstoqueED.modeloED.marcaED.nroIntMarca = CdvVeiculo.Cod_Marca
                        objEstoqueED.modeloED.marcaED.nroIntMarcaSpecified = True
                    Else
                        objEstoqueED.modeloED.marcaED.nomeMarca = CdvVeiculo.Nome_Marca.Trim
                    End If
                    strCriterios.Append("Marca: ").Append(CdvVeiculo.Nome_Marca).AppendLine()
                End If
                If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Modelo) Then
                    If objEstoqueED.modeloED Is Nothing Then objEstoqueED.modeloED = New CdvEstoqueSoapWS.modeloED
                    If CdvVeiculo.Nro_Int_Modelo > 0 Then
                        objEstoqueED.modeloED.nroIntModelo = CdvVeiculo.Nro_Int_Modelo
                        objEstoqueED.modeloED.nroIntModeloSpecified = True
                    Else
                        objEstoqueED.modeloED.nomeModelo = CdvVeiculo.Nome_Modelo
                    End If
                    strCriterios.Append("Modelo: ").Append(CdvVeiculo.Nome_Modelo).AppendLine()
                End If
                If Not String.IsNullOrEmpty(CdvVeiculo.Ano_Modelo) Then
                    objEstoqueED.modeloAno = New CdvEstoqueSoapWS.modeloAnoED With {.ano = CdvVeiculo.Ano_Modelo, .anoSpecified = True}
                    strCriterios.Append("Ano: ").Append(CdvVeiculo.Ano_Modelo).AppendLine()
                End If
            End If

            'Nota fiscal de entrada (compra ou retorno)
            Dim nfEntrada As New CdvEstoqueSoapWS.notaFiscalED
            ' nfEntrada is always attached, as the purchase invoice when the type is
            ' NOTAFISCALCOMPRA and as the return invoice otherwise, even if none of its fields get
            ' filled. Because it is the same reference, the assignments that follow land in the
            ' attached object.
            If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                objEstoqueED.notaFiscalEntradaED = nfEntrada
            Else
                objEstoqueED.notaFiscalRetornoED = nfEntrada
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Codigo) Then
                nfEntrada.nroNumeroInformadoCdv = CdvNotaFiscalCompra.Codigo.Trim
                strCriterios.Append("Código Nota Fiscal: ").Append(CdvNotaFiscalCompra.Codigo.Trim).AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Serie) Then
                nfEntrada.nroSerie = CdvNotaFiscalCompra.Serie.Trim
                strCriterios.Append("Série Nota Fiscal: ").Append(CdvNotaFiscalCompra.Serie.Trim).AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Numero) Then
                nfEntrada.nroNumero = CdvNotaFiscalCompra.Numero.Trim
                nfEntrada.nroNumeroSpecified = True
                strCriterios.Append("N° Nota Fiscal: ").Append(CdvNotaFiscalCompra.Numero.Trim).AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Nome_Tipo) Then
                nfEntrada.tpNotaFiscal = CdvNotaFiscalCompra.Ind_Tipo
                strCriterios.Append("Tipo Nota Fiscal: ").Append(CdvNotaFiscalCompra.Nome_Tipo).AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Nome_TipoOperacao) Then
                nfEntrada.tpOperacao = CdvNotaFiscalCompra.Ind_TipoOperacao
                strCriterios.Append("Tipo Operação Nota Fiscal: ").Append(CdvNotaFiscalCompra.Nome_TipoOperacao).AppendLine()
            End If
            ' Supplier document and name are sent inside the same entry-invoice object, not as
            ' separate filters.
            If Not String.IsNullOrEmpty(CdvFornecedor.Numero_Documento.Trim) Then
                nfEntrada.nroCnpjcpf = CdvFornecedor.Numero_Documento.Trim
                strCriterios.Append("CNPJ/CPF: ").Append(CdvFornecedor.Numero_Documento.Trim).AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvFornecedor.Nome_Fornecedor.Trim) Then
                nfEntrada.nomePessoa = CdvFornecedor.Nome_Fornecedor.Trim
                strCriterios.Append("Nome / Razão Social: ").Append(CdvFornecedor.Nome_Fornecedor.Trim).AppendLine()
            End If
            ' Both issue dates must parse as dates. One valid end alone is ignored.
            If IsDate(CdvNotaFiscalCompra.DataEmissao) And IsDate(CdvNotaFiscalCompra.DataEmissaoAte) Then
                objEstoqueED.dtNotaEmissaoIni = CdvNotaFiscalCompra.DataEmissao
                objEstoqueED.dtNotaEmissaoIniSpecified = True
                objEstoqueED.dtNotaEmissaoFim = CdvNotaFiscalCompra.DataEmissaoAte
                objEstoqueED.dtNotaEmissaoFimSpecified = True
                strCriterios.Append("Nota Fiscal 'Período de Emissão': ").Append(CdvNotaFiscalCompra.DataEmissao).Append(" Até ").Append(CdvNotaFiscalCompra.DataEmissaoAte).AppendLine()
            End If
            If IsDate(CdvNotaFiscalCompra.DataDigitacao) And IsDate(CdvNotaFiscalCompra.DataDigitacaoAte) Then
                objEstoqueED.dtDigitacaoIni = CdvNotaFiscalCompra.DataDigitacao
                objEstoqueED.dtDigitacaoIniSpecified = True
                objEstoqueED.dtDigitacaoFim = CdvNotaFiscalCompra.DataDigitacaoAte
                objEstoqueED.dtDigitacaoFimSpecified = True
                strCriterios.Append("Nota Fiscal 'Período de Digitação': ").Append(CdvNotaFiscalCompra.DataDigitacao).Append(" Até ").Append(CdvNotaFiscalCompra.DataDigitacaoAte).AppendLine()
            End If

            'Etiquetas
            If cbSituacaoEtiqueta.Value = tpCodSitEtiqueta.Emitida Then
                objEstoqueED.indImpressaoEtiqueta = CCdvGen.EnumDescription(tpIndSimNao.Sim)
                strCriterios.Append("Situação de Etiquetas: Emitidas").AppendLine()
            ElseIf cbSituacaoEtiqueta.Value = tpCodSitEtiqueta.NaoEmitida Then
                objEstoqueED.indImpressaoEtiqueta = CCdvGen.EnumDescription(tpIndSimNao.Nao)
                strCriterios.Append("Situação de Etiquetas: Não emitidas").AppendLine()
            Else
                objEstoqueED.indImpressaoEtiqueta = CCdvGen.EnumDescription(tpIndSimNao.Todos)
                strCriterios.Append("Situação de Etiquetas: Todos").AppendLine()
            End If

            'Nota fiscal de saída
            If Not String.IsNullOrEmpty(cbNFVBaixado.Text) Then
                objEstoqueED.indBuscaBaixados = cbNFVBaixado.Value.ToString()
                strCriterios.Append("Baixado: ").Append(cbNFVBaixado.Text).AppendLine()
            Else
                objEstoqueED.indBuscaBaixados = ""
            End If
            ' The outgoing invoice object is created only if number, series or access key is
            ' filled. Otherwise it stays unset.
            If Not String.IsNullOrEmpty(txtNumeroNfeVenda.Text.Trim) Or Not String.IsNullOrEmpty(txtSerieNfeVenda.Text.Trim) Or Not String.IsNullOrEmpty(txtChaveNfeVenda.Text.Trim) Then
                objEstoqueED.notaFiscalSaidaED = New CdvEstoqueSoapWS.notaFiscalED
                If Not String.IsNullOrEmpty(txtNumeroNfeVenda.Text.Trim) Then
                    objEstoqueED.notaFiscalSaidaED.nroNumero = txtNumeroNfeVenda.Text.Trim
                    objEstoqueED.notaFiscalSaidaED.nroNumeroSpecified = True
                    strCriterios.Append("Número Nota Fiscal Venda: ").Append(txtNumeroNfeVenda.Text.Trim).AppendLine()
                End If
                If Not String.IsNullOrEmpty(txtSerieNfeVenda.Text.Trim) Then
                    objEstoqueED.notaFiscalSaidaED.nroSerie = txtSerieNfeVenda.Text.Trim
                    strCriterios.Append("Série Nota Fiscal Venda: ").Append(txtSerieNfeVenda.Text.Trim).AppendLine()
                End If
                If Not String.IsNullOrEmpty(txtChaveNfeVenda.Text.Trim) Then
                    objEstoqueED.notaFiscalSaidaED.nroChaveAcessoNFe = txtChaveNfeVenda.Text.Trim
                    strCriterios.Append("Chave Nota Fiscal Venda: ").Append(txtChaveNfeVenda.Text.Trim).AppendLine()
                End If
            End If
            If Not String.IsNullOrEmpty(dthPeriodoSaidaDe.Text) And Not String.IsNullOrEmpty(dthPeriodoSaidaAte.Text) Then
                objEstoqueED.dtSaidaIni = dthPeriodoSaidaDe.TextMask
                objEstoqueED.dtSaidaIniSpecified = True
                objEstoqueED.dtSaidaFim = dthPeriodoSaidaAte.TextMask
                objEstoqueED.dtSaidaFimSpecified = True
                strCriterios.Append("Período de Saída: ").Append(dthPeriodoSaidaDe.TextMask).Append(" Até ").Append(dthPeriodoSaidaAte.TextMask).AppendLine()
            End If
            If Not String.IsNullOrEmpty(cbNFVReservado.Text) Then
                objEstoqueED.indReservado = cbNFVReservado.Value.ToString()
                strCriterios.Append("Reservado: ").Append(cbNFVReservado.Text).AppendLine()
            End If

            ' The blank line after the criteria separates them from the grid in the criteria bar.
            strCriterios.AppendLine()
            dtgEstoque.BarraCriteriosInfoMsg = strCriterios.ToString()

            'Resgate para desmonte / montagem
            If m_nroIntEstoqueDesmonte > 0 Then
                ' A dismantle rescue replaces any origin code set earlier from
                ' cbOriginarioSequencial.
                objEstoqueED.estoqueOrigem = New CdvEstoqueSoapWS.estoqueED With {.nroIntEstoque = m_nroIntEstoqueDesmonte, .nroIntEstoqueSpecified = True}
            End If
            If m_nroIntEstoqueMontagem > 0 Then
                objEstoqueED.componenteED.componenteED1 = New CdvEstoqueSoapWS.componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = m_nroIntEstoqueMontagem}
                ' In montagem mode, the vehicle type from CdvVeiculo is overwritten with
                ' m_codVeiculo.
                objEstoqueED.componenteED.tipoVeiculoED = New CdvEstoqueSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = m_codVeiculo}
            End If

            objEstoqueED.propLista = mPropLista
            objEstoqueList = mEstoqueRN.listaEstoqueNovo(objEstoqueED)

            If Not objEstoqueList Is Nothing AndAlso objEstoqueList.Length > 0 Then
                dtgEstoque.AddElemento(objEstoqueList)
                ' The counter shows "de" followed directly by the total from contaEstoque, which
                ' is a second service call with the same criteria.
                dtgEstoque.ContadorPlural = "de" & mEstoqueRN.contaEstoque(objEstoqueED)
                dtgEstoque.AjustaTamanhoColunas()
                ' Example with tamanho 50. The first call at inicio 0 returns 50 rows, so inicio
                ' becomes 50 and "more" is enabled. The next returns 12, so inicio becomes 100 and
                ' "more" is disabled.
                mPropLista.inicio += mPropLista.tamanho
                dtgEstoque.BotaoRodapeEnabled = (mPropLista.tamanho = objEstoqueList.Length)
            ElseIf Not bMais Then
                dtgEstoque.InfoStatus = "Nenhum item de estoque encontrado."
                CCdvGen.Aviso("Nenhum item de estoque encontrado.", "Pesquisar Estoque", MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Botões do Data Grid"

    Private Sub dtgEstoque_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgEstoque.BotaoLimparClick
        Try
            Me.Limpar()
            ' This stops the grid's own clearing from overwriting the defaults that Limpar has
            ' just set.
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Records every filter error in prValidacao and cancels the search when any error is present.
    ''' </summary>
    Private Sub dtgEstoque_BotaoLocalizarValida(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgEstoque.BotaoLocalizarValida
        Try

            Me.prValidacao.Clear()

            ' The credentialed field is required only when no user is logged in and no plate is
            ' given. A plate alone is enough to search.
            If Not SELTETOR.CCdvGen.CDVLogado And String.IsNullOrEmpty(cbCredenciado.Text) AndAlso String.IsNullOrEmpty(CdvVeiculo.Txt_Placa.Trim()) Then 'Validação para desligar o alerta de credenciado obrigatório
                prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
            End If

            ' The return value is ignored here. Any error it records still counts in the final
            ' prValidacao.Count check.
            SELTETOR.CCdvGen.validaDataPeriodo(dhEstoquePeriodoEntrada, dhEstoqueAte, prValidacao, True)

            'Validação para impedir intervalo entre Inclusão de nota e o Periodo de nota de saída na montagem
            Dim bPeriodoSaidaInformado As Boolean = Not String.IsNullOrEmpty(dthPeriodoSaidaDe.Text)

            Dim validationOK As Boolean = SELTETOR.CCdvGen.validaDataPeriodo(dthPeriodoSaidaDe, dthPeriodoSaidaAte, prValidacao, True)

            ' A valid outgoing-period filter forces the "baixado" combo to index 0, overriding the
            ' user's choice.
            If bPeriodoSaidaInformado And validationOK Then
                cbNFVBaixado.SelectedIndex = 0
            End If

            'Validação para impedir intervalo entre emissão e digitação de nota de compra
            CdvNotaFiscalCompra.ValidarPeriodo_Emissao(prValidacao)
            CdvNotaFiscalCompra.ValidarPeriodo_Digitacao(prValidacao)
            ' e is Nothing when called from LimparAtalhos, only to refresh the error marks.
            ' Otherwise any registered error cancels the search.
            If Not e Is Nothing Then e.bCancelaEnvio = prValidacao.Count > 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after a successful validation, and also directly from estoqueAtualizado, which skips
    ''' validation.
    ''' </summary>
    Private Sub dtgEstoque_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoque.BotaoLocalizarEnvia
        Try
            Me.Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the next page without clearing the grid, using the offset Localizar left in
    ''' mPropLista.
    ''' </summary>
    Private Sub dtgEstoque_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoque.BotaoMaisClick
        Try
            Me.Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
 
#End Region

End Class
