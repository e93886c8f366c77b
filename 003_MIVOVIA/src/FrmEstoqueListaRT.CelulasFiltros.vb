' Turns each stock record into display text for the stock grid and keeps the search filters
' consistent with one another. The grid raises CellAddValue once per cell with the row's record,
' and the handler formats numbers, codes and flags by column name. It also asks the highlight
' routines to colour rows that are dismantled, reserved or not fit for replacement. The sale-note
' filter has two forms, number/series fields and a yes/no combo, and using one clears the other
' and empties the grid so stale results are not shown. Choosing a vehicle type switches component
' entry between a filtered combo and a free text box.
Imports NorteNix.Util
Imports SELTETOR.CCdvGen
Partial Public Class FrmEstoqueListaRT
    Inherits System.Windows.Forms.Form

    Public Delegate Sub clickMaisFiltrosEventHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Columns not named here keep whatever value the grid supplied. Any exception goes to
    ''' trataErro, so a bad record does not break the rest of the fill.
    ''' </summary>
    Private Sub dtgEstoque_CellAddValue(sender As Object, e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgEstoque.CellAddValue
        Try
            Dim objeto As SELTETOR.CdvEstoqueSoapWS.estoqueVO
            objeto = e.ObjetoED

            Select Case e.ColunaED.Name
                Case "colCPFCNPJ"
                    e.ValorCelula = CCdvGen.formataDocumento(objeto.tpPessoaEntrada, objeto.nroCnpjcpfEntrada)
                Case "colOriginario"
                    ' A zero or negative origin sequence shows as blank rather than "0".
                    e.ValorCelula = IIf(objeto.nroSequencialCdvOrigem > 0, objeto.nroSequencialCdvOrigem.ToString, "")
                Case "colComponente"
                    e.ValorCelula = IIf(chkNomeReduzido.Checked, objeto.nomeReduzido, objeto.nomeComponente)
                Case "colMarcaModelo"
                    ' The slash appears only when both parts exist, so "Fiat" and "Uno" give
                    ' "Fiat/Uno", and "Fiat" alone gives "Fiat".
                    e.ValorCelula = objeto.nomeMarca & IIf(Not String.IsNullOrEmpty(objeto.nomeMarca) AndAlso _
                                                           Not String.IsNullOrEmpty(objeto.nomeModelo), "/", "") & objeto.nomeModelo
                Case "colModeloAno"
                    e.ValorCelula = IIf(objeto.ano > 0, objeto.ano.ToString, "")
                Case "colNFCompra"
                    ' With informed number 123, entry 45 and series "1" this gives "123/45/1". An
                    ' integer's ToString is never empty, so the second slash depends only on the
                    ' series; with an empty series the result is "123/45".
                    If objeto.nroNumeroEntrada > 0 Then
                        e.ValorCelula = objeto.nroNumeroInformadoCdvEntrada & "/" & IIf(objeto.nroNumeroEntrada > 0, objeto.nroNumeroEntrada.ToString, "") & _
                                        IIf(Not String.IsNullOrEmpty(objeto.nroNumeroEntrada.ToString) AndAlso _
                                            Not String.IsNullOrEmpty(objeto.nroSerieEntrada), "/", "") & objeto.nroSerieEntrada
                    Else
                        e.ValorCelula = ""
                    End If
                Case "colNFRetorno"
                    ' The return note is tested by its Specified flag, not by a positive number,
                    ' so a specified note numbered 0 still shows its informed number and a slash.
                    If objeto.nroIntNotaFiscalRetornoSpecified Then
                        e.ValorCelula = objeto.nroNumeroInformadoNfRetorno & "/" & IIf(objeto.nroNumeroNfRetorno > 0, objeto.nroNumeroNfRetorno.ToString, "") & _
                                        IIf(Not String.IsNullOrEmpty(objeto.nroNumeroNfRetorno.ToString) AndAlso _
                                            Not String.IsNullOrEmpty(objeto.nroSerieNfRetorno), "/", "") & objeto.nroSerieNfRetorno
                    Else
                        e.ValorCelula = ""
                    End If
                Case "colSitEstoque"
                    e.ValorCelula = BuscaDescricaoSituacaoPeca(objeto.codSitPecaEstoque)
                Case "colSituacao"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSituacao(objeto.tpSituacao)
                Case "nfSaida"
                    ' Number 10 with series "A" gives "10/A". With no number, only the series is
                    ' shown and no slash.
                    e.ValorCelula = IIf(objeto.nroNumeroSaida > 0, objeto.nroNumeroSaida.ToString, "") & _
                                    IIf(objeto.nroNumeroSaida > 0 AndAlso Not String.IsNullOrEmpty(objeto.nroSerieSaida), "/", "") & objeto.nroSerieSaida
                Case "Acoplado"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(objeto.indAcoplado)
                Case "colDtValidacaoDT"
                    ' When the RT registration is empty the cell is not assigned and keeps its
                    ' incoming value.
                    If objeto.nroRgRT <> String.Empty Then e.ValorCelula = objeto.dthValidacaoRT
                Case "colValidacaoRT"
                    If objeto.tpValidacaoRT <> String.Empty Then
                        ' A code other than S, R, P or N leaves the cell unassigned.
                        Select Case objeto.tpValidacaoRT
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
                Case "Identificacao"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(objeto.indImpressaoEtiqueta)
                Case "Observacoes"
                    e.ValorCelula = objeto.observacao
                Case "colDesmonte"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(objeto.indDesmontado)
                    ' The row index is ItemED.Count - 1, the last item in the list. This relies on
                    ' the grid raising CellAddValue while the row being filled is the most
                    ' recently appended one. The column count minus one is passed as the last
                    ' column to colour.
                    If e.ValorCelula = "Sim" Then destacarDesmontadosTotal(dtgEstoque.ItemED.Count - 1, dtgEstoque.Colunas.Count - 1)
                Case "colReserva"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(objeto.indReservado)
                    If e.ValorCelula = "Sim" Then destacarReservados(dtgEstoque.ItemED.Count - 1, dtgEstoque.Colunas.Count - 1)
                Case "colRecond"
                    e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(objeto.indRecond)
                    ' This highlight depends on the replacement and reserved flags both being "N",
                    ' not on the recond flag shown in the cell. And evaluates both sides.
                    If objeto.indAptaReposicao = "N" And objeto.indReservado = "N" Then destacarRecond(dtgEstoque.ItemED.Count - 1, dtgEstoque.Colunas.Count - 1)
            End Select
            objeto = Nothing
        Catch ex As Exception
            trataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' On leaving the sale-note control, results are cleared and the counter text is reset. Any
    ''' typed number or series clears the yes/no combo, so both filter forms are never active
    ''' together.
    ''' </summary>
    Private Sub ClearNFVBaixado() Handles CdvNotaFiscalVenda.Leave
        Try
            If dtgEstoque.ContaItens > 0 Then
                dtgEstoque.ListClear()
                dtgEstoque.ContadorPlural = "itens listados"
            End If

            If Not String.IsNullOrEmpty(CdvNotaFiscalVenda.Numero) Or Not String.IsNullOrEmpty(CdvNotaFiscalVenda.Serie) Then
                cbNFVBaixado.SelectedIndex = -1
            End If
        Catch ex As Exception
            trataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of ClearNFVBaixado. Because it also runs on SelectedValueChanged, picking a value at
    ''' once clears the number and series fields.
    ''' </summary>
    Private Sub ClearNFVNumeroSerie() Handles cbNFVBaixado.Leave, cbNFVBaixado.SelectedValueChanged
        Try
            If dtgEstoque.ContaItens > 0 Then
                dtgEstoque.ListClear()
                dtgEstoque.ContadorPlural = "itens listados"
            End If

            If Not String.IsNullOrEmpty(cbNFVBaixado.Text) Then
                CdvNotaFiscalVenda.Numero = String.Empty
                CdvNotaFiscalVenda.Serie = String.Empty
            End If
        Catch ex As Exception
            trataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter selects the whole text, so the next keystrokes replace the sequence instead of
    ''' appending to it.
    ''' </summary>
    Private Sub cbEstoqueSequencial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbEstoqueSequencial.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                cbEstoqueSequencial.SelectionStart = 0
                cbEstoqueSequencial.SelectionLength = cbEstoqueSequencial.Text.Length
            End If
        Catch ex As Exception
            trataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With an empty grid the box is forced back to unchecked. That assignment raises this event
    ''' again, which ends here because the count is still zero. Otherwise rows 0 to count-1 are
    ''' selected or cleared.
    ''' </summary>
    Private Sub chkMarcarTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMarcarTodos.CheckedChanged
        If dtgEstoque.ContaItens = 0 Then
            chkMarcarTodos.Checked = False
        Else
            If chkMarcarTodos.Checked Then
                dtgEstoque.SelecionarLinha(0, dtgEstoque.ContaItens - 1)
            Else
                dtgEstoque.LimparSelecaoLinhas()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A positive type code loads that type's active components into a list-only combo and hides
    ''' the text box. Otherwise the combo is emptied and free text entry returns, starting blank.
    ''' </summary>
    Private Sub CdvVeiculo_TrocaTipoVeiculo(ByVal sender As Object, ByVal e As System.EventArgs) Handles CdvVeiculo.TrocaTipoVeiculo

        If CdvVeiculo.Cod_TipoVeiculo > 0 Then

            Dim tipo As New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED
            tipo.codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo
            tipo.codTipoVeiculoSpecified = True

            montaComboComponente(cbEstoqueComponente, tipo, True, SELTETOR.tpSituacao.Ativos, True)
            cbEstoqueComponente.Visible = True
            cbEstoqueComponente.DropDownStyle = ComboBoxStyle.DropDownList
            txtEstoqueComponente.Visible = False
            txtEstoqueComponente.Text = String.Empty

        Else

            cbEstoqueComponente.Clear()

            txtEstoqueComponente.Text = String.Empty
            txtEstoqueComponente.Visible = True
            cbEstoqueComponente.Visible = False
        End If

    End Sub

    Private Sub cbEstoqueComponente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbEstoqueComponente.KeyDown
        Try
            ' Enter is suppressed so the combo does not act on it. All other keys pass through.
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
            Else
                e.SuppressKeyPress = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cbNFVBaixado_TextChanged(sender As Object, e As EventArgs) Handles cbNFVBaixado.SelectedIndexChanged, cbInaptas.SelectedIndexChanged
        Try
            ' Also runs when cbInaptas changes, but it only reads cbNFVBaixado. The number/series
            ' fields are disabled exactly when that combo holds the "Não" description.
            If cbNFVBaixado.Value = CCdvGen.EnumDescription(SELTETOR.tpIndSimNao.Nao) Then CdvNotaFiscalVenda.DesabilitaCampos = True Else CdvNotaFiscalVenda.DesabilitaCampos = False
        Catch ex As Exception
            trataErro(ex)
        End Try
    End Sub

    Private Sub cbSituacaoEtiqueta_TextChanged(sender As Object, e As EventArgs) Handles cbSituacaoEtiqueta.TextChanged
        ' When the label situation is Impressao, the coupled combo is set to its third item. What
        ' that item means depends on the combo's item order.
        If cbSituacaoEtiqueta.Value = SELTETOR.tpCodSitEtiqueta.Impressao Then
            cbAcoplado.SelectedIndex = 2
        End If
    End Sub
End Class
