' Handles the filter and selection events of the stock list form. Key presses on the sequence
' fields reset the stock code fields through LimparCodEstoque. The grid's OK button turns the
' selected rows into mListaEstoques and validates them, keeping the form open when validation
' fails. The vehicle type control decides whether the component filter is a combo list or free
' text. The shortcut buttons fill preset filters and then run the grid search.
Imports SELTETOR

Partial Public Class FrmEstoqueLista
	Inherits System.Windows.Forms.Form

	Public Delegate Sub clickMaisFiltrosEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

	''' <summary>
	''' Enter selects all of the text so that the next typing replaces it. Every key release, Enter
	''' included, then clears the codes for the sequencial kind.
	''' </summary>
	Private Sub cbEstoqueSequencial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbEstoqueSequencial.KeyUp
		Try
			If e.KeyCode = Keys.Enter Then
				With cbEstoqueSequencial
					.SelectionStart = 0
					.SelectionLength = .Text.Length
				End With
			End If
			LimparCodEstoque(tpCodEstoque.tpSequencial)
		Catch ex As System.Exception
			NorteNix.Util.FunGen.TrataErro(ex)
		End Try
	End Sub

	Private Sub txtEstoqueSeqDe_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEstoqueSeqDe.KeyUp
		Try
			LimparCodEstoque(tpCodEstoque.tpSeqDe)
		Catch ex As System.Exception
			NorteNix.Util.FunGen.TrataErro(ex)
		End Try
	End Sub

	''' <summary>
	''' If no row is selected, mListaEstoques is left as it was.
	''' </summary>
	Private Sub dtgEstoque_BotaoOkClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles dtgEstoque.BotaoOkClick
		Try
			Dim Indices(-1) As Integer
			dtgEstoque.RetornaIndicesSelecionados(Indices)
			If Indices.Length > 0 Then
				'sendo a unica forma, posso recriar a colecao do datagrid
				Dim Colecao As New List(Of Integer)
				For I As Integer = 0 To Indices.Length - 1 Step 1
					' CStr of an Integer is never empty, so every selected index reaches Colecao.
					If Not String.IsNullOrEmpty(CStr(Indices(I))) Then
						Colecao.Add(Integer.Parse(CStr(Indices(I))))
					End If
				Next

				mListaEstoques = ObtemListEstoqueEDPorIndice(Colecao)
				Dim sMsgErro As New System.Text.StringBuilder
				' ValidaItensParaNF gathers its messages in sMsgErro. On failure the list is
				' emptied so no rejected item stays in mListaEstoques. bCancelaUnloadAutomatico
				' keeps the form open for a new choice.
				If Not ValidaItensParaNF(mListaEstoques, sMsgErro) Then
					CCdvGen.Aviso(sMsgErro.ToString(), Me.Text, MsgBoxStyle.OkOnly)
					mListaEstoques = New List(Of CdvEstoqueSoapWS.estoqueED)
					e.bCancelaUnloadAutomatico = True
				End If
			End If
		Catch ex As Exception
			NorteNix.Util.FunGen.TrataErro(ex)
		End Try
	End Sub

	Private Sub cbMarcarTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMarcarTodos.CheckedChanged
		' With an empty grid the box is forced back to unchecked. That change raises this event
		' once more, which again finds no rows and changes nothing. With 5 rows, checking the box
		' selects rows 0 to 4.
		If dtgEstoque.ContaItens = 0 Then
			cbMarcarTodos.Checked = False
		ElseIf cbMarcarTodos.Checked = True Then
			dtgEstoque.SelecionarLinha(0, dtgEstoque.ContaItens - 1)
		Else
			dtgEstoque.LimparSelecaoLinhas()
		End If
	End Sub

	Private Sub CdvVeiculo_TrocaTipoVeiculo(ByVal sender As Object, ByVal e As System.EventArgs) Handles CdvVeiculo.TrocaTipoVeiculo
		' A positive type code loads that type's active components into a fixed drop-down list and
		' hides the text box. Otherwise the combo is cleared and free text is shown instead.
		If CdvVeiculo.Cod_TipoVeiculo > 0 Then
			Dim TipoVeiculo As New CdvComponenteSoapWS.tipoVeiculoED
			TipoVeiculo.codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo
			TipoVeiculo.codTipoVeiculoSpecified = True

			CCdvGen.montaComboComponente(cbEstoqueComponente, TipoVeiculo, True, tpSituacao.tpAtivo, True, False, False)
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

	Private Sub btnNovaPesquisa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Try
			Limpar()
		Catch ex As System.Exception
			NorteNix.Util.FunGen.TrataErro(ex)
		End Try
	End Sub

	Private Sub cbEstoqueComponente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbEstoqueComponente.KeyDown
		Try
			' Suppressing Enter stops the key from reaching the combo.
			If e.KeyCode = Keys.Enter Then
				e.SuppressKeyPress = True 'cancela tecla enter
			Else
				e.SuppressKeyPress = False 'nao cancela
			End If
		Catch
		End Try
	End Sub

	Private Sub cbSituacaoEtiqueta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSituacaoEtiqueta.TextChanged
		' A pending label situation forces cbAcoplado to index 2, the same index the shortcut
		' buttons set.
		If Me.cbSituacaoEtiqueta.Value = tpCodSitEtiqueta.tpPendente Then
			Me.cbAcoplado.SelectedIndex = 2
		End If
	End Sub

	Private Sub cbCredenciado_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCredenciado.SelectedIndexChanged
		Call CCdvGen.montaComboPatios(cbPatio, cbCredenciado.Text)
	End Sub

	''' <summary>
	''' Earlier shortcut filters are cleared first. The preset (pending label, cbAcoplado index 2,
	''' released stock, controlled) is applied and searched only when prValidacao has no entries.
	''' </summary>
	Private Sub btEtiquetasPendentesC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEtiquetasPendentesC.Click
		LimparAtalhos()
		If prValidacao.Count = 0 Then
			Me.cbSituacaoEtiqueta.Value = tpCodSitEtiqueta.tpPendente
			Me.cbAcoplado.SelectedIndex = 2
			Me.cbEstoqueSituacao.Value = tpCodSitPecaEstoque.tpLiberado
			Me.chkControlado.Checked = True
			Me.dtgEstoque.ExecutaBotaoLocalizar()
		End If
	End Sub

	''' <summary>
	''' This preset matches the pending-labels shortcut, but it filters reproved stock and leaves
	''' the label situation as it is.
	''' </summary>
	Private Sub btNaoAceitosC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNaoAceitosC.Click
		LimparAtalhos()
		If prValidacao.Count = 0 Then
			Me.cbAcoplado.SelectedIndex = 2
			Me.cbEstoqueSituacao.Value = tpCodSitPecaEstoque.tpReprovado
			Me.chkControlado.Checked = True
			Me.dtgEstoque.ExecutaBotaoLocalizar()
		End If
	End Sub

End Class
