' Manages a tree of component rows kept in g_Rows and drawn as stacked controls inside panTVGRows,
' under a two-level column header built in panTVGColumns. Salvar runs validation twice and passes
' the rows to salvaLinhas. When stock entries exist and the user confirms the conference dialog,
' it sends them to the stock SOAP service and then locks every row as saved. Adding, removing or
' expanding rows recomputes each row's Top so rows stack without gaps, and atualizaLayout then
' refreshes the scroll bar and column sizes. Recursive helpers walk LinhasFilhas to count rows,
' find errors, draw tree icons and remove child controls.
Imports System.Web.Services
Imports System.Web.Services.Protocols

Imports Teltalix.Infra.Servico.Cliente

Partial Public Class CdvTVGComponentePassivo
	Inherits System.Windows.Forms.UserControl


#Region " Métodos Públicos "
	''' <summary>
	''' Returns True only when the stock service was actually called. It returns False for an
	''' existing error, failed validation, no stock entries, no high-quantity alert, or a cancelled
	''' dialog.
	''' </summary>
	Public Function Salvar() As Boolean
		Try
			If Me.ErroExiste Then Return False

			' The counter and entry list are reset so the checks below see only what gets set
			' after this point.
			m_iQtdRegSalvosJava = 0
			m_listEstoqueEntrada = Nothing

			If Not validaDadosInformados(g_Rows) Then
				Return False
			End If

			' The second validation pass uses the extra True flag, and either pass failing stops
			' the save.
			If Not validaDadosInformados(g_Rows, True) Then
				Return False
			End If

			MantemComponentePassivo.mantemListaRows = g_Rows
			If (salvaLinhas(g_Rows)) Then
				If (m_listEstoqueEntrada IsNot Nothing AndAlso m_listEstoqueEntrada.Length > 0) Then
					' A false alert result ends the save without calling the service.
					If CBool(alertarQuantidadesElevadas()) Then
						Dim frmEstoque As New FrmEstoqueEntradaConferencia(m_listEstoqueEntrada)
						frmEstoque.ShowDialog(Parent)

						' valida confirmação
						If (frmEstoque.Prosseguir) Then
							Dim CdvEstoqueWS As CdvEstoqueSoapWS.EstoqueSoapClient
							CdvEstoqueWS = CType(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)
							' Stores the count of saved records returned by the service.
							m_iQtdRegSalvosJava = CdvEstoqueWS.salvarPorComponenteEstoquePassivo(m_listEstoqueEntrada, NorteNix.Servidor.FunServ.getMTM.Cliente)
							MarcarLinhasSalvas()
							Return True
						End If
					End If
				End If
			End If

			Return False
		Catch ex As Exception
			' Server messages are sorted by their content. Here '#' marks line breaks for display.
			If (ex.Message.Contains("#")) Then
				CCdvGen.Aviso(ex.Message.Replace("#", vbNewLine), "Salvar Estoque por Componente",
							 MsgBoxStyle.Exclamation)
			ElseIf (ex.Message.IndexOf("(") > 1 AndAlso IsNumeric(ex.Message.Substring(ex.Message.IndexOf("(") + 1, 1))) Then
				CCdvGen.Aviso(MarcaErroComponente(ex.Message), "Salvar Estoque por Componente",
								 MsgBoxStyle.Exclamation)
			ElseIf (ex.Message.Contains("Limite de componentes")) Then
				CCdvGen.Aviso(ex.Message, "Salvar Estoque por Componente",
							 MsgBoxStyle.Information)
			ElseIf (ex.Message.Contains("expirado")) Then
				CCdvGen.Aviso(ex.Message.Replace("Erro:", vbNewLine), "Salvar Estoque por Componente",
					 MsgBoxStyle.Exclamation)
			Else
				' Messages matching none of the patterns are rethrown to the caller. Every handled
				' one ends in a warning and False.
				Throw New Exception(ex.Message, ex)
			End If
			Return False
		End Try
	End Function

    ''' <summary>
    ''' Copies the group number onto the row and all of its descendants. The row reference itself is
    ''' never replaced.
    ''' </summary>
    Private Sub ReordernarGrupo(ByRef Row As TVGRow, ByVal novoNumero As Long)
        Try
            Row.NroIntGrupoComponenteSalvar = novoNumero

            If (Row.LinhasFilhas IsNot Nothing) Then
                For Each linha As TVGRow In Row.LinhasFilhas
                    ReordernarGrupo(linha, novoNumero)
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

	''' <summary>
	''' Checks only the top-level rows. It raises True on the first selected one, otherwise False,
	''' and raises nothing when g_Rows is Nothing.
	''' </summary>
	Public Sub VerificaSelecao()
		Try
			If (g_Rows IsNot Nothing) Then
				For Each row As TVGRow In g_Rows
					If row.Selecionada Then
						RaiseEvent EstadoAlterado(True)
						Exit Sub
					End If
				Next
				RaiseEvent EstadoAlterado(False)
			End If
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	''' <summary>
	''' Example: "Valor acima (457)" is cut at the last ')' to "Valor acima (457". The text after
	''' the first '(' gives 457, and the text before the last '(' is trimmed to "Valor acima". If
	''' the number text does not parse, the component number stays 0.
	''' </summary>
	Public Function MarcaErroComponente(ByVal sMsgErroMarcar As String) As String
		Try
			sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf(")"))
			Dim nroIntComponente As Long
			Long.TryParse(sMsgErroMarcar.Substring(sMsgErroMarcar.IndexOf("(") + 1), nroIntComponente)
			sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf("(")).Trim

			Dim objTVGRow As TVGRow
			objTVGRow = componenteBuscar(nroIntComponente, g_Rows)
			If objTVGRow IsNot Nothing Then
				objTVGRow.ErroAdicionar(sMsgErroMarcar)
			End If
			' Returns the message without the number, and that text is what Salvar shows.
			Return sMsgErroMarcar
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	''' <summary>
	''' Depth-first search in which a parent is tested before its children. A row with the matching
	''' component but a zero selected total is skipped, though its children are still searched.
	''' </summary>
	Private Function componenteBuscar(ByVal nroIntComponente As Long, ByVal tRows As List(Of ICdvTVGRow)) As TVGRow
		Dim tVGRow As TVGRow = Nothing
		For Each linhaRow As TVGRow In tRows
			If linhaRow.ComponenteED.nroIntComponente = nroIntComponente AndAlso linhaRow.ValorTotalSelecionado > 0 Then
				Return linhaRow
			End If
			If linhaRow.LinhasFilhas IsNot Nothing Then
				tVGRow = componenteBuscar(nroIntComponente, linhaRow.LinhasFilhas)
				If tVGRow IsNot Nothing Then
					Return tVGRow
				End If
			End If
		Next linhaRow
		Return Nothing
	End Function

	''' <summary>
	''' Errors are shown as a message box and not rethrown, so Salvar still returns True afterwards.
	''' </summary>
	Public Sub MarcarLinhasSalvas()
		Try
			For Each linha As TVGRow In g_Rows
				Call MarcarLinhasSalvas(linha)
			Next
		Catch ex As Exception
			MsgBox("erro marcar linha 1")
		End Try
	End Sub

	''' <summary>
	''' Flags the row as saved and read-only and disables its checkbox and value cells, then repeats
	''' for every descendant.
	''' </summary>
	Public Sub MarcarLinhasSalvas(ByRef RowSalva As TVGRow)
		Try
			RowSalva.LinhaSalva = True
			RowSalva.SomenteLeitura(True)

			If (RowSalva.Controls IsNot Nothing) Then
				For Each itemLinha In RowSalva.Controls
					If TypeOf (itemLinha) Is TVGRow.CheckBoxCell Then
						CType(itemLinha, TVGRow.CheckBoxCell).Enabled = False
					ElseIf TypeOf (itemLinha) Is TVGRow.ValueBoxCell Then
						CType(itemLinha, TVGRow.ValueBoxCell).Enabled = False
					End If
				Next
			End If

			If (RowSalva.LinhasFilhas IsNot Nothing) Then
				For Each linha As TVGRow In RowSalva.LinhasFilhas
					Call MarcarLinhasSalvas(linha)
				Next
			End If
		Catch ex As Exception
			MsgBox("erro marcar linha 2")
		End Try
	End Sub
#End Region

#Region " Métodos Públicos "
	''' <summary>
	''' Remove todas as linhas selecionadas na lista, passadas por parâmetro
	''' </summary>
	Public Sub RemoveCheckedRows()
		Try
			Dim bLinhaRemovida As Boolean = False
			Dim objLinhaFocar As ICdvTVGRow = Nothing

			If g_Rows IsNot Nothing AndAlso Me.ContaLinhas > 0 Then
				Dim iLastRow As Integer = g_Rows.Count - 1

				' Walks backwards so removing an item does not shift rows that have not yet been
				' visited.
				For i As Integer = iLastRow To 0 Step -1
					Dim row As TVGRow = CType(g_Rows.Item(i), TVGRow)
					If (row.Selecionada) Then
						row.ErroRemover(tpColuna.BtnMsg)
						row.ErroRemover(tpColuna.Valor)
						' Child row controls are taken off the panel before the parent row itself.
						linhasFilhasRemover(row)
						panTVGRows.Controls.Remove(row)
						g_Rows.Remove(row)
						bLinhaRemovida = True
						' The barcode entry is keyed by the removed row's LineIndex.
						If (m_ListaCodBarras.ContainsKey(row.LineIndex)) Then
							m_ListaCodBarras.Remove(row.LineIndex)
						End If
					Else
						' Picks the row to focus afterwards. Before the first removal each
						' unselected row replaces the candidate, and after a removal an existing
						' candidate is kept. With rows 0–4 and row 2 selected, row 3 is focused.
						' If the last row is selected, the row just above it is focused.
						If objLinhaFocar Is Nothing Or Not bLinhaRemovida Then
							objLinhaFocar = row
						End If
					End If
				Next
			End If

			If bLinhaRemovida Then
				' Restacks the panel controls from Y 0, each placed directly below the previous
				' one. Backgrounds alternate between Window and Control.
				For iRow As Integer = 0 To ContaLinhas - 1
					If iRow = 0 Then
						panTVGRows.Controls(iRow).Location = New Point(panTVGRows.Controls(iRow).Location.X, 0)
					Else
						panTVGRows.Controls(iRow).Location = _
								New Point(panTVGRows.Controls(iRow).Location.X,
										  panTVGRows.Controls(iRow - 1).Location.Y +
										  panTVGRows.Controls(iRow - 1).Size.Height)
					End If
					panTVGRows.Controls.Item(iRow).BackColor = CType(IIf(iRow Mod 2 = 0, SystemColors.Window, SystemColors.Control), Color)
				Next

				atualizaLayout()

				If (objLinhaFocar IsNot Nothing) Then
					objLinhaFocar.ControleFocar(True, tpColuna.NF)
				Else
					ControleFocarPrimeiro()
				End If
			End If
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	''' <summary>
	''' Retorna o Top do próximo irmão.
	''' </summary>
	''' <returns>Integer</returns>
	Public Function NextTopLinhasFilhas(ByVal Linha As TVGRow) As Integer
		' Returns the height a row's subtree occupies, which is its own height plus its
		' descendants' heights. Example: a 22-pixel row with two childless 22-pixel children gives
		' 66.
		Try
			NextTopLinhasFilhas = CType(Linha, TVGRow).Height

			If (CType(Linha, TVGRow).LinhasFilhas IsNot Nothing) Then
				For Each itemLinhaFilha As TVGRow In CType(Linha, TVGRow).LinhasFilhas
					NextTopLinhasFilhas += NextTopLinhasFilhas(itemLinhaFilha)
				Next
			End If

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	Public Sub AddChildRow(ByRef ParentRow As TVGRow, ByVal listaFilhos() As CdvComponenteSoapWS.componenteHierarquicoVO)
		Try
			If (listaFilhos IsNot Nothing) Then
				For Each componenteED As CdvComponenteSoapWS.componenteHierarquicoVO In listaFilhos
					' True when top-level rows exist below the parent, so the new child must be
					' placed explicitly and the rows below pushed down.
					Dim bInserirNoFinal As Boolean = (ParentRow.Top < CType(g_Rows(g_Rows.Count - 1), TVGRow).Top)
					Dim iNewTop As Integer = 0

					If bInserirNoFinal Then
						' Measures the subtree of the parent, or of the parent's parent, before
						' the child is added. Adding that subtree's Top gives its current bottom:
						' Top 44 plus subtree 66 puts the child at 110.
						iNewTop = NextTopLinhasFilhas(IIf(ParentRow.LinhaPai Is Nothing, ParentRow, ParentRow.LinhaPai))

						If ParentRow.LinhaPai Is Nothing Then
							iNewTop += ParentRow.Top
						Else
							iNewTop += CType(ParentRow.LinhaPai, TVGRow).Top
						End If
					End If

					' A component number of zero marks a new component, so it inherits the
					' parent's number.
					If componenteED.nroIntComponentePai = 0 Then   ' teste para componente novo
						componenteED.nroIntComponentePai = ParentRow.ComponenteED.nroIntComponente 'raiz 
					End If

					Dim AddedRow As TVGRow = CType(_addRow(ParentRow, componenteED), TVGRow)

					If bInserirNoFinal Then
						AddedRow.Top = iNewTop
						' Shifts the top-level rows that follow that subtree, starting right below
						' the new child.
						ReordenaLinhas(IIf(ParentRow.LinhaPai Is Nothing, ParentRow, ParentRow.LinhaPai),
									   AddedRow.Top + AddedRow.Height)
					End If

					If (componenteED.listaFilhos IsNot Nothing) Then
						' Adds the child's own children under the row just created, so the whole
						' hierarchy is built depth-first.
						AddChildRow(AddedRow, componenteED.listaFilhos)
					End If
				Next
			End If

			atualizaLayout()
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	''' <summary>
	''' Finds ParentRow by reference among top-level rows only. If it is not found, nothing moves.
	''' Otherwise each later row is placed at the running bottom of the previous one.
	''' </summary>
	Public Sub ReordenaLinhas(ByVal ParentRow As TVGRow, ByVal iNextTop As Integer)
		Try
			If (g_Rows IsNot Nothing AndAlso g_Rows.Count > 0) Then

				Dim RowIndex As Integer = g_Rows.FindIndex(Function(x As ICdvTVGRow) x Is ParentRow)

				If (RowIndex > -1) Then
					For i As Integer = (RowIndex + 1) To (g_Rows.Count - 1)
						CType(g_Rows(i), TVGRow).Top = iNextTop
						iNextTop = CType(g_Rows(i), TVGRow).Top + CType(g_Rows(i), TVGRow).Height
					Next
				End If
			End If
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	Public Sub AddRow(Optional ByVal copyRow As Boolean = False)
		Try
			' addMyRow incrementa a lista, portanto se estiver vazia inicializa.
			Dim row As ICdvTVGRow = addMyRow(copyRow)
			atualizaLayout()
			' Focuses the barcode column when barcode checking is on, otherwise the invoice
			' column.
			row.ControleFocar(True, IIf(m_bCheckCodBarras, tpColuna.CodBarra, tpColuna.NF))
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	''' <summary>
	''' Focamos primeira linha da componentes na tela 
	''' </summary>
	''' <remarks></remarks> 
	Public Sub ControleFocarPrimeiro()
		If Me.ContaLinhas > 0 Then
			g_Rows(0).ControleFocar(False, IIf(m_bCheckCodBarras, tpColuna.CodBarra, tpColuna.NF))
		End If
	End Sub
