' Provides a tree-grid user control for entering component stock per vehicle: a header panel of
' button columns, a scrollbar and a panel of row panels whose cells hold selection, plate, brand,
' model, year, component name and per-situation quantities. Inicializar loads the brand list,
' builds the columns and adds copies of a component hierarchy, with child rows kept in their
' parent's LinhasFilhas. Cell controls route edits up to TVGRow handlers, which keep the row's
' vehicle data and push it down to child rows. Salvar validates, builds an estoqueEntradaED tree
' from the chosen quantities, confirms large quantities and sends the top-level list to the stock
' service.
Imports SELTETOR.CdvVeiculoSoapWS
Imports SELTETOR.CdvMarcaModeloRenavamSoapWS
Imports SELTETOR.CdvMarcaSoapWS
Imports SELTETOR.CdvPecaSoapWS
Imports SELTETOR.CdvModeloSoapWS
Imports SELTETOR.CdvComponenteSoapWS
Imports SELTETOR.CdvEstoqueSoapWS

Public Class CdvTVGComponente

#Region "declarações"

    ''' <summary>
    ''' Tree connector images read by key from ilTreeView in the constructor; addIcons stamps the
    ''' flat, branch and bottom images into a child row's component cell to draw its nesting.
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

    ''' <summary>
    ''' Pixel sizes for layout. c_LeftCtrlInc is the indent per tree level and matches the 20 added
    ''' to TreeViewTab for each child level; c_RowHeight equals the literal 22 used by checkScroll
    ''' and by the row colouring; c_ErrorTab is taken off the plate and component cells, the two
    ''' cells the validations attach errors to.
    ''' </summary>
    Private Const c_LeftCtrlIni As Integer = 0
    Private Const c_LeftCtrlInc As Integer = 20
    Private Const c_IconHeight As Integer = 20
    Private Const c_RowHeight As Integer = 22
    Private Const c_ErrorTab As Integer = 18
    Private Const c_ColSelecionar As Integer = 20
    Private Const c_ColPlaca As Integer = 130
    Private Const c_ColAno As Integer = 52
    Private Const c_ColValor As Integer = 34


    ''' <summary>
    ''' g_LoadedColumns gates resizeColunas and g_LoadedRows is refreshed by atualizaLayout.
    ''' g_IsSizingColumn is set by a header mouse-down on a gap and cleared on release;
    ''' g_IsSizingRows is held by checkScroll while it changes heights, so the Resize events it
    ''' triggers do not start another layout pass.
    ''' </summary>
    Private g_LoadedRows As Boolean = False
    Private g_LoadedColumns As Boolean = False
    Private g_IsSizingColumn As Boolean = False
    Private g_IsSizingRows As Boolean = False

    ''' <summary>
    ''' The columns on either side of the header gap being dragged, and the last mouse position; the
    ''' position is replaced on every move, so each MouseMove applies only the distance since the
    ''' previous one.
    ''' </summary>
    Private g_SizingLeft As TVGColumn
    Private g_SizingRight As TVGColumn
    Private g_SizingStart As Point
    ''' <summary>
    ''' m_MainED is the template entry cloned into every saved record and marks the control as
    ''' initialized; m_codTipoVeiculo filters brand and model lists and is compared with a plate's
    ''' vehicle type; m_listEstoqueEntrada collects the top-level records built by Salvar;
    ''' m_listMarcas is loaded once and fed to each new brand combo.
    ''' </summary>
    Private m_MainED As estoqueEntradaED
    Private m_codTipoVeiculo As Long
    Private m_listEstoqueEntrada As estoqueEntradaED()
    Private m_listMarcas As marcaVO()

    ''' <summary>
    ''' g_Columns keeps headers in creation order, group headers included, and matches the order of
    ''' panTVGColumns.Controls, which resizeControles relies on. g_Rows holds only top-level rows;
    ''' child rows live in their parent's LinhasFilhas but still sit directly in panTVGRows.
    ''' </summary>
    Private g_Columns As New List(Of TVGColumn)
    Private g_Rows As New List(Of ICdvTVGRow)

    ''' <summary>
    ''' State passed by reference to CCdvGen.RegrasValidarCelulaAlterada on every cell change, so
    ''' that helper can keep data between edits; Clear empties both.
    ''' </summary>
    Private c_ExcludentesLista As New Dictionary(Of String, Collection)
    Private c_ExcludencesErros As New Dictionary(Of String, ICdvTVGRow)

    ''' <summary>
    ''' Raised by VerificaSelecao with True when at least one top-level row has its selection box
    ''' checked, False otherwise.
    ''' </summary>
    Public Event EstadoAlterado(ByVal bExisteSelecao As Boolean)

    ''' <summary>
    ''' Shared by all instances. g_GruposReordenados is replaced with an empty collection at the
    ''' start of each Salvar. bDuplicandoInfoUltimaLinha is true only while DuplicaCombos copies a
    ''' row, making the brand and model handlers ignore the events the copy raises and PlacaChanged
    ''' just mark the plate as informed.
    ''' </summary>
    Private Shared g_GruposReordenados As New Collection
    Private Shared bDuplicandoInfoUltimaLinha As Boolean = False

#End Region

#Region "Propriedades"

    ''' <summary>
    ''' Shared reference to the scrollbar of the most recently constructed instance; the wheel
    ''' handlers and TVGRow.ControleFocar scroll through it, so they act on that instance's grid.
    ''' </summary>
    Private Shared tvgScroll As ScrollBar

    ''' <summary>
    ''' Read by TVGRow.ErroAdicionar to tag errors raised while a save runs, so
    ''' LimparErrosAdicionadosDuranteSalvar can drop them on the row's next edit. Salvar itself does
    ''' not set it.
    ''' </summary>
    Private m_bSalvarEmAndamento As Boolean


    Public Property SalvarEmAndamento() As Boolean
        Get
            Return m_bSalvarEmAndamento
        End Get
        Set(value As Boolean)
            m_bSalvarEmAndamento = value
        End Set
    End Property

    ''' <summary>
    ''' Counts every row in the tree, not just top-level ones: two top rows with three children each
    ''' give 2 + 6 = 8. This equals the number of panels in panTVGRows, which RemoveCheckedRows
    ''' relies on when restacking.
    ''' </summary>
    Public ReadOnly Property ContaLinhas As Integer
        Get
            If g_Rows Is Nothing Then
                Return 0
            Else
                Return linhasSomar(g_Rows)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Counts non-group columns, which is also the number of cells each row gets: the basic layout
    ''' has 8 cells under 1 group header, the extended one 10 cells under 2. addColumn stores this
    ''' count as the new column's Coluna, so Coluna is the index of the matching cell inside a row.
    ''' </summary>
    Public ReadOnly Property ContaColunas As Integer
        Get
            Dim iColNormal As Integer = 0
            For i As Integer = 0 To g_Columns.Count - 1
                If Not g_Columns(i).Agrupador Then iColNormal += 1
            Next
            Return iColNormal
        End Get
    End Property

    Public ReadOnly Property Inicializado() As Boolean
        Get
            Return m_MainED IsNot Nothing
        End Get
    End Property

    Public ReadOnly Property ErroExiste As Boolean
        Get
            If g_Rows Is Nothing Then
                Return False
            Else
                Return buscaErros(g_Rows)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Count of records built by salvaLinha in the last save, reset at the start of Salvar.
    ''' </summary>
    Private m_iQtdRegSalvos As Integer = 0
    Public ReadOnly Property QtdRegSalvos As Integer
        Get
            Return m_iQtdRegSalvos
        End Get
    End Property

    ''' <summary>
    ''' Count returned by the stock service's salvarPorComponente in the last successful save; it
    ''' stays 0 when the save stops before that call.
    ''' </summary>
    Private m_iQtdRegSalvosJava As Integer = 0
    Public ReadOnly Property QtdRegSalvosJava As Integer
        Get
            Return m_iQtdRegSalvosJava
        End Get
    End Property

#End Region

#Region "tratamentos scroll"

    'METODO GERADO PARA PACOTE DE INTEGRACAO
    Public Sub MouseWheelHandler(ByVal sender As Object, e As MouseEventArgs)
        ' Public entry point for other controls to forward their wheel events so they scroll this
        ' grid; exceptions are rewrapped with the same message.
        Try
            doScrollMouseWheel(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the shared scrollbar by one SmallChange, up for a positive delta and down otherwise,
    ''' and only when the new value stays within Minimum and Maximum: a step that would cross a
    ''' bound is skipped rather than clamped, e.g. Value -10, Minimum -30 and SmallChange 22 gives
    ''' -32, so a wheel-up does nothing.
    ''' </summary>
    Private Shared Sub doScrollMouseWheel(ByVal sender As Object, e As MouseEventArgs)
        Try
            'GLPI 50102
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
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Scrolling moves the whole rows panel up by the scrollbar value. checkScroll sets Minimum to
    ''' -(header bottom + 1), so at the minimum the panel sits just under the header, and reaching
    ''' it focuses the first row.
    ''' </summary>
    Private Sub vsbTVG_Scroll(sender As Object, e As EventArgs) Handles vsbTVG.Scroll, vsbTVG.ValueChanged
        Try
            panTVGRows.Top = (-vsbTVG.Value)

            If vsbTVG.Value = vsbTVG.Minimum Then
                ControleFocarPrimeiro()
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Attached to the plate and combo controls in every cell. It scrolls the grid and marks the
    ''' event handled so the control's own wheel handling, such as stepping through combo items, is
    ''' suppressed; the cast relies on WinForms raising MouseWheel with HandledMouseEventArgs.
    ''' </summary>
    Private Shared Sub comboMouseWheelHandler(ByVal sender As Object, e As MouseEventArgs)
        Try
            doScrollMouseWheel(sender, e)
            CType(e, HandledMouseEventArgs).Handled = True
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

#End Region

#Region "Tratamento de Colunas"

    ''' <summary>
    ''' The header panel only gets mouse events where no column button covers it, that is in the 1
    ''' or 2 pixel gaps. The loop keeps the previous column and, when the click falls between its
    ''' right edge and the current column's Left, starts a drag between the two; e.g. a column at
    ''' Left 0, Width 20 and the next at Left 21 start sizing for X 20 or 21.
    ''' </summary>
    Private Sub panTVGColumns_MouseDown(sender As Object, e As MouseEventArgs) Handles panTVGColumns.MouseDown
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
                            Exit For
                        End If
                    End If
                    g_SizingLeft = col
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resizes the two columns around the dragged gap so their combined width stays the same.
    ''' iDifSizing is positive when the mouse moved left, shrinking the left column and growing the
    ''' right one by the same amount. Sizing stops as soon as a move arrives with no button held,
    ''' which also covers a release outside the panel.
    ''' </summary>
    Private Sub panTVGColumns_MouseMove(sender As Object, e As MouseEventArgs) Handles panTVGColumns.MouseMove
        Try
            If e.Button = Windows.Forms.MouseButtons.None Then
                '040810 - NOVO TRATAMENTO PARA LEFT/RIGHT SIZING
                g_IsSizingColumn = False
            End If
            If g_IsSizingColumn Then
                Dim iDifSizing As Integer = (g_SizingStart.X - e.X)
                ' Clamps the step so neither column goes under its MinimumSize: left width 50 with
                ' minimum 25 and a 40-pixel drag left gives 50 - 40 = 10 < 25, so the step becomes
                ' 25; right width 34 with minimum 17 and a 30-pixel drag right gives 34 - 30 = 4 <
                ' 17, so the step becomes -17.
                If g_SizingLeft.Width - iDifSizing < g_SizingLeft.MinimumSize.Width Then
                    iDifSizing = g_SizingLeft.Width - g_SizingLeft.MinimumSize.Width
                End If
                If g_SizingRight.Width + iDifSizing < g_SizingRight.MinimumSize.Width Then
                    iDifSizing = (-(g_SizingRight.Width - g_SizingRight.MinimumSize.Width))
                End If
                ' A column inside a group resizes its group header instead, and
                ' ajustaColunaAgrupada then splits the header's width among its children; a group
                ' header dragged directly is resized and its children are re-split the same way.
                If g_SizingLeft.Agrupado Then
                    g_SizingLeft.Grupo.Width -= iDifSizing
                    ajustaColunaAgrupada(g_SizingLeft.Grupo)
                Else
                    g_SizingLeft.Width -= iDifSizing
                    If g_SizingLeft.Agrupador Then ajustaColunaAgrupada(g_SizingLeft)
                End If
                If g_SizingRight.Agrupado Then
                    g_SizingRight.Grupo.Left -= iDifSizing
                    g_SizingRight.Grupo.Width += iDifSizing
                    ajustaColunaAgrupada(g_SizingRight.Grupo)
                Else
                    g_SizingRight.Left -= iDifSizing
                    g_SizingRight.Width += iDifSizing
                    If g_SizingRight.Agrupador Then ajustaColunaAgrupada(g_SizingRight)
                End If

                g_SizingStart = e.Location
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ends any drag and recomputes layout, which rescales all columns to the panel width through
    ''' resizeColunas.
    ''' </summary>
    Private Sub panTVGColumns_MouseUp(sender As Object, e As MouseEventArgs) Handles panTVGColumns.MouseUp
        Try
            g_SizingLeft = Nothing
            g_SizingRight = Nothing
            g_IsSizingColumn = False

            If Not g_IsSizingRows Then
                atualizaLayout()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    Private Sub panTVGColumns_Resize(sender As Object, e As EventArgs) Handles panTVGColumns.Resize
        Try
            If Not g_IsSizingRows Then
                atualizaLayout()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

#End Region

#Region "Tratamento de Linhas"

    ''' <summary>
    ''' Sets an interim Maximum and recomputes only scrolling; checkScroll overwrites Maximum when
    ''' the rows overflow the visible area.
    ''' </summary>
    Private Sub panTVGRows_Resize(sender As Object, e As EventArgs) Handles panTVGRows.Resize
        Try
            vsbTVG.Maximum = Me.Height - panTVGColumns.Height

            If Not g_IsSizingRows Then
                atualizaLayout(True)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

#End Region

#Region "Controles Funcionais"

    ''' <summary>
    ''' Loads the tree images from ilTreeView by key once the designer controls exist, and points
    ''' the shared tvgScroll at this instance's scrollbar so the static wheel handlers can reach it.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Cores dos itens ao expandir componente 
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

            'GLPI 50102
            tvgScroll = vsbTVG
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region

