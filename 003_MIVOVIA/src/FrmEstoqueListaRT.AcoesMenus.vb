' Menu actions and event handlers for a stock listing form built around the grid dtgEstoque. Grid
' events for searching, clearing, "more" and menu clicks are routed to private methods here. Each
' selection change runs HabilitaMenus, which enables the Detalhes, Validar and Editar menu items
' from fields of the selected estoqueVO row. Detail and edit first reload the full record through
' consultaEstoqueED and then open FrmEstoque. Validation opens FrmConfirmaAvaliacao with every
' selected row. When a form held in mFrmEstoque or mFrmConfirmaAvaliacao raises estoqueAtualizado,
' the grid is cleared and the search runs again.
Imports SELTETOR.CCdvGen
Imports NorteNix.Util

Partial Public Class FrmEstoqueListaRT
    Inherits System.Windows.Forms.Form

#Region "Controles"
#End Region

#Region "Declaracoes"
#End Region

#Region "Propriedades"
#End Region

#Region "Métodos"

    '####################################################################################################
    ' Detalhes
    ' Lista informações detalhadas sobre o item selecionado
    '####################################################################################################
    Private Sub Detalhes(ByVal estoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED)
        ' The record comes from consultaEstoqueED, so it can be Nothing if that lookup failed. The
        ' form is kept only in a local variable, so its estoqueAtualizado event is not handled and
        ' closing it does not refresh the grid.
        Try
            Dim FrmEstoque As New FrmEstoque(SELTETOR.tpAcaoTela.Detalhar, estoqueED)
            ShowForm(FrmEstoque, False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitaDesabilitaPesquisaAvancada(ByVal habilita As Boolean)
        Try
            If habilita = True Then
                Me.CdvNotaFiscalCompra.Visible = True

                Me.CdvNotaFiscalVenda.Visible = True
                ' Sale-invoice fields are disabled exactly when cbNFVBaixado's value equals the
                ' description of tpIndSimNao.Nao. Any other value enables them. The hide branch
                ' leaves DesabilitaCampos as it was until the panel is shown again.
                Me.CdvNotaFiscalVenda.DesabilitaCampos = IIf(Me.cbNFVBaixado.Value = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpIndSimNao.Nao), True, False)

                Me.gbOutrasOpcoes.Visible = True

                Me.CdvFornecedor.Visible = True
            Else

                Me.CdvNotaFiscalCompra.Visible = False

                Me.CdvNotaFiscalVenda.Visible = False

                Me.gbOutrasOpcoes.Visible = False

                Me.CdvFornecedor.Visible = False

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    '##############################################################################################################
    ' Pinta cada coluna de uma determinada linha do grid com a cor vermelha
    ' Essa sub é usada quando o o estoque faz desmontagem total
    '##############################################################################################################
    Private Sub destacarDesmontadosTotal(ByVal iLinhaED As Integer, ByVal iTotalColunas As Integer)
        ' The loop bound is inclusive, so callers pass the last column index rather than the
        ' column count. For example, 5 paints columns 0 through 5, which is six cells.
        Dim iColuna As Integer

        'Pinta as colunas (da linha desmontada)
        For iColuna = 0 To iTotalColunas Step 1
            Me.dtgEstoque.ItemForeColor(iLinhaED, iColuna) = Color.Red
        Next
    End Sub

    '##############################################################################################################
    ' Pinta cada coluna de uma determinada linha do grid com a cor verde
    '##############################################################################################################
    Private Sub destacarReservados(ByVal iLinhaED As Integer, ByVal iTotalColunas As Integer)
        ' Same inclusive column bound as destacarDesmontadosTotal, painting in green.
        Dim iColuna As Integer

        'Pinta as colunas (da linha reservada)
        For iColuna = 0 To iTotalColunas Step 1
            Me.dtgEstoque.ItemForeColor(iLinhaED, iColuna) = Color.Green
        Next
    End Sub

    '##############################################################################################################
    ' Traz os paineis filtros e as tabs para sua posição inicial
    '##############################################################################################################
    Private Sub DimensionarPaineis(Optional ByVal bMaisFiltros As Boolean = False,
                                   Optional ByVal bClick As Boolean = False)
        'PAINEL DE FILTROS
        'Reposiciona as Tabs (de Básica e Avançada)
        Me.tabPesquisa.Location = New Point(Me.pnRT.Location.X, Me.pnRT.Location.Y + Me.pnRT.Height + 5)

        'Reposiciona os controles
        Me.CdvVeiculo.Location = New Point(Me.CdvVeiculo.Location.X, Me.gbEstoque.Location.Y + Me.gbEstoque.Height + 5)

        'Posiciona os controles da Aba Avançada 
        Me.gbOutrasOpcoes.Location = New Point(Me.CdvNotaFiscalVenda.Location.X, Me.CdvFornecedor.Location.Y + Me.CdvFornecedor.Height + 3)
        ' Order matters here. gbOutrasOpcoes takes CdvNotaFiscalVenda's current X and goes 3 px
        ' below CdvFornecedor, and only then is CdvNotaFiscalVenda placed 3 px below
        ' gbOutrasOpcoes' new position. Swapping the two lines would place the invoice control
        ' from a stale location.
        Me.CdvNotaFiscalVenda.Location = New Point(Me.gbOutrasOpcoes.Location.X, Me.gbOutrasOpcoes.Location.Y + Me.gbOutrasOpcoes.Height + 3)

        'Dimensiona os painéis
        Me.tabPesquisa.Height = Me.gbEstoque.Height + Me.CdvVeiculo.Height + 50
        ' This depends on tabPesquisa's height computed just above and on its provisional position
        ' under pnRT, not on the final (9, 8). Example: tab Y 40, tab height 200, checkbox height
        ' 17, panel Y 30 gives 40 + 200 + 17 + 10 - 30 + 15 = 252.
        Me.pnFiltros.Height = Me.tabPesquisa.Location.Y + Me.tabPesquisa.Height + Me.chkMarcarTodos.Height + 10 - Me.pnFiltros.Location.Y + 15

        'Ajustes de largura
        'Manter a mesma largura para todos os objetos para evitar problemas visuais devido aos TABS
        Dim iLarguraMaiorObjeto As Integer = 0
        Dim larguraFiltros As Integer
        ' CdvNotaFiscalVenda is not in the candidate list, but it still receives the common width
        ' below.
        Dim obj As Integer() = {Me.CdvVeiculo.Width, Me.CdvNotaFiscalCompra.Width, Me.CdvFornecedor.Width,
                                Me.gbEstoque.Width, Me.gbOutrasOpcoes.Width}
        Dim i As Integer
        For i = 0 To obj.Length - 1 Step 1
            ' Keeps the largest width. For widths 300, 320, 310, 290 and 305 the result is 320.
            If obj(i) > iLarguraMaiorObjeto Then iLarguraMaiorObjeto = obj(i)
        Next i
        ' gbEstoque gets the full maximum. The other controls get 2 px less through their own
        ' width properties (MinLarguraGB, Largura or Width), so they fit inside the tab pages.
        Me.gbEstoque.Width = iLarguraMaiorObjeto
        Me.CdvVeiculo.MinLarguraGB = iLarguraMaiorObjeto - 2
        Me.CdvNotaFiscalCompra.MinLarguraGB = iLarguraMaiorObjeto - 2
        Me.CdvFornecedor.Largura = iLarguraMaiorObjeto - 2
        Me.gbOutrasOpcoes.Width = iLarguraMaiorObjeto - 2
        Me.CdvNotaFiscalVenda.MinLarguraGB = iLarguraMaiorObjeto - 2

        ' The panel is 35 px and the tab control 25 px wider than the widest filter. With 320 that
        ' gives 355 and 345.
        Me.pnFiltros.Width = iLarguraMaiorObjeto + 35
        Me.tabPesquisa.Width = iLarguraMaiorObjeto + 25

        'Ajusta o tamanho do painel de fundo da tela Hospedeira
        larguraFiltros += Me.pnRT.Height + Me.pnFiltros.Height + 10

        ' larguraFiltros starts at zero, so the criteria bar height becomes pnRT height plus
        ' pnFiltros height plus 10.
        Me.dtgEstoque.BarraCriteriosAltura = larguraFiltros

        'Reposiciona as Tabs (de Básica e Avançada)
        Me.tabPesquisa.Location = New Point(9, 8)
        ' This runs after the tabs are moved to (9, 8), so the checkbox Y is 8 + tab height + 5.
        Me.chkMarcarTodos.Location = New Point(Me.tabPesquisa.Location.X, Me.tabPesquisa.Location.Y + Me.tabPesquisa.Height + 5)

    End Sub

    '##############################################################################################################
    ' Retorna o nome do componente, independentemente do nome retornado pelo banco
    '##############################################################################################################
    Private Function RetornaNomeComponente(ByVal nomeReduzido As String) As String

        ' Split on "|" and take the second piece when there is one, otherwise the whole text.
        ' "X|Farol|Y" gives "Farol", and "Farol" gives "Farol". Pieces after the second are
        ' ignored.
        Dim cComponente As String()
        cComponente = Split(nomeReduzido, "|")

        If cComponente.Length > 1 Then
            Return cComponente(1)
        Else
            Return cComponente(0)
        End If

    End Function


    '####################################################################################################
    ' Limpar
    ' - Reinicia o estado dos itens da tela para o estado inicial.
    '####################################################################################################
    Private Sub Limpar()
        ' The combo indices are assigned after ResetaCamposPesquisa, so these fixed defaults (2,
        ' 2, 0, 0, 0) override whatever the generic reset leaves. Focus is set last so the user
        ' starts in the sequential-stock combo.
        Try
            'Limpa o DataGrid
            Me.dtgEstoque.ListClear()
            'Reinicia o contador de itens da caixa de listagem
            Me.dtgEstoque.ContadorPlural = "itens listados"
            'Reinicia os campos de pesquisa 
            ResetaCamposPesquisa(Me.Controls)
            'Reinicia os conbos de escolha
            Me.cbDesmontado.SelectedIndex = 2
            Me.cbNFVBaixado.SelectedIndex = 2
            Me.cbSituacaoEtiqueta.SelectedIndex = 0
            Me.cbInaptas.SelectedIndex = 0
            Me.cbRecond.SelectedIndex = 0
            'Fixa o foco na combo
            Me.cbEstoqueSequencial.Focus()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Function HabilitaValidacao(ByVal iItemEDSelecionado As SELTETOR.CdvEstoqueSoapWS.estoqueVO) As Boolean
        Try
            ' An item qualifies only when tpSituacao is "A" (case-insensitive), indDesmontado is
            ' not "S" and nroNumeroSaida is not positive. Example: "a", "N", 0 gives True, and
            ' "A", "N", 12 gives False. If an exception reaches TrataErro, execution falls through
            ' to End Function and the Boolean default False is returned, so Validar skips that
            ' row.
            Dim bAtiva As Boolean = String.Equals(iItemEDSelecionado.tpSituacao, "A", StringComparison.OrdinalIgnoreCase)
            Dim bDesmontado As Boolean = String.Equals(iItemEDSelecionado.indDesmontado, "S", StringComparison.OrdinalIgnoreCase)
            Dim bPossuiNumeroSaida = iItemEDSelecionado.nroNumeroSaida > 0

            Return bAtiva AndAlso Not bDesmontado AndAlso Not bPossuiNumeroSaida

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    Public Function listaEstoqueSelecionado() As List(Of SELTETOR.CdvEstoqueSoapWS.estoqueVO)
        Try
            ' Each selected index is mapped to its grid row and cast with TryCast, so a row that
            ' is not an estoqueVO adds Nothing to the list. When nothing is selected, or on an
            ' exception, the function yields Nothing, and ValidarEstoque passes that result
            ' directly to the confirmation form.
            Dim selecionado As Integer() = New Integer() {}
            Dim estoqueEDSelecionado As New List(Of SELTETOR.CdvEstoqueSoapWS.estoqueVO)

            Me.dtgEstoque.RetornaIndicesSelecionados(selecionado)

            If selecionado IsNot Nothing AndAlso selecionado.Length > 0 Then

                For iCont As Integer = 0 To selecionado.Length - 1


                    estoqueEDSelecionado.Add(TryCast(Me.dtgEstoque.ItemED(selecionado.GetValue(iCont)), SELTETOR.CdvEstoqueSoapWS.estoqueVO))

                Next

                If estoqueEDSelecionado IsNot Nothing AndAlso estoqueEDSelecionado.Count > 0 Then
                    Return estoqueEDSelecionado
                Else
                    Return Nothing
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
            Return Nothing

        End Try
    End Function

    'Exibe o form de confirmação da avaliação da peça
    Public Sub ValidarEstoque()
        Try
            ' Assigning to the WithEvents field mFrmConfirmaAvaliacao is what connects its
            ' estoqueAtualizado event to the refresh handler below.
            mFrmConfirmaAvaliacao = New FrmConfirmaAvaliacao(Me.listaEstoqueSelecionado, SELTETOR.tpAvaliacaoEstoque.Validacao)

            ' The confirmation form may already be disposed once its constructor returns. In that
            ' case nothing is shown.
            If mFrmConfirmaAvaliacao.IsDisposed Then
                Exit Sub
            Else

                ShowForm(mFrmConfirmaAvaliacao, True)

            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Validar()
        Try
            ' Walks the selected rows and builds one estoqueED per eligible row. A row is eligible
            ' when HabilitaValidacao accepts it, codSitPecaEstoque is Aceito and nroRgRT is empty.
            ' Each estoqueED carries only the key, the logged operator and the current time. The
            ' Specified flags set alongside the value-type fields tell the generated SOAP proxy to
            ' serialize them.
            Dim selecionado As Integer() = New Integer() {}
            Dim estoquesED() As SELTETOR.CdvEstoqueSoapWS.estoqueED = Nothing
            Dim bPossuiCodSitPecaCaixa As Boolean
            Dim bEstoqueComOperadorRtPreenchido As Boolean
            Dim aEstoqueValidados As Integer

            Me.dtgEstoque.RetornaIndicesSelecionados(selecionado)

            If selecionado IsNot Nothing AndAlso selecionado.Length > 0 Then

                For iCont As Integer = 0 To selecionado.Length - 1

                    If HabilitaValidacao(TryCast(Me.dtgEstoque.ItemED(selecionado.GetValue(iCont)), SELTETOR.CdvEstoqueSoapWS.estoqueVO)) Then

                        Dim estoqueSelecionadoED = TryCast(Me.dtgEstoque.ItemED(selecionado.GetValue(iCont)), SELTETOR.CdvEstoqueSoapWS.estoqueVO)

                        If estoqueSelecionadoED.codSitPecaEstoque = tpCodSitPecaEstoque.Aceito Then
                            If String.IsNullOrEmpty(estoqueSelecionadoED.nroRgRT) Then

                                ' The array grows by one slot per accepted row. The first row gets
                                ' ReDim(0), one slot, and later rows use ReDim Preserve, so three
                                ' rows give sizes 1, 2 and 3. The new element always goes at
                                ' UBound.
                                If estoquesED Is Nothing Then
                                    ReDim estoquesED(0)
                                Else
                                    ' Redime o vetor e preserva os dados
                                    ReDim Preserve estoquesED(UBound(estoquesED) + 1)
                                End If

                                With estoqueSelecionadoED
                                    estoquesED(UBound(estoquesED)) = New SELTETOR.CdvEstoqueSoapWS.estoqueED _
                                    With {.nroIntEstoqueSpecified = True,
                                        .nroIntEstoque = estoqueSelecionadoED.nroIntEstoque,
                                        .nroRgRT = NorteNix.Servidor.FunServ.getMTM.Operador,
                                        .dthValidacaoRTSpecified = True,
                                        .dthValidacaoRT = Date.Now}

                                End With

                                ' This counter always equals the array length and only chooses
                                ' between the singular and plural message.
                                aEstoqueValidados += 1
                            Else
                                ' This flag and bPossuiCodSitPecaCaixa only matter when no row was
                                ' collected. Rows rejected by HabilitaValidacao set neither flag,
                                ' so if every row is rejected that way no message appears.
                                bEstoqueComOperadorRtPreenchido = True
                            End If

                        Else
                            bPossuiCodSitPecaCaixa = True
                        End If

                    End If

                Next

                ' Precedence: if any row was collected, the update branch wins and both flags are
                ' ignored. Otherwise the not-accepted message is checked before the
                ' already-validated one.
                If estoquesED IsNot Nothing AndAlso estoquesED.Length > 0 Then

                    ' alteraEstoqueRT receives all rows in one call, so the success or failure
                    ' message covers the whole batch.
                    If mEstoqueRN.alteraEstoqueRT(estoquesED) Then
                        If aEstoqueValidados > 1 Then
                            Aviso("Os itens de estoque selecionados foram validados.", Me.Text, MsgBoxStyle.OkOnly)
                        Else
                            Aviso("O item de estoque selecionado foi validado.", Me.Text, MsgBoxStyle.OkOnly)
                        End If

                    Else
                        Aviso("Nenhum estoque selecionado possui foi validado.", Me.Text, MsgBoxStyle.OkOnly)
                    End If

                    ' The grid reloads after any update attempt, successful or not, so the grid
                    ' reflects whatever state the service now holds.
                    Me.Localizar(False)

                ElseIf bPossuiCodSitPecaCaixa Then

                    Aviso("O item de estoque selecionado é NÃO ACEITO e não pode ser validado.", Me.Text, MsgBoxStyle.OkOnly)

                ElseIf bEstoqueComOperadorRtPreenchido Then

                    Aviso("O item de estoque selecionado já está validado.", Me.Text, MsgBoxStyle.OkOnly)

                End If

            Else
                Aviso("Nenhum item de estoque selecionado.", Me.Text, MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Function consultaEstoqueED(ByVal itemSelecionadoED As SELTETOR.CdvEstoqueSoapWS.estoqueVO) As SELTETOR.CdvEstoqueSoapWS.estoqueED
        Try
            ' Only the key is sent. The detail and edit forms therefore receive the record as
            ' returned by mEstoqueRN.consulta, not the grid's estoqueVO row. A Nothing input or a
            ' service error ends in TrataErro and a Nothing result.
            Dim estoqueED As New SELTETOR.CdvEstoqueSoapWS.estoqueED With {.nroIntEstoqueSpecified = True,
                                                                           .nroIntEstoque = itemSelecionadoED.nroIntEstoque}

            Return mEstoqueRN.consulta(estoqueED)
        Catch ex As Exception
            TrataErro(ex)
            Return Nothing
        End Try
    End Function

    '####################################################################################################
    ' Edita o item selecionado
    '####################################################################################################
    Private Sub Editar(ByVal estoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED)
        Try
            ' Unlike Detalhes, the form is stored in the WithEvents field mFrmEstoque, so saving
            ' in it raises estoqueAtualizado and refreshes this list.
            mFrmEstoque = New FrmEstoque(SELTETOR.tpAcaoTela.Alterar, estoqueED)
            ShowForm(mFrmEstoque, False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    '##############################################################################################################
    ' Pinta cada coluna de uma determinada linha do grid com a cor roxa
    ' Essa sub é usada quando o estoque sofre recondicionamento de FARÓIS
    '##############################################################################################################
    Private Sub destacarRecond(ByVal iLinhaED As Integer, ByVal iTotalColunas As Integer)
        Dim iColuna As Integer

        'Pinta as colunas (da linha recondicionada)
        For iColuna = 0 To iTotalColunas Step 1
            Me.dtgEstoque.ItemForeColor(iLinhaED, iColuna) = Color.Purple
        Next
    End Sub

#End Region

#Region "Tratamento de Eventos"

    ''' <summary>
    ''' Runs when either child form reports a change. It calls the send handler directly, which
    ''' performs Localizar(False) without passing through BotaoLocalizarValida, so the date filters
    ''' are not checked again on this path.
    ''' </summary>
    Private Sub FrmEstoqueBaixa_estoqueAtualizado() Handles _
        mFrmEstoque.estoqueAtualizado,
        mFrmConfirmaAvaliacao.estoqueAtualizado
        Try
            Me.dtgEstoque.ListClear()
            'Reinicia o contador de itens da caixa de listagem
            Me.dtgEstoque.ContadorPlural = "itens listados"

            'Executa a localização
            Me.dtgEstoque_BotaoLocalizarEnvia(Me, Nothing)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    '###########################################################################################################
    Private Sub dtgEstoque_BotaoLimparClick(ByVal sender As Object,
                ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgEstoque.BotaoLimparClick
        Try
            ' Limpar resets the grid and filters first. Only then is the event's
            ' bCancelaLimpezaAutomatica flag set.
            Me.Limpar()
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    '####################################################################################################
    ' Esvazia o ErrorProvider
    ' Valida as datas digitadas
    '####################################################################################################
    Private Sub dtgEstoque_BotaoLocalizarValida(ByVal sender As Object,
                ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgEstoque.BotaoLocalizarValida
        Try
            'Reinicia o ErrorProvider
            Me.prValidacao.Clear()

            'Valida o período das datas da Aba Básica
            SELTETOR.CCdvGen.validaDataPeriodo(Me.dhEstoquePeriodoEntrada, Me.dhEstoqueAte, Me.prValidacao, True)

            ' Every period check writes to the same prValidacao, so several invalid ranges all
            ' show at once instead of stopping at the first.
            SELTETOR.CCdvGen.validaDataPeriodo(Me.dhValidadoInicio, Me.dhValidadoAte, Me.prValidacao, True)

            Me.CdvNotaFiscalCompra.ValidarPeriodo_Emissao(Me.prValidacao)

            Me.CdvNotaFiscalCompra.ValidarPeriodo_Digitacao(Me.prValidacao)

            ' The send is cancelled as soon as any check registered an error. For example, one
            ' inverted date range gives Count 1, so the search is not sent.
            e.bCancelaEnvio = Me.prValidacao.Count() > 0
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' A normal search passes False to Localizar, and the "more" button passes True.
    ''' </summary>
    Private Sub dtgEstoque_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoque.BotaoLocalizarEnvia
        Try
            'Executa a localização
            Me.Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub dtgEstoque_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoque.BotaoMaisClick
        Try
            'Executa a localização
            Me.Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    '####################################################################################################
    ' Trata a habilitação dos menus de contexto
    '####################################################################################################
    Private Sub HabilitaMenus() Handles _
         dtgEstoque.HabilitaItensMenuLista,
         dtgEstoque.ItemCheckBoxChanged,
         dtgEstoque.SelectionChanged

        Try

            ' Counts as a single selection only when exactly one row is selected and the grid also
            ' returns a current item.
            Dim bItemUnicoSelecionado As Boolean = Me.dtgEstoque.ContaItensSelecionados = 1 AndAlso Me.dtgEstoque.ItemEDSelecionado IsNot Nothing

            'Trata o item "Validar", apenas se um Único item estiver selecionado
            If CDVLogado AndAlso bItemUnicoSelecionado Then

                Dim objEstoqueSelecionado = TryCast(Me.dtgEstoque.ItemEDSelecionado, SELTETOR.CdvEstoqueSoapWS.estoqueVO)
                Dim possuiNumeroSaida = objEstoqueSelecionado.nroNumeroSaida > 0

                ' Compares tpSituacao with the enum description of Ativo, unlike
                ' HabilitaValidacao, which compares with the literal "A" ignoring case.
                Dim bAtivo As Boolean = objEstoqueSelecionado.tpSituacao = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpSituacao.Ativo) Or
                    String.IsNullOrEmpty(objEstoqueSelecionado.nroNumeroSaida)
                Dim bDesmontado As Boolean = String.Equals(objEstoqueSelecionado.indDesmontado, "S", StringComparison.OrdinalIgnoreCase)
                Dim pecaNomeReduzido As String = Trim(RetornaNomeComponente(objEstoqueSelecionado.nomeReduzido))
                Dim bReservado As Boolean = String.Equals(objEstoqueSelecionado.indReservado, "S", StringComparison.OrdinalIgnoreCase)

                ' Validation also requires a positive internal stock number, so a row with
                ' nroIntEstoque 0 keeps Validar and Editar disabled.
                Dim bHabilitaValidacao As Boolean = objEstoqueSelecionado.nroIntEstoque > 0 AndAlso Not bReservado AndAlso bAtivo AndAlso Not bDesmontado

                Me.dtgEstoque.getItemMenu("mnuPRLObjDetalhes").Enabled = True
                ' A reserved row or one with a positive exit number disables Validar and Editar
                ' regardless of the other checks. Detalhes is always enabled for a single selected
                ' row.
                Me.dtgEstoque.getItemMenu("mnuPRLObjValidar").Enabled = If(bReservado OrElse possuiNumeroSaida, False, bHabilitaValidacao)
                Me.dtgEstoque.getItemMenu("mnuPRLObjEditar").Enabled = If(bReservado OrElse possuiNumeroSaida, False, bHabilitaValidacao)

                objEstoqueSelecionado = Nothing
            Else
                ' Applies when CDVLogado is false or the selection is not exactly one row.
                ' Detalhes then needs one row, while Validar and Editar need at least one. With
                ' three rows selected, Detalhes is off and the other two are on.
                Me.dtgEstoque.getItemMenu("mnuPRLObjDetalhes").Enabled = bItemUnicoSelecionado
                Me.dtgEstoque.getItemMenu("mnuPRLObjValidar").Enabled = Me.dtgEstoque.ContaItensSelecionados >= 1
                Me.dtgEstoque.getItemMenu("mnuPRLObjEditar").Enabled = Me.dtgEstoque.ContaItensSelecionados >= 1
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    '####################################################################################################
    ' Trata o menu de contexto do usuário.
    ' - Para ativar um novo item, basta criar um novo item de menu, onde:
    '       o campo Tag representa o código da Transação a ser habilitada para o botão
    '       o campo Name deve iniciar-se com o texto "mnu" e, posteriormente, referenciar o nome do botão
    '####################################################################################################
    Private Sub dtgEstoque_ItemMenuClicado(ByVal sender As Object, _
               ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgEstoque.ItemMenuClicado

        Try
            'Identifica o item acionado e referencia o procedimento
            Select Case e.sToolName

                ' These names must match the ones enabled in HabilitaMenus. A name not listed here
                ' is ignored.
                Case "mnuPRLObjDetalhes"
                    'Exibe o detalhe do item
                    Me.Detalhes(Me.consultaEstoqueED(Me.dtgEstoque.ItemEDSelecionado))

                ' Validar works on every selected row through listaEstoqueSelecionado. Detalhes
                ' and Editar use only the grid's current item.
                Case "mnuPRLObjValidar"
                    Me.ValidarEstoque()

                Case "mnuPRLObjEditar"
                    Me.Editar(Me.consultaEstoqueED(Me.dtgEstoque.ItemEDSelecionado))

            End Select

        Catch ex As Exception
            TrataErro(ex)

        End Try
    End Sub

#End Region

End Class