#End Region

#Region " Métodos Protegidos "
	''' <summary>
	''' Returns the largest Bottom among Panel controls in the row panel, or 0 when there are none.
	''' </summary>
	Private Function ObtemPosicaoBottomUltimaLinha() As Integer
		Try
			If panTVGRows.Controls Is Nothing Then
				Return 0
			End If
			Dim PosicaoBottom As Integer = 0

			For Each curControl In panTVGRows.Controls
				If TypeOf (curControl) Is Panel Then
					Dim curPanel As Panel = DirectCast(curControl, Panel)

					PosicaoBottom = CType(IIf(curPanel.Bottom > PosicaoBottom, curPanel.Bottom, PosicaoBottom), Integer)
				End If
			Next

			Return PosicaoBottom
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	''' <summary>
	''' Depth-first; stops at the first row reporting an error.
	''' </summary>
	Private Function buscaErros(ByVal Rows As List(Of ICdvTVGRow)) As Boolean
		Try
			For Each linha As TVGRow In Rows
				If (linha.ErroExiste) Then
					Return True
				End If

				If (linha.LinhasFilhas IsNot Nothing) Then
					If (buscaErros(linha.LinhasFilhas)) Then
						Return True
					End If
				End If
			Next

			Return False
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function
#End Region

#Region " Métodos Privados "
	''' <summary>
	''' Counts rows including all descendants. Two rows, where the first has three childless
	''' children, give 2 + 3 = 5.
	''' </summary>
	Private Function linhasSomar(ByVal Rows As List(Of ICdvTVGRow)) As Integer
		Try
			linhasSomar = Rows.Count
			For Each linha As TVGRow In Rows
				If (linha.LinhasFilhas IsNot Nothing) Then
					linhasSomar += linhasSomar(linha.LinhasFilhas)
				End If
			Next
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	''' <summary>
	''' Column order sets each column's Left, because every column is placed after the previous one.
	''' A zero width hides a column, so the barcode column only shows when barcode checking is on.
	''' The last four columns are grouped under situation headers.
	''' </summary>
	Private Function addColumns() As Boolean
		Try
			clearColumns()
			addColumn(String.Empty, tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, c_ColSelecionar)
			addColumn("Código de Barras", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada,
					  IIf(m_bCheckCodBarras, c_QtdMaxComponentes, 0))
			addColumn("Código NF", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, 80)
			addColumn("Placa/Chassi", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, c_ColPlaca)
			addColumn("Tipo Veículo", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, 80)
			addColumn(String.Empty, tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, c_ColPesquisaModelo)
			addColumn("Marca", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, 70)
			addColumn("Modelo", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, 80)
			addColumn("Ano", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, c_ColAno)
			addColumn("Componente", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, 90)
			addColumn("Acoplado", tpCodSitPecaEstoque.Aceito, tpIndAcoplada.Acoplada, c_ColValor)
			addColumn("Avulso", tpCodSitPecaEstoque.Aceito, tpIndAcoplada.Desacoplada, c_ColValor)
			addColumn("Acoplado", tpCodSitPecaEstoque.NaoAceito, tpIndAcoplada.Acoplada, c_ColValor)
			addColumn("Avulso", tpCodSitPecaEstoque.NaoAceito, tpIndAcoplada.Desacoplada, c_ColValor)
			g_LoadedColumns = ContaColunas > 0
			Return True
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	Private Function addColumn(ByVal Text As String, ByVal codSitPeca As tpCodSitPecaEstoque, ByVal indAcoplada As tpIndAcoplada, Optional ByVal iWidthInicial As Integer = 0) As TVGColumn
		Try
			Dim objColumn As New TVGColumn(Text, codSitPeca, indAcoplada, ContaColunas, iWidthInicial)
			' Columns with no initial width are invisible.
			objColumn.isVisible = (iWidthInicial > 0)
			Dim objGroup As TVGColumn = Nothing

			If codSitPeca <> tpCodSitPecaEstoque.ND Then
				' If a column with the same situation and coupling already exists, the new column
				' joins that column's group and widens it. Otherwise a new header column is
				' created.
				If (g_Columns.Exists(Function(x As TVGColumn) tpCodSitPecaEstoque.ND <> codSitPeca AndAlso x.codSitPeca = codSitPeca AndAlso x.indAcoplada = indAcoplada)) Then
					objGroup = g_Columns.Find(Function(x As TVGColumn) tpCodSitPecaEstoque.ND <> codSitPeca AndAlso x.codSitPeca = codSitPeca AndAlso x.indAcoplada = indAcoplada)
					If objGroup IsNot Nothing Then
						objGroup.Width += iWidthInicial
						objColumn.Grupo = objGroup
						objGroup = Nothing
					End If

				Else
					objGroup = New TVGColumn(CCdvGen.EnumDescription(codSitPeca), codSitPeca, indAcoplada, 0, iWidthInicial, True)
					' The new header sits 2 pixels right of the last column and fills the top half
					' of the header panel.
					objGroup.Left = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width + 2
					objGroup.Top = 0
					objGroup.Height = CInt(panTVGColumns.Height / 2)
				End If
				' definimos o tamanho da linha
				objColumn.Top = (If(objGroup IsNot Nothing, objGroup.Height, objColumn.Grupo.Height)) - 2
				objColumn.Height = CInt(panTVGColumns.Height / 2 + 2)

			Else
				objColumn.Height = panTVGColumns.Height
				objColumn.Top = 0
			End If

			If g_Columns.Count > 0 Then
				If objGroup IsNot Nothing Then
					objColumn.Left = objGroup.Left
					' A new header is added before its first column, and that column starts at the
					' header's Left.
					add(objGroup)
					objColumn.Grupo = objGroup
				Else
					objColumn.Left = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width
					' Ungrouped columns get a 1-pixel gap from the previous column.
					If Not objColumn.Agrupado Then objColumn.Left += 1
				End If
			Else
				objColumn.Left = 0
			End If

			add(objColumn)
			Return objColumn
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	Private Function checkScroll() As Boolean
		Try
			Dim bScrollEnableWidth As Boolean = False

			' The flag prevents re-entry while the panel and scroll bar are being resized.
			If Not g_IsSizingRows Then
				g_IsSizingRows = True
				' When the rows do not fit below the header, the panel grows to hold them all. The
				' scroll range starts just above the header bottom so the first row can scroll
				' into view.
				If ContaLinhas * c_RowHeight > Me.Height - panTVGColumns.Height Then
					panTVGRows.Height = ContaLinhas * c_RowHeight + panTVGColumns.Bottom
					vsbTVG.Visible = True
					vsbTVG.Maximum = panTVGRows.Height
					vsbTVG.Minimum = -(panTVGColumns.Bottom + 1)
					vsbTVG.LargeChange = 44
					vsbTVG.SmallChange = c_RowHeight
				Else
					panTVGRows.Height = Me.Height - panTVGColumns.Height
					panTVGRows.Top = panTVGColumns.Bottom + 1
					vsbTVG.Visible = False
				End If
				g_IsSizingRows = False
			End If

			Return bScrollEnableWidth
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	Private Sub atualizaLayout(Optional ByVal bSomenteScroll As Boolean = False)
		' Layout is updated only when rows exist, but the control is refreshed in every case.
		g_LoadedRows = (ContaLinhas > 0)

		If g_LoadedRows Then
			checkScroll()
			If (Not bSomenteScroll) Then resizeColunas()
		End If

		Me.Refresh()
	End Sub

	Private Function addMyRow(ByVal copyRow As Boolean) As ICdvTVGRow
		Try
			Dim NewRow As TVGRow = New TVGRow(Me, Nothing, Nothing)

			' Copying uses the first row only when it has invoice data and either a plate or
			' chassis, or both make and model. Otherwise a warning is shown and the new row stays
			' empty.
			If copyRow Then
				If (CType(g_Rows(0), TVGRow).NotaFiscalED IsNot Nothing) Then
					If (Not String.IsNullOrEmpty(g_Rows(0).Placa) OrElse Not String.IsNullOrEmpty(g_Rows(0).Chassi)) Or (CType(g_Rows(0), TVGRow).nroIntMarca > 0 AndAlso CType(g_Rows(0), TVGRow).nroIntModelo > 0) Then
						NewRow.CopiarLinha(g_Rows(0))
					Else
						CCdvGen.Aviso("Não foi possível copiar as linhas! Dados insuficientes.", Me.Text)
					End If
				End If
			End If

			add(NewRow)
			Return NewRow
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	''' <summary>
	''' Creates a row linked to its parent and component data and registers it under that parent.
	''' </summary>
	Private Function _addRow(ByRef ParentRow As TVGRow, ByVal componenteED As CdvComponenteSoapWS.componenteHierarquicoVO) As ICdvTVGRow
		Try
			Dim NewRow As TVGRow = New TVGRow(Me, ParentRow, componenteED)

			add(NewRow, ParentRow)

			Return NewRow
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	Private Sub addIcons(ByRef Rows As List(Of ICdvTVGRow))
		Try
			For Each linha As TVGRow In Rows
				If linha.TreeViewTab > 0 Then
					' Each tree level is 20 pixels of indent. A tab of 40 gives two levels: a flat
					' icon at offset 0 for the ancestor level, then at offset 20 a bottom icon if
					' the row is last among its siblings, otherwise a branch icon.
					Dim tabs As Integer = CInt(linha.TreeViewTab / 20)

					'' seta ícones nos superiores 
					For i As Integer = 1 To tabs
						If i * 20 = linha.TreeViewTab Then
							If Rows.IndexOf(linha) = (Rows.Count - 1) Then
								Dim treeIcon As New TVGRow.TreeViewIcon(CType(linha.Controls.Item(9), TVGRow.TreeViewCell), (i * 20) - 20, imgBottom)
							Else
								Dim treeIcon As New TVGRow.TreeViewIcon(CType(linha.Controls.Item(9), TVGRow.TreeViewCell), (i * 20) - 20, imgBranch)
							End If

						Else
							Dim treeIcon As New TVGRow.TreeViewIcon(CType(linha.Controls.Item(9), TVGRow.TreeViewCell), (i * 20) - 20, imgFlat)
						End If
					Next
				End If
				If linha.LinhasFilhas.Count > 0 Then
					addIcons(linha.LinhasFilhas)
				End If
			Next
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	''' <summary>
	''' Removes the controls of all descendants, deepest first. The LinhasFilhas lists and g_Rows
	''' are left untouched.
	''' </summary>
	Private Sub linhasFilhasRemover(ByRef itemRow As TVGRow)
		If (itemRow.LinhasFilhas IsNot Nothing AndAlso itemRow.LinhasFilhas.Count > 0) Then
			For Each linhaFilha As TVGRow In itemRow.LinhasFilhas
				linhasFilhasRemover(linhaFilha)

				panTVGRows.Controls.Remove(linhaFilha)
			Next
		End If
	End Sub

	''' <summary>
	''' Empties the panel, resets scrolling to its minimum and starts a new empty row list.
	''' </summary>
	Private Sub clearRows()
		Try
			g_LoadedRows = False
			' desassocia linhas
			panTVGRows.Controls.Clear()
			panTVGRows.Height = Me.Height - panTVGColumns.Height
			vsbTVG.Visible = False
			vsbTVG.Value = vsbTVG.Minimum

			g_Rows = Nothing
			g_Rows = New List(Of ICdvTVGRow)
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

#End Region

End Class
