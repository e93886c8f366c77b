' Provides a Windows Forms user control that shows component rows under a header whose columns can
' be resized. panTVGColumns holds the header, and panTVGRows holds the rows and slides vertically
' as vsbTVG changes. The constructor copies the tree connector and plus/minus glyphs out of
' ilTreeView into read-only bitmaps. Inicializar must run before use: it records the bar-code mode
' and fixed invoice, clears the shared bar-code dictionary, builds the columns, starts with one
' row and lays it all out. Dragging the gap between two header columns moves width from one column
' to the other, and resizing either panel reruns the layout unless rows are being sized.
' ReordenaGrupos walks the row tree and assigns group numbers, asking the stock web service for
' the stored maximum the first time each component name appears.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing.Imaging

Imports NorteNix.Util
Imports SELTETOR.CCdvGen.tpSituacao


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CdvTVGComponentePassivo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base UserControl is disposed even when disposing the designer
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CdvTVGComponentePassivo))
        Me.panTVGRows = New System.Windows.Forms.Panel()
        Me.ilTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.panTVGColumns = New System.Windows.Forms.Panel()
        Me.vsbTVG = New System.Windows.Forms.VScrollBar()
        Me.SuspendLayout()
        '
        'panTVGRows
        '
        Me.panTVGRows.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panTVGRows.BackColor = System.Drawing.SystemColors.Control
        Me.panTVGRows.Location = New System.Drawing.Point(0, CdvTVGComponentePassivo.c_RowHeight)
        Me.panTVGRows.Margin = New System.Windows.Forms.Padding(0)
        Me.panTVGRows.MinimumSize = New System.Drawing.Size(590, 0)
        Me.panTVGRows.Name = "panTVGRows"
        Me.panTVGRows.Size = New System.Drawing.Size(590, 240)
        Me.panTVGRows.TabIndex = 4
        '
        'ilTreeView
        '
        Me.ilTreeView.ImageStream = CType(resources.GetObject("ilTreeView.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilTreeView.TransparentColor = System.Drawing.Color.Transparent
        Me.ilTreeView.Images.SetKeyName(0, "treeview_line_bottom")
        Me.ilTreeView.Images.SetKeyName(1, "treeview_line_branch")
        Me.ilTreeView.Images.SetKeyName(2, "treeview_line_flat")
        Me.ilTreeView.Images.SetKeyName(3, "treeview_line_top")
        Me.ilTreeView.Images.SetKeyName(4, "treeview_minus_bottom")
        Me.ilTreeView.Images.SetKeyName(5, "treeview_minus_branch")
        Me.ilTreeView.Images.SetKeyName(6, "treeview_minus_top")
        Me.ilTreeView.Images.SetKeyName(7, "treeview_plus_bottom")
        Me.ilTreeView.Images.SetKeyName(8, "treeview_plus_branch")
        Me.ilTreeView.Images.SetKeyName(9, "treeview_plus_top")
        Me.ilTreeView.Images.SetKeyName(10, "treeview_plus")
        Me.ilTreeView.Images.SetKeyName(11, "treeview_minus")
        '
        'panTVGColumns
        '
        Me.panTVGColumns.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panTVGColumns.BackColor = System.Drawing.SystemColors.Control
        Me.panTVGColumns.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.panTVGColumns.Location = New System.Drawing.Point(0, 0)
        Me.panTVGColumns.Margin = New System.Windows.Forms.Padding(0)
        Me.panTVGColumns.MinimumSize = New System.Drawing.Size(590, 38)
        Me.panTVGColumns.Name = "panTVGColumns"
        Me.panTVGColumns.Size = New System.Drawing.Size(590, 38)
        Me.panTVGColumns.TabIndex = 5
        '
        'vsbTVG
        '
        Me.vsbTVG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vsbTVG.LargeChange = 44
        Me.vsbTVG.Location = New System.Drawing.Point(574, 0)
        Me.vsbTVG.Name = "vsbTVG"
        Me.vsbTVG.Size = New System.Drawing.Size(16, 262)
        Me.vsbTVG.SmallChange = CdvTVGComponentePassivo.c_RowHeight
        Me.vsbTVG.TabIndex = 6
        Me.vsbTVG.Visible = False
        '
        'CdvTVGComponentePassivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.vsbTVG)
        Me.Controls.Add(Me.panTVGColumns)
        Me.Controls.Add(Me.panTVGRows)
        Me.MinimumSize = New System.Drawing.Size(590, 0)
        Me.Name = "CdvTVGComponentePassivo"
        Me.Size = New System.Drawing.Size(590, 262)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panTVGRows As Panel
    Friend WithEvents ilTreeView As ImageList
    Friend WithEvents panTVGColumns As Panel
    Friend WithEvents vsbTVG As VScrollBar

#Region "Constants"

    Private Const c_LeftCtrlIni As Integer = 0
    Private Const c_LeftCtrlInc As Integer = 20

    Private Const c_IconHeight As Integer = 20
    ''' <summary>
    ''' The designer uses this value both as the starting top of the rows panel and as the scroll
    ''' bar's SmallChange, so one wheel notch moves the rows by one 22-pixel row.
    ''' </summary>
    Private Const c_RowHeight As Integer = 22

    Private Const c_ErrorTab As Integer = 18

    ' Constantes de colunas
    Private Const c_ColSelecionar As Integer = 20
    Private Const c_ColPlaca As Integer = 130
    Private Const c_ColAno As Integer = 52
    Private Const c_ColValor As Integer = 34
    Private Const c_ColPesquisaModelo As Integer = 30
    Private Const c_QtdMaxComponentes As Integer = 100

    ' Cell indexes in a row's Controls, in the column order of addColumns (tpColuna).
    Private Const c_coluna_INCLUSAO As Integer = tpColuna.Selecao, c_coluna_NROCOMPONENTE As Integer = tpColuna.CodBarra, c_coluna_NF As Integer = tpColuna.NF
    Private Const c_coluna_PLACA As Integer = tpColuna.Placa, c_coluna_TIPOVEICULO As Integer = tpColuna.Tipo, c_coluna_MARCA As Integer = tpColuna.Marca
    Private Const c_coluna_MODELO As Integer = tpColuna.Modelo, c_coluna_ANO As Integer = tpColuna.Ano, c_coluna_COMPONENTE As Integer = tpColuna.Componente
    Private Const VALCELL_INI As Integer = tpColuna.PrimeiroValor
    Private Const colCodBarra As Integer = tpColuna.CodBarra, colNF As Integer = tpColuna.NF, colPlacaTXT As Integer = tpColuna.Placa, colTpVeiculo As Integer = tpColuna.Tipo
    Private Const colMarca As Integer = tpColuna.Marca, colModelo As Integer = tpColuna.Modelo, colAno As Integer = tpColuna.Ano, colComponente As Integer = tpColuna.Componente
    ' Empty text clears the NF cell's error before a new lookup.
    Private Const LogMsg As String = ""

    ''' <summary>
    ''' Each member takes its value from a tpColuna column, so an Errors value can be used directly
    ''' as a cell index.
    ''' </summary>
    Private Enum Errors
        NF = tpColuna.NF
        modelo = tpColuna.Modelo
        componente = tpColuna.Componente
    End Enum
#End Region

#Region " Properties "

    Private g_LoadedRows As Boolean = False
    Private g_LoadedColumns As Boolean = False

    ''' <summary>
    ''' True from a mouse-down on a column gap until the next mouse-up or a move with no button
    ''' held. While it is set, g_SizingLeft and g_SizingRight hold the two columns on either side of
    ''' the gap.
    ''' </summary>
    Private g_IsSizingColumn As Boolean = False
    ''' <summary>
    ''' While True, the resize handlers of both panels and the header mouse-up skip atualizaLayout.
    ''' </summary>
    Private g_IsSizingRows As Boolean = False

    Private g_SizingLeft As TVGColumn
    Private g_SizingRight As TVGColumn
    ''' <summary>
    ''' Holds the mouse position of the last processed move, so each move applies only the distance
    ''' travelled since then.
    ''' </summary>
    Private g_SizingStart As Point

    Private m_listEstoqueEntrada() As CdvEstoqueSoapWS.estoqueEntradaED

    Private g_Columns As New List(Of TVGColumn)
    Private g_Rows As New List(Of ICdvTVGRow)

    ''' <summary>
    ''' Clear empties both dictionaries together with the rows and columns.
    ''' </summary>
    Private c_ExcludentesLista As New Dictionary(Of String, Collection)
    Private c_ExcludencesErros As New Dictionary(Of String, ICdvTVGRow)

    Public Event EstadoAlterado As EstadoAlteradoEventHandler

    ''' <summary>
    ''' This field is shared by every instance, and each constructor overwrites it, so it points at
    ''' the scroll bar of the most recently built control. scrollDoSender falls back to it only when
    ''' the sender is not inside one of these controls.
    ''' </summary>
    Private Shared tvgScroll As ScrollBar

  private m_ListaTPVeiculos() as CdvTipoVeiculoSoapWS.tipoVeiculoED

    Public ReadOnly Property ListaTPVeiculos() As CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Get
            ' The active vehicle types are loaded on first access and cached, and later reads
            ' return the same array. A failed load leaves the cache Nothing, so the next read
            ' tries again; the error is rethrown with the same message.
            Try
                If m_ListaTPVeiculos Is Nothing Then
                    m_ListaTPVeiculos = CCdvGen.listaTipoVeiculo(tpSituacao.Ativos)
                End If
                Return m_ListaTPVeiculos
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    Private m_iNextLineIndex As Integer = 0
    Public ReadOnly Property NextLineIndex() As Integer
        Get
            ' Each read increments the counter before returning it, so the first read gives 1 and
            ' the second gives 2. Evaluating the property just to inspect it uses up a number.
            m_iNextLineIndex += 1
            Return m_iNextLineIndex
        End Get
    End Property

    Private m_bSalvarEmAndamento As Boolean
    Public Property SalvarEmAndamento() As Boolean
        Get
            Return m_bSalvarEmAndamento
        End Get
        Set(ByVal value As Boolean)
            m_bSalvarEmAndamento = value
        End Set
    End Property

    ' Armazena quantidade de linhas
    Public ReadOnly Property ContaLinhas() As Integer
        Get
            ' With no row list the count is 0; otherwise linhasSomar computes it over the
            ' top-level rows.
            If g_Rows Is Nothing Then
                Return 0
            End If

            Return linhasSomar(g_Rows)
        End Get
    End Property

    ' Armazena quantidade de colunas
    Public ReadOnly Property ContaColunas() As Integer
        Get
            Dim iRet As Integer = 0
            ' Group header columns (Agrupador) are not counted. For example, three columns of
            ' which one is a group header give 2.
            For i As Integer = 0 To g_Columns.Count - 1
                If Not g_Columns(i).Agrupador Then iRet += 1
            Next

            Return iRet
        End Get
    End Property

    Dim m_bCheckCodBarras As Boolean = False
    ''' <summary>
    ''' This dictionary is shared across instances, so Inicializar on any control also clears the
    ''' bar codes held for every other control.
    ''' </summary>
    Private Shared m_ListaCodBarras As New Dictionary(Of Int32, String)

    Dim m_bInicializado As Boolean = False

    Public ReadOnly Property Inicializado() As Boolean
        Get
            Return m_bInicializado
        End Get
    End Property

    Public ReadOnly Property ErroExiste() As Boolean
        Get
            ' With no row list there is no error; otherwise buscaErros decides over the top-level
            ' rows.
            If g_Rows Is Nothing Then
                Return False
            End If

            Return buscaErros(g_Rows)
        End Get
    End Property

    Private m_iQtdRegSalvos As Integer = 0
    Public ReadOnly Property QtdRegSalvos() As Integer
        Get
            Return m_iQtdRegSalvos
        End Get
    End Property

    Private m_iQtdRegSalvosJava As Integer = 0
    Public ReadOnly Property QtdRegSalvosJava() As Integer
        Get
            Return m_iQtdRegSalvosJava
        End Get
    End Property

    Private m_NotaFixada As String
    Public ReadOnly Property NotaFixada() As String
        Get
            Return m_NotaFixada
        End Get
    End Property

#End Region

#Region " Scroll Mouse Wheel "
    Public Sub MouseWheelHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
        Try
            doScrollMouseWheel(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the scroll bar of the control that contains the sender, or the shared one when the
    ''' sender is not inside such a control.
    ''' </summary>
    Private Shared Function scrollDoSender(ByVal sender As Object) As ScrollBar
        ' Walks up the Parent chain from the sender until it reaches an instance of this control,
        ' so a wheel event raised by a nested cell scrolls its own grid.
        Dim ctl As Control = TryCast(sender, Control)
        While ctl IsNot Nothing
            Dim tvg As CdvTVGComponentePassivo = TryCast(ctl, CdvTVGComponentePassivo)
            If tvg IsNot Nothing Then Return tvg.vsbTVG
            ctl = ctl.Parent
        End While
        Return tvgScroll
    End Function

    ''' <summary>
    ''' Moves the scroll bar of the control that contains the sender. tvgScroll, set by each
    ''' constructor, is used only when the sender is not inside such a control.
    ''' </summary>
    Private Shared Sub doScrollMouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs)
        Try
            Dim tvgScroll As ScrollBar = scrollDoSender(sender)

            ' A positive Delta scrolls up by SmallChange and any other value scrolls down. A step
            ' is applied only if the result stays within Minimum..Maximum; otherwise the bar does
            ' not move at all. For example, Value 10 with SmallChange 22 ignores an upward notch
            ' instead of snapping to 0.
            If tvgScroll IsNot Nothing And tvgScroll.Visible Then

                If e.Delta > 0 Then
                    If tvgScroll.Value - tvgScroll.SmallChange >= tvgScroll.Minimum Then
                        tvgScroll.Value -= tvgScroll.SmallChange
                    End If
                Else
                    If tvgScroll.Value + tvgScroll.SmallChange <= tvgScroll.Maximum Then
                        tvgScroll.Value += tvgScroll.SmallChange
                    End If
                End If

            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region " Scrollbars "

    ''' <summary>
    ''' Moves the rows panel up by the scroll value, so Value 44 puts its top at -44 and hides the
    ''' first two 22-pixel rows. The handler covers ValueChanged as well as Scroll, so value changes
    ''' made by the wheel code also move the panel.
    ''' </summary>
    Private Sub vsbTVG_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles vsbTVG.ValueChanged, vsbTVG.Scroll
        Try
            panTVGRows.Top = 0 - vsbTVG.Value
            If vsbTVG.Value = vsbTVG.Minimum Then
                ControleFocarPrimeiro()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub
#End Region

#Region " Controle de Foco da TVG"
 
#End Region

#Region " Handler Excludente Mouse Wheel"
    ''' <summary>
    ''' After the grid has scrolled, marking the event args as handled stops the sender from also
    ''' acting on the wheel itself.
    ''' </summary>
    Private Shared Sub comboMouseWheelHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
        Try
            doScrollMouseWheel(sender, e)

            Dim hand As HandledMouseEventArgs = e
            If hand IsNot Nothing Then hand.Handled = True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


#End Region

#Region " Colunas Agrupadas"


#End Region

#Region " Column Resize "

    ''' <summary>
    ''' Walks the columns in order and tests whether X lies between the right edge of each column
    ''' and the left edge of the next. For example, columns spanning 0..130 and 132..184 let X=131
    ''' start sizing that pair. A press inside a column leaves g_SizingRight as Nothing and starts
    ''' no sizing.
    ''' </summary>
    Private Sub panTVGColumns_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles panTVGColumns.MouseDown
        Try
            g_SizingLeft = Nothing
            g_SizingRight = Nothing

            If g_Columns IsNot Nothing Then
                For Each col As TVGColumn In g_Columns
                    If g_SizingLeft IsNot Nothing Then
                        If between(e.X, g_SizingLeft.Left + g_SizingLeft.Width, col.Left) Then
                            g_SizingRight = col
                            g_IsSizingColumn = True
                            g_SizingStart = e.Location
                            Exit Sub
                        End If
                    End If
                    g_SizingLeft = col
                Next
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub panTVGColumns_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles panTVGColumns.MouseMove
        Try
            ' A move with no button held ends any sizing, which covers a release that the header
            ' did not receive.
            If e.Button = MouseButtons.None Then
                g_IsSizingColumn = False
            End If
            If g_IsSizingColumn Then
                ' offset is positive when the mouse moved left. It is clamped so that neither
                ' column drops below its MinimumSize. For example, a left column 60 wide with
                ' minimum 50 and a 15-pixel move left gives offset 15, which is clamped to 10.
                Dim offset As Integer = g_SizingStart.X - e.X
                If (g_SizingLeft.Width - offset) < g_SizingLeft.MinimumSize.Width Then
                    offset = g_SizingLeft.Width - g_SizingLeft.MinimumSize.Width
                End If
                If (g_SizingRight.Width + offset) < g_SizingRight.MinimumSize.Width Then
                    offset = -(g_SizingRight.Width - g_SizingRight.MinimumSize.Width)
                End If

                ' Redimensionar coluna a esquerda
                If g_SizingLeft.Agrupado Then
                    g_SizingLeft.Grupo.Width -= offset
                    ajustaColunaAgrupada(g_SizingLeft.Grupo)

                Else
                    g_SizingLeft.Width -= offset

                    If g_SizingLeft.Agrupador Then
                        ajustaColunaAgrupada(g_SizingLeft)
                    End If

                End If

                ' Redimensionar coluna a direita
                If g_SizingRight.Agrupado Then
                    ' The right column, or its group, moves left by offset and grows by the same
                    ' amount, so the outer right edge of the pair stays where it was.
                    g_SizingRight.Grupo.Left -= offset
                    g_SizingRight.Grupo.Width += offset

                    ajustaColunaAgrupada(g_SizingRight.Grupo)

                Else
                    g_SizingRight.Left -= offset
                    g_SizingRight.Width += offset

                    If g_SizingRight.Agrupador Then
                        ajustaColunaAgrupada(g_SizingRight)
                    End If

                End If

                g_SizingStart = e.Location

            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub panTVGColumns_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles panTVGColumns.MouseUp
        Try
            ' The sizing state is cleared on every release, even after a click that started no
            ' sizing. The layout is recomputed once here rather than on each move.
            g_SizingLeft = Nothing
            g_SizingRight = Nothing
            g_IsSizingColumn = False

            If Not g_IsSizingRows Then
                atualizaLayout(False)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region " Layout Update "
    Private Sub panTVGColumns_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles panTVGColumns.Resize
        Try
            If Not g_IsSizingRows Then
                atualizaLayout(False)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub panTVGRows_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles panTVGRows.Resize
        ' Worked example for the range set below: rows 400 high in a control 262 high with a
        ' 38-pixel header leave 400-224=176 pixels hidden, so Maximum becomes 176+44-1=219.
        ' Because a scroll bar's user-reachable value is Maximum-LargeChange+1, dragging stops at
        ' exactly 176, with the last row showing.
        Try
            ' The scroll range is the part of the rows panel that does not fit below the header.
            vsbTVG.Maximum = Math.Max(0, panTVGRows.Height - (Height - panTVGColumns.Height)) + vsbTVG.LargeChange - 1

            If Not g_IsSizingRows Then
                atualizaLayout(True)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "Constante Gerais da TreeView"

    ''' <summary>
    ''' The constructor fills these once from ilTreeView by key, so the keys must match the names
    ''' set in InitializeComponent.
    ''' </summary>
    Private ReadOnly imgPlus As Bitmap
    Private ReadOnly imgMinus As Bitmap
    Private ReadOnly imgFlat As Bitmap
    Private ReadOnly imgTop As Bitmap
    Private ReadOnly imgBranch As Bitmap
    Private ReadOnly imgBottom As Bitmap
    Private ReadOnly imgPlusTop As Bitmap
    Private ReadOnly imgPlusBranch As Bitmap
    Private ReadOnly imgPlusBottom As Bitmap
    Private ReadOnly imgMinusTop As Bitmap
    Private ReadOnly imgMinusBranch As Bitmap
    Private ReadOnly imgMinusBottom As Bitmap

#End Region

    ''' <summary>
    ''' InitializeComponent has to run first because the image list and the scroll bar read below
    ''' are created there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Try
            imgFlat = ilTreeView.Images("treeview_line_flat")
            imgTop = ilTreeView.Images("treeview_line_top")
            imgBranch = ilTreeView.Images("treeview_line_branch")
            imgBottom = ilTreeView.Images("treeview_line_bottom")
            imgPlus = ilTreeView.Images("treeview_plus")
            imgPlusTop = ilTreeView.Images("treeview_plus_top")
            imgPlusBranch = ilTreeView.Images("treeview_plus_branch")
            imgPlusBottom = ilTreeView.Images("treeview_plus_bottom")
            imgMinus = ilTreeView.Images("treeview_minus")
            imgMinusTop = ilTreeView.Images("treeview_minus_top")
            imgMinusBranch = ilTreeView.Images("treeview_minus_branch")
            imgMinusBottom = ilTreeView.Images("treeview_minus_bottom")

            tvgScroll = vsbTVG
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the control for a new entry session. If addColumns reports failure, nothing else
    ''' runs and Inicializado keeps its previous value.
    ''' </summary>
    Public Sub Inicializar(ByVal bCodBarras As Boolean, Optional sNotaFixada As String = "")
        Try
            m_bCheckCodBarras = bCodBarras
            m_ListaCodBarras.Clear()
            m_NotaFixada = sNotaFixada

            If addColumns() Then
                ' Rows are rebuilt only after the columns exist, so the first row is created
                ' against the new columns.
                clearRows()

                AddRow(False)
                atualizaLayout(False)
                m_bInicializado = True

            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Drops the cached stock entries, the rows, the columns and both exclusion dictionaries.
    ''' m_bInicializado is not reset, so Inicializado keeps returning True after Clear.
    ''' </summary>
    Public Sub Clear()
        Try

            m_listEstoqueEntrada = Nothing
            clearRows()
            clearColumns()

            c_ExcludentesLista.Clear()
            c_ExcludencesErros.Clear()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

  ''' <summary>
  ''' Maps a short component name to the last group number handed out. It is shared across instances
  ''' and is not emptied by Clear or Inicializar, so numbering continues from one call to the next.
  ''' The key is the name alone, so rows for different plates with the same name share one counter.
  ''' </summary>
  Dim Shared g_GruposReordenados as New Collection
  Dim Shared bDuplicandoInfoUltimaLinha as Boolean = false
  ''' <summary>
  ''' Gives a new group number to each row whose component, or its parent component, allows more
  ''' than one instance and whose plate has been entered. Rows that do not qualify are searched
  ''' recursively through their child rows. The function returns True whenever it finishes without
  ''' an exception.
  ''' </summary>
  Private Function ReordenaGrupos(ByVal Rows As List(Of ICdvTVGRow)) As Boolean
    Try
      If Not Rows Is Nothing AndAlso Rows.Count > 0 Then
        For Each row As TVGRow In Rows

                ' The component's own limit takes precedence, and the parent limit is used only
                ' when qtdMaxPermitida is 1 or less.
                If (row.ComponenteED.qtdMaxPermitida > 1 Or row.ComponenteED.qtdMaxPermitidaPai > 1) And row.PlacaInformada Then

                    Dim iNovoGrupo As Integer = 0

                    If row.ComponenteED.qtdMaxPermitida > 1 Then
                        ' The first time a name is seen, the stock service supplies the highest
                        ' group already stored for that component and plate, and the new number is
                        ' one above it.
                        If Not g_GruposReordenados.Contains(row.ComponenteED.nomeReduzido) Then
                            Dim estoque As New CdvEstoqueSoapWS.estoqueEntradaED
                            estoque.componente = New CdvEstoqueSoapWS.componenteED
                            estoque.componente.nroIntComponenteSpecified = True
                            estoque.componente.nroIntComponente = row.ComponenteED.nroIntComponente
                            estoque.veiculo = New CdvEstoqueSoapWS.veiculoED
                            estoque.veiculo.txtPlaca = row.Placa
                            Dim wsEstoque As CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))

                            iNovoGrupo = wsEstoque.buscaMaxGrupo(estoque) + 1
                        Else
                            ' Later rows with the same name get the previous number plus one. For
                            ' example, a stored maximum of 2 gives 3 to the first row and 4 to the
                            ' next. Collection items cannot be updated in place, which is why the
                            ' entry is removed and then added again.
                            iNovoGrupo = g_GruposReordenados(row.ComponenteED.nomeReduzido) + 1
                            g_GruposReordenados.Remove(row.ComponenteED.nomeReduzido)
                        End If
                        g_GruposReordenados.Add(iNovoGrupo, row.ComponenteED.nomeReduzido)

                        ' A number above the permitted maximum records an error on the row, but
                        ' the number is still assigned to the row below.
                        If iNovoGrupo > row.ComponenteED.qtdMaxPermitida Then
                            row.ErroAdicionar("Não há mais grupos disponíveis.", 0)
                        End If

                    ElseIf row.ComponenteED.qtdMaxPermitidaPai > 1 Then
                        ' Same scheme as above, keyed by the parent's short name and querying the
                        ' service with the parent component number.
                        If Not g_GruposReordenados.Contains(row.ComponenteED.nomeReduzidoPai) Then
                            Dim estoque As New CdvEstoqueSoapWS.estoqueEntradaED
                            estoque.componente = New CdvEstoqueSoapWS.componenteED
                            estoque.componente.nroIntComponenteSpecified = True
                            estoque.componente.nroIntComponente = row.ComponenteED.nroIntComponentePai
                            estoque.veiculo = New CdvEstoqueSoapWS.veiculoED
                            estoque.veiculo.txtPlaca = row.Placa
                            Dim wsEstoque As CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))

                            iNovoGrupo = wsEstoque.buscaMaxGrupo(estoque) + 1
                        Else
                            iNovoGrupo = g_GruposReordenados(row.ComponenteED.nomeReduzidoPai) + 1
                            g_GruposReordenados.Remove(row.ComponenteED.nomeReduzidoPai)
                        End If
                        g_GruposReordenados.Add(iNovoGrupo, row.ComponenteED.nomeReduzidoPai)

                        If iNovoGrupo > row.ComponenteED.qtdMaxPermitidaPai Then
                            row.ErroAdicionar("Não há mais grupos disponíveis.", 0)
                        End If
                    End If

                    ReordernarGrupo(row, iNovoGrupo)

                    row.NroIntGrupoComponenteSalvar = iNovoGrupo

                Else
                    ' Child rows are visited only when their parent row did not itself qualify for
                    ' a new group.
                    If row.LinhasFilhas IsNot Nothing AndAlso row.LinhasFilhas.Count > 0 Then
                        ReordenaGrupos(row.LinhasFilhas)
                    End If
                End If
            Next
        End If
        Return True
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Function

End Class
