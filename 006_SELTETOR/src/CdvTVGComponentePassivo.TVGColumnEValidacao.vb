' Defines the header buttons and part of the row panel for a grid that enters stock components. It
' also holds the grid's private routines that lay out columns, validate rows and turn rows into
' stock entries. Header buttons sit in g_Columns and panTVGColumns in the same order, and row
' cells are found by each column's Coluna index, so resizeColunas sizes the headers first and
' resizeControles then copies their positions onto every row. Validation walks top-level rows and
' their child rows and records errors on each row. salvaLinhas then builds one estoqueEntradaED
' per selected cell value, nesting child entries under their parent row's entry or, without one,
' in m_listEstoqueEntrada, which alertarQuantidadesElevadas reads afterwards to ask the user to
' confirm large quantities.
Imports System.ComponentModel
Imports NorteNix.Controls
Imports NorteNix.Util.FunGen
Imports System.Text
Imports NorteNix.Controls.Wizards.PRError
Imports SELTETOR.CdvComponenteSoapWS
Imports SELTETOR.CdvEstoqueSoapWS
Imports SELTETOR.CdvNotaFiscalSoapWS

Partial Public Class CdvTVGComponentePassivo
    Inherits System.Windows.Forms.UserControl

#Region " CLASSES"

    ''' <summary>
    ''' Header button for one grid column. It is not selectable and carries the stock situation,
    ''' coupling flag and cell index (Coluna) that row panels use to find the matching cell; a
    ''' column can act as a group header over others, or belong to one through Grupo.
    ''' </summary>
    Public Class TVGColumn
        Inherits System.Windows.Forms.Button

        Private m_codSitPecaEstoque As tpCodSitPecaEstoque
        Private m_indAcoplada As tpIndAcoplada
        Private m_coluna As Integer
        Private m_widthinicial As Integer
        ''' <summary>
        ''' Only a request to act as a group header; Agrupador also requires that the column has no
        ''' group of its own.
        ''' </summary>
        Private m_agrupador As Boolean = False
        ''' <summary>
        ''' Group header this column belongs to, Nothing for ungrouped columns; setting it turns
        ''' Agrupado on and Agrupador off.
        ''' </summary>
        Private g_colAgrupadora As CdvTVGComponentePassivo.TVGColumn = Nothing
        ''' <summary>
        ''' Logical visibility used by the layout routines, kept apart from Control.Visible; the
        ''' constructor leaves it True even when it hides a zero-width column.
        ''' </summary>
        Private m_bVisible As Boolean = True

        Public Sub New()
            Me.BackColor = System.Drawing.SystemColors.Control
            Me.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' A non-selectable header does not take focus away from the row cells when clicked.
            Me.SetStyle(ControlStyles.Selectable, False)
            Me.Cursor = Cursors.Arrow
            ' Header text that does not fit is cut with an ellipsis instead of wrapping.
            Me.AutoEllipsis = True
            Me.Margin = New Padding(0)
            Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        End Sub

        ''' <summary>
        ''' A width of zero or less hides the button; a positive width also sets a minimum size of
        ''' half the initial width.
        ''' </summary>
        Public Sub New(ByVal Text As String, ByVal codSitPecaEstoque As tpCodSitPecaEstoque, ByVal indAcoplada As tpIndAcoplada, ByVal iCol As Integer, ByVal iWidthInicial As Integer, Optional ByVal bAgrupador As Boolean = False)
            MyClass.New()
            Try
                Me.Text = Text
                m_codSitPecaEstoque = codSitPecaEstoque
                m_indAcoplada = indAcoplada
                m_coluna = iCol
                m_agrupador = bAgrupador
                m_widthinicial = iWidthInicial
                Me.Width = iWidthInicial
                If iWidthInicial > 0 Then
                    ' The division yields a Double that is converted to Integer with banker's
                    ' rounding, so widths 80 and 75 give minimum widths of 40 and 38 pixels.
                    Me.MinimumSize = New System.Drawing.Size(iWidthInicial / 2, 10)
                Else
                    Me.Visible = False
                End If
            Catch ex As Exception
                ' Rethrows with the same message and keeps the original as InnerException; the
                ' same pattern recurs throughout the file.
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public ReadOnly Property CodSitPecaEstoque() As tpCodSitPecaEstoque
            Get
                Return m_codSitPecaEstoque
            End Get
        End Property

        ''' <summary>
        ''' Second name for the same value as CodSitPecaEstoque.
        ''' </summary>
        Public ReadOnly Property codSitPeca() As tpCodSitPecaEstoque
            Get
                Return m_codSitPecaEstoque
            End Get
        End Property

        Public ReadOnly Property IndAcoplada() As tpIndAcoplada
            Get
                Return m_indAcoplada
            End Get
        End Property

        Public ReadOnly Property Coluna() As Integer
            Get
                Return m_coluna
            End Get
        End Property

        Public ReadOnly Property WidthInicial() As Integer
            Get
                Return m_widthinicial
            End Get
        End Property

        Public ReadOnly Property Agrupador() As Boolean
            Get
                ' A column flagged as group header stops acting as one once it is itself placed
                ' inside a group.
                Return g_colAgrupadora Is Nothing And m_agrupador
            End Get
        End Property

        Public ReadOnly Property Agrupado() As Boolean
            Get
                Return g_colAgrupadora IsNot Nothing
            End Get
        End Property

        ''' <summary>
        ''' Assigning a group header here makes ajustaColunaAgrupada lay this column out inside that
        ''' header's span, and resizeColunas then stops positioning it on its own.
        ''' </summary>
        Public Property Grupo() As CdvTVGComponentePassivo.TVGColumn
            Get
                Return g_colAgrupadora
            End Get
            Set(ByVal value As CdvTVGComponentePassivo.TVGColumn)
                g_colAgrupadora = value
            End Set
        End Property

        Public Property isVisible() As Boolean
            Get
                Return m_bVisible
            End Get
            Set(ByVal value As Boolean)
                m_bVisible = value
            End Set
        End Property

    End Class

    Partial Public Class TVGRow
        Inherits Panel
        Implements ICdvTVGRow

        Private m_Owner As CdvTVGComponentePassivo


        Private m_CodCredenciado As String

        ''' <summary>
        ''' Parent row of a child row; LinhaPai exposes it, and obterNotasFiscais and salvaLinha
        ''' fall back to its NotaFiscalED when the row has none.
        ''' </summary>
        Private m_linhaPai As CdvTVGComponentePassivo.TVGRow
        Private m_iIndex As Integer
        Private m_bErroSalvar As Boolean

        Private g_TreeViewTab As Integer

        Private m_bDerivadaPrincipal As Boolean

        Private m_bPrazoInclusao As Boolean

        Private m_nroIntMarca As Integer

        Private m_iCodTpVeiculo As Integer

        Private m_nroIntModelo As Integer

        Private m_nroIntComponente As Integer

        Private m_anoModelo As Long

        Private m_NroIntGrupoComponenteSalvar As Long

        Private m_VeiculoEDPlaca As CdvEstoqueSoapWS.veiculoED

        Private m_notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED

        Private m_iPrimeiroValor As Integer

        Private m_bLinhaSalva As Boolean

        Public ReadOnly Property LinhaPai() As ICdvTVGRow Implements ICdvTVGRow.LinhaPai
            Get
                Return m_linhaPai
            End Get
        End Property

        Public ReadOnly Property LineIndex() As Integer
            Get
                Return m_iIndex
            End Get
        End Property

        Public ReadOnly Property txtNF() As String
            Get
                ' Returns an empty string when the row holds too few controls to contain the NF
                ' cell.
                If Not Me.Controls Is Nothing AndAlso Me.Controls.Count > 2 Then
                    Return TryCast(Me.Controls(c_coluna_NF), CdvTVGComponentePassivo.TVGRow.TextBoxCell).Valor
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property txtCodBarras() As String
            Get
                ' Same pattern as txtNF, but requires more than three controls before reading the
                ' barcode cell.
                If Not Me.Controls Is Nothing AndAlso Me.Controls.Count > 3 Then
                    Return TryCast(Me.Controls(colCodBarra), CdvTVGComponentePassivo.TVGRow.TextBoxCell).Valor
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property txtPlaca() As String
            Get
                If Not Me.Controls Is Nothing AndAlso Me.Controls.Count > 3 Then
                    Return TryCast(Me.Controls(c_coluna_PLACA), CdvTVGComponentePassivo.TVGRow.PlacaTextCell).PlacaChassi
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property txtAno() As String
            Get
                ' The year comes from the combo cell's text, so callers compare it as a string
                ' converted to a number.
                If Not Me.Controls Is Nothing AndAlso Me.Controls.Count > 2 Then
                    Return TryCast(Me.Controls(c_coluna_ANO), CdvTVGComponentePassivo.TVGRow.ComboCell).TextValue
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property ValidarLinha() As Boolean
            Get
                ' A row counts as filled in when any of plate, brand, model, NF, year or vehicle
                ' type has a value, or when a barcode is present; a row blank everywhere except
                ' barcode 123 still returns True, and validaDadosInformados skips rows where this
                ' is False.
                Return Not (txtPlaca = String.Empty AndAlso nroIntMarca = 0 AndAlso nroIntModelo = 0 AndAlso txtNF = String.Empty AndAlso txtAno = String.Empty AndAlso CodTpVeiculo = 0) OrElse txtCodBarras <> String.Empty
            End Get
        End Property

        Public Property MontandoDetalhes() As Boolean
            Get
                Return m_MontandoDetalhes
            End Get
            Set(ByVal value As Boolean)
                m_MontandoDetalhes = value
            End Set
        End Property

        Public Property ErroSalvar() As Boolean
            Get
                Return m_bErroSalvar
            End Get
            Set(ByVal value As Boolean)
                m_bErroSalvar = value
            End Set
        End Property

        Public Property TreeViewTab() As Integer
            Get
                Return g_TreeViewTab
            End Get
            Set(ByVal value As Integer)
                g_TreeViewTab = value
            End Set
        End Property

        Public ReadOnly Property ErroExiste() As Boolean Implements ICdvTVGRow.ErroExiste
            Get
                ' Row errors are kept in m_prValRowEditing; any entry there means the row has an
                ' error.
                Return m_prValRowEditing.Count > 0
            End Get
        End Property

    End Class