#Region "Load/Unload"

    ''' <summary>
    ''' Sets up the grid for one vehicle type: loads that type's brands, rebuilds the columns and
    ''' clears all rows, then adds piQtdLinhasCarregar copies of the component hierarchy, copy i
    ''' getting i as its stock group (1, 2, 3 and so on). Only afterwards are tree icons drawn,
    ''' layout computed and the first row focused. pTipoVeiculoED must not be Nothing, and m_MainED
    ''' must be set, because addColumns reads its notaFiscalEntrada.
    ''' </summary>
    Public Sub Inicializar(ByVal pTipoVeiculoED As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED, ByVal pestoqueEntradaED As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED, ByVal objComponenteInicialComHierarquia As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO, ByVal piQtdLinhasCarregar As Long)
        Try
            ' A Nothing entry keeps the one from a previous call, so the first call must pass one.
            If pestoqueEntradaED IsNot Nothing Then
                'Grava estoqueEntradaED
                m_MainED = pestoqueEntradaED
            End If

            'Carrega marcafiltro
            Dim prop As New CdvMarcaSoapWS.propLista
            Dim ord As New CdvMarcaSoapWS.ordem

            ord.propriedade = "nomeMarca"
            ord.asc = True

            prop.ordem = New CdvMarcaSoapWS.ordem() {ord}

            ' Brands come from the brand service sorted by nomeMarca ascending. The vehicle type
            ' is copied with ClonarObjeto into the brand service's own tipoVeiculoED class, since
            ' each service proxy has its own generated types.
            Dim COMMarcas As CdvMarcaSoapWS.MarcaSoapClient = CType(CCdvGen.CreateWS(GetType(CdvMarcaSoapWS.MarcaSoapClient)), CdvMarcaSoapWS.MarcaSoapClient)
            Dim PRCDV008EDMarcas As New CdvMarcaSoapWS.tipoVeiculoED
            Dim PRCDV008EDMarca As New CdvMarcaSoapWS.marcaED

            'Preenche marcaED
            NorteNix.Util.FunGen.ClonarObjeto(PRCDV008EDMarcas, pTipoVeiculoED)

            PRCDV008EDMarca.tipoVeiculoED = PRCDV008EDMarcas

            PRCDV008EDMarca.propLista = prop

            'Invoca WS carrega marcaVo
            m_listMarcas = COMMarcas.listaReduzida(PRCDV008EDMarca, NorteNix.Servidor.FunServ.getMTM.Cliente)

            'Recupera Codigo do tipo veiculo para carregar os modelos posteriormente.
            m_codTipoVeiculo = pTipoVeiculoED.codTipoVeiculo

            ' addColumns returns True whenever it finishes, so rows are rebuilt after every
            ' successful column build; each hierarchy copy is added recursively with its children.
            If addColumns() Then
                clearRows()
                If objComponenteInicialComHierarquia IsNot Nothing Then
                    'Adição de mais de uma linha para componentes sem foco.
                    For i As Long = 1 To piQtdLinhasCarregar
                        'Se o componente tem árvore, usar estrutura de árvore
                        _addRow(objComponenteInicialComHierarquia, Nothing, CInt(i))
                    Next
                End If
                addIcons(g_Rows)
                atualizaLayout()
                ControleFocarPrimeiro()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the control to its uninitialized state: Inicializado becomes False, all row and
    ''' column controls go, and the rule state kept for RegrasValidarCelulaAlterada is emptied.
    ''' Inicializar is needed before the grid can be used again.
    ''' </summary>
    Public Sub Clear()
        Try
            m_listEstoqueEntrada = Nothing
            m_MainED = Nothing
            clearRows()
            clearColumns()
            c_ExcludentesLista.Clear()
            c_ExcludencesErros.Clear()
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saves in a fixed order: stop at once if any row already shows an error, run the model check,
    ''' then the quantity check, build the records with salvaLinhas, ask about large quantities, and
    ''' only then call the stock service. It returns True only after that call; an empty grid, a
    ''' grid where no record gets built, or a refused confirmation all end in False.
    ''' </summary>
    Public Function Salvar() As Boolean
        Try
            g_GruposReordenados = New Collection

            ' Errors left from an earlier attempt block the save here until edits remove them;
            ' validation does not run again while any remains.
            If ErroExiste Then
                Return False
            Else
                'Clearing variables to use only on the save.
                m_iQtdRegSalvos = 0
                m_iQtdRegSalvosJava = 0
                m_listEstoqueEntrada = Nothing

                'Realiza validação dos dados da tela
                If Not validaDadosInformados(g_Rows, False) Then
                    Return False
                End If

                'Realiza validação dos dados da tela
                If Not validaDadosInformados(g_Rows, True) Then
                    Return False
                End If

                ' salvaLinhas fills m_listEstoqueEntrada with top-level records, each carrying its
                ' children in listaFilhos; when nothing was built, control falls through to the
                ' final Return False.
                If salvaLinhas(g_Rows, Nothing) Then
                    If m_listEstoqueEntrada IsNot Nothing AndAlso m_listEstoqueEntrada.Length > 0 Then
                        'PV GLPI 50289 - Começo
                        If alertarQuantidadesElevadas() Then
                            'Variable to use with the java service.
                            Dim WS As CdvEstoqueSoapWS.EstoqueSoapClient = CType(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)
                            ' The service receives the whole top-level list in one call and its
                            ' result becomes QtdRegSalvosJava.
                            m_iQtdRegSalvosJava = WS.salvarPorComponente(m_listEstoqueEntrada, NorteNix.Servidor.FunServ.getMTM.Cliente)
                            Return True
                        Else
                            Return False
                        End If
                        'PV GLPI 50289 - Fim
                    End If
                End If
            End If
        Catch ex As Exception
            ' Service errors are reported in a dialog rather than thrown: a message containing '#'
            ' is shown with each '#' turned into a line break. A message with at least two
            ' characters before its first '(' and a digit right after it is read as 'text
            ' (component number)', and MarcaErroComponente marks that component's row; anything
            ' else is rethrown.
            If ex.Message.Contains("#") Then
                CCdvGen.Aviso(ex.Message.Replace("#", vbNewLine), "Salvar Estoque por Componente", MsgBoxStyle.Exclamation)
            Else
                If ex.Message.IndexOf("(") > 1 Then
                    If IsNumeric(ex.Message.Substring(ex.Message.IndexOf("(") + 1, 1)) Then
                        CCdvGen.Aviso(MarcaErroComponente(ex.Message), "Salvar Estoque por Componente", MsgBoxStyle.Exclamation)
                    Else
                        Throw New Exception(ex.Message(), ex)
                    End If
                Else
                    Throw New Exception(ex.Message(), ex)
                End If
            End If
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Looks only at top-level rows and raises EstadoAlterado once: True at the first checked row,
    ''' False when none is checked; nothing is raised when g_Rows is Nothing.
    ''' </summary>
    Public Sub VerificaSelecao()
        Try
            If g_Rows IsNot Nothing Then
                Dim COMrow As TVGRow
                For Each COMrow In g_Rows
                    If COMrow.Selecionada Then
                        RaiseEvent EstadoAlterado(True)
                        Exit Sub
                    End If
                Next
                RaiseEvent EstadoAlterado(False)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Splits a service message of the form 'text (number)': 'Falha (45)' loses everything from the
    ''' last ')' giving 'Falha (45', the digits after the first '(' parse to 45, and the text from
    ''' the last '(' is dropped and trimmed, giving 'Falha'. The row with component 45 and a chosen
    ''' quantity gets that text as an error, and the text is returned for the dialog. A number that
    ''' does not parse leaves 0.
    ''' </summary>
    Public Function MarcaErroComponente(ByVal sMsgErroMarcar As String) As String
        Try
            sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf(")"))

            Dim nroIntComponente As Long
            Long.TryParse(sMsgErroMarcar.Substring(sMsgErroMarcar.IndexOf("(") + 1), nroIntComponente)

            sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf("(")).Trim()

            Dim tvgComponenteComErro As TVGRow = componenteBuscar(nroIntComponente, g_Rows)
            If tvgComponenteComErro IsNot Nothing Then
                tvgComponenteComErro.ErroAdicionar(sMsgErroMarcar)
            End If

            Return sMsgErroMarcar

        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Depth-first search returning the first row whose component number matches and that has a
    ''' quantity chosen; a row is tested before its children, so a matching parent wins over its
    ''' descendants, and rows that produced no record are never chosen.
    ''' </summary>
    Private Function componenteBuscar(ByVal nroIntComponente As Long, ByVal tRows As List(Of ICdvTVGRow)) As TVGRow
        Dim componenteEncontrado As TVGRow = Nothing
        For Each COMrow As TVGRow In tRows
            If COMrow.ComponenteED.nroIntComponente = nroIntComponente AndAlso COMrow.ValorTotalSelecionado > 0 Then
                Return COMrow
            End If
            If COMrow.LinhasFilhas IsNot Nothing Then
                componenteEncontrado = componenteBuscar(nroIntComponente, COMrow.LinhasFilhas)
                If componenteEncontrado IsNot Nothing Then
                    Return componenteEncontrado
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes every checked top-level row together with its whole subtree. Rows are walked from
    ''' the end so removals do not shift indexes not yet visited. Afterwards the remaining panels
    ''' are restacked from Y = 0 with alternating colours, layout and icons are refreshed, and focus
    ''' goes to oNextRow or else to the first row.
    ''' </summary>
    Public Sub RemoveCheckedRows()
        Try
            Dim bRemover As Boolean = False
            Dim oNextRow As ICdvTVGRow = Nothing
            If g_Rows IsNot Nothing AndAlso ContaLinhas > 0 Then
                For i As Integer = g_Rows.Count - 1 To 0 Step -1
                    Dim tvgLinhaCorrente As TVGRow = g_Rows.Item(i)
                    If tvgLinhaCorrente.Selecionada Then
                        ' Errors on the plate and component cells are removed before the row is
                        ' disposed, so the row's error provider drops its entries.
                        tvgLinhaCorrente.ErroRemover(1)
                        tvgLinhaCorrente.ErroRemover(5)
                        linhasFilhasRemover(tvgLinhaCorrente)
                        panTVGRows.Controls.Remove(tvgLinhaCorrente)
                        g_Rows.Remove(tvgLinhaCorrente)
                        tvgLinhaCorrente.Dispose()
                        bRemover = True
                    Else
                        ' Before the first removal every unchecked row overwrites oNextRow; after
                        ' it, only an empty slot is filled. Rows A, B, C(checked), D give D; A, B,
                        ' C(checked) give B; so focus lands on the unchecked row just below the
                        ' lowest checked one, or the nearest one above it when none is below.
                        If oNextRow Is Nothing Or Not bRemover Then
                            oNextRow = tvgLinhaCorrente
                        End If
                    End If
                Next i
            End If
            If bRemover Then
                ' ContaLinhas now equals the number of panels left, children included, because
                ' linhasFilhasRemover took descendants out of the panel too; each panel is placed
                ' right under the previous one in collection order.
                For i As Integer = 0 To ContaLinhas - 1
                    If i = 0 Then
                        panTVGRows.Controls(i).Location = New Point(panTVGRows.Controls(i).Location.X, 0)
                    Else
                        panTVGRows.Controls(i).Location = New Point(panTVGRows.Controls(i).Location.X, panTVGRows.Controls(i - 1).Location.Y + panTVGRows.Controls(i - 1).Size.Height)
                    End If
                    panTVGRows.Controls(i).BackColor = IIf(i Mod 2 = 0, SystemColors.Window, SystemColors.Control)
                Next
                atualizaLayout()

                '042734 - ATUALIZAR ICONE DA ULTIMA LINHA 
                addIcons(g_Rows)

                If oNextRow IsNot Nothing Then
                    oNextRow.ControleFocar(True, 1)
                Else
                    ControleFocarPrimeiro()
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Appends iQtdLinhas top-level rows, each with its child hierarchy and stock group 0. With
    ''' bUsaInfoUltimaLinha, each new row copies the row just before it (g_Rows(Count - 2), since
    ''' the new row is already last), so adding three rows chains the copies from the last existing
    ''' row through each new one.
    ''' </summary>
    Public Sub AddRow(ByVal newComponente As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO, ByVal iQtdLinhas As Integer, Optional bUsaInfoUltimaLinha As Boolean = False)
        Try
            Dim oFirstRow As ICdvTVGRow = Nothing
            Dim oNewRow As TVGRow = Nothing
            For iCount As Integer = 1 To iQtdLinhas
                oNewRow = _addRow(newComponente, Nothing, 0)
                If oFirstRow Is Nothing Then
                    oFirstRow = oNewRow
                End If

                'Duplica todos os combos, caso não seja informado placa.
                If bUsaInfoUltimaLinha AndAlso g_Rows.Count > 1 Then
                    oNewRow.DuplicaCombos(g_Rows.Item(g_Rows.Count - 2))
                End If

            Next

            ' Focus ends on the plate cell of the first new row, scrolling it into view.
            atualizaLayout()
            addIcons(g_Rows)
            If oFirstRow IsNot Nothing Then
                oFirstRow.ControleFocar(True, 1)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Focuses the plate cell (index 1) of the first top-level row without scrolling; does nothing
    ''' on an empty grid.
    ''' </summary>
    Public Sub ControleFocarPrimeiro()
        If ContaLinhas > 0 Then
            g_Rows(0).ControleFocar(False, 1)
        End If
    End Sub

    ''' <summary>
    ''' Returns the largest Bottom among the row panels, or 0 on an empty panel; each new TVGRow
    ''' takes it as its Top, so rows stack in creation order and a parent's children land right
    ''' under it because _addRow creates them depth-first.
    ''' </summary>
    Private Function ObtemPosicaoBottomUltimaLinha() As Integer
        Dim iPanelBottomMax As Integer
        Dim itCtrl As IEnumerator
        Try
            If panTVGRows.Controls Is Nothing Then Return 0

            iPanelBottomMax = 0
            itCtrl = panTVGRows.Controls.GetEnumerator()
            While itCtrl.MoveNext()
                Dim ctrl As Object = itCtrl.Current
                If TypeOf (ctrl) Is Panel Then
                    Dim oPanel As Panel = CType(ctrl, Panel)
                    iPanelBottomMax = IIf(oPanel.Bottom > (iPanelBottomMax), oPanel.Bottom, iPanelBottomMax)
                End If
            End While
            Return iPanelBottomMax

        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Depth-first; stops at the first row, at any level, whose error provider holds an error.
    ''' </summary>
    Private Function buscaErros(ByVal Rows As List(Of ICdvTVGRow)) As Boolean
        Try
            For Each row As TVGRow In Rows
                If row.ErroExiste Then Return True
                If row.LinhasFilhas IsNot Nothing Then
                    If buscaErros(row.LinhasFilhas) Then Return True
                End If
            Next
            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Adds the size of each list to the counts of its children's lists, recursively.
    ''' </summary>
    Private Function linhasSomar(ByVal Rows As List(Of ICdvTVGRow)) As Integer
        Try
            Dim iCount As Integer
            'FAZ ADIÇÃO DA LINHA PAI
            iCount = Rows.Count
            For Each row As TVGRow In Rows
                If row.LinhasFilhas IsNot Nothing Then
                    iCount += linhasSomar(row.LinhasFilhas)
                End If
            Next
            Return iCount
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

#Region "Load/Unload Internals"

    ''' <summary>
    ''' Rebuilds the headers in a fixed order that the rest of the control addresses by index: 0
    ''' selection, 1 plate, 2 brand, 3 model, 4 year, 5 component (see tpColuna), then the quantity
    ''' columns. Without a nota fiscal the extended layout is used; with one, CCdvGen chooses from
    ''' its issue date. The extended layout adds a second Acoplado/Avulso group for NaoAceito after
    ''' the Aceito group.
    ''' </summary>
    Private Function addColumns() As Boolean
        Try
            clearColumns()

            Dim eTipo As tpColunasEstoqueInicial = tpColunasEstoqueInicial.Extendida
            If m_MainED.notaFiscalEntrada IsNot Nothing Then
                eTipo = CCdvGen.verificaColunaEstoqueInicial(m_MainED.notaFiscalEntrada.dthEmissao)
            End If

            '"Selecionar|Placa|Marca|Modelo|Ano|Componente|Acoplado|Avulso"
            addColumn(String.Empty, tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, c_ColSelecionar)
            addColumn("Placa", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, c_ColPlaca)
            addColumn("Marca", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, 50)
            addColumn("Modelo", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, 60)
            addColumn("Ano", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, c_ColAno)
            addColumn("Componente", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, c_ColPlaca)

            'Passando condicao de acoplado como 'S' para acoplada
            addColumn("Acoplado", tpCodSitPecaEstoque.Aceito, tpIndAcoplada.Acoplada, c_ColValor)
            addColumn("Avulso", tpCodSitPecaEstoque.Aceito, tpIndAcoplada.Desacoplada, c_ColValor)

            If eTipo = tpColunasEstoqueInicial.Extendida Then
                addColumn("Acoplado", tpCodSitPecaEstoque.NaoAceito, tpIndAcoplada.Acoplada, c_ColValor)
                addColumn("Avulso", tpCodSitPecaEstoque.NaoAceito, tpIndAcoplada.Desacoplada, c_ColValor)
            End If

            ' resizeColunas runs only once this flag is set, so it must precede the call below.
            g_LoadedColumns = ContaColunas > 0

            '031444 - GENERICO PARA WINDOWS 8
            resizeColunas()

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Creates a header and places it after the last one. A column with a situation other than ND
    ''' belongs to a group whose header text is that situation's description: the first such column
    ''' creates the header, half the panel's height, 2 pixels right of the last column, and later
    ''' ones join it and widen it by their own width, e.g. two 34-pixel children give a 68-pixel
    ''' header. Group children sit in the lower half, overlapping the header by 2 pixels.
    ''' </summary>
    Private Function addColumn(ByVal Text As String, ByVal codSitPeca As tpCodSitPecaEstoque, ByVal indAcoplada As tpIndAcoplada, Optional ByVal iWidthInicial As Integer = 0) As TVGColumn
        Try

            Dim oNewColumn As TVGColumn = New TVGColumn(Text, codSitPeca, indAcoplada, ContaColunas, iWidthInicial)

            Dim oAgrupador As TVGColumn = Nothing
            If codSitPeca Then
                If g_Columns.Exists(Function(COLAT) COLAT.Text = CCdvGen.EnumDescription(codSitPeca)) Then
                    oAgrupador = g_Columns.Find(Function(COLSRCH) COLSRCH.Text = CCdvGen.EnumDescription(codSitPeca))
                    If oAgrupador IsNot Nothing Then
                        oAgrupador.Width += iWidthInicial
                        oNewColumn.Grupo = oAgrupador
                        oAgrupador = Nothing
                    End If
                Else
                    ' The group header is created with Coluna 0 and flagged as a group; it enters
                    ' g_Columns just before its first child, so header indexes and Coluna values
                    ' differ from column 6 on: in the extended layout g_Columns indexes 7, 8, 10
                    ' and 11 hold cells 6 to 9.
                    oAgrupador = New TVGColumn(CCdvGen.EnumDescription(codSitPeca), codSitPeca, indAcoplada, 0, iWidthInicial, True)
                    oAgrupador.Left = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width + 2
                    oAgrupador.Top = 0
                    oAgrupador.Height = panTVGColumns.Height / 2
                End If
                oNewColumn.Top = (If(oAgrupador IsNot Nothing, oAgrupador.Height, oNewColumn.Grupo.Height) - 2)
                oNewColumn.Height = (panTVGColumns.Height / 2) + 2
            Else
                oNewColumn.Height = panTVGColumns.Height
                oNewColumn.Top = 0
            End If

            ' Plain columns follow the previous one with a 1-pixel gap; a group's second child
            ' starts exactly at the first child's right edge, and ajustaColunaAgrupada later
            ' overlaps them by a pixel.
            If g_Columns.Count > 0 Then
                If oAgrupador IsNot Nothing Then
                    oNewColumn.Left = oAgrupador.Left
                    Add(oAgrupador)
                    oNewColumn.Grupo = oAgrupador
                Else
                    oNewColumn.Left = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width
                    If Not oNewColumn.Agrupado Then
                        oNewColumn.Left += 1
                    End If
                End If
            Else
                oNewColumn.Left = 0
            End If

            Add(oNewColumn)

            Return oNewColumn
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Decides whether the rows overflow the visible height; if so, the rows panel is made tall
    ''' enough for all rows and the scrollbar is shown, otherwise the panel is fitted below the
    ''' header and the bar hidden. The semaphore keeps the Resize events raised by these height
    ''' changes from re-entering layout.
    ''' </summary>
    Private Function checkScroll() As Boolean
        Try
            Dim bResized As Boolean = False
            If Not g_IsSizingRows Then 'Set Sizing Semaphor  
                g_IsSizingRows = True 'Set Sizing Semaphor  

                ' With 30 rows of 22 pixels, 660 > 400 - 40 for a 400-pixel control with a
                ' 40-pixel header, so the panel becomes 660 plus the header's bottom. Value is
                ' reset to Minimum, so every layout pass scrolls back to the top; SmallChange and
                ' LargeChange are one and two row heights.
                If ((ContaLinhas * 22) > (Me.Height - panTVGColumns.Height)) Then
                    panTVGRows.Height = ((ContaLinhas * 22) + panTVGColumns.Bottom)
                    vsbTVG.Visible = True

                    'GLPI 50102 
                    vsbTVG.Maximum = panTVGRows.Height
                    vsbTVG.Minimum = -(panTVGColumns.Bottom + 1)
                    vsbTVG.Value = -(panTVGColumns.Bottom + 1)
                    vsbTVG.LargeChange = (44)
                    vsbTVG.SmallChange = (22)

                    panTVGRows.Top = (-vsbTVG.Value)
                Else
                    panTVGRows.Height = Me.Height - panTVGColumns.Height
                    panTVGRows.Top = panTVGColumns.Bottom + 1
                    vsbTVG.Visible = False
                End If
                g_IsSizingRows = False
            End If
            Return bResized
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Only repaints when there are no rows. bSomenteScroll skips column rescaling, which
    ''' panTVGRows_Resize uses.
    ''' </summary>
    Private Sub atualizaLayout(Optional ByVal bSomenteScroll As Boolean = False)
        g_LoadedRows = ContaLinhas > 0

        If g_LoadedRows Then
            checkScroll()

            If Not bSomenteScroll Then
                resizeColunas()
            End If
        End If
        Refresh()

    End Sub

    ''' <summary>
    ''' Creates a row for a component and, recursively, one per entry of listaFilhos, each under its
    ''' parent with the same stock group; a child's TreeViewTab is its parent's plus 20, which
    ''' addIcons and the component label use for indentation. Children go to the parent's
    ''' LinhasFilhas rather than g_Rows.
    ''' </summary>
    Private Function _addRow(ByVal newComponente As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO, ByVal Parent As TVGRow, ByVal iCount As Integer) As ICdvTVGRow
        Try
            Dim oNewRow As TVGRow = New TVGRow(Me, newComponente, Parent, iCount, (Parent IsNot Nothing))

            Call Add(oNewRow, Parent)

            'TFS 24064 - GLPI 42543
            If newComponente.listaFilhos IsNot Nothing Then
                If newComponente.listaFilhos.Length > 0 Then
                    For Each componenteFilho As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO In newComponente.listaFilhos
                        _addRow(componenteFilho, oNewRow, iCount)
                    Next
                End If
            End If

            Return oNewRow
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Draws connector icons into the component cell (row control 5) of each child row, one per
    ''' level of indent: a row with TreeViewTab 40 gets a flat line at X 0 and, at X 20, a bottom
    ''' connector if it is the last in its sibling list or a branch otherwise. Top-level rows have a
    ''' tab of 0 and get none; the method recurses into every child list.
    ''' </summary>
    Private Sub addIcons(ByRef Rows As List(Of ICdvTVGRow))
        Try
            For Each tvgrow As TVGRow In Rows
                If tvgrow.TreeViewTab > 0 Then
                    Dim iIcons As Integer = tvgrow.TreeViewTab / c_LeftCtrlInc

                    For iCount As Integer = 1 To (tvgrow.TreeViewTab / c_LeftCtrlInc)
                        If iCount * c_LeftCtrlInc = tvgrow.TreeViewTab Then
                            'GLPI 40401
                            If Rows.IndexOf(tvgrow) = (Rows.Count - 1) Then
                                ' The icon object is not kept; its constructor attaches it to the
                                ' cell.
                                Dim oIcon As TVGRow.TreeViewIcon = New TVGRow.TreeViewIcon(tvgrow.Controls(5), (iCount * c_LeftCtrlInc) - c_LeftCtrlInc, imgBottom)
                            Else
                                Dim oIcon As TVGRow.TreeViewIcon = New TVGRow.TreeViewIcon(tvgrow.Controls(5), (iCount * c_LeftCtrlInc) - c_LeftCtrlInc, imgBranch)
                            End If
                        Else
                            Dim oIcon As TVGRow.TreeViewIcon = New TVGRow.TreeViewIcon(tvgrow.Controls(5), (iCount * c_LeftCtrlInc) - c_LeftCtrlInc, imgFlat)
                        End If
                    Next
                End If
                If tvgrow.LinhasFilhas.Count > 0 Then
                    addIcons(tvgrow.LinhasFilhas)
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Removes and disposes a row's descendants, deepest first; the row itself and its place in
    ''' g_Rows are handled by the caller.
    ''' </summary>
    Private Sub linhasFilhasRemover(ByRef itemRow As TVGRow)
        If itemRow.LinhasFilhas IsNot Nothing AndAlso itemRow.LinhasFilhas.Count > 0 Then
            For Each filha As TVGRow In itemRow.LinhasFilhas()
                linhasFilhasRemover(filha)
                panTVGRows.Controls.Remove(filha)
                filha.Dispose()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Disposes every row panel from the end, since disposing a control also removes it from its
    ''' parent's collection and would shift a forward index; then resets the panel height, hides and
    ''' rewinds the scrollbar and starts a new empty g_Rows.
    ''' </summary>
    Private Sub clearRows()
        Try
            g_LoadedRows = False
            For i As Integer = panTVGRows.Controls.Count - 1 To 0 Step -1
                panTVGRows.Controls(i).Dispose()
            Next
            panTVGRows.Controls.Clear()
            panTVGRows.Height = Me.Height - panTVGColumns.Height
            vsbTVG.Visible = False
            vsbTVG.Value = vsbTVG.Minimum
            'Apaga a lista
            g_Rows = Nothing
            g_Rows = New List(Of ICdvTVGRow)
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Forgets all headers; g_LoadedColumns stays False until addColumns has added them again.
    ''' </summary>
    Private Sub clearColumns()
        Try
            g_LoadedColumns = False
            g_Columns.Clear()
            panTVGColumns.Controls.Clear()
            g_Columns = New List(Of TVGColumn)
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Spreads a group header's Left and Width over its children: the first child takes the full
    ''' header, and the next halves it and fills the rest with a 1-pixel overlap. For a header at
    ''' Left 200, Width 68: first child Left 200, Width 34; second Left 200 + 34 - 1 = 233, Width 68
    ''' - 34 + 1 = 35.
    ''' </summary>
    Private Sub ajustaColunaAgrupada(ByVal colunaAgrupadora As TVGColumn)
        Dim oPrimeiroFilho As TVGColumn = Nothing
        For Each col As TVGColumn In g_Columns
            If col.Grupo IsNot Nothing AndAlso col.Grupo.Equals(colunaAgrupadora) Then
                If oPrimeiroFilho Is Nothing Then
                    col.Left = colunaAgrupadora.Left
                    col.Width = colunaAgrupadora.Width
                    oPrimeiroFilho = col
                Else
                    oPrimeiroFilho.Width = oPrimeiroFilho.Width / 2
                    col.Left = oPrimeiroFilho.Left + oPrimeiroFilho.Width - 1
                    col.Width = colunaAgrupadora.Width - oPrimeiroFilho.Width + 1
                End If
            End If
        Next col
    End Sub

#End Region

#Region "Internals"

    ''' <summary>
    ''' Adds the header to both g_Columns and the header panel so their indexes stay aligned.
    ''' </summary>
    Private Sub Add(ByVal newCol As TVGColumn)
        Try
            g_Columns.Add(newCol)
            panTVGColumns.Controls.Add(newCol)
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Every row, child or not, becomes a direct child of panTVGRows; only top-level rows enter
    ''' g_Rows.
    ''' </summary>
    Private Sub Add(ByVal newRow As TVGRow, ByVal Parent As TVGRow)
        Try
            If Parent Is Nothing Then
                g_Rows.Add(newRow)
            Else
                Parent.LinhasFilhasAdicionar(newRow)
            End If
            panTVGRows.Controls.Add(newRow)
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rescales the headers to the visible width, minus the scrollbar when shown, and then realigns
    ''' every row's cells. Each column's share comes from its current width over the old total; the
    ''' selection column keeps its width, and the plate and year columns keep theirs after clamping.
    ''' Nothing moves when the old total already equals the available width.
    ''' </summary>
    Private Sub resizeColunas()
        Try
            If g_LoadedColumns Then
                Dim iTvgWidth As Integer = panTVGRows.Width
                If vsbTVG.Visible Then
                    iTvgWidth -= SystemInformation.VerticalScrollBarWidth
                End If

                ' Old total width: the right edge of the last header plus one pixel per gap
                ' between the non-group columns.
                Dim iTotalColunasOriginal As Integer = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width + (ContaColunas - 1)
                If iTotalColunasOriginal <> iTvgWidth Then
                    ' Plate width kept within limits: above 260 it is cut to 260; below 70% of
                    ' c_ColPlaca (91) it returns to 130.
                    If g_Columns(1).Width > 260 Then
                        g_Columns(1).Width = 260
                    ElseIf g_Columns(1).Width < c_ColPlaca * 70 / 100 Then
                        g_Columns(1).Width = c_ColPlaca
                    End If

                    ' Year width kept within limits: above twice c_ColAno (104) it is cut to 104;
                    ' below 70% of it (36.4) it returns to 52.
                    If g_Columns(4).Width > c_ColAno * 200 / 100 Then
                        g_Columns(4).Width = c_ColAno * 200 / 100
                    ElseIf g_Columns(4).Width < c_ColAno * 70 / 100 Then
                        g_Columns(4).Width = c_ColAno
                    End If

                    ' Integer percentage of each header over the old total, e.g. 60 of 600 gives
                    ' 10; this rounding is why the leftover step below is needed.
                    Dim aPercs(g_Columns.Count - 1) As Integer
                    For i As Integer = 0 To g_Columns.Count - 1
                        '030810 - NOVO CALCULO DE PERCENTUAL
                        aPercs(i) = CInt((g_Columns(i).Width / iTotalColunasOriginal) * 100)
                    Next
                    ' From column 1 on, columns other than plate and year and not inside a group
                    ' get the same percentage of the new width, floored: 10% of 795 gives 79.
                    ' Plain columns and group headers are then chained with 2-pixel gaps, and each
                    ' group header lays out its children.
                    For i As Integer = 1 To g_Columns.Count - 1
                        'FIRST COLUMN SKIP
                        'GLPI 37118
                        'CORRECAO PARA QUE NAO FIQUE COM TAMANHOS INDESEJADOS APÓS APLICAR RESIZE
                        If Not g_Columns(i).Coluna = 1 And Not g_Columns(i).Coluna = 4 Then
                            If Not g_Columns(i).Agrupado Then
                                '030810 - NOVO CALCULO DE PERCENTUAL
                                g_Columns(i).Width = Math.Floor(((iTvgWidth * aPercs(i)) / 100))
                            End If
                        End If
                        If g_Columns(i).Agrupador Then
                            g_Columns(i).Left = g_Columns(i - 1).Left + g_Columns(i - 1).Width + 2
                            ajustaColunaAgrupada(g_Columns(i))
                        ElseIf Not g_Columns(i).Agrupado Then
                            g_Columns(i).Left = g_Columns(i - 1).Left + g_Columns(i - 1).Width + 2
                        End If
                    Next i
                    ' Whatever the rounding left over, positive or negative, goes to the component
                    ' column (index 5), and every later column is shifted after it; e.g. 13 pixels
                    ' short makes the component column 13 wider.
                    Dim iWidthTotalAjuste As Integer = (iTvgWidth - (g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width))
                    If iWidthTotalAjuste <> 0 Then
                        g_Columns(5).Width += iWidthTotalAjuste
                        For i As Integer = 6 To g_Columns.Count - 1
                            If Not g_Columns(i).Agrupado Then
                                g_Columns(i).Left = g_Columns(i - 1).Left + g_Columns(i - 1).Width + 2
                                If g_Columns(i).Agrupador Then
                                    ajustaColunaAgrupada(g_Columns(i))
                                End If
                            End If
                        Next i
                    End If
                    resizeControles()

                End If
                Refresh()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each non-group header's Left and Width onto the matching cell of every row panel,
    ''' children included: header g_Columns(j) drives the cell at index Coluna, because
    ''' panTVGColumns.Controls follows g_Columns. Plate and component cells end c_ErrorTab short,
    ''' and check boxes are recentred in their resized cells.
    ''' </summary>
    Private Sub resizeControles()
        Try
            If panTVGRows.Controls IsNot Nothing AndAlso panTVGRows.Controls.Count > 0 Then
                For i As Integer = 0 To panTVGRows.Controls.Count - 1
                    For j As Integer = 1 To g_Columns.Count - 1
                        Dim COLFind As TVGColumn = g_Columns(j)
                        If COLFind IsNot Nothing AndAlso Not COLFind.Agrupador Then
                            If panTVGRows.Controls(i).Controls IsNot Nothing Then
                                panTVGRows.Controls(i).Controls.Item(COLFind.Coluna).Left = panTVGColumns.Controls(j).Left
                                panTVGRows.Controls(i).Controls.Item(COLFind.Coluna).Width = panTVGColumns.Controls(j).Width - IIf(j = 1 Or j = 5, c_ErrorTab, 0)
                                If panTVGRows.Controls(i).Controls.Item(COLFind.Coluna).Controls IsNot Nothing Then
                                    For Each CheckBoxCell As Object In panTVGRows.Controls(i).Controls.Item(COLFind.Coluna).Controls
                                        If TypeOf CheckBoxCell Is TVGRow.CheckBoxCell.CheckBoxCtrl Then
                                            CheckBoxCell.Center()
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next j
                Next i
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Inclusive range check: between(20, 20, 21) is True.
    ''' </summary>
    Private Function between(ByVal Value As Integer, ByVal Top As Integer, ByVal Bottom As Integer) As Boolean
        Try
            Return Value >= Top And Value <= Bottom
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Validates top-level rows in two passes chosen by validarValores. Both flag a row with no
    ''' model on its plate cell. The second also requires a quantity, with a message chosen by
    ''' whether the row holds check boxes (maximum 1) or value boxes, and checks child limits and
    ''' the CCdvGen rules for rows with children. The result is False if any error exists anywhere
    ''' in the grid, and also False for an empty list, since no Return is reached.
    ''' </summary>
    Private Function validaDadosInformados(ByVal Rows As List(Of ICdvTVGRow), ByVal validarValores As Boolean) As Boolean
        Try
            If Rows IsNot Nothing AndAlso Rows.Count > 0 Then
                For Each row As TVGRow In Rows
                    If row.nroIntModelo = 0 Then
                        row.ErroAdicionar("Informe placa, marca/modelo ou remova a linha", 1)
                    ElseIf validarValores Then
                        If row.ValorTotalSelecionado = 0 Then
                            If row.QtdMaximaPermitida = 1 Then
                                row.ErroAdicionar("Marque uma situação para o componente", 5)
                            Else
                                row.ErroAdicionar("Informe uma quantidade válida", 5)
                            End If
                        ElseIf row.LinhasFilhas.Count > 0 Then
                            'Caso a linha possua filhos e o usuario tenha informado a placa
                            'A validação é realizada nas linhas filhas.
                            If row.PlacaInformada Then validaDadosInformadosFilhas(row.LinhasFilhas)

                            'Necessário informar os avulsos novamente visto que após 
                            'informar a placa do componente principal e acoplado o mesmo deve ser informado novamente
                            'Existe regra para remover a inclusão de avulso automaticamente.
                            CCdvGen.RegraIndDiscriminaValidar(row, False)
                            ' The situation rule runs only while no error exists anywhere in the
                            ' grid, including ones just added for earlier rows.
                            If Not ErroExiste Then
                                CCdvGen.RegraSituacaoPecaValidar(row, True)
                            End If
                        Else
                            ' A row with a quantity and no children has its plate-cell error
                            ' cleared here.
                            row.ErroRemover(1)
                        End If
                    End If
                Next
                Return Not ErroExiste
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Checks quantity limits only below rows whose plate was informed, a flag copied down by
    ''' linhasFilhasAtualizar. Inner rows recurse; leaves compare their chosen total with
    ''' QtdMaximaPermitida, e.g. 3 chosen against a maximum of 2 puts an error on the component
    ''' cell.
    ''' </summary>
    Private Sub validaDadosInformadosFilhas(ByVal Rows As List(Of ICdvTVGRow))
        Try
            If Rows IsNot Nothing AndAlso Rows.Count > 0 Then
                For Each oCdvTVGRow As TVGRow In Rows
                    If oCdvTVGRow.PlacaInformada Then
                        If oCdvTVGRow.LinhasFilhas IsNot Nothing AndAlso oCdvTVGRow.LinhasFilhas.Count > 0 Then
                            validaDadosInformadosFilhas(oCdvTVGRow.LinhasFilhas)
                        Else
                            If oCdvTVGRow.ValorTotalSelecionado > oCdvTVGRow.QtdMaximaPermitida Then
                                oCdvTVGRow.ErroAdicionar("Quantidade informada excede o limite máximo", 5)
                            Else
                                oCdvTVGRow.ErroRemover(5)
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' Turns rows into estoqueEntradaED records. A row with a model and a chosen quantity yields
    ''' one record per ValorCelula, added under Parent or to the top-level list, and its children
    ''' are saved under each of those records, so a row with quantities in two columns repeats its
    ''' subtree under both. A row without a model or quantity adds nothing, and its children are
    ''' attached to the top-level list. Returns False only for a Nothing or empty list.
    ''' </summary>
    Private Function salvaLinhas(ByVal Rows As List(Of ICdvTVGRow), ByVal Parent As estoqueEntradaED) As Boolean
        Try
            If Rows IsNot Nothing AndAlso Rows.Count > 0 Then
                For Each row As TVGRow In Rows
                    'Clearing variable.
                    Dim oEstoqueEntradaED As estoqueEntradaED = Nothing

                    'FAZ CONTAGEM DE INFORMAÇOES 
                    If row.ValorTotalSelecionado > 0 AndAlso row.nroIntModelo > 0 Then
                        If row.Valores IsNot Nothing AndAlso row.Valores.Count > 0 Then

                            'Variable to use on the loop.
                            For Each RowValue As ValorCelula In row.Valores
                                oEstoqueEntradaED = salvaLinha(row, RowValue)
                                'TFS 24064 - GLPI 42543
                                redimencionaPaisFilhos(Parent, oEstoqueEntradaED)

                                'Salva os componentes filhos
                                salvaLinhas(row.LinhasFilhas, oEstoqueEntradaED)

                            Next
                        End If
                    Else
                        'TFS 24064 - GLPI 42543
                        salvaLinhas(row.LinhasFilhas, oEstoqueEntradaED)
                    End If
                Next

                Return True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds one record from a fresh clone of m_MainED, so every record starts from the same entry
    ''' data and then gets its own component, quantity, situation and coupling. The vehicle object
    ''' is created every time but filled only when the row has a plate vehicle, so records without a
    ''' plate carry a veiculo with no txtPlaca, which alertarQuantidadesElevadas tests. Year data is
    ''' added only for a year above 0.
    ''' </summary>
    Private Function salvaLinha(ByVal Row As TVGRow, ByVal RowValue As ValorCelula) As estoqueEntradaED
        Try
            Dim oEstoqueEntradaED As New estoqueEntradaED

            NorteNix.Util.FunGen.ClonarObjeto(oEstoqueEntradaED, m_MainED)

            oEstoqueEntradaED.componente = CCdvGen.PreencheComponenteED(Row.ComponenteED)

            oEstoqueEntradaED.qtdInformada = RowValue.QtdSelecionada
            ' The Specified flags make the serializer send the matching value fields; a field left
            ' unflagged is omitted from the request.
            oEstoqueEntradaED.qtdInformadaSpecified = True

            oEstoqueEntradaED.codSitPecaEstoque = RowValue.CodSitPecaEstoque
            oEstoqueEntradaED.codSitPecaEstoqueSpecified = True

            ' The coupling is sent as its enum description text, and nroGrupoComponente as 0.
            oEstoqueEntradaED.indAcoplada = CCdvGen.EnumDescription(RowValue.IndAcoplada)
            oEstoqueEntradaED.indNotaFiscalInativada = "N"
            oEstoqueEntradaED.nroGrupoComponente = 0
            oEstoqueEntradaED.nroGrupoComponenteSpecified = True

            'Modelo
            oEstoqueEntradaED.veiculo = New CdvEstoqueSoapWS.veiculoED
            'TFS 24064 - GLPI 42543
            If Row.VeiculoEDPlaca IsNot Nothing Then
                CCdvGen.PreencheVeiculoED(Row.VeiculoEDPlaca, oEstoqueEntradaED.veiculo)
                If oEstoqueEntradaED.componente.listaFilhos IsNot Nothing AndAlso (oEstoqueEntradaED.componente.listaFilhos.Length > 0 And oEstoqueEntradaED.componente.qtdMaxPermitida > 1) Then
                End If
            End If


            oEstoqueEntradaED.modelo = New CdvEstoqueSoapWS.modeloED
            oEstoqueEntradaED.modelo.nroIntModeloSpecified = True
            oEstoqueEntradaED.modelo.nroIntModelo = Row.nroIntModelo


            '030810 - CORRECAO DO ID MARCA
            'GLPI 37222 - corrigindo cadastro do id marca
            oEstoqueEntradaED.modelo.marcaED = New CdvEstoqueSoapWS.marcaED
            oEstoqueEntradaED.modelo.marcaED.nroIntMarcaSpecified = True
            oEstoqueEntradaED.modelo.marcaED.nroIntMarca = Row.nroIntMarca

            If Row.AnoModelo > 0 Then
                oEstoqueEntradaED.modeloAno = New CdvEstoqueSoapWS.modeloAnoED
                oEstoqueEntradaED.modeloAno.anoSpecified = True
                oEstoqueEntradaED.modeloAno.ano = Row.AnoModelo
                NorteNix.Util.FunGen.ClonarObjeto(oEstoqueEntradaED.modeloAno.modelo, oEstoqueEntradaED.modelo)
            End If

            ' Counts each record built, feeding QtdRegSalvos.
            m_iQtdRegSalvos += 1
            Return oEstoqueEntradaED
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    'TFS 24064 - GLPI 42543
    Private Sub redimencionaPaisFilhos(ByRef Parent As estoqueEntradaED, ByRef oEstoqueEntradaED As estoqueEntradaED)
        ' Appends a record to its parent's listaFilhos, or to the top-level list when Parent is
        ' Nothing, growing the array by one: a list with upper bound 1 is resized to bound 2 and
        ' the record stored at index 2. A Nothing record is ignored.
        If oEstoqueEntradaED IsNot Nothing Then
            If Parent IsNot Nothing Then
                If Parent.listaFilhos Is Nothing Then
                    ReDim Parent.listaFilhos(0)
                Else
                    'Aumento a quantidade de listas
                    ReDim Preserve Parent.listaFilhos(Parent.listaFilhos.GetUpperBound(0) + 1)
                End If
                Parent.listaFilhos(Parent.listaFilhos.GetUpperBound(0)) = oEstoqueEntradaED
            Else
                If m_listEstoqueEntrada Is Nothing Then
                    ReDim m_listEstoqueEntrada(0)
                Else
                    'Aumento a quantidade de listas
                    ReDim Preserve m_listEstoqueEntrada(m_listEstoqueEntrada.GetUpperBound(0) + 1)
                End If
                m_listEstoqueEntrada(m_listEstoqueEntrada.GetUpperBound(0)) = oEstoqueEntradaED
            End If
        End If
    End Sub

    'PV GLPI 50289 - Começo
    Private Function alertarQuantidadesElevadas()
        ' Collects the names of components whose record has no plate and a quantity above 99, each
        ' top-level one followed by those found in its subtree, and asks for confirmation with No
        ' as the default button. Returns True when nothing is listed or the user answers Yes.
        Try
            Dim msg As New System.Text.StringBuilder

            'Analiso apenas os itens informados (Primeiro nivel)
            For Each item As estoqueEntradaED In m_listEstoqueEntrada
                If item.veiculo IsNot Nothing AndAlso (item.veiculo.txtPlaca Is Nothing OrElse String.IsNullOrEmpty(item.veiculo.txtPlaca)) Then
                    If item.qtdInformada > 99 Then
                        If msg.Length > 0 Then
                            msg.Append(",")
                        End If
                        msg.Append(String.Format("{0}- {1}", vbNewLine, item.componente.pecaED.nomeCompleto))
                    End If
                End If

                'Verifico se existe filhos e concateno a mensagem caso necessario
                If item.listaFilhos IsNot Nothing AndAlso item.listaFilhos.Length > 0 Then
                    Dim msgFilhos As String = alertarQuantidadesElevadasFilhas(item.listaFilhos)
                    If Not String.IsNullOrEmpty(msgFilhos) Then
                        msg.Append(String.Format("{0}", msgFilhos))
                    End If
                End If
            Next

            If (msg.Length > 0) Then
                Return MsgBox(String.Format("Você digitou quantidades elevadas, por favor confira:{0}{0}{1}.{0}{0}{2}", vbNewLine, msg.ToString, "Deseja continuar?"), MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo, "Confimar") = vbYes
            Else
                Return True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function

    ''' <summary>
    ''' Recursive part of the check: descends into each item's children before testing the item
    ''' itself and returns the names joined by line breaks, or an empty string.
    ''' </summary>
    Private Function alertarQuantidadesElevadasFilhas(ByVal filhas() As estoqueEntradaED) As String
        Try
            Dim msg As String = String.Empty

            If filhas IsNot Nothing AndAlso filhas.Length > 0 Then
                'Verifico se existe filhos e concateno a mensagem caso necessario
                For Each item As estoqueEntradaED In filhas

                    If item.listaFilhos IsNot Nothing AndAlso item.listaFilhos.Length > 0 Then
                        msg &= alertarQuantidadesElevadasFilhas(item.listaFilhos)
                    End If

                    'Analiso apenas os itens informados (Se informou a placa ao menos uma vez exibe mensagem)
                    If item.veiculo IsNot Nothing AndAlso (item.veiculo.txtPlaca Is Nothing OrElse String.IsNullOrEmpty(item.veiculo.txtPlaca)) Then
                        If item.qtdInformada > 99 Then
                            msg &= IIf(Not String.IsNullOrEmpty(msg), vbNewLine, "") & "- " & item.componente.pecaED.nomeCompleto
                        End If
                    End If
                Next
                Return msg
            End If

            Return msg
        Catch ex As Exception
            Throw New Exception(ex.Message(), ex)
        End Try
    End Function
    'PV GLPI 50289 - Fim

