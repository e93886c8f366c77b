' Implements a scrollable grid user control: a header panel holds the column controls, and a row
' panel stacks row controls, which can be nested under parent rows. Callers add columns with
' AddColumn, then rows with AddRow or AddRows. AddRows fills rows from service objects in a way
' that depends on the control's Name. Row additions and panel resizes go through RefreshControls.
' It runs CheckScroll to size the row panel and scrollbar, then ResizeCols to stretch the columns
' to the control width, and ResizeCols then calls ResizeControls to line up each row's cells under
' the header columns. The flags m_bCtrlLoaded and g_IsSizingRows keep these handlers idle before
' Load and stop them re-entering while the panels are being resized.
Option Explicit On

Imports SELTETOR.CdvTipoVeiculoSoapWS

Public Class CdvTVGBase

    Inherits UserControl

    ''' <summary>
    ''' Set by CheckScroll while it changes panel sizes; the resize and mouse-up handlers test it so
    ''' that the Resize events those changes fire do not start another refresh.
    ''' </summary>
    Private g_IsSizingColumn As Boolean = False
    Private g_IsSizingRows As Boolean = False
    ''' <summary>
    ''' g_SizingLeft and g_SizingRight are the two adjacent columns found by panTVGColumns_MouseDown
    ''' on either side of the grabbed boundary; g_SizingStart is the last mouse position, so each
    ''' move applies only the change since the previous move.
    ''' </summary>
    Private g_SizingLeft As CdvTVGColumn
    Private g_SizingRight As CdvTVGColumn
    Private g_SizingStart As Point
    ''' <summary>
    ''' Sum of the start widths passed to AddColumn, counting 100 for any column added without one;
    ''' it is only accumulated in the shown code.
    ''' </summary>
    Private m_iColumnsMinWidth As Integer = 0
    ''' <summary>
    ''' Control width at the last completed ResizeCols pass; ResizeCols skips its work while
    ''' Me.Width still equals this value, and ClearColumns resets it to 0 to force the next pass.
    ''' </summary>
    Private m_iCtrlWidth As Integer = 0

    Public Event TVGCheckChanged(ByRef Row As CdvTVGRow)
    Public Event TVGSelRadioChanged(ByRef Row As CdvTVGRow)

    ' Variável global para armazenar o procedimento que chamou o controle.
    Dim m_CdvTVGOriginario As String

    ''' <summary>
    ''' Besides naming a column width, c_ColSelecionar serves as the per-row height estimate in
    ''' CheckScroll and as the scrollbar SmallChange, so a wheel notch or arrow click moves 20
    ''' pixels.
    ''' </summary>
    Public Const c_ColSelecionar As Int32 = 20
    Public Const c_ColPlaca As Int32 = 150
    Public Const c_ColAno As Int32 = 65
    Public Const c_ColValor As Int32 = 45

    Public Event EstadoAlterado(ByVal bExisteSelecao As Boolean)

    ''' <summary>
    ''' Guarda o objeto da Nota Fiscal.(Para ambos os modos.)
    ''' </summary>
    Public Property NotaFiscalED() As CdvNotaFiscalSoapWS.notaFiscalED
        Get
            Return Me.m_NotFiscalED
        End Get
        Set(ByVal Value As CdvNotaFiscalSoapWS.notaFiscalED)
            Me.m_NotFiscalED = Value
        End Set
    End Property
    Private m_NotFiscalED As CdvNotaFiscalSoapWS.notaFiscalED

    Private g_Rows As New List(Of CdvTVGRow)
    Private m_iRowCount As Integer = 0
    Public ReadOnly Property Rows() As List(Of CdvTVGRow)
        Get
            Return g_Rows
        End Get
    End Property
    ''' <summary>
    ''' Without iRecount this returns m_iRowCount, which AddRow increments for child rows too. With
    ''' iRecount it counts only g_Rows, which holds top-level rows only. Example: one parent row
    ''' with two children gives 3 without iRecount and 1 with it.
    ''' </summary>
    Public Overloads ReadOnly Property RowCount(Optional ByVal iRecount As Boolean = False) As Integer
        Get
            If iRecount Then
                Return Rows.Count
            Else
                Return m_iRowCount
            End If
        End Get
    End Property

    Private g_Columns As New List(Of CdvTVGColumn)
    Private m_iColCount As Integer = 0
    Public ReadOnly Property Columns() As List(Of CdvTVGColumn)
        Get
            Return g_Columns
        End Get
    End Property
    Public ReadOnly Property ColumnCount() As Integer
        Get
            Return Me.m_iColCount
        End Get
    End Property

    ''' <summary>
    ''' Column Index recorded by AddColumn when bErrorCol is set; ResizeControls makes the cell
    ''' under this column 24 pixels narrower than the header.
    ''' </summary>
    Private m_iErrorCol As Integer
    Public Property ErrorCol() As Integer
        Get
            Return m_iErrorCol
        End Get
        Set(ByVal value As Integer)
            m_iErrorCol = value
        End Set
    End Property
    Public ReadOnly Property HasError() As Boolean
        Get
            If g_Rows Is Nothing Then Return False
            Return HasErrors(Me.g_Rows)
        End Get
    End Property

    Private m_bCtrlLoaded As Boolean = False
    Public ReadOnly Property Loaded()
        Get
            Return m_bCtrlLoaded
        End Get
    End Property

    Private m_RowIndex As Integer
    Public Property RowIndex() As Integer
        Get
            Return m_RowIndex
        End Get
        Set(ByVal value As Integer)
            m_RowIndex = value
        End Set
    End Property

    Public Event TVGRowHasChecked(ByVal bHasChecked As Boolean)

    ''' <summary>
    ''' Shared by every instance of the control, so the active vehicle-type list is fetched once per
    ''' process; the getter fetches again whenever the cached array is Nothing or empty.
    ''' </summary>
    Private Shared m_lTpVeiculo As tipoVeiculoED()
    Friend ReadOnly Property listaTpVeiculo() As tipoVeiculoED()
        Get
            If m_lTpVeiculo Is Nothing OrElse m_lTpVeiculo.Length = 0 Then
                m_lTpVeiculo = CCdvGen.listaTipoVeiculo(tpSituacao.Ativos)
            End If
            Return m_lTpVeiculo
        End Get
    End Property

    ''' <summary>
    ''' Resize handlers do nothing until m_bCtrlLoaded is set here. Columns added before Load are
    ''' therefore stretched only by the ResizeCols call below. The scrollbar is placed 16 pixels in
    ''' from the right edge and spans the full height less 2.
    ''' </summary>
    Private Sub CdvTVGBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            panTVGColumns.Width = Me.Width
            panTVGRows.Width = Me.Width
            m_bCtrlLoaded = True
            vsbTVG.Location = New Point(Me.Width - 16, 0)
            vsbTVG.Height = Me.Height - 2
            'Caso as colunas já tenham sido populadas, ajusta o tamanho
            If g_Columns.Count > 0 Then
                ResizeCols()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Public so that row objects can forward their check-box and radio changes; the row is passed
    ''' ByRef to the TVGCheckChanged handlers.
    ''' </summary>
    Public Sub CheckedValueChanged(ByRef Row As CdvTVGRow)
        Try
            RaiseEvent TVGCheckChanged(Row)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Public Sub SelRadioChanged(ByRef Row As CdvTVGRow)
        Try
            RaiseEvent TVGSelRadioChanged(Row)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Scrolls by one SmallChange per wheel event: up when Delta is positive, down otherwise. A
    ''' step that would pass Minimum or Maximum is skipped rather than clamped. Example: Value 10,
    ''' SmallChange 20, Minimum -21 gives 10 - 20 = -10, which is within range, so Value becomes -10
    ''' and the row panel's Top becomes 10.
    ''' </summary>
    Public Sub MouseWheelHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
        Try
            If vsbTVG.Visible Then
                If e.Delta > 0 Then
                    If vsbTVG.Value - vsbTVG.SmallChange >= vsbTVG.Minimum Then vsbTVG.Value -= vsbTVG.SmallChange
                Else
                    If vsbTVG.Value + vsbTVG.SmallChange <= vsbTVG.Maximum Then vsbTVG.Value += vsbTVG.SmallChange
                End If
                ' The row panel is moved opposite to the scrollbar value; this is how scrolling is
                ' shown, since the rows are not moved one by one.
                panTVGRows.Top = -vsbTVG.Value
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private Sub vsbTVG_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbTVG.Scroll
        Try
            panTVGRows.Top = -vsbTVG.Value
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Looks for a pair of adjacent columns whose gap contains the click. The hit area runs from
    ''' the left column's right edge to the next column's Left. AddColumn places columns 1 pixel
    ''' apart, so the area is two pixels wide. Example: a column with Left 0 and Width 100 followed
    ''' by one at Left 101 starts sizing for X = 100 or 101. A click anywhere else leaves
    ''' g_IsSizingColumn unchanged and g_SizingRight Nothing.
    ''' </summary>
    Private Sub panTVGColumns_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panTVGColumns.MouseDown
        Try
            g_SizingLeft = Nothing
            g_SizingRight = Nothing
            If Not g_Columns Is Nothing Then
                For Each Col As CdvTVGColumn In g_Columns
                    If Not g_SizingLeft Is Nothing Then
                        If e.X >= g_SizingLeft.Left + g_SizingLeft.Width And e.X <= Col.Left Then
                            g_SizingRight = Col
                            g_IsSizingColumn = True
                            g_SizingStart = e.Location
                            Return
                        End If
                    End If
                    g_SizingLeft = Col
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private Sub panTVGColumns_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panTVGColumns.MouseMove
        Try
            ' Stops sizing if no button is held, which covers a release that happened outside the
            ' panel.
            If e.Button = MouseButtons.None Then g_IsSizingColumn = False
            If g_IsSizingColumn Then
                ' A positive delta means the mouse moved left: the left column shrinks, and the
                ' right column grows and moves left by the same amount, so the right column's
                ' right edge does not move. Example: left width 80 with minimum 50, dragged 40
                ' pixels left, gives delta 40, which is cut to 30 so the left column stops at 50.
                Dim sDelta As Integer = g_SizingStart.X - e.X
                If g_SizingLeft.Width - sDelta < g_SizingLeft.MinimumSize.Width Then
                    sDelta = g_SizingLeft.Width - g_SizingLeft.MinimumSize.Width
                End If
                If g_SizingRight.Width + sDelta < g_SizingRight.MinimumSize.Width Then
                    sDelta = -(g_SizingRight.Width - g_SizingRight.MinimumSize.Width)
                End If
                g_SizingLeft.Width -= sDelta
                g_SizingRight.Left -= sDelta
                g_SizingRight.Width += sDelta
                g_SizingStart = e.Location
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' ResizeCols does nothing while the control width is unchanged, so ResizeControls is called
    ''' directly here to move each row's cells under the widths just dragged.
    ''' </summary>
    Private Sub panTVGColumns_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panTVGColumns.MouseUp
        Try
            g_SizingLeft = Nothing
            g_SizingRight = Nothing
            g_IsSizingColumn = False
            If m_bCtrlLoaded Then If Not g_IsSizingRows Then RefreshControls()
            If m_bCtrlLoaded Then If Not g_IsSizingRows Then ResizeControls()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private Sub panTVGColumns_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles panTVGColumns.Resize
        Try
            If m_bCtrlLoaded Then If Not g_IsSizingRows Then RefreshControls()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the current scroll position: RefreshControls(True) makes CheckScroll restore the old
    ''' scrollbar value and skips ResizeCols.
    ''' </summary>
    Private Sub panTVGRows_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles panTVGRows.Resize
        Try
            If m_bCtrlLoaded Then
                If Not g_IsSizingRows Then
                    vsbTVG.Maximum = Me.Height - panTVGColumns.Height
                    If Not g_IsSizingRows Then RefreshControls(True)
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            ' Anchoring on all four sides makes the control follow its container, which fires the
            ' resize path above.
            Me.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Public Sub Clear()
        Try
            ClearRows()
            ClearColumns()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' The row controls are copied to an array before the collection is cleared, because disposing
    ''' them while enumerating the collection could change it mid-loop. After the copy, the
    ''' scrollbar is hidden and reset, and the row list and counter start over.
    ''' </summary>
    Public Sub ClearRows()
        Try
            Dim oldRows(Me.panTVGRows.Controls.Count - 1) As Control
            Me.panTVGRows.Controls.CopyTo(oldRows, 0)
            Me.panTVGRows.Controls.Clear()
            For Each oldRow As Control In oldRows
                oldRow.Dispose()
            Next
            Me.panTVGRows.Height = Me.Height - panTVGColumns.Height
            Me.vsbTVG.Visible = False
            Me.vsbTVG.Value = Me.vsbTVG.Minimum
            g_Rows = Nothing
            g_Rows = New List(Of CdvTVGRow)
            m_iRowCount = 0
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Only the header controls and counters are reset; the rows' cell controls are not touched, so
    ''' callers clearing everything use Clear, which removes the rows first.
    ''' </summary>
    Public Sub ClearColumns()
        Try
            g_Columns = Nothing
            g_Columns = New List(Of CdvTVGColumn)
            Me.panTVGColumns.Controls.Clear()
            m_iColCount = 0
            m_iCtrlWidth = 0
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears errors on top-level rows only; ClearAllErrors also covers their direct children.
    ''' </summary>
    Public Sub ClearErrors()
        Try
            For Each Row As CdvTVGRow In Me.g_Rows
                Row.ClearError()
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
    ''' <summary>
    ''' Each new column is placed 1 pixel to the right of the last header control and gets the
    ''' header panel's height. Index is read back from the column after it is added, and the rest of
    ''' this control treats Index as 1-based, using Index - 1 for list positions.
    ''' </summary>
    Public Function AddColumn(ByVal sLabel As String, ByVal iStyle As TVGColumnStyle, Optional ByVal iStartWidth As Integer = 0, Optional ByVal bErrorCol As Boolean = False) As CdvTVGColumn
        Try
            Dim oCol As CdvTVGColumn = Nothing
            oCol = New CdvTVGColumn(Me, sLabel, iStyle, iStartWidth)
            oCol.Height = Me.panTVGColumns.Height
            oCol.Top = 0
            If Me.panTVGColumns.Controls.Count > 0 Then
                oCol.Left = Me.panTVGColumns.Controls(Me.panTVGColumns.Controls.Count - 1).Left + Me.panTVGColumns.Controls(Me.panTVGColumns.Controls.Count - 1).Width + 1
            Else
                oCol.Left = 0
            End If
            Me.g_Columns.Add(oCol)
            Me.panTVGColumns.Controls.Add(oCol)
            m_iColCount += 1
            m_iColumnsMinWidth += IIf(iStartWidth > 0, iStartWidth, 100)
            If bErrorCol Then m_iErrorCol = oCol.Index
            Return oCol
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Creates a row for itemED and, for the montagem and desmonte layouts, recursively adds each
    ''' child whose indAcoplado is "S" under the new row. Member access on itemED is late-bound, so
    ''' any object exposing the fields read here can be passed.
    ''' </summary>
    Public Sub AddRows(ByVal itemED As Object, Optional ByRef ParentRow As CdvTVGRow = Nothing, Optional ByVal bItemNovo As Boolean = False)
        Try
            m_CdvTVGOriginario = Me.Name

            Dim booEstrangeiro As Boolean = False

            ' Any failure reading codTipoItem, for example an item type without that member, is
            ' swallowed and leaves booEstrangeiro False, so only a readable code of 5 marks the
            ' row.
            Try
                booEstrangeiro = (itemED IsNot Nothing AndAlso itemED.codTipoItem = 5)
            Catch ex As Exception
            End Try

            Dim r As CdvTVGRow = AddRow(ParentRow, itemED, booEstrangeiro)

            ' Diferencia a montagem do desmonte.
            Select Case Me.m_CdvTVGOriginario
                Case "CdvTVGMontagem", "CdvTVGDesmonte"

                    ' DirectCast throws for any type other than estoqueHierarquicoVO, and the
                    ' outer handler rewraps that exception, so these two layouts accept only that
                    ' type.
                    Dim res As CdvEstoqueSoapWS.estoqueHierarquicoVO = DirectCast(itemED, CdvEstoqueSoapWS.estoqueHierarquicoVO)

                    r.HierarquicalTreeView.Caption = itemED.nomeReduzido
                    r.SetLabel(2, itemED.nroSequencialCdv.ToString)

                    r.SetLabel(4, CCdvGen.EnumDescription(CType(itemED.codSitPecaEstoque, tpCodSitPecaEstoque)))

                    ' In the montagem layout, rows for existing items have their check box
                    ' disabled; rows added with bItemNovo stay editable. Recursive calls leave
                    ' bItemNovo False, so child rows are always locked.
                    If m_CdvTVGOriginario = "CdvTVGMontagem" AndAlso Not bItemNovo Then
                        'restrição para não poder alterar itens originalmente acoplados na montagem 
                        r.CheckEnabled = False
                    End If

                    If itemED.listaFilhos IsNot Nothing Then
                        For Each linha As CdvEstoqueSoapWS.estoqueHierarquicoVO In itemED.listaFilhos
                            If linha.indAcoplado = "S" Then
                                AddRows(linha, r)
                            End If
                        Next
                    End If

                Case "CdvTVGNFItens"

                    Dim nf As CdvNotaFiscalSoapWS.notaFiscalItemED = DirectCast(itemED, CdvNotaFiscalSoapWS.notaFiscalItemED)
                    ' MontandoDetalhes is True only while the fields are filled and is reset after
                    ' LockLine. An exception in between leaves it True, because the handler only
                    ' rethrows.
                    r.MontandoDetalhes = True
                    r.nroIntNFItem = nf.nroIntNotaFiscalItem
                    r.SelValue = CInt(nf.codTipoItem)
                    r.IsGenerico = nf.indGenerico.Equals("S", StringComparison.OrdinalIgnoreCase)

                    'Verificando item Acoplado
                    If nf.veiculo IsNot Nothing Then
                        If Not String.IsNullOrEmpty(nf.veiculo.txtPlaca) Then
                            r.SetaPlacaChassi(nf.veiculo.txtPlaca)
                        ElseIf Not String.IsNullOrEmpty(nf.veiculo.txtChassi) Then
                            r.SetaPlacaChassi(nf.veiculo.txtChassi)
                        End If
                    ElseIf nf.tipoVeiculoED IsNot Nothing Then
                        'Caso não tenha placa do veículo acoplado coloca o tipo
                        r.SetaTpVeiculo(CInt(nf.tipoVeiculoED.codTipoVeiculo))
                        If nf.modelo IsNot Nothing Then
                            If nf.modelo.marcaED IsNot Nothing Then
                                r.SetaMarca(CInt(nf.modelo.marcaED.nroIntMarca), nf.modelo.marcaED.nomeMarca)
                                r.SetaModelo(CInt(nf.modelo.nroIntModelo), nf.modelo.nomeModelo)
                            End If
                        End If
                        If nf.modeloAno IsNot Nothing Then
                            r.SetaAno(nf.modeloAno.ano)
                        End If
                    End If

                    r.DataInclusaoValue = nf.ctrDthInc.ToString("dd/MM/yyyy")

                    ' Only items with codTipoItem 2 get a component, and only when the component
                    ' object is present.
                    If nf.codTipoItem = 2 AndAlso nf.componente IsNot Nothing Then
                        r.SetaComponente(CInt(nf.componente.nroIntComponente), nf.componente.nomeComponente)
                    End If

                    r.LockLine(True)
                    r.MontandoDetalhes = False
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rows are stacked by setting Top to the greatest Bottom among the existing row controls, so
    ''' each new row goes directly under the lowest one. A child row goes into its parent's
    ''' ChildRows rather than g_Rows, but it is still added to the shared panel and counted in
    ''' m_iRowCount.
    ''' </summary>
    Public Function AddRow(Optional ByVal ParentRow As CdvTVGRow = Nothing, Optional ByVal ItemED As Object = Nothing, Optional ByVal Estrangeiro As Boolean = False) As CdvTVGRow

        Try
            m_CdvTVGOriginario = Me.Name

            Dim indx As Integer = Me.RowCount - 1
            ' For a flagged item, when exactly one row exists and its plate is empty, that row is
            ' removed from the list and from the first panel slot before the new row is built.
            If Estrangeiro Then
                If Me.RowCount = 1 Then
                    If Rows(0).Placa.Placa = "" Then
                        Rows.RemoveAt(0)
                        panTVGRows.Controls.RemoveAt(0)
                        m_iRowCount -= 1
                    End If
                End If
            End If

            ' The position passed is the panel count plus one, which matches the 1-based Index
            ' that ResizeControls uses to find the row in the panel.
            Dim r As New CdvTVGRow(Me, ParentRow, Me.panTVGRows.Controls.Count + 1, ItemED, Estrangeiro)
            r.Top = 0

            If Not Me.panTVGRows.Controls Is Nothing Then
                For Each lctrl As CdvTVGRow In Me.panTVGRows.Controls
                    r.Top = CInt(IIf(lctrl.Bottom > r.Top, lctrl.Bottom, r.Top))
                Next
            End If
            r.Width = Me.panTVGRows.Width

            If ParentRow Is Nothing Then
                Me.g_Rows.Add(r)
            Else
                ParentRow.ChildRows.Add(r)
            End If

            Me.panTVGRows.Controls.Add(r)
            m_iRowCount += 1

            ' Each added row triggers a full refresh: scroll sizing, column stretching and cell
            ' alignment.
            RefreshControls()

            Return r
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns the 0-based position of the first column with the given style. If no column matches,
    ''' iIndex keeps its default of 0, which matches the first column's position, so callers that
    ''' need to tell the two cases apart use hasColumnType.
    ''' </summary>
    Public Function ColumnByType(ByVal iStyle As TVGColumnStyle) As Integer
        Try
            Dim iIndex As Integer
            If Not Me.g_Columns Is Nothing Then
                For Each lcol As CdvTVGColumn In Me.g_Columns
                    If lcol.Style = iStyle Then
                        iIndex = lcol.Index - 1
                        Exit For
                    End If
                Next
            End If
            Return iIndex
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    Public Function hasColumnType(ByVal iStyle As TVGColumnStyle) As Boolean
        Try
            If Not Me.g_Columns Is Nothing Then
                For Each lcol As CdvTVGColumn In Me.g_Columns
                    If lcol.Style = iStyle Then Return True
                Next
            End If
            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' Raises TVGRowHasChecked with True when at least one acoplada row anywhere in the tree is
    ''' checked.
    ''' </summary>
    Public Sub RowChecked()
        Try
            RaiseEvent TVGRowHasChecked(linhasContaCheck(Me.Rows) > 0)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' bScrollOnly limits the pass to scrollbar sizing and keeps the scroll position. Nothing but a
    ''' repaint happens while no columns exist.
    ''' </summary>
    Public Sub RefreshControls(Optional ByVal bScrollOnly As Boolean = False)
        Try
            If Me.m_iColCount > 0 Then
                CheckScroll(bScrollOnly)
                If Not bScrollOnly Then ResizeCols()
            End If
            Me.Refresh()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Covers top-level rows and their direct children only; deeper descendants keep their errors,
    ''' unlike the recursive private ClearError.
    ''' </summary>
    Public Sub ClearAllErrors()
        Try
            If Me.RowCount > 0 Then
                For Each Row As CdvTVGRow In Me.g_Rows
                    Row.ClearError()
                    If Row.ChildRows IsNot Nothing AndAlso Row.ChildRows.Count > 0 Then
                        For Each chRow As CdvTVGRow In Row.ChildRows
                            chRow.ClearError()
                        Next
                    End If
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Public Sub ControleFocarPrimeiro()
        If Me.RowCount > 0 Then
            Me.g_Rows(0).SetFocus(False, Me.vsbTVG, 2)
        End If
    End Sub
    ''' <summary>
    ''' Raises EstadoAlterado once: True at the first checked top-level row, otherwise False. Child
    ''' rows are not checked, and iCheckCol is passed through to each row's Checked.
    ''' </summary>
    Public Sub VerificaSelecao(Optional ByVal iCheckCol As Int32 = -1)
        Try
            If Not Me.Rows Is Nothing Then
                For Each Row As CdvTVGRow In Me.Rows
                    If Row.Checked(iCheckCol) = True Then
                        RaiseEvent EstadoAlterado(True)
                        Exit Sub
                    End If
                Next
            End If
            RaiseEvent EstadoAlterado(False)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the 0-based position of the checked top-level row only when exactly one is checked.
    ''' Example: checks on the 1st and 3rd rows return -1; a check on the 2nd row alone returns 1.
    ''' </summary>
    Public Function IndexRowSelected(Optional ByVal iCheckCol As Int32 = -1) As Integer
        Dim rowSelected As Integer = -1
        Dim countRows As Integer = 0
        Dim countSelect As Integer = 0
        If Not Me.Rows Is Nothing Then

            For Each rw As CdvTVGRow In Me.Rows
                countRows += 1
                If rw.Checked(iCheckCol) Then
                    countSelect += 1
                    If rowSelected < 0 Then rowSelected = countRows - 1
                End If
            Next

        End If

        Return CInt(IIf(countSelect = 1, rowSelected, -1))

    End Function

    ''' <summary>
    ''' Runs only when entryRow.SelValue is 1. It then compares sPlaca with every top-level row that
    ''' also has SelValue 1 and a non-empty plate, skipping entryRow itself by Name. The comparison
    ''' is case-sensitive, and the scan always finishes before returning.
    ''' </summary>
    Public Function PlacaDuplicada(ByVal sPlaca As String, ByVal entryRow As CdvTVGRow) As Boolean
        Try
            Dim bDuplicada As Boolean = False
            'Validação temporariamente restrita à montagem
            If entryRow.SelValue = 1 Then
                If Not Me.g_Rows Is Nothing AndAlso Me.g_Rows.Count > 0 Then
                    For Each Row In Me.g_Rows
                        If Not Row.PlacaVeiculo = String.Empty _
                            AndAlso Row.PlacaVeiculo = sPlaca _
                            AndAlso Not Row.Name = entryRow.Name _
                            AndAlso Row.SelValue = 1 Then

                            bDuplicada = True

                        End If
                    Next
                End If
            End If
            Return bDuplicada
        Catch ex As Exception
            ' After the error is handed to TrataErro, the function reaches its end without a
            ' Return, so VB yields the default False.
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Depth-first over the whole tree; it returns True at the first row with an error at any
    ''' depth.
    ''' </summary>
    Private Function HasErrors(ByVal Rows As List(Of CdvTVGRow)) As Boolean
        Try
            For Each Row As CdvTVGRow In Rows
                If Row.HasError Then Return True
                If Not Row.ChildRows Is Nothing Then
                    If HasErrors(Row.ChildRows) Then Return True
                End If
            Next
            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' The guard flag is set first because changing panTVGRows.Height fires panTVGRows_Resize,
    ''' which would otherwise call back into this method. The scrollbar is shown when the row count
    ''' times 20 exceeds the space below the header, or when there are more than 25 rows. The row
    ''' panel then gets a height of 22 pixels per row plus the header's Bottom. Example: 30 rows
    ''' with header Bottom 20 gives a 680-pixel panel.
    ''' </summary>
    Private Sub CheckScroll(ByVal bScrollOnly As Boolean)
        Try
            If Not g_IsSizingRows Then
                g_IsSizingRows = True
                Dim iScrollCurrent As Integer = vsbTVG.Value
                If (m_iRowCount * c_ColSelecionar > Me.Height - panTVGColumns.Height) Or (m_iRowCount > 25) Then
                    panTVGRows.Height = m_iRowCount * 22 + panTVGColumns.Bottom
                    vsbTVG.Visible = True
                    If ParentForm.WindowState = FormWindowState.Maximized Then
                        If panTVGRows.Height < (Me.Height + panTVGColumns.Bottom) Then
                            vsbTVG.Maximum = Me.Height - vsbTVG.Size.Height
                        Else
                            vsbTVG.Maximum = panTVGRows.Height
                        End If
                    Else
                        If panTVGRows.Height < (Me.Height + panTVGColumns.Bottom) Then
                            vsbTVG.Maximum = Me.Height + panTVGColumns.Bottom
                        Else
                            vsbTVG.Maximum = panTVGRows.Height
                        End If
                    End If
                    ' Setting Minimum just above the header, and Value to it on a full refresh,
                    ' places the first row right under the header once Top is set to -Value.
                    vsbTVG.Minimum = -(panTVGColumns.Bottom + 1)
                    If Not bScrollOnly Then vsbTVG.Value = -(panTVGColumns.Bottom + 1)
                    vsbTVG.LargeChange = 40
                    vsbTVG.SmallChange = c_ColSelecionar
                    panTVGRows.Top = -vsbTVG.Value
                Else
                    panTVGRows.Height = Me.Height - panTVGColumns.Height
                    panTVGRows.Top = panTVGColumns.Bottom + 1
                    vsbTVG.Visible = False
                End If
                If bScrollOnly Then vsbTVG.Value = iScrollCurrent
                g_IsSizingRows = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Stretches the columns in proportion to the available width. tw holds the last column's right
    ''' edge, and aw holds the control width less any scrollbar. Example: outside the NF layout,
    ''' with width 600, no scrollbar and columns (Left 0, Width 50), (51, 200) and (252, 148), tw is
    ''' 400. The first column keeps 50, the second becomes 300 at Left 51, and the third becomes 222
    ''' at Left 352. The leftover 26 pixels go to the last column, giving 248, so the right edge
    ''' lands at 600.
    ''' </summary>
    Private Sub ResizeCols()
        Try
            Dim tw As Integer, aw As Integer, ws As Integer, in0 As Integer, Ajuste As Integer
            If Me.m_iColCount > 0 Then
                If Me.Width > 0 Then
                    If g_Columns.Count > 0 Then
                        If Me.Width <> m_iCtrlWidth Then
                            tw = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width
                            aw = Me.Width - CInt(IIf(vsbTVG.Visible, SystemInformation.VerticalScrollBarWidth, 0))
                            ws = g_Columns.Count - 1
                            'Tratamento de tamanho de coluna definido para Notas Fiscais.
                            If m_CdvTVGOriginario = "CdvTVGNFItens" Then

                                ' Controle de dimensão máxima / mínima.
                                If g_Columns(2).Width > 300 Then
                                    g_Columns(2).Width = 300
                                ElseIf g_Columns(2).Width < 105 Then
                                    g_Columns(2).Width = c_ColPlaca
                                End If
                                If g_Columns(6).Width > 130 Then
                                    g_Columns(6).Width = 130
                                ElseIf g_Columns(6).Width < 45.5 Then
                                    g_Columns(6).Width = c_ColAno
                                End If
                                ws = 7
                            End If
                            For Each lcol As CdvTVGColumn In g_Columns
                                ' Outside the NF layout, every column except the first is scaled.
                                ' In the NF layout, only positions after 2 that are not of Ano
                                ' style are scaled, so the clamped widths above are kept.
                                If lcol.Index > 1 And m_CdvTVGOriginario <> "CdvTVGNFItens" Or (m_CdvTVGOriginario = "CdvTVGNFItens" AndAlso lcol.Index - 1 > 2 AndAlso lcol.Style <> TVGColumnStyle.Ano) Then
                                    lcol.Width = CInt((lcol.Width * aw) / tw)
                                End If
                                ' Each column after the first is placed 1 pixel after the previous
                                ' one, keeping the gap that panTVGColumns_MouseDown detects.
                                If lcol.Index > 1 Then lcol.Left = g_Columns(lcol.Index - 2).Left + g_Columns(lcol.Index - 2).Width + 1
                            Next
                            ' in0 is the rounding and gap slack left after scaling. Positive slack
                            ' widens column ws and shifts the columns after it. Negative slack is
                            ' taken from the last column, so the header always ends at the
                            ' available width.
                            in0 = Me.Width - CInt(IIf(vsbTVG.Visible, SystemInformation.VerticalScrollBarWidth, 0)) - (g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width)
                            If in0 > 0 Then
                                g_Columns(ws).Width += in0
                                For i As Integer = ws To g_Columns.Count - 1
                                    g_Columns(i).Left = g_Columns(i - 1).Left + g_Columns(i - 1).Width + 1
                                Next
                            Else
                                g_Columns(g_Columns.Count - 1).Width += in0
                            End If
                            m_iCtrlWidth = Me.Width
                            ResizeControls()
                        End If
                    End If
                End If
            End If
            Me.Refresh()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Row cells are matched to header columns by position. For each row, the cell at column Index
    ''' - 1 gets that column's Left and Width, or 24 pixels less on the error column. Rows with
    ''' fewer cells than a column's Index are skipped for that column. Every selection cell is then
    ''' re-centered in its new width.
    ''' </summary>
    Private Sub ResizeControls()
        Try
            For Each Row As CdvTVGRow In Me.panTVGRows.Controls
                For Each ctCol As CdvTVGColumn In Me.panTVGColumns.Controls
                    'Antes de manipular os controles tem de garantir que as colunas já foram criadas!!!!!!,
                    'caso contrário da erro.
                    If ctCol.Controls IsNot Nothing Then
                        If Me.panTVGRows.Controls(Row.Index - 1).Controls.Count >= ctCol.Index Then
                            Me.panTVGRows.Controls(Row.Index - 1).Controls(ctCol.Index - 1).Left = Me.panTVGColumns.Controls(ctCol.Index - 1).Left
                            Me.panTVGRows.Controls(Row.Index - 1).Controls(ctCol.Index - 1).Width = Me.panTVGColumns.Controls(ctCol.Index - 1).Width - IIf(ctCol.Index = Me.ErrorCol, 24, 0)

                            If Me.panTVGRows.Controls(Row.Index - 1).Controls IsNot Nothing Then
                                For Each CtrRD As Object In Me.panTVGRows.Controls(Row.Index - 1).Controls
                                    If TypeOf (CtrRD) Is LineSelectionCell Then
                                        CtrRD.Center()
                                    End If
                                Next
                            End If
                        End If
                    End If

                Next
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Counts checked rows whose Acoplada flag is set. It recurses into every row's children
    ''' whether or not the parent is acoplada.
    ''' </summary>
    Private Function linhasContaCheck(ByVal iRows As List(Of CdvTVGRow)) As Integer
        Try
            Dim iCount As Integer
            For Each li As CdvTVGRow In iRows
                If li.Acoplada Then
                    If li.Checked Then iCount += 1
                End If
                If li.ChildRows IsNot Nothing Then iCount += linhasContaCheck(li.ChildRows)
            Next
            Return iCount
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' With bPropagate, errors are cleared through the whole subtree below the row; without it,
    ''' only the row itself is cleared.
    ''' </summary>
    Private Sub ClearError(ByRef Row As CdvTVGRow, ByVal bPropagate As Boolean)
        Try
            Row.ClearError()
            If bPropagate AndAlso Not Row.ChildRows Is Nothing AndAlso Row.ChildRows.Count > 0 Then
                For Each chRow As CdvTVGRow In Row.ChildRows
                    ClearError(chRow, bPropagate)
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
