' Drives the context menu and cell text of the stock grid dtgEstoque, and keeps the sales-invoice
' filters consistent. HabilitaMenus recomputes which menu items are enabled whenever the selection
' or a checkbox changes. For a single selection it uses HabilitaIdentificacao, and it caches the
' coupled flag in m_bAcoplado. dtgEstoque_ItemMenuClicado maps a clicked item name to its action,
' and three of those actions first call consultaEstoqueED on the selected row.
' dtgEstoque_CellAddValue formats each column from an estoqueVO and calls the highlight routines
' for sets, dismantled, reserved and recond rows. Each handler sends exceptions to
' FunGen.TrataErro instead of letting them propagate.
Imports SELTETOR
Imports SELTETOR.CdvEstoqueSoapWS
Imports SELTETOR.CCdvGen
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Listas
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Util

Partial Public Class FrmEstoqueLista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses one of four branches: logged in with exactly one valid item; logged in with several
    ''' checked; not logged in with at least one selected item; and everything else. A branch sets
    ''' only some menu items, so any item it does not assign keeps the Enabled state from an earlier
    ''' call. For example, Identificacao and Ativar are not assigned in the multi-selection branch.
    ''' </summary>
    Private Sub HabilitaMenus() Handles dtgEstoque.SelectionChanged, dtgEstoque.ItemCheckBoxChanged, dtgEstoque.HabilitaItensMenuLista

        Try

            ' The value is True only when exactly one item is selected and the grid reports a
            ' current item. With two checked rows it is False, and a logged-in user then falls
            ' into the multi-selection branch.
            Dim bValidaItem = (dtgEstoque.ContaItensSelecionados = 1) AndAlso (dtgEstoque.ItemEDSelecionado IsNot Nothing)

            If CDVLogado And bValidaItem Then
                Dim oItem As CdvEstoqueSoapWS.estoqueVO = TryCast(dtgEstoque.ItemEDSelecionado, CdvEstoqueSoapWS.estoqueVO)
                ' An item that already has an outgoing invoice number (greater than 0) has this
                ' flag set, and the flag blocks most of the single-item operations below.
                Dim bDemaisOperacoes As Boolean = oItem.nroNumeroSaida > 0

                ' Plain Or evaluates both sides, so the situation counts as valid when it matches
                ' the Cadastrada description or when no outgoing number was specified at all.
                Dim bSituacao = oItem.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Cadastrada) _
                                Or Not oItem.nroNumeroSaidaSpecified

                Dim bAcoplado = String.Equals(oItem.indAcoplado, "S", StringComparison.OrdinalIgnoreCase)
                ' The coupled flag is stored in the form field only in this single-item branch, so
                ' after a multi-selection the field still holds the value of the last single item.
                m_bAcoplado = bAcoplado

                Dim bDesmontado = String.Equals(oItem.indDesmontado, "S", StringComparison.OrdinalIgnoreCase)

                Dim bHabilitaDesmonte As Boolean = True

                ' tem filhos ou esta acoplada (nao eh edicao de componente)
                Dim bTemFilhos = oItem.componenteTemFilhos

                ' Marks pieces whose stock situation code is Inservivel. Such a piece cannot be
                ' written off or assembled.
                Dim bSituacaoSaida = oItem.codSitPecaEstoque = tpCodSitPecaEstoque.Inservivel


                Dim sNomeComponente As String = Trim(RetornaNomeComponente(oItem.nomeReduzido))
                Dim bEhReserva As Boolean = String.Equals(oItem.indReservado, "S", StringComparison.OrdinalIgnoreCase)
                ' Unlike the "S" checks above, this test is a case-sensitive match on exactly "N".
                Dim bEhNaoMecanico As Boolean = oItem.indAptaReposicao = "N"

                ' outras validações

                Dim bBaixarPeca As Boolean = oItem.nroIntEstoque > 0 _
                                       And Not bEhReserva _
                                       And bSituacao _
                                       And Not bDesmontado _
                                       And Not bSituacaoSaida

                ' Both sides are converted to strings before the case-insensitive comparison, so
                ' the test compares their text forms.
                Dim bObtidaExcecao As Boolean = String.Equals(CStr(oItem.codSitPecaEstoque), CStr(tpCodSitPecaEstoque.NaoAceita), StringComparison.OrdinalIgnoreCase)

                dtgEstoque.getItemMenu("mnuPRLObjDetalhes").Enabled = True



                ' Dismantling needs a piece that is not reserved, has no outgoing invoice and is
                ' not yet dismantled, and that either has child components or is coupled. Example:
                ' coupled, no children, nroNumeroSaida 0, indDesmontado "N", not reserved gives
                ' False for the first clause and True for the second, so the item is enabled.
                dtgEstoque.getItemMenu("mnuPRLObjDesmonte").Enabled = (Not bEhReserva _
                                                        And bHabilitaDesmonte _
                                                        And Not bDemaisOperacoes _
                                                        And (bTemFilhos Or (bAcoplado And bTemFilhos)) _
                                                        And Not bDesmontado) Or _
                                                    (Not bEhReserva _
                                                        And Not bDemaisOperacoes _
                                                        And bAcoplado _
                                                        And Not bDesmontado)

                ' bBaixarPeca requires nroIntEstoque greater than 0, not reserved, a valid
                ' situation, not dismantled and not Inservivel. Write-off also requires that no
                ' outgoing invoice exists. Example: nroIntEstoque 12, Cadastrada, indDesmontado
                ' "N", nroNumeroSaida 0 gives enabled.
                dtgEstoque.getItemMenu("mnuPRLObjBaixar").Enabled = If((Not bEhReserva _
                                                                    And Not bDemaisOperacoes), _
                                                                    bBaixarPeca, False)

                ' Editing uses the same condition as Observacoes below: not reserved, no outgoing
                ' invoice, valid situation and not dismantled.
                dtgEstoque.getItemMenu("mnuPRLObjEditar").Enabled = Not bEhReserva _
                                                    And Not bDemaisOperacoes _
                                                    And bSituacao _
                                                    And Not bDesmontado


                ' Assembly is offered only for pieces with child components, and only once the
                ' reserve, invoice, situation and Inservivel checks pass.
                dtgEstoque.getItemMenu("mnuPRLObjMontagem").Enabled = If((Not bEhReserva _
                                                                    And Not bDemaisOperacoes _
                                                                    And bSituacao _
                                                                    And Not bSituacaoSaida), bTemFilhos, False)

                ' regra #29334 (RN 0832 Operações múltiplas na tela de estoque)
                dtgEstoque.getItemMenu("mnuPRLObjIdentificacao").Enabled = Not bEhReserva _
                                                                AndAlso HabilitaIdentificacao(TryCast(dtgEstoque.ItemEDSelecionado, CdvEstoqueSoapWS.estoqueVO))

                ' Reconditioning reuses the write-off conditions and additionally requires
                ' indAptaReposicao = "N".
                dtgEstoque.getItemMenu("mnuPRLObjRecond").Enabled = If(
                                                                    (Not bEhReserva _
                                                                    And Not bDemaisOperacoes _
                                                                    And bBaixarPeca), bEhNaoMecanico, False)

                dtgEstoque.getItemMenu("mnuPRLObjObs").Enabled = Not bEhReserva _
                                                    And Not bDemaisOperacoes _
                                                    And bSituacao _
                                                    And Not bDesmontado

                ' This item depends only on the stock situation code, so it can be enabled even
                ' for reserved or already invoiced pieces.
                dtgEstoque.getItemMenu("mnuPRLObjNaoAceita").Enabled = bObtidaExcecao

                oItem = Nothing

            ElseIf CDVLogado And dtgEstoque.ContaItensSelecionados > 1 Then

                ' Batch write-off stays available for several checked rows, while the
                ' single-record operations are turned off. Since this branch needs more than one
                ' selected item, the "> 0" checks for Recond and Obs below always give True here.
                dtgEstoque.getItemMenu("mnuPRLObjDetalhes").Enabled = False
                dtgEstoque.getItemMenu("mnuPRLObjEditar").Enabled = False
                dtgEstoque.getItemMenu("mnuPRLObjBaixar").Enabled = True
                dtgEstoque.getItemMenu("mnuPRLObjExcluir").Enabled = False
                dtgEstoque.getItemMenu("mnuPRLObjDesmonte").Enabled = False
                dtgEstoque.getItemMenu("mnuPRLObjMontagem").Enabled = False
                ' regra #29334 (RN 0832 Operações múltiplas na tela de estoque)
                dtgEstoque.getItemMenu("mnuPRLObjRecond").Enabled = dtgEstoque.ContaItensSelecionados > 0
                ' regra #29334 (RN 0832 Operações múltiplas na tela de estoque)
                dtgEstoque.getItemMenu("mnuPRLObjObs").Enabled = dtgEstoque.ContaItensSelecionados > 0
                dtgEstoque.getItemMenu("mnuPRLObjNaoAceita").Enabled = False

            ElseIf Not CDVLogado AndAlso (dtgEstoque.ContaItensSelecionados >= 1 AndAlso dtgEstoque.ItemEDSelecionado IsNot Nothing) Then

                ' This branch reads the situation directly from the grid's current item, even when
                ' more than one row is selected. Ativar is offered for Inativo or Obsoleto items,
                ' and Excluir only for Cadastrada items.
                Dim bPodeAtivar As Boolean = (dtgEstoque.ItemEDSelecionado.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Inativo) Or dtgEstoque.ItemEDSelecionado.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Obsoleto))
                Dim bSelecionaCadastrada As Boolean = dtgEstoque.ItemEDSelecionado.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Cadastrada)
                Dim bObtidaExcecao As Boolean = String.Equals(CStr(dtgEstoque.ItemEDSelecionado.codSitPecaEstoque), CStr(tpCodSitPecaEstoque.NaoAceita), StringComparison.OrdinalIgnoreCase)

                dtgEstoque.getItemMenu("mnuPRLObjAtivar").Enabled = bPodeAtivar
                dtgEstoque.getItemMenu("mnuPRLObjExcluir").Enabled = bSelecionaCadastrada
                ' regra #14386 (RN 0832 Operações múltiplas na tela de estoque)
                dtgEstoque.getItemMenu("mnuPRLObjDetalhes").Enabled = True
                dtgEstoque.getItemMenu("mnuPRLObjNaoAceita").Enabled = bObtidaExcecao
            Else
                ' Reached with no selection, or when the grid reports a count but no current item.
                ' Identificacao, Recond and Obs still follow the selected count, so checked rows
                ' without a current item keep them enabled.
                dtgEstoque.getItemMenu("mnuPRLObjDetalhes").Enabled = bValidaItem
                dtgEstoque.getItemMenu("mnuPRLObjDesmonte").Enabled = False
                dtgEstoque.getItemMenu("mnuPRLObjBaixar").Enabled = False
                dtgEstoque.getItemMenu("mnuPRLObjEditar").Enabled = False
                dtgEstoque.getItemMenu("mnuPRLObjExcluir").Enabled = False
                dtgEstoque.getItemMenu("mnuPRLObjMontagem").Enabled = False
                ' regra #29334 (RN 0832 Operações múltiplas na tela de estoque)
                dtgEstoque.getItemMenu("mnuPRLObjIdentificacao").Enabled = dtgEstoque.ContaItensSelecionados > 0
                dtgEstoque.getItemMenu("mnuPRLObjAtivar").Enabled = False
                ' regra #29334 (RN 0832 Operações múltiplas na tela de estoque)
                dtgEstoque.getItemMenu("mnuPRLObjRecond").Enabled = dtgEstoque.ContaItensSelecionados > 0
                ' regra #29334 (RN 0832 Operações múltiplas na tela de estoque)
                dtgEstoque.getItemMenu("mnuPRLObjObs").Enabled = dtgEstoque.ContaItensSelecionados > 0
                dtgEstoque.getItemMenu("mnuPRLObjNaoAceita").Enabled = False

            End If
        Catch ex As Exception
            ' If an exception occurs partway through, the menu items assigned before that point
            ' keep their new values and the rest keep their old ones.
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Identification is allowed when the piece is not coupled (or mPermissaoIdentificarAcoplada is
    ''' authorised), is not dismantled and has no outgoing invoice number. If an exception occurs,
    ''' for example with a Nothing argument, the error is reported and the uninitialised result
    ''' False is returned.
    ''' </summary>
    Private Function HabilitaIdentificacao(iItemEDSelecionado As CdvEstoqueSoapWS.estoqueVO) As Boolean
        Dim obHabilita As Boolean
        Dim bPermiteAcoplada As Boolean
        Try
            Dim bAcoplado = String.Equals(iItemEDSelecionado.indAcoplado, "S", StringComparison.OrdinalIgnoreCase)
            Dim bDesmontado = String.Equals(iItemEDSelecionado.indDesmontado, "S", StringComparison.OrdinalIgnoreCase)
            Dim bTemNotaSaida As Boolean = iItemEDSelecionado.nroNumeroSaida > 0


            If mPermissaoIdentificarAcoplada.Autorizado Then
                bPermiteAcoplada = True
            End If

            ' Example: indAcoplado "S" without the permission makes the first term False, so the
            ' result is False whatever the other flags are. The same piece with the permission and
            ' nroNumeroSaida 0 gives True, provided it is not dismantled.
            obHabilita = (Not bAcoplado Or bPermiteAcoplada) _
                    And
                    Not bDesmontado _
                And Not bTemNotaSaida

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

        Return obHabilita
    End Function

    ''' <summary>
    ''' Routes a clicked menu name to its action. Detalhes, Editar and Montagem receive the record
    ''' re-queried through consultaEstoqueED for the current row. The other actions take no
    ''' argument, and unknown names are ignored. Baixar always calls BaixaMultipla, whether one row
    ''' or several are selected.
    ''' </summary>
    Private Sub dtgEstoque_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgEstoque.ItemMenuClicado

        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Detalhes(consultaEstoqueED(CType(dtgEstoque.ItemEDSelecionado, CdvEstoqueSoapWS.estoqueVO)))
                Case "mnuPRLObjEditar"
                    Editar(consultaEstoqueED(CType(dtgEstoque.ItemEDSelecionado, CdvEstoqueSoapWS.estoqueVO)))
                Case "mnuPRLObjExcluir"
                    InativarEstoque()
                Case "mnuPRLObjBaixar"
                    BaixaMultipla()
                Case "mnuPRLObjIdentificacao"
                    Identificacao()
                Case "mnuPRLObjDesmonte"
                    Desmontar()
                Case "mnuPRLObjMontagem"
                    Montar(consultaEstoqueED(CType(dtgEstoque.ItemEDSelecionado, CdvEstoqueSoapWS.estoqueVO)))
                Case "mnuPRLObjAtivar"
                    AtivarEstoque()
                Case "mnuPRLObjRecond"
                    RecondicionarEstoque()
                Case "mnuPRLObjObs"
                    ObservacaoEstoque()
                Case "mnuPRLObjNaoAceita"
                    BotaoNaoAceita()
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once for each cell as a row is filled. The highlight calls pass ItemED.Count - 1 and
    ''' Colunas.Count - 1, which are the last row and last column indexes, so the highlight is
    ''' applied to the most recently added row.
    ''' </summary>
    Private Sub dtgEstoque_CellAddValue(sender As Object, e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgEstoque.CellAddValue
        Try
            Dim oItem As CdvEstoqueSoapWS.estoqueVO = CType(e.ObjetoED, CdvEstoqueSoapWS.estoqueVO)
            Select Case CType(e.ColunaED, BaseObjED).Name
                Case "colCPFCNPJ"
                    e.ValorCelula = CCdvGen.formataDocumento(oItem.tpPessoaEntrada, oItem.nroCnpjcpfEntrada)
                Case "colOriginario"
                    e.ValorCelula = IIf(oItem.nroSequencialCdvOrigem > 0, oItem.nroSequencialCdvOrigem.ToString, "")
                Case "colComponente"
                    ' The checkbox switches this column between the short and the full component
                    ' name.
                    e.ValorCelula = IIf(chkNomeReduzido.Checked, oItem.nomeReduzido, oItem.nomeComponente)
                    If oItem.indConjunto = "S" Then
                        destacarConjuntos(dtgEstoque.ItemED.Count - 1, dtgEstoque.Colunas.Count - 1)
                    End If
                Case "colMarcaModelo"
                    ' The slash appears only when both parts are non-empty. Marca "A" and Modelo
                    ' "B" give "A/B", while "A" alone gives "A".
                    e.ValorCelula = oItem.nomeMarca & IIf(Not String.IsNullOrEmpty(oItem.nomeMarca) AndAlso Not String.IsNullOrEmpty(oItem.nomeModelo), "/", "") & oItem.nomeModelo
                Case "colModeloAno"
                    e.ValorCelula = IIf(oItem.ano > 0, oItem.ano.ToString, "")
                Case "colNFCompra"
                    If oItem.nroNumeroEntrada > 0 Then
                        ' Inside this branch nroNumeroEntrada is positive and its ToString is
                        ' never empty, so only the series decides whether the second slash is
                        ' added. Example: informed "123", number 45, series "1" gives "123/45/1",
                        ' and an empty series gives "123/45".
                        e.ValorCelula = oItem.nroNumeroInformadoCdvEntrada & "/" & IIf(oItem.nroNumeroEntrada > 0, oItem.nroNumeroEntrada.ToString, "") & IIf(Not String.IsNullOrEmpty(oItem.nroNumeroEntrada.ToString) AndAlso Not String.IsNullOrEmpty(oItem.nroSerieEntrada), "/", "") & oItem.nroSerieEntrada
                    Else
                        e.ValorCelula = ""
                    End If
                Case "colNFRetorno"
                    If oItem.nroIntNotaFiscalRetornoSpecified = True Then
                        ' Shown only when a return invoice is specified. A return number of 0
                        ' leaves the middle part empty, so informed "7" with series "2" gives
                        ' "7//2".
                        e.ValorCelula = oItem.nroNumeroInformadoNfRetorno & "/" & IIf(oItem.nroNumeroNfRetorno > 0, oItem.nroNumeroNfRetorno.ToString, "") & IIf(Not String.IsNullOrEmpty(oItem.nroNumeroNfRetorno.ToString) AndAlso Not String.IsNullOrEmpty(oItem.nroSerieNfRetorno), "/", "") & oItem.nroSerieNfRetorno
                    Else
                        e.ValorCelula = ""
                    End If
                Case "colSitEstoque"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSituacaoPeca(CInt(oItem.codSitPecaEstoque))
                Case "colSituacao"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSituacao(oItem.tpSituacao)
                Case "nfSaida"
                    ' Number 10 with series "2" gives "10/2". Number 0 with series "2" gives just
                    ' "2", because both the number and the slash depend on the number being
                    ' positive.
                    e.ValorCelula = IIf(oItem.nroNumeroSaida > 0, oItem.nroNumeroSaida.ToString, "") & IIf(oItem.nroNumeroSaida > 0 AndAlso Not String.IsNullOrEmpty(oItem.nroSerieSaida), "/", "") & oItem.nroSerieSaida
                Case "Acoplado"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(oItem.indAcoplado)
                Case "colTpValidacao"
                    If oItem.tpValidacaoRT <> String.Empty Then
                        ' Maps the one-letter validation code to its label. A code outside S, R, P
                        ' and N leaves the cell value unassigned.
                        Select Case oItem.tpValidacaoRT
                            Case "S"
                                e.ValorCelula = "Sim"
                            Case "R"
                                e.ValorCelula = "Reutilizável"
                            Case "P"
                                e.ValorCelula = "Passível de Reutilização"
                            Case "N"
                                e.ValorCelula = "Não Reutilizável"
                        End Select
                    Else
                        e.ValorCelula = ""
                    End If
                Case "colDtValidacaoDT"
                    ' The validation date is filled in only when a registration number exists;
                    ' otherwise the cell value stays unassigned.
                    If Not oItem.nroRgRT = String.Empty Then
                        e.ValorCelula = oItem.dthValidacaoRT
                    End If
                Case "Identificacao"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(oItem.indImpressaoEtiqueta)
                Case "Observacoes"
                    e.ValorCelula = oItem.observacao
                Case "colDesmonte"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(oItem.indDesmontado)
                    ' The check relies on BuscaDescricaoSimNao returning the text "Sim" for a
                    ' dismantled piece.
                    If e.ValorCelula = "Sim" Then
                        destacarDesmontadosTotal(dtgEstoque.ItemED.Count - 1, dtgEstoque.Colunas.Count - 1)
                    End If
                Case "colReserva"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(oItem.indReservado)
                    If e.ValorCelula = "Sim" Then
                        destacarReservados(dtgEstoque.ItemED.Count - 1, dtgEstoque.Colunas.Count - 1)
                    End If
                Case "colRecond"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(oItem.indRecond)
                    ' The recond highlight depends on fitness and reservation, not on indRecond.
                    ' Only an exact "N" in both fields triggers it.
                    If oItem.indAptaReposicao = "N" And oItem.indReservado = "N" Then
                        destacarRecond(dtgEstoque.ItemED.Count - 1, dtgEstoque.Colunas.Count - 1)
                    End If
            End Select
            oItem = Nothing
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears either the from/to range boxes or the sequential combo, depending on the code type.
    ''' Any other tpCodEstoque value changes nothing.
    ''' </summary>
    Private Sub LimparCodEstoque(ByVal tpCodEstoque As tpCodEstoque)
        If tpCodEstoque = tpCodEstoque.Sequencial Then
            txtEstoqueSeqDe.Text = ""
            txtEstoqueSeqAte.Text = ""
        ElseIf tpCodEstoque = tpCodEstoque.SequencialCdv Then
            cbEstoqueSequencial.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Leaving the sales invoice number or series box discards the current results, so the grid
    ''' never shows rows from an old filter. Typed text also deselects the "baixado" combo, which
    ''' keeps the two filter styles exclusive.
    ''' </summary>
    Private Sub ClearNFVBaixado() Handles txtNumeroNfeVenda.Leave, txtSerieNfeVenda.Leave
        Try
            If dtgEstoque.ContaItens > 0 Then
                dtgEstoque.ListClear()
                dtgEstoque.ContadorPlural = "itens listados"
            End If
            If Not String.IsNullOrEmpty(txtNumeroNfeVenda.Text.Trim) Or Not String.IsNullOrEmpty(txtSerieNfeVenda.Text.Trim) Then
                cbNFVBaixado.SelectedIndex = -1
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This is the counterpart of ClearNFVBaixado: choosing a "baixado" option empties the invoice
    ''' number and series boxes and also clears any listed results.
    ''' </summary>
    Private Sub ClearNFVNumeroSerie() Handles cbNFVBaixado.SelectedValueChanged, cbNFVBaixado.Leave
        Try

            If dtgEstoque.ContaItens > 0 Then
                dtgEstoque.ListClear()
                dtgEstoque.ContadorPlural = "itens listados"
            End If
            If Not String.IsNullOrEmpty(cbNFVBaixado.Text) Then
                txtNumeroNfeVenda.Text = String.Empty
                txtSerieNfeVenda.Text = String.Empty
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnMaisFiltros_Click(sender As Object, e As EventArgs) Handles Me.clickMaisFiltros
        Try

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