#End Region
#End Region

#Region "Classes internas"

    ''' <summary>
    ''' Header cell drawn as a flat button that cannot be selected. Besides size and text it holds
    ''' the situation and coupling its quantity cells record, the index Coluna of its cell inside a
    ''' row, and optionally the group header it belongs to.
    ''' </summary>
    Public Class TVGColumn
        Inherits Button

        Private m_codSitPecaEstoque As tpCodSitPecaEstoque
        Private m_indAcoplada As tpIndAcoplada
        Private m_coluna As Integer
        Private m_widthinicial As Integer
        Private m_agrupador As Boolean = False
        Private g_colAgrupadora As TVGColumn = Nothing

        Public Sub New()
            Me.BackColor = SystemColors.Control
            Me.TextAlign = ContentAlignment.MiddleCenter
            Me.SetStyle(ControlStyles.Selectable, False)
            Me.Cursor = Cursors.Arrow
            Me.Width = 49
            Me.MinimumSize = New Size(15, 10)
            Me.AutoEllipsis = True
            Me.Margin = New Padding(0)
            Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        End Sub

        Public Sub New(ByVal Text As String, ByVal codSitPecaEstoque As tpCodSitPecaEstoque, ByVal indAcoplada As tpIndAcoplada, ByVal iCol As Integer, ByVal iWidthInicial As Integer, Optional ByVal bAgrupador As Boolean = False)
            Me.New()
            Try
                Me.Text = Text
                m_codSitPecaEstoque = codSitPecaEstoque
                m_indAcoplada = indAcoplada
                m_coluna = iCol
                m_agrupador = bAgrupador
                m_widthinicial = iWidthInicial
                Me.Width = iWidthInicial
                ' MinimumSize is half the initial width, 34 giving 17, which is the limit column
                ' dragging respects.
                Me.MinimumSize = New Size(iWidthInicial / 2, 10)
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        Public ReadOnly Property CodSitPecaEstoque As tpCodSitPecaEstoque
            Get
                Return m_codSitPecaEstoque
            End Get
        End Property

        Public ReadOnly Property IndAcoplada As tpIndAcoplada
            Get
                Return m_indAcoplada
            End Get
        End Property

        Public ReadOnly Property Coluna As Integer
            Get
                Return m_coluna
            End Get
        End Property

        Public ReadOnly Property WidthInicial As Integer
            Get
                Return m_widthinicial
            End Get
        End Property

        ''' <summary>
        ''' True only for a group header: flagged as such and not itself inside a group; Agrupado
        ''' below marks the columns inside one.
        ''' </summary>
        Public ReadOnly Property Agrupador As Boolean
            Get
                Return g_colAgrupadora Is Nothing And m_agrupador
            End Get
        End Property

        Public ReadOnly Property Agrupado As Boolean
            Get
                Return g_colAgrupadora IsNot Nothing
            End Get
        End Property

        Public Property Grupo As TVGColumn
            Get
                Return g_colAgrupadora
            End Get
            Set(value As TVGColumn)
                g_colAgrupadora = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One grid row: a panel whose child controls are its cells in the order of the non-group
    ''' headers, so cell indexes follow tpColuna. It stores the vehicle data entered in its plate,
    ''' brand, model and year cells, the quantities chosen per situation and coupling, its errors
    ''' and its child rows, and it pushes vehicle data down to children, which have no cells of
    ''' their own for it.
    ''' </summary>
    Public Class TVGRow
        Inherits Panel
        Implements ICdvTVGRow

        ''' <summary>
        ''' Errors are stored per cell control with automatic validation off; ErroExiste counts
        ''' them, so an error on any cell counts for the row.
        ''' </summary>
        Friend m_prValRowEditing As New NorteNix.Controls.Wizards.PRErrorProvider
        Private m_Owner As CdvTVGComponente
        Private m_linhaPai As TVGRow = Nothing
        ''' <summary>
        ''' True while a plate lookup is filling the brand, model and year combos; the combo
        ''' handlers skip their work while it is set.
        ''' </summary>
        Private m_MontandoDetalhesPlaca As Boolean = False
        Private m_bErroSalvar As Boolean
        Private g_TreeViewTab As Integer
        Private g_LinhasFilhas As New List(Of ICdvTVGRow)
        ''' <summary>
        ''' 1 for components with a children list, whose quantity cells are check boxes, otherwise
        ''' the component's qtdMaxPermitida.
        ''' </summary>
        Private m_iQtdMaximaPermitida As Integer = 0
        ''' <summary>
        ''' Top-level component with no children list; such rows get value boxes whatever their
        ''' maximum.
        ''' </summary>
        Private m_bComponenteAvulso As Boolean = False
        ''' <summary>
        ''' One entry per situation and coupling with a quantity above 0; ValorTotalSelecionado sums
        ''' them and salvaLinhas makes one record per entry.
        ''' </summary>
        Private m_ValoresColunas As New List(Of ValorCelula)
        Private m_componenteED As New CdvComponenteSoapWS.componenteHierarquicoVO
        Private m_bDerivadaPrincipal As Boolean
        Private m_nroIntMarca As Integer
        Private m_nroIntModelo As Integer
        Private m_anoModelo As Long
        Private m_placaInformada As Boolean = False
        ''' <summary>
        ''' Stock group index from Inicializar, 1 for the first copy, or 0 for rows from AddRow;
        ''' children inherit it.
        ''' </summary>
        Private m_nroIntGrupoEstoque As Long = 0
        Private m_sPlaca As String = String.Empty
        Private m_sChassi As String = String.Empty
        Private m_NroIntGrupoComponenteSalvar As Long
        Private m_VeiculoEDPlaca As CdvVeiculoSoapWS.veiculoED

        Public ReadOnly Property LinhaPai As ICdvTVGRow Implements ICdvTVGRow.LinhaPai
            Get
                Return m_linhaPai
            End Get
        End Property

        ''' <summary>
        ''' Builds the row under the last existing panel at full width and creates its cells before
        ''' attaching itself to panTVGRows. The background alternates by position: a row at Top 0
        ''' ends at 22, 22/22 = 1 is odd, giving Window; the next ends at 44, giving Control.
        ''' </summary>
        Public Sub New(ByVal Owner As CdvTVGComponente, ByVal newComponente As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO, ByVal Parent As TVGRow, ByVal grupoEstoque As Integer, Optional ByVal bLinhaFilha As Boolean = False)
            Try
                m_prValRowEditing = New NorteNix.Controls.Wizards.PRErrorProvider With {.ValidacaoAutomatica = False}
                m_componenteED = newComponente
                m_Owner = Owner
                m_linhaPai = Parent
                m_nroIntGrupoEstoque = grupoEstoque
                m_iQtdMaximaPermitida = IIf(newComponente.listaFilhos IsNot Nothing, 1, newComponente.qtdMaxPermitida)
                m_bComponenteAvulso = newComponente.listaFilhos Is Nothing And m_linhaPai Is Nothing
                m_bDerivadaPrincipal = newComponente.indComponentePrincipal = "S"

                Me.Top = m_Owner.ObtemPosicaoBottomUltimaLinha()
                Me.Left = 0
                Me.Height = c_RowHeight
                Me.Width = m_Owner.panTVGRows.Width
                Me.BackColor = IIf((Me.Bottom / 22) Mod 2 = 0, SystemColors.Control, SystemColors.Window)
                Me.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
                Me.Name = "C_" & newComponente.nroIntComponente & "_" & m_Owner.ContaLinhas

                ' Indent grows by 20 pixels per level, e.g. 40 for a grandchild.
                If Parent Is Nothing Then
                    TreeViewTab = 0
                Else
                    TreeViewTab = Parent.TreeViewTab + 20
                End If

                ControlesAdicionar(bLinhaFilha)
                Me.Parent = m_Owner.panTVGRows
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        Public Property ErroSalvar As Boolean
            Get
                Return m_bErroSalvar
            End Get
            Set(value As Boolean)
                m_bErroSalvar = value
            End Set
        End Property

        Public Property TreeViewTab As Integer
            Get
                Return g_TreeViewTab
            End Get
            Set(value As Integer)
                g_TreeViewTab = value
            End Set
        End Property

        Public ReadOnly Property ErroExiste As Boolean Implements ICdvTVGRow.ErroExiste
            Get
                Return m_prValRowEditing.Count() > 0
            End Get
        End Property

        ''' <summary>
        ''' Reports only the component cell's error, even when the row's error sits on the plate
        ''' cell.
        ''' </summary>
        Public ReadOnly Property ErroDescription As String Implements ICdvTVGRow.ErroDescription
            Get
                If m_prValRowEditing.Count() > 0 Then
                    Return m_prValRowEditing.GetError(Me.Controls(5))
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property LinhasFilhas As List(Of ICdvTVGRow) Implements ICdvTVGRow.LinhasFilhas
            Get
                Return g_LinhasFilhas
            End Get
        End Property

        Public ReadOnly Property QtdMaximaPermitida As Integer
            Get
                Return m_iQtdMaximaPermitida
            End Get
        End Property

        Public ReadOnly Property ComponenteAvulso As Boolean
            Get
                Return m_bComponenteAvulso
            End Get
        End Property

        ''' <summary>
        ''' Sum of the stored entries, kept up to date by CellEdited and CellChecked.
        ''' </summary>
        Public ReadOnly Property ValorTotalSelecionado As Integer Implements ICdvTVGRow.ValorTotalSelecionado
            Get
                If m_ValoresColunas.Count = 0 Then
                    Return 0
                Else
                    Return m_ValoresColunas.Sum(Function(valor As ValorCelula) valor.QtdSelecionada)
                End If
            End Get
        End Property

        Public ReadOnly Property ValorTotalSalvo As Integer Implements ICdvTVGRow.ValorTotalSalvo
            Get
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Reads the cells directly instead: each checked box outside column 0 counts 1 and each
        ''' value box adds its number, e.g. boxes holding 3 and 4 give 7. ValidaQtdeMaxInformada
        ''' uses this total.
        ''' </summary>
        Public ReadOnly Property ValorTotal As Integer
            Get
                Dim iTotal As Integer = 0
                If Me.Controls IsNot Nothing Then
                    For Each ctrl As Object In Me.Controls
                        If TypeOf ctrl Is CheckBoxCell Then
                            Dim celula As CheckBoxCell = TryCast(ctrl, CheckBoxCell)
                            If celula.Coluna > 0 AndAlso celula.Checked Then iTotal += 1
                        ElseIf TypeOf ctrl Is ValueBoxCell Then
                            iTotal += ctrl.Valor
                        End If
                    Next
                End If
                Return iTotal
            End Get
        End Property

        ''' <summary>
        ''' Reads the check box in cell 0; VerificaSelecao and RemoveCheckedRows call it on
        ''' top-level rows, whose cell 0 is a CheckBoxCell.
        ''' </summary>
        Public ReadOnly Property Selecionada As Boolean
            Get
                If Me.Controls IsNot Nothing Then
                    Selecionada = TryCast(Me.Controls(0), CheckBoxCell).Checked
                End If
            End Get
        End Property

        Public ReadOnly Property Valores As List(Of ValorCelula) Implements ICdvTVGRow.Valores
            Get
                Return m_ValoresColunas
            End Get
        End Property

        Public ReadOnly Property ComponenteED As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO Implements ICdvTVGRow.ComponenteED
            Get
                Return m_componenteED
            End Get
        End Property

        Public ReadOnly Property DerivadaPrincipal As Boolean Implements ICdvTVGRow.DerivadaPrincipal
            Get
                Return m_bDerivadaPrincipal
            End Get
        End Property

        Public ReadOnly Property nroIntMarca As Integer
            Get
                Return m_nroIntMarca
            End Get
        End Property

        Public ReadOnly Property nroIntModelo As Integer
            Get
                Return m_nroIntModelo
            End Get
        End Property

        Public ReadOnly Property AnoModelo As Long
            Get
                Return m_anoModelo
            End Get
        End Property

        Public ReadOnly Property PlacaInformada As Boolean
            Get
                Return m_placaInformada
            End Get
        End Property

        Public ReadOnly Property NroIntGrupoEstoque As Long Implements ICdvTVGRow.NroIntGrupoEstoque
            Get
                Return m_nroIntGrupoEstoque
            End Get
        End Property

        Public ReadOnly Property TipoEntradaEstoque As tpEntradaEstoque Implements ICdvTVGRow.TipoEntradaEstoque
            Get
                Return tpEntradaEstoque.Componente
            End Get
        End Property

        ''' <summary>
        ''' The plate text only when a plate lookup succeeded; Chassi below needs only the vehicle.
        ''' </summary>
        Public ReadOnly Property Placa As String Implements ICdvTVGRow.Placa
            Get
                If m_placaInformada AndAlso m_VeiculoEDPlaca IsNot Nothing Then
                    Return m_VeiculoEDPlaca.txtPlaca
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property Chassi As String Implements ICdvTVGRow.Chassi
            Get
                If m_VeiculoEDPlaca IsNot Nothing Then
                    Return m_VeiculoEDPlaca.txtChassi
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public Property NroIntGrupoComponenteSalvar As Long
            Get
                Return m_NroIntGrupoComponenteSalvar
            End Get
            Set(value As Long)
                m_NroIntGrupoComponenteSalvar = value
            End Set
        End Property

        Public Property VeiculoEDPlaca As CdvVeiculoSoapWS.veiculoED
            Get
                Return m_VeiculoEDPlaca
            End Get
            Set(value As CdvVeiculoSoapWS.veiculoED)
                m_VeiculoEDPlaca = value
            End Set
        End Property

        ''' <summary>
        ''' Copies plate, brand, model and year from another row into this one's combos. The shared
        ''' flag is set for the whole copy so the brand and model handlers ignore the changes it
        ''' causes and setting the plate only marks it as informed instead of querying the vehicle
        ''' again; it is cleared on success and on error.
        ''' </summary>
        Public Sub DuplicaCombos(ByVal LastRow As TVGRow)
            Try
                bDuplicandoInfoUltimaLinha = True
                m_nroIntModelo = LastRow.nroIntModelo
                m_nroIntMarca = LastRow.nroIntMarca

                Dim cboAtual, cboUltimo As ComboCell.CtrlCombo
                ' Setting the plate text raises the plate control's TextChanged, which reaches
                ' PlacaChanged with the flag set; the vehicle object is then shared with the
                ' source row.
                If LastRow.PlacaInformada Then
                    Dim oPlaca As PlacaCell.CtrlPlaca = Me.Controls(1).Controls(0)
                    oPlaca.Value = LastRow.Placa
                    VeiculoEDPlaca = LastRow.VeiculoEDPlaca
                End If

                'Marca
                cboAtual = Me.Controls(2).Controls(0)
                cboUltimo = LastRow.Controls(2).Controls(0)
                cboAtual.Clear()
                cboAtual.DisplayMember = "nomeMarca"
                cboAtual.ValueMember = "nroIntMarca"
                ' A chosen brand is copied as a single item with the same text, value and lock
                ' state; with none chosen the full brand list for the vehicle type is loaded
                ' instead.
                If cboUltimo.Value > 0 Then
                    cboAtual.AddItem(New CdvMarcaSoapWS.marcaVO With {.nomeMarca = cboUltimo.Text, .nroIntMarca = cboUltimo.Value}, -1)
                    cboAtual.Value = cboUltimo.Value
                    cboAtual.ReadOnly = cboUltimo.ReadOnly
                Else
                    cboAtual.montaComboMarca(New CdvMarcaSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = m_Owner.m_codTipoVeiculo})
                End If

                'Modelo
                cboAtual = Me.Controls(3).Controls(0)
                cboUltimo = LastRow.Controls(3).Controls(0)
                cboAtual.Clear()
                cboAtual.DisplayMember = "nomeModelo"
                cboAtual.ValueMember = "nroIntModelo"
                ' Likewise a chosen model is copied as a single item; otherwise, when a brand was
                ' copied, that brand's models are loaded.
                If cboUltimo.Value > 0 Then
                    cboAtual.AddItem(New CdvModeloSoapWS.modeloVO With {.nomeModelo = cboUltimo.Text, .nroIntModelo = cboUltimo.Value}, -1)
                    cboAtual.Value = cboUltimo.Value
                ElseIf m_nroIntMarca > 0 Then
                    Dim oMarca As New CdvMarcaSoapWS.marcaVO
                    oMarca.nroIntMarcaSpecified = True
                    oMarca.nroIntMarca = m_nroIntMarca
                    HabilitaModelo(oMarca)
                End If
                cboAtual.ReadOnly = cboUltimo.ReadOnly

                'Ano
                cboAtual = Me.Controls(4).Controls(0)
                cboUltimo = LastRow.Controls(4).Controls(0)
                cboAtual.Clear()
                cboAtual.DisplayMember = "anoModelo"
                cboAtual.ValueMember = "anoModelo"
                If Not String.IsNullOrEmpty(cboUltimo.Text) Then
                    cboAtual.Value = cboUltimo.Value
                End If
                cboAtual.ReadOnly = cboUltimo.ReadOnly

                bDuplicandoInfoUltimaLinha = False
            Catch ex As Exception
                bDuplicandoInfoUltimaLinha = False
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Handles a value box's text change. The entry for the box's situation and coupling, taken
        ''' from its header g_Columns(celula.Coluna), is replaced by the new value or removed when
        ''' it becomes 0; typing 3 and then 5 in one box leaves a single entry of 5. The shared
        ''' rules then re-check the row.
        ''' </summary>
        Public Sub CellEdited(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If sender IsNot Nothing Then
                    LimparErrosAdicionadosDuranteSalvar(Me)
                    Dim celula As ValueBoxCell = CType(sender, ValueBoxCell)
                    Dim linha As TVGRow = celula.Parent
                    ErroRemover(5)
                    If celula.Valor > 0 Then
                        Dim valor As New ValorCelula
                        valor.CodSitPecaEstoque = m_Owner.g_Columns(celula.Coluna).CodSitPecaEstoque
                        valor.IndAcoplada = m_Owner.g_Columns(celula.Coluna).IndAcoplada
                        valor.QtdSelecionada = celula.Valor
                        valor.Coluna = celula.Coluna
                        valor.EstoqueSalvo = False
                        If m_ValoresColunas.Count > 0 Then
                            Dim bSubstituido As Boolean = False
                            ' Exit For follows each change because a List cannot be enumerated
                            ' further once modified.
                            For Each valorExistente As ValorCelula In m_ValoresColunas
                                If valorExistente.CodSitPecaEstoque = valor.CodSitPecaEstoque AndAlso valorExistente.IndAcoplada = valor.IndAcoplada Then
                                    m_ValoresColunas.Remove(valorExistente)
                                    m_ValoresColunas.Add(valor)
                                    bSubstituido = True
                                    Exit For
                                End If
                            Next
                            If Not bSubstituido Then m_ValoresColunas.Add(valor)
                        Else
                            m_ValoresColunas.Add(valor)
                        End If
                    Else
                        If m_ValoresColunas.Count > 0 Then
                            For Each valorExistente As ValorCelula In m_ValoresColunas
                                If valorExistente.CodSitPecaEstoque = m_Owner.g_Columns(celula.Coluna).CodSitPecaEstoque AndAlso valorExistente.IndAcoplada = m_Owner.g_Columns(celula.Coluna).IndAcoplada Then
                                    m_ValoresColunas.Remove(valorExistente)
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    CCdvGen.RegrasValidarCelulaAlterada(linha, m_Owner.c_ExcludentesLista, m_Owner.c_ExcludencesErros)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Handles a check box. The selection box in column 0 only refreshes EstadoAlterado.
        ''' Quantity boxes behave as one choice per row: checking one replaces all entries with a
        ''' single quantity 1 for its column and unchecks the others, and unchecking the last
        ''' checked one clears the entries.
        ''' </summary>
        Public Sub CellChecked(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If sender IsNot Nothing Then
                    LimparErrosAdicionadosDuranteSalvar(Me)
                    Dim celula As CheckBoxCell = CType(sender, CheckBoxCell)
                    Dim linha As TVGRow = celula.Parent
                    If celula.Coluna <> 0 Then
                        ErroRemover(5)
                        If celula.Checked Then
                            ' Checking a child removes the parent's error when it is the message
                            ' asking for the main component plus another one to be informed and
                            ' coupled; the message is read from the parent's component cell.
                            If LinhaPai IsNot Nothing AndAlso LinhaPai.ErroExiste Then
                                If String.Equals(LinhaPai.ErroDescription, "O componente Principal e pelo menos mais um componente da estrutura devem ser informados e acoplados.", StringComparison.OrdinalIgnoreCase) Then
                                    LinhaPai.ErroRemover(0)
                                End If
                            End If
                            m_ValoresColunas.Clear()
                            Dim valor As New ValorCelula
                            valor.CodSitPecaEstoque = m_Owner.g_Columns(celula.Coluna).CodSitPecaEstoque
                            valor.IndAcoplada = m_Owner.g_Columns(celula.Coluna).IndAcoplada
                            valor.QtdSelecionada = 1
                            valor.Coluna = celula.Coluna
                            valor.EstoqueSalvo = False
                            m_ValoresColunas.Add(valor)
                            ' Unchecking another box fires this handler for it; that call's loop
                            ' finds the newly checked box and exits early, so the fresh entry is
                            ' kept.
                            For i As Integer = 6 To m_Owner.ContaColunas - 1
                                Dim outraCelula As CheckBoxCell = linha.Controls(i)
                                If Not outraCelula.GetHashCode() = celula.GetHashCode() Then
                                    If outraCelula.Checked Then outraCelula.Checked = False
                                End If
                            Next
                        Else
                            ' When the loop ends without finding a checked box, i equals
                            ' ContaColunas and the entries are cleared; with 10 cells and boxes 6
                            ' to 9 all unchecked, i ends at 10.
                            Dim i As Integer
                            For i = 6 To m_Owner.ContaColunas - 1
                                Dim outraCelula As CheckBoxCell = linha.Controls(i)
                                If outraCelula.Checked Then
                                    Exit For
                                End If
                            Next
                            If i = m_Owner.ContaColunas Then m_ValoresColunas.Clear()
                        End If
                        CCdvGen.RegrasValidarCelulaAlterada(linha, m_Owner.c_ExcludentesLista, m_Owner.c_ExcludencesErros)
                    Else
                        m_Owner.VerificaSelecao()
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Clears errors added while a save ran, on the component cell (0 maps to 5) and the plate
        ''' cell, once the row is edited again.
        ''' </summary>
        Private Sub LimparErrosAdicionadosDuranteSalvar(ByVal filho As TVGRow)
            If filho.ErroExiste AndAlso filho.ErroSalvar Then
                filho.ErroRemover(0)
                filho.ErroRemover(1)
                filho.ErroRemover(5)
            End If
        End Sub

        ''' <summary>
        ''' Sums entries for one coupling, optionally limited to one situation; a situation whose
        ''' value is 0 applies no filter. With Acoplada/Aceito 2, Acoplada/NaoAceito 1 and
        ''' Desacoplada/Aceito 4, (Acoplada, NaoAceito) gives 1 and Acoplada without a filter gives
        ''' 3.
        ''' </summary>
        Public Function ValorTotalPorIndicador(Optional ByVal paramIndAcoplada As tpIndAcoplada = tpIndAcoplada.Acoplada, Optional ByVal paramCodSitPecaEstoque As tpCodSitPecaEstoque = tpCodSitPecaEstoque.ND, Optional ByVal bLerEstoqueJunto As Boolean = False) As Integer Implements ICdvTVGRow.ValorTotalPorIndicador
            Try
                Dim iTotal As Integer = 0
                For Each valor As ValorCelula In m_ValoresColunas
                    If valor.IndAcoplada = paramIndAcoplada Then
                        If CInt(paramCodSitPecaEstoque) <> 0 AndAlso valor.CodSitPecaEstoque <> paramCodSitPecaEstoque Then
                            Continue For
                        End If
                        iTotal += valor.QtdSelecionada
                    End If
                Next
                Return iTotal
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Function

        ''' <summary>
        ''' Fills this row from the previous top-level row: its plate if it had one, else its brand
        ''' and model ids. Returns False only when that row has none of them; with a single row it
        ''' returns True without copying.
        ''' </summary>
        Public Function CarregaInformacoesUltimaLinha() As Boolean
            Try
                If m_Owner.g_Rows.Count > 1 Then
                    Dim ultimaLinha As TVGRow = m_Owner.g_Rows(m_Owner.g_Rows.Count - 2)
                    If ultimaLinha.PlacaInformada Then
                        TryCast(Me.Controls(1), PlacaCell).Value = ultimaLinha.Placa
                    ElseIf ultimaLinha.m_nroIntMarca > 0 OrElse ultimaLinha.m_nroIntModelo > 0 Then
                        TryCast(Me.Controls(2), ComboCell).Value = ultimaLinha.m_nroIntMarca
                        TryCast(Me.Controls(3), ComboCell).Value = ultimaLinha.m_nroIntModelo
                    Else
                        Return False
                    End If
                End If
                Return True
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Function

        ''' <summary>
        ''' Attaches the message to a cell, 0 meaning the component cell, and tags the row with
        ''' whether a save is running, overwriting any earlier tag.
        ''' </summary>
        Public Sub ErroAdicionar(ByVal sDescription As String, Optional ByVal iColunaErro As Integer = 0) Implements ICdvTVGRow.ErroAdicionar
            Try
                If iColunaErro = 0 Then iColunaErro = 5
                m_prValRowEditing.SetError(Me.Controls(iColunaErro), sDescription)
                ErroSalvar = m_Owner.SalvarEmAndamento
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        Public Sub ErroRemover(Optional ByVal iColunaErro As Integer = 0) Implements ICdvTVGRow.ErroRemover
            Try
                If iColunaErro = 0 Then iColunaErro = 5
                m_prValRowEditing.RemoveError(Me.Controls(iColunaErro))
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Focuses the control inside the given cell when it can take focus, else the cell itself.
        ''' With scrolling, a row whose Top is beyond the bar's height minus one row is brought to
        ''' the bottom edge: Top 440 with a 300-pixel bar sets Value 440 - 278 = 162, placing the
        ''' row at 278.
        ''' </summary>
        Public Sub ControleFocar(ByVal bFazerScroll As Boolean, Optional ByVal iColunaControle As Integer = 0) Implements ICdvTVGRow.ControleFocar
            Try
                If Me.Controls(iColunaControle).CanFocus Then
                    If Me.Controls(iColunaControle).Controls.Count > 0 AndAlso Me.Controls(iColunaControle).Controls(0).CanFocus Then
                        Me.Controls(iColunaControle).Controls(0).Focus()
                    Else
                        Me.Controls(iColunaControle).Focus()
                    End If
                    If bFazerScroll Then
                        If Me.Top > tvgScroll.Height - Me.Height Then
                            tvgScroll.Value = Me.Top - (tvgScroll.Height - Me.Height)
                        End If
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Flags the component cell when a plate was informed and the cells' total exceeds the
        ''' maximum, e.g. 3 against a maximum of 2; otherwise clears that cell's error. Rows without
        ''' a plate are not limited here.
        ''' </summary>
        Friend Function ValidaQtdeMaxInformada() As Boolean
            Try
                If PlacaInformada AndAlso ValorTotal > m_iQtdMaximaPermitida Then
                    ErroAdicionar("Quantidade Informada Excede o Limite Máximo", 5)
                    Return False
                End If
                ErroRemover(5)
                Return True
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Function

        Friend Sub LinhasFilhasLimpar()
            Try
                g_LinhasFilhas.Clear()
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        Friend Sub LinhasFilhasAdicionar(ByVal childRow As TVGRow)
            Try
                g_LinhasFilhas.Add(childRow)
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Children store the parent's vehicle, brand, model, year and plate flag directly, since
        ''' their first five cells are blank placeholders.
        ''' </summary>
        Friend Sub LinhasFilhasAtualizaPropriedades(ByVal p_VeiculoEDPlaca As CdvVeiculoSoapWS.veiculoED, ByVal p_nroIntMarca As Integer, ByVal p_nroIntModelo As Integer, ByVal p_anoModelo As Long, ByVal p_placaInformada As Boolean)
            m_VeiculoEDPlaca = p_VeiculoEDPlaca
            m_nroIntMarca = p_nroIntMarca
            m_nroIntModelo = p_nroIntModelo
            m_anoModelo = p_anoModelo
            m_placaInformada = p_placaInformada
        End Sub

        ''' <summary>
        ''' Creates one cell per non-group header in header order, so a cell's index in Controls
        ''' equals its column's Coluna. Child rows get blank placeholders for columns 0 to 4.
        ''' Quantity columns get value boxes when more than one unit is allowed or the component is
        ''' top-level without children, check boxes otherwise; top-level rows hide their Acoplada
        ''' cells. Each cell constructor attaches itself to the row, so the locals only hold the new
        ''' cell.
        ''' </summary>
        Friend Sub ControlesAdicionar(Optional ByVal bLinhaFilha As Boolean = False)
            Try
                For i As Integer = 0 To m_Owner.g_Columns.Count - 1
                    If Not m_Owner.g_Columns(i).Agrupador Then
                        If bLinhaFilha And i < 5 Then
                            Dim celulaVazia As New TreeViewCell(Me, i, True)
                        Else
                            Select Case i
                                Case 0
                                    Dim celulaSelecao As New CheckBoxCell(Me, i)
                                Case 1
                                    Dim celulaPlaca As New PlacaCell(Me)
                                Case 2, 3, 4
                                    Dim celulaCombo As New ComboCell(Me, i)
                                Case 5
                                    Dim celulaComponente As New TreeViewCell(Me, i, False)
                                Case Is >= 6
                                    If m_iQtdMaximaPermitida > 1 Or m_bComponenteAvulso Then
                                        Dim celulaValor As New ValueBoxCell(Me, i)
                                        If m_linhaPai Is Nothing AndAlso m_Owner.g_Columns(i).IndAcoplada = tpIndAcoplada.Acoplada Then
                                            celulaValor.Visible = False
                                        End If
                                    Else
                                        Dim celulaCheck As New CheckBoxCell(Me, i)
                                        If m_linhaPai Is Nothing AndAlso m_Owner.g_Columns(i).IndAcoplada = tpIndAcoplada.Acoplada Then
                                            celulaCheck.Visible = False
                                        End If
                                    End If
                            End Select
                        End If
                    End If
                Next
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Stores the chosen year and copies it to the children, unless a plate lookup is filling
        ''' the combos.
        ''' </summary>
        Public Sub ModeloAnoChanged(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If Not m_MontandoDetalhesPlaca Then
                    If sender IsNot Nothing Then
                        LimparErrosAdicionadosDuranteSalvar(Me)
                        m_anoModelo = TryCast(sender, ComboCell).Value
                        linhasFilhasAtualizar(Me)
                    End If
                End If
            Catch ex As Exception
                NorteNix.Util.FunGen.TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Stores the model and either clears the missing-model error, updates the children and
        ''' loads that model's years, or empties and locks the year combo. The Controls.Count check
        ''' skips events raised while the row has no year cell yet.
        ''' </summary>
        Public Sub ModeloChanged(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If Not m_MontandoDetalhesPlaca AndAlso Not bDuplicandoInfoUltimaLinha Then
                    If sender IsNot Nothing Then
                        LimparErrosAdicionadosDuranteSalvar(Me)
                        If Me.Controls.Count > 4 Then
                            m_nroIntModelo = TryCast(sender, ComboCell).Value
                            If m_nroIntModelo > 0 Then
                                ErroRemover(1)
                                linhasFilhasAtualizar(Me)
                                HabilitaAno(TryCast(sender, ComboCell).SelectedItem)
                            Else
                                DesabilitaAno()
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                NorteNix.Util.FunGen.TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Stores the brand, empties and locks the year, and loads the brand's models or locks the
        ''' model combo; the count check needs the model cell to exist.
        ''' </summary>
        Public Sub MarcaChanged(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If Not m_MontandoDetalhesPlaca AndAlso Not bDuplicandoInfoUltimaLinha Then
                    If sender IsNot Nothing Then
                        LimparErrosAdicionadosDuranteSalvar(Me)
                        If Me.Controls.Count > 3 Then
                            m_nroIntMarca = TryCast(sender, ComboCell).Value
                            DesabilitaAno()
                            If m_nroIntMarca > 0 Then
                                ErroRemover(1)
                                linhasFilhasAtualizar(Me)
                                HabilitaModelo(TryCast(sender, ComboCell).SelectedItem)
                            Else
                                DesabilitaModelo()
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                NorteNix.Util.FunGen.TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Looks up the vehicle for a valid, non-empty plate and accepts it only if it has a model,
        ''' belongs to the grid's vehicle type and is in situation Baixado or Circulacao;
        ''' placaInformar then fills the combos. Any refusal puts an error on the plate cell and
        ''' clears the vehicle data with the brand locked. An invalid or empty plate also clears it,
        ''' locking the brand only when some text remains, so erasing the plate reopens manual brand
        ''' choice.
        ''' </summary>
        Public Sub PlacaChanged(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If Not bDuplicandoInfoUltimaLinha Then
                    If sender IsNot Nothing Then
                        LimparErrosAdicionadosDuranteSalvar(Me)
                        If TryCast(sender, PlacaCell).isValid And TryCast(sender, PlacaCell).Placa.Length > 0 Then
                            Me.m_VeiculoEDPlaca = CCdvGen.registraVeiculo(New CdvVeiculoSoapWS.veiculoED With {.txtPlaca = TryCast(sender, PlacaCell).Placa})
                            If m_VeiculoEDPlaca IsNot Nothing AndAlso m_VeiculoEDPlaca.modelo IsNot Nothing Then
                                If m_VeiculoEDPlaca.modelo.tipoVeiculoED.codTipoVeiculo = m_Owner.m_codTipoVeiculo Then
                                    If m_VeiculoEDPlaca.codSituacao = tpSituacaoVeiculo.Baixado Or m_VeiculoEDPlaca.codSituacao = tpSituacaoVeiculo.Circulacao Then
                                        If placaInformar(m_VeiculoEDPlaca) Then
                                            ErroRemover(1)
                                            Exit Sub
                                        End If
                                    Else
                                        ErroAdicionar("Veículo em Situação Inválida.", 1)
                                    End If
                                Else
                                    ErroAdicionar("Veículo não é do tipo selecionado.", 1)
                                End If
                            Else
                                ErroAdicionar("Veículo não Encontrado.", 1)
                            End If
                            placaLimpar(True)
                        Else
                            placaLimpar((TryCast(sender, PlacaCell).Placa.Length > 0))
                        End If
                    End If
                Else
                    ' While DuplicaCombos copies a plate, the lookup is skipped and the row is
                    ' only marked as having one.
                    m_placaInformada = True
                End If
            Catch ex As Exception
                ' On an exception the vehicle data is cleared and the message rethrown.
                placaLimpar(True)
                Throw New Exception(ex.Message())
            End Try
        End Sub

        ''' <summary>
        ''' Fills the combos from the vehicle under m_MontandoDetalhesPlaca: the type's brands with
        ''' the vehicle's brand added and selected, its model, both locked, and either its known
        ''' year or the model's year list. The row is then marked as informed, its quantity checked
        ''' against the maximum and the data pushed to children. Returns whether the plate ended up
        ''' informed; a missing model or brand adds an error and returns False.
        ''' </summary>
        Private Function placaInformar(ByVal oVeiculoED As CdvVeiculoSoapWS.veiculoED) As Boolean
            Try
                m_placaInformada = False
                If oVeiculoED IsNot Nothing Then
                    If oVeiculoED.modelo IsNot Nothing Then
                        If oVeiculoED.modelo.marcaED IsNot Nothing Then
                            m_MontandoDetalhesPlaca = True

                            TryCast(Me.Controls(2), ComboCell).montaComboMarca(New CdvMarcaSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = oVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo})
                            m_nroIntMarca = CInt(oVeiculoED.modelo.marcaED.nroIntMarca)
                            TryCast(Me.Controls(2), ComboCell).AddItem(New CdvMarcaSoapWS.marcaVO With {.nomeMarca = oVeiculoED.modelo.marcaED.nomeMarca, .nroIntMarca = oVeiculoED.modelo.marcaED.nroIntMarca})
                            TryCast(Me.Controls(2), ComboCell).Travado = True

                            m_nroIntModelo = CInt(oVeiculoED.modelo.nroIntModelo)
                            TryCast(Me.Controls(3), ComboCell).AddItem(New CdvModeloSoapWS.modeloVO With {.nomeModelo = oVeiculoED.modelo.nomeModelo, .nroIntModelo = oVeiculoED.modelo.nroIntModelo})
                            TryCast(Me.Controls(3), ComboCell).Travado = True

                            If oVeiculoED.anoModelo > 0 Then
                                m_anoModelo = oVeiculoED.anoModelo
                                TryCast(Me.Controls(4), ComboCell).addAno(CInt(oVeiculoED.anoModelo))
                                TryCast(Me.Controls(4), ComboCell).Value = oVeiculoED.anoModelo
                            Else
                                Dim oModelo As New CdvModeloSoapWS.modeloVO
                                oModelo.nroIntModeloSpecified = True
                                oModelo.nroIntModelo = m_nroIntModelo
                                HabilitaAno(oModelo)
                            End If

                            m_placaInformada = True
                            ValidaQtdeMaxInformada()
                            linhasFilhasAtualizar(Me)
                            m_MontandoDetalhesPlaca = False
                        Else
                            ErroAdicionar("Veículo Não Encontrado.", 1)
                        End If
                    Else
                        ErroAdicionar("Veículo Não Encontrado.", 1)
                    End If
                Else
                    ErroAdicionar("Veículo Não Encontrado.", 1)
                End If
                Return m_placaInformada
            Catch ex As Exception
                m_MontandoDetalhesPlaca = False
                Throw New Exception(ex.Message(), ex)
            End Try
        End Function

        ''' <summary>
        ''' Recursively copies this row's vehicle data and plate flag into every descendant and
        ''' re-checks each one's quantity limit.
        ''' </summary>
        Private Sub linhasFilhasAtualizar(ByRef oRow As TVGRow)
            Try
                If oRow.LinhasFilhas IsNot Nothing AndAlso oRow.LinhasFilhas.Count > 0 Then
                    For Each filha As TVGRow In oRow.LinhasFilhas
                        filha.LinhasFilhasAtualizaPropriedades(oRow.VeiculoEDPlaca, oRow.nroIntMarca, oRow.nroIntModelo, oRow.AnoModelo, oRow.PlacaInformada)
                        filha.ValidaQtdeMaxInformada()
                        If filha.LinhasFilhas IsNot Nothing AndAlso filha.LinhasFilhas.Count > 0 Then
                            linhasFilhasAtualizar(filha)
                        End If
                    Next
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Resets the row to no vehicle: year and model emptied and locked, the brand list reloaded
        ''' and locked or unlocked as asked, all vehicle fields zeroed, component-cell errors
        ''' removed from descendants and the cleared data pushed down. Locking also blanks the brand
        ''' value; unlocking clears the plate-cell error.
        ''' </summary>
        Private Sub placaLimpar(Optional ByVal bTravarMarca As Boolean = False)
            Try
                m_MontandoDetalhesPlaca = True
                TryCast(Me.Controls(4), ComboCell).Limpa(True)
                TryCast(Me.Controls(3), ComboCell).Limpa(True)
                TryCast(Me.Controls(2), ComboCell).montaComboMarca(New CdvMarcaSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = m_Owner.m_codTipoVeiculo})
                TryCast(Me.Controls(2), ComboCell).Travado = bTravarMarca
                If bTravarMarca Then
                    TryCast(Me.Controls(2), ComboCell).Value = ""
                Else
                    ErroRemover(1)
                End If
                m_nroIntMarca = 0
                m_nroIntModelo = 0
                m_anoModelo = 0
                m_placaInformada = False
                m_VeiculoEDPlaca = Nothing
                ValidaQtdeMaxInformada()
                If LinhasFilhas IsNot Nothing Then
                    linhasFilhasErroLimpar(LinhasFilhas, tpColuna.Componente)
                End If
                linhasFilhasAtualizar(Me)
                m_MontandoDetalhesPlaca = False
            Catch ex As Exception
                m_MontandoDetalhesPlaca = False
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Removes the given cell's error from each descendant; deeper levels use the default
        ''' component column.
        ''' </summary>
        Private Sub linhasFilhasErroLimpar(ByVal Rows As List(Of ICdvTVGRow), Optional ByVal iColuna As tpColuna = tpColuna.Componente)
            Try
                For Each filha As TVGRow In Rows
                    If filha.LinhasFilhas IsNot Nothing AndAlso filha.LinhasFilhas.Count > 0 Then
                        linhasFilhasErroLimpar(filha.LinhasFilhas)
                    End If
                    filha.ErroRemover(iColuna)
                Next
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        Public Sub HabilitaModelo(ByVal MarcaReduzED As CdvMarcaSoapWS.marcaVO)
            Try
                TryCast(Me.Controls(3), ComboCell).HabilitaModelo(True, MarcaReduzED)
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        Public Sub DesabilitaModelo()
            Try
                TryCast(Me.Controls(3), ComboCell).HabilitaModelo(False, Nothing)
                m_nroIntModelo = 0
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        Public Sub HabilitaAno(ByVal ModeloED As CdvModeloSoapWS.modeloVO)
            Try
                TryCast(Me.Controls(4), ComboCell).HabilitaAno(True, ModeloED)
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        Public Sub DesabilitaAno()
            Try
                TryCast(Me.Controls(4), ComboCell).HabilitaAno(False, Nothing)
            Catch ex As Exception
                Throw New Exception(ex.Message(), ex)
            End Try
        End Sub

        ''' <summary>
        ''' Plate cell, c_ErrorTab narrower than its header, wrapping a plate text control whose
        ''' changes go to TVGRow.PlacaChanged.
        ''' </summary>
        Public Class PlacaCell
            Inherits Panel

            Public Sub New(ByVal Parent As TVGRow)
                Try
                    Me.Parent = Parent
                    Me.Top = 0
                    Me.Height = Parent.Height
                    Me.Left = Parent.m_Owner.g_Columns(1).Left
                    Me.Width = Parent.m_Owner.g_Columns(1).Width - c_ErrorTab
                    Me.Name = "PLACA" & Parent.m_Owner.ContaLinhas
                    Dim oCtrlPlaca As New CtrlPlaca(Me)
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Public ReadOnly Property isValid As Boolean
                Get
                    Return TryCast(Me.Controls(0), CtrlPlaca).IsValid()
                End Get
            End Property

            Public Property Value As Object
                Get
                    Return TryCast(Me.Controls(0), CtrlPlaca).Value
                End Get
                Set(value As Object)
                    TryCast(Me.Controls(0), CtrlPlaca).Value = value
                End Set
            End Property

            Public ReadOnly Property Placa As String
                Get
                    Return TryCast(Me.Controls(0), CtrlPlaca).Text
                End Get
            End Property

            Public Sub Limpa()
                Try
                    TryCast(Me.Controls(0), CtrlPlaca).Limpa()
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Public Class CtrlPlaca
                Inherits NorteNix.Controls.Veiculos.VeiPlaca

                Private controleInterno As Control

                Public Sub New(ByVal Parent As PlacaCell)
                    Try
                        MyBase.Parent = Parent
                        MyBase.Top = 0
                        MyBase.Left = 0
                        MyBase.Height = Parent.Height
                        MyBase.Width = Parent.Width
                        MyBase.AutoSize = False
                        MyBase.Dock = DockStyle.Fill
                        AddHandler MyBase.TextChanged, AddressOf Me.PlacaChanged

                        controleInterno = Me
                        AddHandler controleInterno.MouseWheel, AddressOf CdvTVGComponente.comboMouseWheelHandler
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Forwards text changes to the row. A text equal to the plate of the row's current
                ''' vehicle is ignored, so setting the same plate again does no lookup. Exceptions
                ''' become an error on the plate cell.
                ''' </summary>
                Private Sub PlacaChanged(ByVal sender As Object, ByVal e As EventArgs)
                    Try
                        If sender.Parent.Parent IsNot Nothing Then
                            Dim linha As TVGRow = sender.Parent.Parent
                            If linha.VeiculoEDPlaca IsNot Nothing AndAlso linha.VeiculoEDPlaca.txtPlaca = TryCast(sender.parent, PlacaCell).Placa Then
                                Exit Sub
                            End If
                            linha.PlacaChanged(sender.parent, e)
                        End If
                    Catch ex As Exception
                        TryCast(sender.parent.parent, TVGRow).ErroAdicionar(ex.Message, 1)
                    End Try
                End Sub

                Public Sub Limpa()
                    Me.Clear()
                End Sub

            End Class

        End Class

        ''' <summary>
        ''' Cell for brand, model or year: a panel wrapping one CtrlCombo, with the row reached
        ''' through sender.Parent.Parent. The static handlers below are wired per column by
        ''' CtrlCombo's constructor and do nothing while the row is filling combos from a plate.
        ''' </summary>
        Public Class ComboCell
            Inherits Panel

            Public Sub Limpa(ByVal bStatus As Boolean)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).Limpa(bStatus)
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Public Sub addAno(ByVal nroAno As Integer)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).addAno(nroAno)
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Public Sub montaComboMarca(Optional ByVal tipoVeiculoED As CdvMarcaSoapWS.tipoVeiculoED = Nothing)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).montaComboMarca(tipoVeiculoED)
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            ''' <summary>
            ''' Errors from the row's handler go to the shared TrataErro handler rather than up the
            ''' event chain.
            ''' </summary>
            Private Shared Sub MarcaChanged(ByVal sender As Object, ByVal e As EventArgs)
                Try
                    If sender.Parent.Parent IsNot Nothing Then
                        If Not TryCast(sender.parent.parent, TVGRow).m_MontandoDetalhesPlaca Then
                            Dim linha As TVGRow = sender.Parent.Parent
                            linha.MarcaChanged(sender.parent, e)
                        End If
                    End If
                Catch ex As Exception
                    NorteNix.Util.FunGen.TrataErro(ex)
                End Try
            End Sub

            Private Shared Sub ModeloChanged(ByVal sender As Object, ByVal e As EventArgs)
                Try
                    If sender.Parent.Parent IsNot Nothing Then
                        If Not TryCast(sender.parent.parent, TVGRow).m_MontandoDetalhesPlaca Then
                            Dim linha As TVGRow = sender.Parent.Parent
                            linha.ModeloChanged(sender.parent, e)
                        End If
                    End If
                Catch ex As Exception
                    NorteNix.Util.FunGen.TrataErro(ex)
                End Try
            End Sub

            Private Shared Sub ModeloAnoChanged(ByVal sender As Object, ByVal e As EventArgs)
                Try
                    If sender.Parent.Parent IsNot Nothing Then
                        If Not TryCast(sender.parent.parent, TVGRow).m_MontandoDetalhesPlaca Then
                            Dim linha As TVGRow = sender.Parent.Parent
                            linha.ModeloAnoChanged(sender.parent, e)
                        End If
                    End If
                Catch ex As Exception
                    NorteNix.Util.FunGen.TrataErro(ex)
                End Try
            End Sub

            ''' <summary>
            ''' Enter, key code 13, is turned into Tab so data entry moves to the next control.
            ''' </summary>
            Private Shared Sub handlerComboKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
                Try
                    If sender IsNot Nothing Then
                        If e.KeyValue = 13 Then
                            SendKeys.Send("{TAB}")
                        End If
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            ''' <summary>
            ''' When leaving an editable year combo, accepts a numeric year from 1900 to the current
            ''' year plus 1, clearing the plate-cell error and storing it unless a plate lookup is
            ''' running; any other non-empty text adds an error. Exceptions add a hint error only
            ''' when the row was found.
            ''' </summary>
            Private Shared Sub handlerComboAnoLeave(ByVal sender As Object, ByVal e As EventArgs)
                Dim linha As TVGRow = Nothing
                Try
                    If sender IsNot Nothing AndAlso sender.Parent IsNot Nothing AndAlso Not TryCast(sender, CtrlCombo).ReadOnly Then
                        linha = TryCast(sender.parent.parent, TVGRow)
                        If linha IsNot Nothing AndAlso IsNumeric(TryCast(sender, CtrlCombo).Text) AndAlso (CLng(TryCast(sender, CtrlCombo).Text) >= 1900 And CLng(TryCast(sender, CtrlCombo).Text) <= Now.Year + 1) Then
                            linha.ErroRemover(1)
                            If Not linha.m_MontandoDetalhesPlaca Then
                                linha.m_anoModelo = CLng(TryCast(sender, CtrlCombo).Text)
                                linha.linhasFilhasAtualizar(linha)
                            End If
                        Else
                            If linha IsNot Nothing AndAlso Not String.IsNullOrEmpty(TryCast(sender, CtrlCombo).Text) Then
                                TryCast(sender.parent.parent, TVGRow).ErroAdicionar("Ano informado é inválido", 1)
                            End If
                        End If
                    End If
                Catch ex As Exception
                    If linha IsNot Nothing Then
                        TryCast(sender.parent.parent, TVGRow).ErroAdicionar("Erro ao validar ano, selecione um modelo válido.", 1)
                    End If
                End Try
            End Sub

            ''' <summary>
            ''' The brand combo starts with an empty item followed by the brand list loaded in
            ''' Inicializar; model and year combos start empty and are filled when enabled.
            ''' </summary>
            Public Sub New(ByVal Parent As TVGRow, ByVal iCol As Integer)
                Try
                    Me.Parent = Parent
                    Me.Top = 0
                    Me.Height = Parent.Height
                    Me.Left = Parent.m_Owner.g_Columns(iCol).Left
                    Me.Width = Parent.m_Owner.g_Columns(iCol).Width
                    Dim cbo As New CtrlCombo(Me, iCol)
                    If iCol = 2 Then
                        cbo.AddItem(New CdvMarcaSoapWS.marcaVO, -1)
                        cbo.DisplayMember = "nomeMarca"
                        cbo.ValueMember = "nroIntMarca"
                        cbo.AddItem(Parent.m_Owner.m_listMarcas)
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            ''' <summary>
            ''' Inserts the item at the top and selects it; the marca overload below relies on the
            ''' brand display and value members already being set.
            ''' </summary>
            Public Sub AddItem(ByVal modelo As CdvModeloSoapWS.modeloVO)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).DisplayMember = "nomeModelo"
                    TryCast(Me.Controls(0), CtrlCombo).ValueMember = "nroIntModelo"
                    TryCast(Me.Controls(0), CtrlCombo).AddItem(modelo, 0)
                    TryCast(Me.Controls(0), CtrlCombo).SelectedItem = modelo
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Public Sub AddItem(ByVal marca As CdvMarcaSoapWS.marcaVO)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).AddItem(marca, 0)
                    TryCast(Me.Controls(0), CtrlCombo).SelectedItem = marca
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Public Property Value As Object
                Get
                    Return TryCast(Me.Controls(0), CtrlCombo).Value
                End Get
                Set(value As Object)
                    TryCast(Me.Controls(0), CtrlCombo).Value = value
                End Set
            End Property

            Public ReadOnly Property SelectedItem As Object
                Get
                    Return TryCast(Me.Controls(0), CtrlCombo).SelectedItem
                End Get
            End Property

            Public ReadOnly Property SelectedIndex As Object
                Get
                    Return TryCast(Me.Controls(0), CtrlCombo).SelectedIndex
                End Get
            End Property

            Public Property Travado As Boolean
                Get
                    Return TryCast(Me.Controls(0), CtrlCombo).ReadOnly
                End Get
                Set(value As Boolean)
                    TryCast(Me.Controls(0), CtrlCombo).ReadOnly = value
                End Set
            End Property

            ''' <summary>
            ''' Clears the combo first in both cases. Enabling asks the model service for the
            ''' brand's models of the grid's vehicle type, sorted by name, with an empty item first;
            ''' MarcaReduzED must not be Nothing then. Disabling leaves the combo empty and
            ''' read-only.
            ''' </summary>
            Public Sub HabilitaModelo(ByVal bStatus As Boolean, Optional ByVal MarcaReduzED As CdvMarcaSoapWS.marcaVO = Nothing)
                Try
                    Dim cbo As CtrlCombo = Me.Controls(0)
                    cbo.Clear()
                    If bStatus Then
                        Dim wsModelo As CdvModeloSoapWS.ModeloSoapClient = CType(CCdvGen.CreateWS(GetType(CdvModeloSoapWS.ModeloSoapClient)), CdvModeloSoapWS.ModeloSoapClient)
                        Dim prop As New CdvModeloSoapWS.propLista
                        Dim listaModelos As CdvModeloSoapWS.modeloVO()
                        Dim ord As New CdvModeloSoapWS.ordem

                        ord.propriedade = "nomeModelo"
                        ord.asc = True
                        prop.ordem = New CdvModeloSoapWS.ordem() {ord}

                        Dim oModeloED As New CdvModeloSoapWS.modeloED
                        oModeloED.marcaED = New CdvModeloSoapWS.marcaED
                        oModeloED.marcaED.nroIntMarca = MarcaReduzED.nroIntMarca
                        oModeloED.marcaED.nroIntMarcaSpecified = True

                        Dim linha As TVGRow = Me.Parent
                        oModeloED.tipoVeiculoED = New CdvModeloSoapWS.tipoVeiculoED
                        oModeloED.tipoVeiculoED.codTipoVeiculo = linha.m_Owner.m_codTipoVeiculo
                        oModeloED.tipoVeiculoED.codTipoVeiculoSpecified = True
                        oModeloED.propLista = prop

                        listaModelos = wsModelo.listaReduzida(oModeloED)

                        cbo.AddItem(New CdvModeloSoapWS.modeloVO, -1)
                        cbo.DisplayMember = "nomeModelo"
                        cbo.ValueMember = "nroIntModelo"
                        cbo.AddItem(listaModelos)
                        cbo.ReadOnly = False
                    Else
                        cbo.ReadOnly = True
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            ''' <summary>
            ''' Same pattern for years: CCdvGen.montaComboAno fills the list for the model, and
            ''' modeloED must not be Nothing when enabling.
            ''' </summary>
            Public Sub HabilitaAno(ByVal bStatus As Boolean, Optional ByVal modeloED As CdvModeloSoapWS.modeloVO = Nothing)
                Try
                    Dim cbo As CtrlCombo = Me.Controls(0)
                    cbo.Clear()
                    If bStatus Then
                        CCdvGen.montaComboAno(cbo, New CdvMarcaModeloRenavamSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = modeloED.nroIntModelo}, True)
                        cbo.ReadOnly = False
                    Else
                        cbo.ReadOnly = True
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Public Class CtrlCombo
                Inherits NorteNix.Controls.Gerais.prCombo

                Private controleInterno As Control

                ''' <summary>
                ''' Fills the cell and forwards brand, model and year changes to the row through the
                ''' ComboCell handlers.
                ''' </summary>
                Public Sub New(ByVal Parent As ComboCell, ByVal iCol As Integer)
                    ' Handlers are chosen by comparing the column index with tpColuna, so only the
                    ' brand, model and year combos report changes, and only the year combo
                    ' validates on Leave. Parent is assigned last, after the handlers are
                    ' attached.
                    Try
                        MyBase.Top = 0
                        MyBase.Left = 0
                        MyBase.Height = Parent.Height
                        MyBase.Width = Parent.Width
                        MyBase.Dock = DockStyle.Fill

                        Select Case iCol
                            Case tpColuna.Marca
                                AddHandler Me.SelectedValueChanged, AddressOf MarcaChanged
                            Case tpColuna.Modelo
                                AddHandler Me.SelectedValueChanged, AddressOf ModeloChanged
                            Case tpColuna.Ano
                                AddHandler Me.SelectedValueChanged, AddressOf ModeloAnoChanged
                                AddHandler Me.Leave, AddressOf handlerComboAnoLeave
                        End Select
                        AddHandler Me.KeyDown, AddressOf handlerComboKeyDown

                        controleInterno = Me
                        AddHandler controleInterno.MouseWheel, AddressOf CdvTVGComponente.comboMouseWheelHandler

                        MyBase.Parent = Parent
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                Public Sub Limpa(ByVal bStatus As Boolean)
                    MyBase.Clear()
                    Me.ReadOnly = bStatus
                End Sub

                ''' <summary>
                ''' With Nothing only the text is blanked; otherwise CCdvGen loads the type's
                ''' brands.
                ''' </summary>
                Public Sub montaComboMarca(ByVal tipoVeiculoED As CdvMarcaSoapWS.tipoVeiculoED)
                    Try
                        If tipoVeiculoED IsNot Nothing Then
                            CCdvGen.montaComboMarca(Me, tipoVeiculoED, True, tpSituacao.Todos)
                        Else
                            Me.Text = String.Empty
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Replaces the list with one anonymous item holding the year, selects it and locks
                ''' the combo; placaInformar uses it for vehicles whose year is known.
                ''' </summary>
                Public Sub addAno(ByVal nroAno As Integer)
                    Try
                        MyBase.Clear()
                        Dim itemAno As Object = New With {.anoModelo = nroAno}
                        MyBase.DisplayMember = "anoModelo"
                        MyBase.ValueMember = "anoModelo"
                        MyBase.AddItem(itemAno, -1)
                        MyBase.SelectedItem = itemAno
                        Me.ReadOnly = True
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

            End Class

        End Class

        ''' <summary>
        ''' Component-name cell, or a blank placeholder for child rows in columns 0 to 4. The real
        ''' cell is c_ErrorTab narrower and shows the full component name on top-level rows and the
        ''' short name on children; addIcons later draws connectors into it.
        ''' </summary>
        Public Class TreeViewCell
            Inherits Panel

            Public Sub New(ByVal Parent As TVGRow, ByVal iCol As Integer, Optional ByVal bSpaceHolder As Boolean = False)
                Try
                    Me.Parent = Parent
                    Me.Name = "TV_" & Parent.m_Owner.ContaLinhas
                    Me.Top = 0
                    Me.Height = Parent.Height
                    Me.Left = Parent.m_Owner.g_Columns(iCol).Left
                    If Not bSpaceHolder Then
                        Me.Width = Parent.m_Owner.g_Columns(iCol).Width - c_ErrorTab
                        If Parent.LinhaPai Is Nothing Then
                            Dim lblComponente As New TreeViewLabel(Me, Parent.m_componenteED.nomeComponente)
                        Else
                            Dim lblComponente As New TreeViewLabel(Me, Parent.m_componenteED.nomeReduzido)
                        End If
                    Else
                        Me.Width = Parent.m_Owner.g_Columns(iCol).Width
                        Dim lblVazio As New TreeViewLabel(Me, "")
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Private Class TreeViewLabel
                Inherits Label

                Public Sub New(ByVal Parent As TreeViewCell, ByVal sText As String)
                    Try
                        Me.Parent = Parent
                        Me.Top = 0
                        Me.Height = Parent.Height
                        Dim linha As TVGRow = Parent.Parent
                        ' The label starts after the row's indent, leaving room for the 20-pixel
                        ' icons: at tab 40 the label begins at X 40 and the icons sit at 0 and 20.
                        ' Rows of main components are drawn in blue.
                        Me.Left = linha.TreeViewTab
                        Me.Width = Parent.Width - linha.TreeViewTab
                        TextAlign = ContentAlignment.MiddleLeft
                        AutoEllipsis = True
                        AutoSize = False
                        Me.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
                        If linha.DerivadaPrincipal Then
                            Me.ForeColor = Color.Blue
                        End If
                        Text = sText
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

            End Class

        End Class

        ''' <summary>
        ''' A 20 by 20 panel showing a connector image at iLeft inside the component cell; it
        ''' attaches itself to the cell.
        ''' </summary>
        Public Class TreeViewIcon
            Inherits Panel

            Public Sub New(ByVal Parent As TreeViewCell, ByVal iLeft As Integer, ByVal imgIcon As Image)
                Try
                    Me.Top = 0
                    Me.Left = iLeft
                    Me.Height = c_IconHeight
                    Me.Width = c_IconHeight
                    Me.BackgroundImage = imgIcon
                    Me.Parent = Parent
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

        End Class

        ''' <summary>
        ''' Panel wrapping one check box; Checked and Coluna read the inner control.
        ''' </summary>
        Public Class CheckBoxCell
            Inherits Panel

            Public Sub New(ByVal Parent As TVGRow, ByVal iCol As Integer)
                Try
                    Me.Parent = Parent
                    Me.Top = 0
                    Me.Height = Parent.Height
                    Me.Left = Parent.m_Owner.g_Columns(iCol).Left
                    Me.Width = Parent.m_Owner.g_Columns(iCol).Width
                    Dim chk As New CheckBoxCtrl(Me, "", iCol)
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Friend Property Checked As Boolean
                Get
                    If Me.Controls IsNot Nothing Then
                        Dim chk As CheckBoxCtrl = Me.Controls(0)
                        Return chk.Checked
                    Else
                        Return False
                    End If
                End Get
                Set(value As Boolean)
                    Dim chk As CheckBoxCtrl = Me.Controls(0)
                    chk.Checked = value
                End Set
            End Property

            Friend ReadOnly Property Coluna As Integer
                Get
                    Dim chk As CheckBoxCtrl = Me.Controls(0)
                    Return chk.Coluna
                End Get
            End Property

            Public Class CheckBoxCtrl
                Inherits CheckBox

                Private m_iColuna As Integer

                Public Sub New(ByVal Parent As CheckBoxCell, ByVal sText As String, ByVal iCol As Integer)
                    Try
                        Me.Parent = Parent
                        Me.Top = 0
                        Me.Height = Parent.Height
                        Me.AutoSize = False
                        If Not String.IsNullOrEmpty(sText) Then
                            Me.Text = sText
                            TextAlign = ContentAlignment.MiddleLeft
                            Me.Left = 0
                            Me.Width = Parent.Width
                        Else
                            ' Without text the box is 13 pixels wide and centred: in a 34-pixel
                            ' cell (34/2) - (13/2) = 10.5, stored as 10 by the round-half-to-even
                            ' conversion to Integer.
                            Me.Width = 13
                            Me.Left = (Parent.Width / 2) - (Me.Width / 2)
                        End If
                        m_iColuna = iCol
                        AddHandler CheckStateChanged, AddressOf handleCheck
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Forwards every check change, including ones made in code, to the row's
                ''' CellChecked.
                ''' </summary>
                Private Sub handleCheck(ByVal sender As Object, ByVal e As EventArgs)
                    Try
                        If sender.Parent.Parent IsNot Nothing Then
                            Dim linha As TVGRow = sender.Parent.Parent
                            linha.CellChecked(sender.parent, e)
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                Public Sub Center()
                    Try
                        If Me.Parent IsNot Nothing Then
                            Me.Left = (Me.Parent.Width / 2) - (Me.Width / 2)
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                Friend Property Coluna As Integer
                    Get
                        Return m_iColuna
                    End Get
                    Set(value As Integer)
                        m_iColuna = value
                    End Set
                End Property

            End Class

        End Class

        ''' <summary>
        ''' Panel wrapping a numeric text box; Valor reads 0 for empty text, and Coluna is the
        ''' g_Columns index the cell was created for, which CellEdited uses to find its header.
        ''' </summary>
        Public Class ValueBoxCell
            Inherits Panel

            Public Sub New(ByVal ParentCell As TVGRow, ByVal iCol As Integer)
                Try
                    Me.Top = 0
                    Me.Height = ParentCell.Height
                    Me.Left = ParentCell.m_Owner.g_Columns(iCol).Left
                    Me.Width = ParentCell.m_Owner.g_Columns(iCol).Width
                    Me.Parent = ParentCell
                    Dim txt As New ValueCtrl(Me, "", iCol)
                Catch ex As Exception
                    Throw New Exception(ex.Message(), ex)
                End Try
            End Sub

            Public Property Valor As Integer
                Get
                    If Me.Controls IsNot Nothing Then
                        Dim txt As ValueCtrl = Me.Controls(0)
                        If Not String.IsNullOrEmpty(txt.Text) Then
                            Return CInt(txt.Text)
                        Else
                            Return 0
                        End If
                    Else
                        Return 0
                    End If
                End Get
                Set(value As Integer)
                    If Me.Controls IsNot Nothing Then
                        Dim txt As ValueCtrl = Me.Controls(0)
                        txt.Text = CStr(value)
                    End If
                End Set
            End Property

            Friend ReadOnly Property Coluna As Integer
                Get
                    Dim txt As ValueCtrl = Me.Controls(0)
                    Return txt.Coluna
                End Get
            End Property

            ''' <summary>
            ''' Quantity box: up to 4 digits, 0 at start, taking the row's background. The initial
            ''' text is set before TextChanged is handled, so it does not reach CellEdited; later
            ''' changes do, on every keystroke.
            ''' </summary>
            Public Class ValueCtrl
                Inherits TextBox

                Private m_iColuna As Integer

                Public Sub New(ByVal ParentCell As ValueBoxCell, ByVal sText As String, ByVal iCol As Integer)
                    Try
                        Me.Parent = ParentCell
                        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                        Me.Height = ParentCell.Height
                        Me.Top = (ParentCell.Height - Me.Height) / 2
                        Me.Left = 0
                        Me.Width = ParentCell.Width
                        TextAlign = HorizontalAlignment.Center
                        Me.AutoSize = False
                        Me.Dock = DockStyle.Fill
                        Me.MaxLength = 4
                        Text = CStr(0)
                        m_iColuna = iCol
                        Me.BackColor = ParentCell.Parent.BackColor
                        AddHandler Me.Validating, AddressOf handleValidating
                        AddHandler Me.KeyPress, AddressOf handleKeyPress
                        AddHandler Me.TextChanged, AddressOf handleTextChanged
                        AddHandler Me.MouseDown, AddressOf handleMouseDownEnder
                        AddHandler Me.Enter, AddressOf handleMouseDownEnder
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Selects the whole text on click or entry, so typing replaces the quantity.
                ''' </summary>
                Private Sub handleMouseDownEnder(ByVal sender As Object, ByVal e As EventArgs)
                    Try
                        If sender IsNot Nothing AndAlso TypeOf sender Is TextBox Then
                            Dim txt As TextBox = CType(sender, TextBox)
                            txt.SelectAll()
                        End If
                    Catch ex As Exception
                        NorteNix.Util.FunGen.TrataErro(ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Each text change goes straight to the row's CellEdited through the cell's
                ''' parent.
                ''' </summary>
                Private Sub handleTextChanged(ByVal sender As Object, ByVal e As EventArgs)
                    Try
                        sender.Parent.Parent.CellEdited(sender.Parent, e)
                    Catch ex As Exception
                        NorteNix.Util.FunGen.TrataErro(ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Digits pass, Enter becomes Tab and Backspace is kept; any other key is dropped.
                ''' </summary>
                Private Sub handleKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
                    Try
                        If Not IsNumeric(e.KeyChar) Then
                            If e.KeyChar = ChrW(13) Then
                                SendKeys.Send("{TAB}")
                            ElseIf Not e.KeyChar = ChrW(8) Then
                                e.Handled = True
                            End If
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Keeps focus in the box while the row's total exceeds its maximum with a plate
                ''' informed.
                ''' </summary>
                Private Sub handleValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
                    Try
                        Dim linha As TVGRow = sender.parent.parent
                        e.Cancel = Not linha.ValidaQtdeMaxInformada()
                    Catch ex As Exception
                        Throw New Exception(ex.Message(), ex)
                    End Try
                End Sub

                Friend Property Coluna As Integer
                    Get
                        Return m_iColuna
                    End Get
                    Set(value As Integer)
                        m_iColuna = value
                    End Set
                End Property

            End Class

        End Class

    End Class

    ''' <summary>
    ''' Cell indexes inside a row; PrimeiroValor is the first quantity cell. CtrlCombo compares
    ''' column indexes with these values.
    ''' </summary>
    Public Enum tpColuna As Integer
        Selecao = 0
        Placa = 1
        Marca = 2
        Modelo = 3
        Ano = 4
        Componente = 5
        PrimeiroValor = 6
    End Enum

#End Region

End Class