#End Region

#Region " PRIVATE FUNCTIONS"

    ''' <summary>
    ''' Marks columns as not loaded first, so resizeColunas does nothing while the header panel is
    ''' empty, then empties the list and the panel together so their indexes stay aligned.
    ''' </summary>
    Private Sub clearColumns()
        Try
            g_LoadedColumns = False
            g_Columns.Clear()
            panTVGColumns.Controls.Clear()
            g_Columns = New List(Of TVGColumn)()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lays the member columns of a group header inside its span: the first member found takes the
    ''' header's full Left and Width, and each later member halves that first one and takes the
    ''' rest. Example: header Left 100, Width 81; the second member makes the first Math.Round(40.5)
    ''' = 40 (half to even) and itself gets Left 139, Width 42, overlapping the first by one pixel.
    ''' </summary>
    Private Sub ajustaColunaAgrupada(ByVal colunaAgrupadora As TVGColumn)
        Dim oCol As TVGColumn = Nothing
        For Each oColumn As TVGColumn In g_Columns
            If Not oColumn.Grupo Is Nothing AndAlso oColumn.Grupo.Equals(colunaAgrupadora) Then
                If oCol Is Nothing Then
                    oColumn.Left = colunaAgrupadora.Left
                    oColumn.Width = colunaAgrupadora.Width
                    oCol = oColumn
                Else
                    oCol.Width = Math.Round(oCol.Width / 2)
                    oColumn.Left = oCol.Left + oCol.Width - 1
                    oColumn.Width = colunaAgrupadora.Width - oCol.Width + 1
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds to g_Columns and panTVGColumns in the same order, because resizeControles reads a
    ''' header's position from panTVGColumns at the index it uses in g_Columns.
    ''' </summary>
    Private Sub add(ByVal newCol As TVGColumn)
        Try
            g_Columns.Add(newCol)
            panTVGColumns.Controls.Add(newCol)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Top-level rows go into g_Rows and child rows into their parent's child list, but every row
    ''' panel is added flat to panTVGRows, so resizeControles lays out parents and children alike.
    ''' </summary>
    Private Sub add(ByVal newRow As TVGRow, Optional ByVal Parent As TVGRow = Nothing)
        Try
            If Parent Is Nothing Then
                g_Rows.Add(newRow)
            Else
                Parent.LinhasFilhasAdicionar(newRow)
            End If
            panTVGRows.Controls.Add(newRow)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rescales the header columns to the current width of the rows panel and then aligns every
    ''' row's cells, only once columns are loaded. Widths become whole-number percentages of the old
    ''' total and are applied to the new width, and the rounding remainder goes to the Componente
    ''' column.
    ''' </summary>
    Private Sub resizeColunas()
        Try
            If g_LoadedColumns = True Then
                ' Target width is the rows panel minus the vertical scrollbar when it is showing.
                Dim y = panTVGRows.Width - If(vsbTVG.Visible = True, SystemInformation.VerticalScrollBarWidth, 0)
                ' Current total is the right edge of the last column plus ContaColunas - 1;
                ' nothing is rescaled when it already equals y.
                Dim linc = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width + (ContaColunas - 1)
                If Not linc = y Then
                    Dim x(g_Columns.Count - 1) As Integer
                    Dim ia As Integer
                    For ia = 0 To g_Columns.Count - 1
                        If g_Columns(ia).isVisible = False Then
                            x(ia) = 0
                        Else
                            ' Integer share of the old total, rounded from the Double quotient;
                            ' width 150 with linc 1000 gives 15.
                            x(ia) = g_Columns(ia).Width / linc * 100
                        End If
                    Next

                    ' Columns 0 to 2 keep their width and position. Placa, Ano and PesquisaModelo
                    ' keep their width but are still moved, and grouped members are placed by
                    ' ajustaColunaAgrupada instead of here.
                    For I As Integer = 3 To g_Columns.Count - 1
                        If g_Columns(I).isVisible = True Then
                            If g_Columns(I).Coluna <> tpColuna.Placa And g_Columns(I).Coluna <> tpColuna.Ano And g_Columns(I).Coluna <> tpColuna.PesquisaModelo And Not g_Columns(I).Agrupado Then
                                ' With x = 15 and y = 810 the width becomes Floor(121.5) = 121
                                ' pixels.
                                g_Columns(I).Width = Math.Floor(y * x(I) / 100)
                            End If
                            If g_Columns(I).Agrupador Then
                                ' Columns are packed with a two-pixel gap after the previous
                                ' column in list order.
                                g_Columns(I).Left = g_Columns(I - 1).Left + g_Columns(I - 1).Width + 2
                                ajustaColunaAgrupada(g_Columns(I))
                            ElseIf Not g_Columns(I).Agrupado Then
                                g_Columns(I).Left = g_Columns(I - 1).Left + g_Columns(I - 1).Width + 2
                            End If
                        Else
                            ' Hidden columns collapse to zero width so they add nothing to the
                            ' positions that follow.
                            g_Columns(I).Width = 0
                        End If
                    Next
                    ' Rounding leaves the last right edge short of or past y, and the Componente
                    ' column absorbs the difference; a right edge of 805 with y = 810 adds 5
                    ' pixels to it.
                    Dim soma As Integer = y - (g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width)
                    If soma <> 0 Then
                        g_Columns(tpColuna.Componente).Width += soma
                        ' Only columns from index 10 onward are shifted after the Componente width
                        ' changes; earlier columns keep their first-pass positions.
                        For jb As Integer = 10 To g_Columns.Count - 1
                            If g_Columns(jb).Agrupado = False And g_Columns(jb).isVisible Then
                                g_Columns(jb).Left = g_Columns(jb - 1).Left + g_Columns(jb - 1).Width + 2
                                If g_Columns(jb).Agrupador Then
                                    ajustaColunaAgrupada(g_Columns(jb))
                                End If
                            End If
                        Next
                    End If
                    ' Header geometry is final at this point, so row cells can copy it.
                    resizeControles()
                End If
                ' Refresh runs whenever columns are loaded, even when no rescaling was needed.
                Me.Refresh()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each header's Left and Width to the cell at index Coluna in every row panel, reading
    ''' the header from panTVGColumns at the same index as in g_Columns. Column 0 is skipped, and so
    ''' are group headers, whose members own the cells.
    ''' </summary>
    Private Sub resizeControles()
        Try
            If Not panTVGRows.Controls Is Nothing AndAlso panTVGRows.Controls.Count > 0 Then
                For row As Integer = 0 To panTVGRows.Controls.Count - 1
                    For ix As Integer = 1 To g_Columns.Count - 1
                        Dim oColumn = g_Columns(ix)
                        If Not oColumn Is Nothing AndAlso oColumn.isVisible AndAlso Not oColumn.Agrupador AndAlso Not panTVGRows.Controls(row).Controls Is Nothing Then
                            panTVGRows.Controls(row).Controls(oColumn.Coluna).Left = panTVGColumns.Controls(ix).Left
                            ' Cells under headers 2 and 3 are made narrower by c_ErrorTab pixels
                            ' than their header.
                            panTVGRows.Controls(row).Controls(oColumn.Coluna).Width = panTVGColumns.Controls(ix).Width - IIf(ix = 3 OrElse ix = 2, c_ErrorTab, 0)
                            If Not panTVGRows.Controls(row).Controls(oColumn.Coluna).Controls Is Nothing Then
                                ' Check boxes are centred again because their cell has just
                                ' changed width.
                                For Each oCtrl In panTVGRows.Controls(row).Controls(oColumn.Coluna).Controls
                                    If TypeOf oCtrl Is CdvTVGComponentePassivo.TVGRow.CheckBoxCell.CheckBoxCtrl Then
                                        oCtrl.Center()
                                    End If
                                Next
                            End If
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Inclusive range test where Top is the lower bound: between(5, 1, 10) is True, and so are the
    ''' ends 1 and 10.
    ''' </summary>
    Private Function between(ByVal Value As Integer, ByVal Top As Integer, ByVal Bottom As Integer) As Boolean
        Try
            between = Value >= Top And Value <= Bottom
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Checks each filled-in row and records at most one data error per row, tested in the order
    ''' model, NF, component, total quantity. With validarValores it also checks the selected
    ''' quantities and, for rows with children, the child rows and two rule checks. The result is
    ''' Not ErroExiste; with Nothing or an empty list the function returns False, its default value.
    ''' </summary>
    Private Function validaDadosInformados(ByVal Rows As List(Of ICdvTVGRow), Optional ByVal validarValores As Boolean = False) As Boolean
        Try
            If Not Rows Is Nothing AndAlso Rows.Count > 0 Then
                ' Each element must be a TVGRow, since the For Each cast fails on any other
                ' ICdvTVGRow.
                For Each oRow As TVGRow In Rows
                    ' Blank rows are skipped entirely and get no errors.
                    If oRow.ValidarLinha Then
                        If oRow.nroIntModelo = 0 Then
                            oRow.ErroAdicionar("Informe placa, marca/modelo ou remova a linha", Errors.modelo)
                        ElseIf oRow.NotaFiscalED Is Nothing Then
                            oRow.ErroAdicionar("NF inválida ou não informada.", Errors.NF)
                        ElseIf oRow.ComponenteED Is Nothing Then
                            oRow.ErroAdicionar("Componente inválido ou não informado.", Errors.componente)
                        ElseIf oRow.ValorTotal = 0 Then
                            oRow.ErroAdicionar("Informe uma quantidade válida", Errors.componente)
                        Else
                            If validarValores Then
                                If oRow.ValorTotalSelecionado = 0 Then
                                    ' With a maximum of 1 the message asks for a situation to be
                                    ' marked instead of a quantity.
                                    If oRow.QtdMaximaPermitida = 1 Then
                                        oRow.ErroAdicionar("Marque uma situação para o componente", Errors.componente)
                                    Else
                                        oRow.ErroAdicionar("Informe uma quantidade válida", Errors.componente)
                                    End If
                                ElseIf oRow.ValorTotalSelecionado > c_QtdMaxComponentes Then
                                    oRow.ErroAdicionar("Quantidade informada excede o limite máximo", Errors.componente)
                                ElseIf oRow.LinhasFilhas.Count > 0 Then
                                    ' Child quantities are checked only when the parent has a
                                    ' plate, and the situation rule runs only if no error exists
                                    ' after the discrimination rule.
                                    If oRow.PlacaInformada Then validaDadosInformadosFilhas(oRow.LinhasFilhas)
                                    RegraIndDiscriminaValidar(oRow, False)
                                    If Not ErroExiste Then RegraSituacaoPecaValidar(oRow, True)
                                Else
                                    ' A row that passes every check has only its model error
                                    ' cleared; other error kinds stay.
                                    oRow.ErroRemover(Errors.modelo)
                                End If
                            End If
                        End If

                        ' The year check runs even if an earlier check failed, and only when plate
                        ' and year are both filled. txtAno is converted from text to a number for
                        ' the comparisons: 0 is accepted, while 1899 or anything past next year is
                        ' rejected, and non-numeric text raises an exception that is rethrown
                        ' wrapped.
                        If Not String.IsNullOrEmpty(oRow.Placa) And Not String.IsNullOrEmpty(oRow.txtAno) Then
                            If oRow.txtAno > 0 And (oRow.txtAno < 1900 Or oRow.txtAno > Now.Year + 1) Then
                                oRow.ErroAdicionar("Ano informado é inválido.", Errors.modelo)
                            End If
                        End If
                    End If
                Next
                Return Not ErroExiste
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Recurses only through child rows that have a plate; rows without one are skipped together
    ''' with their descendants. Only leaf rows are checked: a selected total above the component's
    ''' qtdMaxPermitida or above c_QtdMaxComponentes adds an error, otherwise the component error is
    ''' cleared, so with qtdMaxPermitida 4 a total of 5 fails and 4 passes.
    ''' </summary>
    Private Sub validaDadosInformadosFilhas(ByVal Rows As List(Of ICdvTVGRow))
        Try
            If Not Rows Is Nothing AndAlso Rows.Count > 0 Then
                For Each oRow As TVGRow In Rows
                    If oRow.PlacaInformada Then
                        If oRow.LinhasFilhas IsNot Nothing AndAlso oRow.LinhasFilhas.Count > 0 Then
                            validaDadosInformadosFilhas(oRow.LinhasFilhas)
                        Else
                            ' ComponenteED must be set on every leaf reached here, since both
                            ' sides of the non-short-circuit Or are evaluated.
                            If oRow.ValorTotalSelecionado > oRow.ComponenteED.qtdMaxPermitida Or oRow.ValorTotalSelecionado > c_QtdMaxComponentes Then
                                oRow.ErroAdicionar("Quantidade informada excede o limite máximo", Errors.componente)
                            Else
                                oRow.ErroRemover(Errors.componente)
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Monta a coleção de notas fiscais com base nas informações na grid de inclusão do componente.
    ''' </summary>
    Public Overloads Sub obterNotasFiscais(ByVal Rows As List(Of ICdvTVGRow), ByRef notasFiscais As List(Of CdvNotaFiscalSoapWS.notaFiscalED))
        ' Nothing means the whole grid, starting from the top-level rows.
        If Rows Is Nothing Then
            Rows = g_Rows
        End If
        ' Each row contributes its own NF or, without one, its direct parent's. Notes are kept
        ' unique by nroIntNotaFiscal, so several rows of one invoice add it once, and notasFiscais
        ' must already be a list because it is queried before anything is added.
        If Not Rows Is Nothing AndAlso Rows.Count > 0 Then
            For Each oRw As TVGRow In Rows
                Dim oNF As CdvNotaFiscalSoapWS.notaFiscalED = Nothing
                If Not oRw.NotaFiscalED Is Nothing Then
                    oNF = oRw.NotaFiscalED
                ElseIf oRw.LinhaPai IsNot Nothing AndAlso Not DirectCast(oRw.LinhaPai, TVGRow).NotaFiscalED Is Nothing Then
                    oNF = DirectCast(oRw.LinhaPai, TVGRow).NotaFiscalED
                End If
                If Not oNF Is Nothing Then
                    If Not notasFiscais.Where(Function(n) n.nroIntNotaFiscal = oNF.nroIntNotaFiscal).Any() Then
                        notasFiscais.Add(oNF)
                    End If
                End If
                If Not oRw.LinhasFilhas Is Nothing AndAlso oRw.LinhasFilhas.Count > 0 Then
                    ' The recursive call shares the same list, so duplicates are filtered across
                    ' all levels.
                    Call obterNotasFiscais(oRw.LinhasFilhas, notasFiscais)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Turns rows into estoqueEntradaED objects depth first, skipping rows already flagged
    ''' LinhaSalva together with their children. A row with a positive selected total yields one
    ''' entry per ValorCelula, attached to Parent or, when Parent is Nothing, to
    ''' m_listEstoqueEntrada. Returns True for a non-empty list and False for Nothing or an empty
    ''' one.
    ''' </summary>
    Private Function salvaLinhas(ByVal Rows As List(Of ICdvTVGRow), Optional ByVal Parent As CdvEstoqueSoapWS.estoqueEntradaED = Nothing) As Boolean
        Try
            If Not Rows Is Nothing AndAlso Rows.Count > 0 Then
                For Each oRw As TVGRow In Rows
                    If Not oRw.LinhaSalva Then
                        Dim estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED = Nothing
                        If oRw.ValorTotalSelecionado > 0 Then
                            If oRw.Valores IsNot Nothing AndAlso oRw.Valores.Count > 0 Then
                                For Each oValue As ValorCelula In oRw.Valores
                                    estoqueEntradaED = salvaLinha(oRw, oValue)
                                    Call redimencionaPaisFilhos(Parent, estoqueEntradaED)
                                Next
                            End If
                        End If
                        If Not oRw.LinhasFilhas Is Nothing AndAlso oRw.LinhasFilhas.Count > 0 Then
                            ' Children nest under the entry built from the row's last ValorCelula;
                            ' when the row built none, estoqueEntradaED is Nothing and the
                            ' children's entries land in m_listEstoqueEntrada as top-level
                            ' entries.
                            Call salvaLinhas(oRw.LinhasFilhas, estoqueEntradaED)
                        End If
                    End If
                Next
                Return True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds one stock entry from a row and one of its cell values, and counts it in
    ''' m_iQtdRegSalvos.
    ''' </summary>
    Private Function salvaLinha(ByVal Row As TVGRow, ByVal RowValue As ValorCelula) As CdvEstoqueSoapWS.estoqueEntradaED
        Try
            salvaLinha = New CdvEstoqueSoapWS.estoqueEntradaED()
            Dim nroIntNotaFiscal As Integer
            ' A row without its own NF uses its parent's, so such a row must have a parent because
            ' the parent's NF is read directly.
            If Not Row.NotaFiscalED Is Nothing Then
                nroIntNotaFiscal = Row.NotaFiscalED.nroIntNotaFiscal
            ElseIf Not DirectCast(Row.LinhaPai, TVGRow).NotaFiscalED Is Nothing Then
                nroIntNotaFiscal = DirectCast(Row.LinhaPai, TVGRow).NotaFiscalED.nroIntNotaFiscal
            End If
            ' The Specified flags follow the XmlSerializer convention for optional value fields in
            ' the SOAP proxies; without them the values set here would be left out of the
            ' serialized data.
            salvaLinha.notaFiscalEntrada = New CdvEstoqueSoapWS.notaFiscalED With {.nroIntNotaFiscalSpecified = True, .nroIntNotaFiscal = nroIntNotaFiscal}

            salvaLinha.componente = CCdvGen.PreencheComponenteED(Row.ComponenteED)
            salvaLinha.qtdInformada = RowValue.QtdSelecionada
            salvaLinha.qtdInformadaSpecified = True
            salvaLinha.codSitPecaEstoque = RowValue.CodSitPecaEstoque
            salvaLinha.codSitPecaEstoqueSpecified = True
            salvaLinha.indAcoplada = CCdvGen.EnumDescription(RowValue.IndAcoplada)
            salvaLinha.indNotaFiscalInativada = "N"
            ' veiculo is never left Nothing here and is replaced by the plate's vehicle when there
            ' is one; alertarQuantidadesElevadas reads veiculo.txtPlaca to find entries without a
            ' plate.
            salvaLinha.veiculo = New CdvEstoqueSoapWS.veiculoED()
            salvaLinha.nroGrupoComponente = 0
            salvaLinha.nroGrupoComponenteSpecified = True
            salvaLinha.dthInclusao = Date.Now
            salvaLinha.dthInclusaoSpecified = True
            salvaLinha.tpSituacao = "A"
            If Not Row.VeiculoEDPlaca Is Nothing Then
                salvaLinha.veiculo = Row.VeiculoEDPlaca
            End If
            salvaLinha.modelo = New CdvEstoqueSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = Row.nroIntModelo}
            salvaLinha.modelo.marcaED = New CdvEstoqueSoapWS.marcaED With {.nroIntMarcaSpecified = True, .nroIntMarca = Row.nroIntMarca}

            ' The model year is filled only when known, and ClonarObjeto then receives the new
            ' modeloAno.modelo and the entry's modelo.
            If Row.AnoModelo > 0 Then
                salvaLinha.modeloAno = New CdvEstoqueSoapWS.modeloAnoED With {.anoSpecified = True, .ano = Row.AnoModelo}
                Call NorteNix.Util.FunGen.ClonarObjeto(salvaLinha.modeloAno.modelo, salvaLinha.modelo)
            End If
            m_iQtdRegSalvos += 1
            Return salvaLinha
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Appends an entry to Parent.listaFilhos, or to m_listEstoqueEntrada when Parent is Nothing,
    ''' growing the array by one with ReDim Preserve and ignoring a Nothing entry. For example, a
    ''' listaFilhos with upper bound 1 grows to upper bound 2 and the entry goes into index 2.
    ''' </summary>
    Private Sub redimencionaPaisFilhos(ByRef Parent As CdvEstoqueSoapWS.estoqueEntradaED, ByRef EstoqueEntrada As CdvEstoqueSoapWS.estoqueEntradaED)
        If Not EstoqueEntrada Is Nothing Then
            If Not Parent Is Nothing Then
                If Parent.listaFilhos Is Nothing Then
                    ReDim Parent.listaFilhos(0)
                Else
                    ReDim Preserve Parent.listaFilhos(Parent.listaFilhos.GetUpperBound(0) + 1)
                End If
                Parent.listaFilhos(Parent.listaFilhos.GetUpperBound(0)) = EstoqueEntrada
            Else
                If m_listEstoqueEntrada Is Nothing Then
                    ReDim m_listEstoqueEntrada(0)
                Else
                    ReDim Preserve m_listEstoqueEntrada(m_listEstoqueEntrada.GetUpperBound(0) + 1)
                End If
                m_listEstoqueEntrada(m_listEstoqueEntrada.GetUpperBound(0)) = EstoqueEntrada
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation when any entry without a plate has a quantity above 99 (100 triggers
    ''' it, 99 does not), listing component names from top-level and nested entries. Returns True
    ''' when nothing needs confirming or the user answers Yes, and False on No. m_listEstoqueEntrada
    ''' is iterated without a Nothing check, so it must already hold entries from salvaLinhas.
    ''' </summary>
    Private Function alertarQuantidadesElevadas()
        Try
            Dim strConfirmacao As StringBuilder = New StringBuilder
            For Each estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED In m_listEstoqueEntrada
                ' An entry counts as having no plate when its veiculo exists but txtPlaca is
                ' Nothing or empty.
                If Not estoqueEntradaED.veiculo Is Nothing AndAlso (estoqueEntradaED.veiculo.txtPlaca Is Nothing OrElse String.IsNullOrEmpty(estoqueEntradaED.veiculo.txtPlaca)) Then
                    If estoqueEntradaED.qtdInformada > 99 Then
                        If strConfirmacao.Length > 0 Then strConfirmacao.Append(",")
                        strConfirmacao.Append(String.Format("{0}- {1}", vbNewLine, estoqueEntradaED.componente.pecaED.nomeCompleto))
                    End If
                End If
                If Not estoqueEntradaED.listaFilhos Is Nothing AndAlso estoqueEntradaED.listaFilhos.Length > 0 Then
                    ' Names from nested entries are appended directly after the top-level text.
                    Dim strConfirmacaoFilhos = alertarQuantidadesElevadasFilhas(estoqueEntradaED.listaFilhos)
                    If Not String.IsNullOrEmpty(strConfirmacaoFilhos) Then
                        strConfirmacao.Append(String.Format("{0}", strConfirmacaoFilhos))
                    End If
                End If
            Next
            If strConfirmacao.Length > 0 Then
                ' DefaultButton2 makes No the default answer, so pressing Enter does not continue.
                Return MsgBox(String.Format("Você digitou quantidades elevadas, por favor confira:{0}{0}{1}.{0}{0}{2}", vbNewLine, strConfirmacao.ToString, "Deseja continuar?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirmar") = MsgBoxResult.Yes
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' Collects the names of entries with no plate and a quantity above 99 from an array of child
    ''' entries, recursing first so grandchildren are listed before their parent entry. Names are
    ''' joined by newlines, each prefixed with a dash, and an empty string means there is nothing to
    ''' report.
    ''' </summary>
    Private Function alertarQuantidadesElevadasFilhas(ByVal filhas As CdvEstoqueSoapWS.estoqueEntradaED()) As String
        Try
            Dim strConfirmacaoFilhos As String = String.Empty
            If filhas IsNot Nothing AndAlso filhas.Length > 0 Then
                For Each estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED In filhas
                    If Not estoqueEntradaED.listaFilhos Is Nothing AndAlso estoqueEntradaED.listaFilhos.Length > 0 Then
                        'Adicionado: alerta qtd para o(s) componente(s) filho(s)
                        strConfirmacaoFilhos += alertarQuantidadesElevadasFilhas(estoqueEntradaED.listaFilhos)
                    End If
                    If Not estoqueEntradaED.veiculo Is Nothing AndAlso (estoqueEntradaED.veiculo.txtPlaca Is Nothing OrElse String.IsNullOrEmpty(estoqueEntradaED.veiculo.txtPlaca)) Then
                        If estoqueEntradaED.qtdInformada > 99 Then
                            strConfirmacaoFilhos = strConfirmacaoFilhos & IIf(Not String.IsNullOrEmpty(strConfirmacaoFilhos), vbNewLine, "") & "- " & estoqueEntradaED.componente.pecaED.nomeCompleto
                        End If
                    End If
                Next
                Return strConfirmacaoFilhos
            End If

            Return strConfirmacaoFilhos
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region


End Class
