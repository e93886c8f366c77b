' Builds and drives an editable tree of vehicle components: each component is one absolutely
' positioned row panel, and each data column holds either a checkbox or a numeric box for a
' quantity. Inicializar must run first; it keeps the template record m_MainED, lays out the header
' buttons in configuraColunas, fetches the component hierarchy through the SOAP client and creates
' one TVGRow per node. Only after that can EstoqueSalvoCarregar mark rows that already have saved
' stock. Cell events in TVGRow turn input into ValorCelula entries and run CCdvGen rules against
' the unavailable-stock list and exclusion dictionaries, which every instance shares.
' ValidarRegrasSalvar checks the tree, and LerEstoqueSelecionado walks it to produce
' estoqueEntradaED records, with child records nested under the record made for their parent row.
Imports System.Windows.Forms
Imports System.Drawing
Imports NorteNix.Controls.Wizards
Imports System.Runtime.InteropServices

''' <summary>
''' Top-level rows live in g_Rows and children in each row's LinhasFilhas, but every row panel sits
''' flat in panTVGRows in creation order. Scrolling moves the whole panTVGRows panel by setting its
''' Top to minus the scroll bar value, so rows never change their own Top except when a subtree is
''' collapsed or expanded.
''' </summary>
Public Class CdvTVGSucata

#Region " Declarações "

    ''' <summary>
    ''' Tree connector images, loaded by key from ilTreeView in carregarResources. configuraIcones
    ''' reads them, so they must be loaded first. The plus and minus variants come in pairs so that
    ''' a TreeViewIcon can swap one for the other on each click.
    ''' </summary>
    Private imgPlus As Bitmap
    Private imgMinus As Bitmap
    Private imgFlat As Bitmap
    Private imgTop As Bitmap
    Private imgBranch As Bitmap
    Private imgBottom As Bitmap

    Private imgPlusTop As Bitmap
    Private imgPlusBranch As Bitmap
    Private imgPlusBottom As Bitmap
    Private imgMinusTop As Bitmap
    Private imgMinusBranch As Bitmap
    Private imgMinusBottom As Bitmap

    'variaveis de posição
    Private Const c_LeftCtrlIni As Int32 = 0
    Private Const c_LeftCtrlInc As Int32 = 20
    ''' <summary>
    ''' Width of one indentation step and of each connector icon. A row's IconesTabWidth is always a
    ''' multiple of it: 0 or 20 for top-level rows, and the parent's value plus 20 for every child.
    ''' </summary>
    Private Const c_IconHeight As Int32 = 20
    ''' <summary>
    ''' Fixed height of every row. Scroll ranges, the shift applied when a subtree is collapsed, and
    ''' the alternating background colour are all computed from it.
    ''' </summary>
    Private Const c_RowHeight As Int32 = 20
    ''' <summary>
    ''' Pixels subtracted from the width of the first column's cell, leaving a strip at the right of
    ''' that cell unused by the tree label.
    ''' </summary>
    Private Const c_ErrorTab As Int32 = 24
    ''' <summary>
    ''' Initial width of each quantity column. The header over a pair of such columns grows by this
    ''' amount for each child added to it.
    ''' </summary>
    Private Const c_ColValor As Int32 = 34
    ''' <summary>
    ''' Upper bound for the total width that redimencionaColunas spreads over the columns; a wider
    ''' rows panel still gets columns only this wide.
    ''' </summary>
    Private Const c_maxWidthTotal As Int32 = 670
    ''' <summary>
    ''' Quantity limit given to rows whose component has indDiversaPeca "S". handleValidating also
    ''' rejects any row total above it, whatever the row's own limit.
    ''' </summary>
    Private Const c_QtdMaxComponentes As Int32 = 100

    ''' <summary>
    ''' True once atualizaComponente finds at least one visible row; it is reset by limpaLinhas.
    ''' </summary>
    Private g_LoadedRows As Boolean = False
    ''' <summary>
    ''' True once configuraColunas has created at least one data column; redimencionaColunas does
    ''' nothing while it is False.
    ''' </summary>
    Private g_LoadedColumns As Boolean = False
    ''' <summary>
    ''' Set by a mouse-down on a column border and cleared on mouse-up, or on any move with no
    ''' button held.
    ''' </summary>
    Private g_IsSizingColumn As Boolean = False
    ''' <summary>
    ''' Re-entrancy guard: sincronizaScroll sets it while it changes panel sizes, so the Resize
    ''' handlers those changes raise skip atualizaComponente instead of recursing.
    ''' </summary>
    Private g_IsSizingRows As Boolean = False
    ''' <summary>
    ''' The two adjacent columns on each side of the border being dragged. g_SizingStart holds the
    ''' last mouse position, so each move applies only the distance since the previous move.
    ''' </summary>
    Private g_SizingLeft As TVGColumn
    Private g_SizingRight As TVGColumn
    Private g_SizingStart As Point

    'dados para auxiliar na montagem dos controles
    Private m_listComponentes() As CdvComponenteSoapWS.componenteHierarquicoVO
    Private m_listEstoqueEntrada() As CdvEstoqueSoapWS.estoqueEntradaED    'objeto que armazena valores das linhas selecionadas - Salvar
    ''' <summary>
    ''' Shared by every instance and emptied by Clear on any instance.
    ''' </summary>
    Private Shared m_listEstoqueIndisponivel() As CdvEstoqueSoapWS.estoqueEntradaVO
    'objeto que armazena valores das linhas salvas
    Private m_listEstoqueSalvoAvulsos() As CdvEstoqueSoapWS.estoqueEntradaVO
    ''' <summary>
    ''' Template record for the whole entry. Each output record starts as a clone of it, and rows
    ''' read the vehicle plate and chassis from it. Inicializado reports whether it is set.
    ''' </summary>
    Private m_MainED As CdvEstoqueSoapWS.estoqueEntradaED
    
    'colunas disponíveis na componentede Sucata
    Private g_Columns As New List(Of TVGColumn)

    ''' <summary>
    ''' Only the top-level rows. Searches and counts in this class recurse through LinhasFilhas to
    ''' reach the rest of the tree.
    ''' </summary>
    Private g_Rows As New List(Of ICdvTVGRow)

    ''' <summary>
    ''' ErroAdicionar copies this flag into the row's ErroSalvar. Errors raised while it is True are
    ''' therefore cleared by the next cell change, and errors raised by editing stay until the rules
    ''' remove them.
    ''' </summary>
    Private m_bSalvarEmAndamento As Boolean
    Private m_tpAbaSucata As tpAbaEstoqueEntradaPorSucata = tpAbaEstoqueEntradaPorSucata.ConjChassiMonobloco
    Private m_indiceAba As Integer = 0
    Private m_iQtdRegSalvos As Integer = 0
    Private m_bDataBloqueio As Boolean

    ''' <summary>
    ''' Both dictionaries are handed to CCdvGen.RegrasValidarCelulaAlterada on every cell change.
    ''' Being Shared, they hold state across all instances, and Clear on any instance empties them.
    ''' </summary>
    Private Shared c_ExcludentesLista As New Dictionary(Of String, Collection)
    Private Shared c_ExcludencesErros As New Dictionary(Of String, ICdvTVGRow)
#End Region

#Region "Propriedades"

    Public Property SalvarEmAndamento() As Boolean
        Get
            Return m_bSalvarEmAndamento
        End Get
        Set(ByVal value As Boolean)
            m_bSalvarEmAndamento = value
        End Set
    End Property

    Public Property TipoAbaSucata() As tpAbaEstoqueEntradaPorSucata
        Get
            Return m_tpAbaSucata
        End Get
        Set(ByVal value As tpAbaEstoqueEntradaPorSucata)
            m_tpAbaSucata = value
        End Set
    End Property

    Public ReadOnly Property IndiceAba() As Integer
        Get
            Return m_indiceAba
        End Get
    End Property


    ''' <summary>
    ''' Counts visible rows: the top-level rows plus the descendants of expanded rows. This count
    ''' drives the scroll height, so it must change whenever a subtree is toggled.
    ''' </summary>
    Public ReadOnly Property ContaLinhas() As Integer
        Get
            If g_Rows Is Nothing Then Return 0
            Return linhasContar(g_Rows)
        End Get
    End Property

    ''' <summary>
    ''' Counts data columns only, skipping group headers. configuraColuna also uses it as the Coluna
    ''' index of the next column, so a row's cell index equals its column's Coluna.
    ''' </summary>
    Public ReadOnly Property ContaColunas() As Integer
        Get
            Dim iCount As Int32 = 0
            For i As Int32 = 0 To g_Columns.Count - 1
                If Not g_Columns(i).Agrupador Then
                    iCount += 1
                End If
            Next
            Return iCount
        End Get
    End Property

    Public ReadOnly Property Inicializado() As Boolean
        Get
            Return m_MainED IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' Depth-first search that stops at the first row with an error; see buscaErros for the
    ''' scrolling it does as it returns.
    ''' </summary>
    Public ReadOnly Property ErroExiste() As Boolean
        Get
            If g_Rows Is Nothing Then Return False
            Return buscaErros(g_Rows)
        End Get
    End Property

    Public ReadOnly Property QtdRegSalvos() As Integer
        Get
            Return m_iQtdRegSalvos
        End Get
    End Property

    Public ReadOnly Property bDataBloqueio() As Boolean
        Get
            Return m_bDataBloqueio
        End Get
    End Property

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Because the scroll bar Minimum is minus the header bottom minus one, a value at Minimum puts
    ''' the rows panel just under the headers. For example, a header bottom of 22 gives Minimum -23
    ''' and panel Top 23.
    ''' </summary>
    Private Sub vsbTVG_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbTVG.Scroll
        Try
            panTVGRows.Top = -vsbTVG.Value
        Catch ex As Exception
            ' Most members of this class rethrow this way: a new Exception with the same message,
            ' and the original kept as InnerException with its stack trace.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Columns are separated by a 1 or 2 pixel gap, so a border hit is any X from the previous
    ''' column's right edge through the next column's Left, both inclusive. For example, a column at
    ''' Left 0 with Width 150 followed by one at Left 151 starts a drag for X 150 or 151.
    ''' </summary>
    Private Sub panTVGColumns_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panTVGColumns.MouseDown
        Try
            g_SizingLeft = Nothing
            g_SizingRight = Nothing
            If g_Columns IsNot Nothing Then
                For Each tCol As TVGColumn In g_Columns
                    If g_SizingLeft IsNot Nothing Then
                        If between(e.X, g_SizingLeft.Left + g_SizingLeft.Width, tCol.Left) Then
                            g_SizingRight = tCol
                            g_IsSizingColumn = True
                            g_SizingStart = e.Location
                            Exit Sub
                        End If
                    End If
                    
                    ' Remembers this column as the left side of the next border. When no border is
                    ' hit, the loop ends with g_IsSizingColumn unchanged and g_SizingRight
                    ' Nothing.
                    g_SizingLeft = tCol
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub panTVGColumns_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panTVGColumns.MouseMove
        Try
            ' A move with no button held means the release happened outside the panel, so the drag
            ' ends here as well.
            If e.Button = MouseButtons.None Then
                g_IsSizingColumn = False
            End If
            If g_IsSizingColumn Then

                ' Positive when the mouse moved left. The left column shrinks and the right column
                ' moves left and grows by the same amount, so the total width stays fixed.
                Dim intDif As Int32 = g_SizingStart.X - e.X
                ' Clamps so that neither column goes below its MinimumSize. For example, a left
                ' column of width 100 with minimum 50 dragged 70 pixels left gets intDif 50. A
                ' right column of width 34 with minimum 17 dragged 30 pixels right gets intDif
                ' -17.
                If g_SizingLeft.Width - intDif < g_SizingLeft.MinimumSize.Width Then
                    intDif = g_SizingLeft.Width - g_SizingLeft.MinimumSize.Width
                End If
                If g_SizingRight.Width + intDif < g_SizingRight.MinimumSize.Width Then
                    intDif = -(g_SizingRight.Width - g_SizingRight.MinimumSize.Width)
                End If

                ' A grouped column cannot be sized on its own: the change goes to its header, and
                ' ajustaColunaAgrupada lays the header's children out again across the new header
                ' width.
                If g_SizingLeft.Agrupado Then
                    g_SizingLeft.Grupo.Width -= intDif
                    ajustaColunaAgrupada(g_SizingLeft.Grupo)
                Else
                    g_SizingLeft.Width -= intDif
                    If g_SizingLeft.Agrupador Then ajustaColunaAgrupada(g_SizingLeft)
                End If

                If g_SizingRight.Agrupado Then
                    g_SizingRight.Grupo.Left -= intDif
                    g_SizingRight.Grupo.Width += intDif
                    ajustaColunaAgrupada(g_SizingRight.Grupo)
                Else
                    g_SizingRight.Left -= intDif
                    g_SizingRight.Width += intDif
                    If g_SizingRight.Agrupador Then ajustaColunaAgrupada(g_SizingRight)
                End If
                ' Resets the reference point so the next move applies only its own distance.
                g_SizingStart = e.Location
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub panTVGColumns_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panTVGColumns.MouseUp
        Try
            g_SizingLeft = Nothing
            g_SizingRight = Nothing
            g_IsSizingColumn = False
            ' On release the columns are rescaled to the available width and every row's cells are
            ' realigned with the new header positions.
            If Not g_IsSizingRows Then atualizaComponente()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub panTVGColumns_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles panTVGColumns.Resize
        Try
            If Not g_IsSizingRows Then
                atualizaComponente()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub panTVGRows_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles panTVGRows.Resize
        Try
            ' Keeps the scroll range in step with the control height before the scroll-only
            ' refresh.
            vsbTVG.Maximum = Me.Height - panTVGColumns.Height
            ' Scroll-only mode keeps the current column widths and clamps the old scroll position
            ' into the new range.
            If Not g_IsSizingRows Then atualizaComponente(True)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "Construtores"

    Public Sub New()
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Try
            ' The connector images must be loaded before any rows are built, because
            ' configuraIcones reads them.
            carregarResources()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Used when the control is created for a tab. The tab kind set here later selects which
    ''' component hierarchy carregaEstruturaComponentes requests.
    ''' </summary>
    Public Sub New(ByVal tpTipoAbaSucata As tpAbaEstoqueEntradaPorSucata, ByVal indiceAba As Integer, ByVal objSize As Size)
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Try
            carregarResources()
            Me.m_indiceAba = indiceAba
            Me.m_tpAbaSucata = tpTipoAbaSucata                        
            Me.Size = objSize
            Me.Dock = DockStyle.Fill
            Me.Location = New System.Drawing.Point(3, 3)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "Metodos Publicos"

    ''' <summary>
    ''' Precondition: m_MainED must hold a record, from this call or an earlier one, because
    ''' configuraColunas and carregaEstruturaComponentes read it. The date lock is computed before
    ''' the rows are built because controlesAdicionar reads m_bDataBloqueio to disable every new
    ''' cell.
    ''' </summary>
    Public Function Inicializar(ByVal estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED) As Boolean
        Try
            If estoqueEntradaED IsNot Nothing Then
                m_MainED = estoqueEntradaED
                m_bDataBloqueio = CCdvGen.BloqueioDataLegado(m_MainED.notaFiscalEntrada.dthEmissao.ToShortDateString(), 0)
            End If

            ' Order matters: rows size and place their cells from g_Columns, so the columns must
            ' exist before the structure is turned into rows. False means the hierarchy could not
            ' be loaded.
            If configuraColunas() Then
                If carregaEstruturaComponentes() Then
                    adicionaTodasLinhas()
                    Return True
                End If
            End If

            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Two passes. The first matches every saved record with a positive balance (qtdInformada minus
    ''' qtdSaida) to a row; a record the matching rules set aside lands in
    ''' m_listEstoqueSalvoAvulsos. The second pass matches those set-aside records with looser
    ''' placement rules. A Nothing list returns False.
    ''' </summary>
    Public Function EstoqueSalvoCarregar(ByVal listEstoqueEntradaSalvo() As CdvEstoqueSoapWS.estoqueEntradaVO) As Boolean
        Try
            Dim iQtdFilhosSalvos As Integer = 0
            If listEstoqueEntradaSalvo IsNot Nothing Then
                m_listEstoqueSalvoAvulsos = Nothing

                For Each valorEstoqueEntradaVO As CdvEstoqueSoapWS.estoqueEntradaVO In listEstoqueEntradaSalvo
                    iQtdFilhosSalvos += 1
                    ' Fully consumed records are ignored; for example qtdInformada 3 with qtdSaida
                    ' 3 gives 0, so the record marks no row.
                    If valorEstoqueEntradaVO.qtdInformada - valorEstoqueEntradaVO.qtdSaida > 0 Then
                        Dim tRow As TVGRow = buscaLinhaComponente(valorEstoqueEntradaVO, g_Rows, False)
                        If tRow IsNot Nothing Then
                            tRow.EstoqueSalvoCarregarLinha(valorEstoqueEntradaVO, m_listEstoqueIndisponivel)
                        End If
                    End If
                Next
                If m_listEstoqueSalvoAvulsos IsNot Nothing Then
                    For Each estoqueSalvo As CdvEstoqueSoapWS.estoqueEntradaVO In m_listEstoqueSalvoAvulsos
                        If estoqueSalvo.qtdInformada - estoqueSalvo.qtdSaida > 0 Then
                            ' With blnAvulso True the search always takes its first branch and
                            ' never calls preencheListaDeAvulsos, so this loop never appends to
                            ' the array it is iterating.
                            Dim tRow As TVGRow = buscaLinhaComponente(estoqueSalvo, g_Rows, True)
                            If tRow IsNot Nothing Then
                                tRow.EstoqueSalvoCarregarLinha(estoqueSalvo, m_listEstoqueIndisponivel)
                            End If
                        End If
                    Next
                End If

                Return True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Precondition: at least one top-level row. Every data cell of the first row is disabled,
    ''' starting at index 1 so the tree cell stays enabled. The cell of the column at g_Columns
    ''' index 6 is also checked, which raises CheckStateChanged and records a value through
    ''' CellChecked.
    ''' </summary>
    Public Sub MarcarChassi()
        Try
            Dim tRow As TVGRow = CType(g_Rows(0), TVGRow)
            For i As Integer = 1 To g_Columns.Count - 1
                If Not g_Columns(i).Agrupador Then
                    Dim tColuna As TVGColumn = g_Columns(i)

                    tRow.Controls(tColuna.Coluna).Enabled = False
                    ' The index here is into g_Columns, group headers included, while the cell is
                    ' fetched by the column's Coluna.
                    If i = 6 Then
                        If TypeOf tRow.Controls(tColuna.Coluna) Is TVGRow.CheckBoxCell Then
                            CType(tRow.Controls(tColuna.Coluna), TVGRow.CheckBoxCell).Checked = True
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Also empties m_listEstoqueIndisponivel and the Shared dictionaries for every
    ''' instance.
    ''' </summary>
    Public Sub Clear()
        Try
            m_listComponentes = Nothing
            m_listEstoqueEntrada = Nothing
            m_MainED = Nothing
            limpaLinhas()
            limpaColunas()
            c_ExcludentesLista.Clear()
            c_ExcludencesErros.Clear()
            m_listEstoqueIndisponivel = Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' m_iQtdRegSalvos restarts at zero and counts the records copiaLinhaParaEstoque creates during
    ''' this walk. The result is Nothing both when there are no rows and when no row has a new
    ''' selection, because the top-level list is only created by its first append.
    ''' </summary>
    Public Function LerEstoqueSelecionado() As CdvEstoqueSoapWS.estoqueEntradaED()
        Try
            m_iQtdRegSalvos = 0
            'carrega todas as linhas selecionadas
            m_listEstoqueEntrada = Nothing
            If capturaLinhasInformadas(g_Rows, Nothing) Then
                Return m_listEstoqueEntrada
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' Stamps the same group number on the row and on its whole subtree, depth-first.
    ''' </summary>
    Private Sub ReordernarGrupo(ByRef Row As TVGRow, ByVal novoNumero As Long)
        Try
            Row.NroIntGrupoComponenteSalvar = novoNumero

            If Row.LinhasFilhas IsNot Nothing Then
                For Each oRow As TVGRow In Row.LinhasFilhas
                    ReordernarGrupo(oRow, novoNumero)
                Next

            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies only when the first top-level row's nomeReduzido matches one of the two names,
    ''' ignoring case. That row must then have either a new or a saved quantity. Any other tree
    ''' passes.
    ''' </summary>
    Private Function validarRegraChassiMonobloco() As Boolean
        Try
            If (Not g_Rows Is Nothing AndAlso g_Rows.Count > 0) AndAlso _
               (g_Rows(0).ComponenteED.nomeReduzido.ToUpper = "Conj. Chassi/Monobloco".ToUpper OrElse _
                g_Rows(0).ComponenteED.nomeReduzido.ToUpper = "Conj. Chassi".ToUpper) Then

                ' The row's error is cleared on success, so an error left by an earlier failed
                ' check does not linger.
                If g_Rows(0).ValorTotalSelecionado > 0 OrElse g_Rows(0).ValorTotalSalvo > 0 Then
                    g_Rows(0).ErroRemover()
                Else
                    g_Rows(0).ErroAdicionar(String.Format("O componente '{0}' é obrigatório.", g_Rows(0).ComponenteED.nomeReduzido))

                    Return False
                End If
            End If

            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' The chassis rule runs first. Each top-level row then goes through three CCdvGen rules in a
    ''' fixed order, and the first failure ends validation with False, so later rows and rules are
    ''' not checked.
    ''' </summary>
    Public Function ValidarRegrasSalvar() As Boolean
        Try

            If Not validarRegraChassiMonobloco() Then Return False

            For Each iTVGRow As ICdvTVGRow In g_Rows
                Dim vRow As TVGRow = CType(iTVGRow, TVGRow)
                If Not CCdvGen.RegraIndDiscriminaValidar(vRow, False) Then
                    Return False
                ElseIf Not CCdvGen.RegraIndDesmonteObrigatorio(vRow) Then
                    Return False
                ElseIf Not CCdvGen.RegraSituacaoPecaValidar(vRow, True) Then
                    Return False
                End If
            Next

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns False when no row matches. Only a row with unsaved selected quantity is marked, so a
    ''' matching row without a new selection is passed over.
    ''' </summary>
    Public Function MarcaErroComponente(ByVal nroIntComponente As Long, ByVal sMensagem As String) As Boolean
        Dim tRow As TVGRow
        Try
            tRow = buscaLinhaComponente(nroIntComponente, g_Rows)
            If tRow IsNot Nothing Then
                tRow.ErroAdicionar(sMensagem)

                Return True
            End If

            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    'barra de rolagem do mouse
    Public Sub MouseWheelHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
        Try
            If vsbTVG.Visible Then
                If e.Delta > 0 Then
                    If vsbTVG.Value - vsbTVG.SmallChange >= vsbTVG.Minimum Then
                        vsbTVG.Value -= vsbTVG.SmallChange
                    End If
                Else
                    If vsbTVG.Value + vsbTVG.SmallChange <= vsbTVG.Maximum Then
                        vsbTVG.Value += vsbTVG.SmallChange
                    End If
                End If

                ' Same positioning rule as the scroll event: the rows panel sits at minus the
                ' scroll value.
                panTVGRows.Top = -vsbTVG.Value
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "Metodos Privados"

    Private Sub carregarResources()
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

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Depth-first, in creation order. A row whose id matches but has no new selection is treated
    ''' like a non-match, so its children are searched next.
    ''' </summary>
    Private Function buscaLinhaComponente(ByVal nroIntComponente As Long, ByVal tRows As List(Of ICdvTVGRow)) As TVGRow
        Dim retRow As TVGRow = Nothing
        For Each oRow As TVGRow In tRows
            If oRow.ComponenteED.nroIntComponente = nroIntComponente AndAlso oRow.ValorTotalSelecionado > 0 Then
                Return oRow
            Else
                If oRow.LinhasFilhas IsNot Nothing Then
                    retRow = buscaLinhaComponente(nroIntComponente, oRow.LinhasFilhas)
                    If retRow IsNot Nothing Then
                        Return retRow
                    End If
                End If
            End If
            
        Next

        Return Nothing
    End Function
    ''' <summary>
    ''' Finds the row that should show a saved record. Top-level rows (IconesTabWidth 0 or 20; every
    ''' child has at least 40), or any row when blnAvulso, take an unsaved row, or a saved childless
    ''' row whose limit exceeds 1 and still has room. Deeper rows follow parent-link rules, and a
    ''' deeper leaf may instead send the record to the set-aside list.
    ''' </summary>
    Private Function buscaLinhaComponente(ByVal estoqueSalvo As CdvEstoqueSoapWS.estoqueEntradaVO, ByVal Rows As List(Of ICdvTVGRow), Optional blnAvulso As Boolean = False) As TVGRow
        Dim iCount As Integer
        Try
            iCount = 0
            If Rows IsNot Nothing AndAlso Rows.Count > 0 Then
                For Each oRow As TVGRow In Rows
                    iCount += 1
                    If oRow.ComponenteED.nroIntComponente = estoqueSalvo.nroIntComponente Then

                        ' Room example for a saved row: limit 5, ValorTotal 3 and a record balance
                        ' of 2 gives 5, so the same row receives the extra quantity.
                        If oRow.IconesTabWidth <= 20 Or blnAvulso Then
                            If oRow.NroIntEstoqueSalvo = Long.MinValue Then
                                'Row não salvo
                                Return oRow
                            ElseIf oRow.ComponenteED.qtdMaxPermitida > 1 _
                                AndAlso (oRow.ValorTotal + estoqueSalvo.qtdInformada - estoqueSalvo.qtdSaida) <= oRow.ComponenteED.qtdMaxPermitida _
                                AndAlso (oRow.LinhasFilhas Is Nothing OrElse oRow.LinhasFilhas.Count = 0) Then
                                'Row Salvo, e tem possibilidade de Dividir o componente
                                Return oRow
                            End If
                        Else
                            ' A nested row with children accepts the record only while it has no
                            ' saved record of its own.
                            If oRow.LinhasFilhas IsNot Nothing AndAlso oRow.LinhasFilhas.Count > 0 Then
                                If oRow.NroIntEstoqueSalvo = Long.MinValue Then
                                    Return oRow
                                End If
                            Else
                                ' An uncoupled record for a nested leaf is set aside for the
                                ' second pass. Returning Nothing ends only the scan of this child
                                ' list; the caller's loop goes on with later rows.
                                If estoqueSalvo.indAcopladoEstoque = "N" Then
                                    preencheListaDeAvulsos(estoqueSalvo)
                                    Return Nothing
                                Else
                                    Dim tRowPai As TVGRow = Nothing
                                    tRowPai = CType(oRow.LinhaPai, TVGRow)

                                    If tRowPai.ComponenteED IsNot Nothing Then
                                        ' A coupled record goes to the nested leaf only when its
                                        ' nroIntEstoqueEntradaOrigem equals the saved number of
                                        ' the leaf's parent row. This ties each child record to
                                        ' the right copy of a repeated group.
                                        If estoqueSalvo.nroIntEstoqueEntradaOrigem = tRowPai.m_nroIntEstoqueSalvo Then
                                            Return oRow
                                        End If
                                    Else
                                        preencheListaDeAvulsos(estoqueSalvo)
                                        Return Nothing

                                    End If
                                End If
                            End If

                        End If
                    End If
                    ' When the row itself did not take the record, its children are searched
                    ' before moving to the next sibling.
                    If oRow.LinhasFilhas IsNot Nothing AndAlso oRow.LinhasFilhas.Count > 0 Then
                        Dim tRowReturn As TVGRow = buscaLinhaComponente(estoqueSalvo, oRow.LinhasFilhas, blnAvulso)

                        If tRowReturn IsNot Nothing Then Return tRowReturn
                    End If
                Next
            End If

            Return Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Appends the record unless one with the same nroIntEstoqueEntrada is already listed. The
    ''' check matters because one search can set aside the same record from several matching rows in
    ''' different subtrees. The array grows by one slot per addition.
    ''' </summary>
    Private Sub preencheListaDeAvulsos(ByVal estoqueAvulso As CdvEstoqueSoapWS.estoqueEntradaVO)
        If m_listEstoqueSalvoAvulsos Is Nothing Then
            ReDim m_listEstoqueSalvoAvulsos(0)
            m_listEstoqueSalvoAvulsos(m_listEstoqueSalvoAvulsos.GetUpperBound(0)) = estoqueAvulso
        Else
            Dim listaAvulsos = (From _listaAvulsos In m_listEstoqueSalvoAvulsos Where _listaAvulsos.nroIntEstoqueEntrada = estoqueAvulso.nroIntEstoqueEntrada Select _listaAvulsos).ToList
            If listaAvulsos.Count = 0 Then
                ReDim Preserve m_listEstoqueSalvoAvulsos(m_listEstoqueSalvoAvulsos.GetUpperBound(0) + 1)
                m_listEstoqueSalvoAvulsos(m_listEstoqueSalvoAvulsos.GetUpperBound(0)) = estoqueAvulso
            End If
        End If
    End Sub

    ''' <summary>
    ''' New rows are stacked under the lowest existing row panel; an empty panel gives 0, so the
    ''' first row sits at Top 0. The row being built is not yet in the panel, so it never counts
    ''' itself.
    ''' </summary>
    Private Function obtemPosicaoBottomUltimaLinha() As Integer
        Try
            If panTVGRows.Controls Is Nothing Then Return 0
            Dim posTopUltimaLinha As Integer = 0
            For Each oCtrl In panTVGRows.Controls
                If TypeOf oCtrl Is Panel Then
                    Dim tCtrl As Panel = oCtrl
                    posTopUltimaLinha = IIf(tCtrl.Bottom > posTopUltimaLinha, tCtrl.Bottom, posTopUltimaLinha)
                End If
            Next
            Return posTopUltimaLinha
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Depth-first in creation order, stopping at the first row that reports an error.
    ''' </summary>
    Private Function buscaErros(ByVal Rows As List(Of ICdvTVGRow)) As Boolean
        Try
            For Each tvgRowA As TVGRow In Rows
                If tvgRowA.ErroExiste Then
                    ' Side effect: reading ErroExiste scrolls back to the top when an error
                    ' exists (the bar's Minimum, which is 0 while the rows fit without it).
                    vsbTVG.Value = vsbTVG.Minimum
                    panTVGRows.Top = 40
                    Return True
                End If
                If tvgRowA.LinhasFilhas IsNot Nothing Then
                    If buscaErros(tvgRowA.LinhasFilhas) Then Return True
                End If
            Next

            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Each list counts all its rows. A row's children add to the count only while that row is
    ''' expanded, so everything under a collapsed row is left out. Example: one top row with three
    ''' children, one of them with two expanded grandchildren, gives 1 + 3 + 2 = 6, and collapsing
    ''' the top row gives 1.
    ''' </summary>
    Private Function linhasContar(ByVal Rows As List(Of ICdvTVGRow)) As Integer
        Dim iRet As Integer = 0
        Try
            iRet = Rows.Count
            For Each tvgRow As TVGRow In Rows
                If tvgRow.LinhasFilhas IsNot Nothing AndAlso Not tvgRow.Colapsada Then 'conta 1 pelo node
                    iRet += linhasContar(tvgRow.LinhasFilhas)
                End If
            Next
            Return iRet
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#Region "Colunas"

    ''' <summary>
    ''' Builds the header row: Componente first, then an Acoplado and Avulso pair under a header for
    ''' the Aceito situation. The extended layout adds a second pair under a NaoAceito header.
    ''' Without a nota fiscal the extended layout is used; otherwise
    ''' CCdvGen.verificaColunaEstoqueInicial decides from the emission date.
    ''' </summary>
    Private Function configuraColunas() As Boolean
        Try
            limpaColunas()
            Dim tpColunas As tpColunasEstoqueInicial = tpColunasEstoqueInicial.Extendida
            If m_MainED.notaFiscalEntrada IsNot Nothing Then
                tpColunas = CCdvGen.verificaColunaEstoqueInicial(m_MainED.notaFiscalEntrada.dthEmissao)
            End If

            configuraColuna("Componente", tpCodSitPecaEstoque.ND, tpIndAcoplada.Desacoplada, 150)
            configuraColuna("Acoplado", tpCodSitPecaEstoque.Aceito, tpIndAcoplada.Acoplada, c_ColValor)
            configuraColuna("Avulso", tpCodSitPecaEstoque.Aceito, tpIndAcoplada.Desacoplada, c_ColValor)
            If tpColunas = tpColunasEstoqueInicial.Extendida Then
                configuraColuna("Acoplado", tpCodSitPecaEstoque.NaoAceito, tpIndAcoplada.Acoplada, c_ColValor)
                configuraColuna("Avulso", tpCodSitPecaEstoque.NaoAceito, tpIndAcoplada.Desacoplada, c_ColValor)
            End If

            ' At least three data columns are always created here, which the cell handlers depend
            ' on when they loop over ContaColunas.
            g_LoadedColumns = ContaColunas > 0
            ' Headers only shrink to a single 22 pixel line when no group header was created, that
            ' is when every column is a data column.
            If ContaColunas = g_Columns.Count Then
                panTVGColumns.Height = 22

                For Each t As TVGColumn In g_Columns
                    t.Height = panTVGColumns.Height
                Next
            End If

            ' Widths are rescaled only after every column exists, because the rescale shares the
            ' available width out in proportion to all of them.
            redimencionaColunas()
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' A column becomes a child of a group header when its situation code is not the enum's zero
    ''' value and its text differs from that situation's description. The header is found by that
    ''' description text, or created with the child's width. An existing header is widened by the
    ''' child's width, for example 34 plus 34 gives 68.
    ''' </summary>
    Private Function configuraColuna(ByVal Text As String, ByVal codSitPeca As tpCodSitPecaEstoque, ByVal indAcoplada As tpIndAcoplada, Optional ByVal iWidthInicial As Int32 = 0) As TVGColumn
        Try
            Dim tColuna As New TVGColumn(Text, codSitPeca, indAcoplada, ContaColunas, iWidthInicial)
            Dim tAgrupadora As TVGColumn = Nothing
            If codSitPeca <> Nothing And Text.ToUpper <> CCdvGen.EnumDescription(codSitPeca).ToUpper Then 'se for uma coluna de agrupamento

                If g_Columns.Exists(Function(e) e.Text = CCdvGen.EnumDescription(codSitPeca)) Then 'Se já existe uma coluna de agrupamento
                    tAgrupadora = g_Columns.Find(Function(e) e.Text = CCdvGen.EnumDescription(codSitPeca))
                    If tAgrupadora IsNot Nothing Then
                        tAgrupadora.Width += iWidthInicial
                        tColuna.Grupo = tAgrupadora
                        ' Clearing the local makes the placement below treat the second child as a
                        ' plain follower: it sits right after the first child with no gap, instead
                        ' of sharing the header's Left.
                        tAgrupadora = Nothing
                    End If
                Else
                    ' A new header goes 2 pixels after the last column and takes the top half of
                    ' the header panel. It is created with Coluna 0 and bAgrupador True, so
                    ' ContaColunas never counts it.
                    tAgrupadora = New TVGColumn(CCdvGen.EnumDescription(codSitPeca), codSitPeca, indAcoplada, 0, iWidthInicial, True)
                    tAgrupadora.Left = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width + 2
                    tAgrupadora.Top = 0
                    tAgrupadora.Height = panTVGColumns.Height / 2
                End If

                ' The child starts 2 pixels above the header's bottom and is 2 pixels taller than
                ' half the panel. With a 40 pixel panel the header covers 0 to 20 and the child
                ' Top is 18 with Height 22.
                tColuna.Top = If(tAgrupadora IsNot Nothing, tAgrupadora.Height, tColuna.Grupo.Height) - 2
                tColuna.Height = panTVGColumns.Height / 2 + 2
            Else
                tColuna.Height = panTVGColumns.Height
                tColuna.Top = 0
            End If

            If tAgrupadora IsNot Nothing Then
                tColuna.Left = tAgrupadora.Left
                ' The header is added before its first child, so in g_Columns every header comes
                ' just before its children.
                adicionaColuna(tAgrupadora)
                tColuna.Grupo = tAgrupadora
            Else
                If g_Columns.Count > 0 Then
                    tColuna.Left = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width
                    If Not tColuna.Agrupado Then
                        ' Ungrouped columns keep a 1 pixel gap from the previous column; the
                        ' second child of a header does not.
                        tColuna.Left += 1
                    End If
                Else
                    tColuna.Left = 0
                End If
            End If
            adicionaColuna(tColuna)

            Return tColuna
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

#Region "Rows"

    ''' <summary>
    ''' When the visible rows are taller than the space below the headers, the rows panel grows to
    ''' hold them and the scroll bar runs from minus the header bottom minus one up to the panel
    ''' height. Example: 30 rows, header bottom 22 and a 400 pixel control give 600 &gt; 378, a
    ''' panel height of 622, Minimum -23 and a starting Top of 23.
    ''' </summary>
    Private Function sincronizaScroll(Optional ByVal bSomenteScroll As Boolean = False) As Boolean
        Try
            Dim bRet As Boolean = False
            If Not g_IsSizingRows Then
                g_IsSizingRows = True

                Dim iOldPos As Int32 = vsbTVG.Value

                If ContaLinhas * c_RowHeight > Me.Height - panTVGColumns.Height Then
                    panTVGRows.Height = ContaLinhas * c_RowHeight + panTVGColumns.Bottom
                    vsbTVG.Visible = True
                    vsbTVG.Maximum = panTVGRows.Height
                    ' Maximum and Minimum are set before Value, so the assignments below stay
                    ' inside the range; ScrollBar.Value throws when given a value outside it.
                    vsbTVG.Minimum = -(panTVGColumns.Bottom + 1)
                    If Not bSomenteScroll Then
                        vsbTVG.Value = -(panTVGColumns.Bottom + 1)
                    End If
                    vsbTVG.LargeChange = 2 * c_RowHeight
                    vsbTVG.SmallChange = c_RowHeight
                    panTVGRows.Top = -vsbTVG.Value
                Else
                    ' When everything fits, the rows panel fills the space under the headers and
                    ' the scroll bar is hidden. The Value is left alone unless bSomenteScroll asks
                    ' for the old position back.
                    panTVGRows.Height = Me.Height - panTVGColumns.Height
                    panTVGRows.Top = panTVGColumns.Bottom + 1
                    vsbTVG.Visible = False
                End If

                If bSomenteScroll Then
                    ' Restores the pre-call position, clamped into the new range, so collapsing or
                    ' expanding a subtree keeps the view where it was whenever possible.
                    vsbTVG.Value = Math.Max(vsbTVG.Minimum, Math.Min(iOldPos, vsbTVG.Maximum))
                End If
                g_IsSizingRows = False
            End If
            Return bRet
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Nothing is laid out while no row is visible, but the control is always repainted. Column
    ''' widths are recomputed only when this is not a scroll-only refresh.
    ''' </summary>
    Private Sub atualizaComponente(Optional ByVal bSomenteScroll As Boolean = False)
        g_LoadedRows = ContaLinhas > 0
        If g_LoadedRows Then
            sincronizaScroll(bSomenteScroll)
            If Not bSomenteScroll Then
                redimencionaColunas()
            End If
        End If
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Icons are set up only after the whole tree exists, because each connector depends on whether
    ''' the row is the last of its siblings and whether it has children.
    ''' </summary>
    Private Function adicionaTodasLinhas() As Boolean
        Try
            limpaLinhas()
            If m_listComponentes IsNot Nothing Then
                For Each oComponente In m_listComponentes
                    configuraLinha(oComponente, Nothing)
                Next
            End If

            atualizaComponente()
            configuraIcones(g_Rows)
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' A component with children is repeated qtdMaxPermitida times, and each copy (numbered 1..n)
    ''' gets its own copy of the whole subtree; a leaf gets one row. Example: a limit of 2 gives
    ''' rows labelled with suffix 1 and 2, each with all children. A component with children and a
    ''' limit of 0 or less gets no row.
    ''' </summary>
    Private Sub configuraLinha(ByVal newComponente As CdvComponenteSoapWS.componenteHierarquicoVO, ByVal Parent As TVGRow)
        Try
            Dim iQtdMaxGrupo As Int32

            iQtdMaxGrupo = IIf(newComponente IsNot Nothing AndAlso newComponente.listaFilhos IsNot Nothing, newComponente.qtdMaxPermitida, 1)

            For iGrupo As Int32 = 1 To iQtdMaxGrupo
                ' Rows are created and added in pre-order, parent before subtree. This makes
                ' panTVGRows.Controls match display order, which the collapse handler in
                ' TreeViewIcon relies on.
                Dim tRow As New TVGRow(Me, newComponente, Parent, iGrupo, iQtdMaxGrupo)
                adicionaLinha(tRow, Parent)

                If newComponente.listaFilhos IsNot Nothing AndAlso newComponente.listaFilhos.Length > 0 Then
                    For Each oComponente In newComponente.listaFilhos
                        configuraLinha(oComponente, tRow)
                    Next
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub configuraIcones(ByRef Rows As List(Of ICdvTVGRow))
        Try
#Disable Warning BC42016 ' Conversão implícita de "Long" para "Integer".
            For Each tvgRow As TVGRow In Rows
                'aqui vou decidir qual icone colocar
                If tvgRow.IconesTabWidth > 0 Then
                    ' A top-level row with children gets a single toggle icon at x 0, showing
                    ' minus first because every row starts expanded.
                    If tvgRow.LinhaPai Is Nothing AndAlso tvgRow.LinhasFilhas IsNot Nothing AndAlso tvgRow.LinhasFilhas.Count > 0 Then
                        Dim tPlusMinus As New TVGRow.TreeViewIcon(tvgRow.Controls(0), 0, imgMinus, imgPlus)
                    Else
                        ' Otherwise the indentation is filled in 20 pixel slots. The last slot
                        ' gets a connector: bottom for the last sibling, checked first, then a
                        ' branch with a toggle for rows with children, else a plain branch. The
                        ' first slot stays blank and the slots between get flat lines. A row
                        ' indented 60 gets blank at 0, flat at 20 and a connector at 40.
                        For nIndex As Int32 = 1 To tvgRow.IconesTabWidth / c_IconHeight
                            If nIndex * c_IconHeight = tvgRow.IconesTabWidth Then
                                'esta ultima coluna
                                If Rows.IndexOf(tvgRow) = Rows.Count - 1 Then
                                    ' Each icon attaches itself to the tree cell by setting its
                                    ' Parent in its constructor, so the local variable is never
                                    ' read again.
                                    Dim tEnd As New TVGRow.TreeViewIcon(tvgRow.Controls(0), (nIndex * c_IconHeight) - c_IconHeight, imgBottom, Nothing)
                                Else
                                    If tvgRow.LinhasFilhas IsNot Nothing AndAlso tvgRow.LinhasFilhas.Count > 0 Then
                                        Dim tBranchPlusMinus As New TVGRow.TreeViewIcon(tvgRow.Controls(0), (nIndex * c_IconHeight) - c_IconHeight, imgMinusBranch, imgPlusBranch)
                                    Else
                                        Dim tBranch As New TVGRow.TreeViewIcon(tvgRow.Controls(0), (nIndex * c_IconHeight) - c_IconHeight, imgBranch, Nothing)
                                    End If
                                End If
                            Else
                                If (nIndex * c_IconHeight) - c_IconHeight = 0 Then
                                    Dim tBlank As New TVGRow.TreeViewIcon(tvgRow.Controls(0), (nIndex * c_IconHeight) - c_IconHeight, Nothing, Nothing)
                                Else
                                    Dim tFlat As New TVGRow.TreeViewIcon(tvgRow.Controls(0), (nIndex * c_IconHeight) - c_IconHeight, imgFlat, Nothing)
                                End If
                            End If
                        Next
                    End If
                End If

                If tvgRow.LinhasFilhas.Count > 0 Then
                    configuraIcones(tvgRow.LinhasFilhas)
                End If
                ' Hover handlers are wired for every row at every depth, including on each nested
                ' cell and control, so pointing at any part of a row highlights it.
                Me.TrataPintura(tvgRow, AddressOf tvgRow.PintaLinha, AddressOf tvgRow.LimpaLinha)
            Next
#Enable Warning BC42016 ' Conversão implícita de "Long" para "Integer".
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Recurses into every descendant control, because the mouse events of a child do not reach the
    ''' row panel.
    ''' </summary>
    Private Sub TrataPintura(ByVal Row As Control, ByVal MouseEnter As EventHandler, ByVal MouseLeft As EventHandler)
        For Each objControl As Control In Row.Controls
            AddHandler objControl.MouseEnter, MouseEnter
            AddHandler objControl.MouseLeave, MouseLeft

            TrataPintura(objControl, MouseEnter, MouseLeft)
        Next
    End Sub


    ''' <summary>
    ''' Resets the view before rebuilding. The row list is replaced rather than cleared, so old rows
    ''' keep their own LinhasFilhas lists.
    ''' </summary>
    Private Sub limpaLinhas()
        Try
            g_LoadedRows = False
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

    ''' <summary>
    ''' g_Columns and panTVGColumns.Controls are emptied together, so their indexes stay aligned.
    ''' </summary>
    Private Sub limpaColunas()
        Try
            g_LoadedColumns = False
            g_Columns.Clear()
            panTVGColumns.Controls.Clear()
            g_Columns = Nothing
            g_Columns = New List(Of TVGColumn)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lays out the children of a header across its width. The first child takes the whole width;
    ''' when a second one exists, the first is halved and the second fills the rest with 1 pixel of
    ''' overlap. Header Left 200 and Width 68 give a first child of 200/34 and a second child at
    ''' Left 233 with Width 35.
    ''' </summary>
    Private Sub ajustaColunaAgrupada(ByVal colunaAgrupadora As TVGColumn)
        Dim cFirstNext As TVGColumn = Nothing
        For Each tvgColumn As TVGColumn In g_Columns
            If tvgColumn.Grupo IsNot Nothing AndAlso tvgColumn.Grupo.Equals(colunaAgrupadora) Then
                If cFirstNext Is Nothing Then
                    tvgColumn.Left = colunaAgrupadora.Left
                    tvgColumn.Width = colunaAgrupadora.Width
                    cFirstNext = tvgColumn
                Else
                    cFirstNext.Width = cFirstNext.Width / 2
                    tvgColumn.Left = cFirstNext.Left + cFirstNext.Width - 1
                    tvgColumn.Width = colunaAgrupadora.Width - cFirstNext.Width + 1
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adding to both collections in the same order keeps g_Columns(i) and
    ''' panTVGColumns.Controls(i) the same column, which redimencionaControles depends on.
    ''' </summary>
    Private Sub adicionaColuna(ByVal newCol As TVGColumn)
        Try
            g_Columns.Add(newCol)
            panTVGColumns.Controls.Add(newCol)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Top-level rows enter g_Rows and children their parent's list, but every row panel goes into
    ''' panTVGRows.
    ''' </summary>
    Private Sub adicionaLinha(ByVal newRow As TVGRow, ByVal Parent As TVGRow)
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
    ''' Target width is the smaller of the rows panel width and 670, less the width of a vertical
    ''' scroll bar. Each column keeps its share of the current total as a whole percent. Example: a
    ''' 150 pixel column in a 300 pixel total is 50, so a 600 pixel target gives it 300.
    ''' </summary>
    Private Sub redimencionaColunas()
        Try
            If g_LoadedColumns Then
                'aranjando as colunas
                Dim iNewTotal As Int32
                If panTVGRows.Width < c_maxWidthTotal Then
                    iNewTotal = panTVGRows.Width - SystemInformation.VerticalScrollBarWidth
                Else
                    iNewTotal = c_maxWidthTotal - SystemInformation.VerticalScrollBarWidth
                End If
                ' The current total adds one pixel per data column after the first, roughly
                ' matching the gaps between columns.
                Dim iCurrTotal As Int32 = g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width + (ContaColunas - 1)
                If iCurrTotal <> iNewTotal Then
                    Dim iOrigemPerc() As Int32
                    ReDim iOrigemPerc(g_Columns.Count - 1)
                    For i As Int32 = 0 To g_Columns.Count - 1
                        iOrigemPerc(i) = g_Columns(i).Width / iCurrTotal * 100
                    Next

                    For i As Int32 = 0 To g_Columns.Count - 1
                        ' Grouped columns keep their width here; ajustaColunaAgrupada sets them
                        ' from their header's new width and Left.
                        If Not g_Columns(i).Agrupado Then g_Columns(i).Width = Math.Floor(iNewTotal * iOrigemPerc(i) / 100)
                        If i > 0 Then
                            If g_Columns(i).Agrupador Then
                                g_Columns(i).Left = g_Columns(i - 1).Left + g_Columns(i - 1).Width + 2
                                ajustaColunaAgrupada(g_Columns(i))
                            ElseIf Not g_Columns(i).Agrupado Then
                                g_Columns(i).Left = g_Columns(i - 1).Left + g_Columns(i - 1).Width + 2
                            End If
                        Else
                            g_Columns(i).Left = 0
                        End If
                    Next

                    ' Pixels lost to rounding and the 2 pixel gaps go to the first column. Every
                    ' later ungrouped column is then shifted along, and grouped children follow
                    ' their header.
                    Dim iLeftOver As Int32 = iNewTotal - (g_Columns(g_Columns.Count - 1).Left + g_Columns(g_Columns.Count - 1).Width)
                    If iLeftOver <> 0 Then
                        g_Columns(0).Width += iLeftOver
                        For i As Int32 = 1 To g_Columns.Count - 1
                            If Not g_Columns(i).Agrupado Then
                                g_Columns(i).Left = g_Columns(i - 1).Left + g_Columns(i - 1).Width + 2
                                If g_Columns(i).Agrupador Then
                                    ajustaColunaAgrupada(g_Columns(i))
                                End If
                            End If
                        Next
                    End If

                    ' Cell positions are copied from the headers only after the header widths
                    ' settle.
                    redimencionaControles()
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    'redimensiona os controles especificamente do TVGSucata
    Private Sub redimencionaControles()
        Try
            If panTVGRows.Controls IsNot Nothing AndAlso panTVGRows.Controls.Count > 0 Then

                For iRow As Int32 = 0 To panTVGRows.Controls.Count - 1
                    For iCol As Int32 = 0 To g_Columns.Count - 1
                        Dim tCol As TVGColumn = g_Columns(iCol)
                        If tCol IsNot Nothing Then
                            If Not tCol.Agrupador Then
                                If panTVGRows.Controls(iRow).Controls IsNot Nothing Then
                                    panTVGRows.Controls(iRow).Controls(tCol.Coluna).Left = panTVGColumns.Controls(iCol).Left
                                    panTVGRows.Controls(iRow).Controls(tCol.Coluna).Width = panTVGColumns.Controls(iCol).Width - IIf(iCol = 0, c_ErrorTab, 0)

                                    'Coluna contem algum controle especializado
                                    If panTVGRows.Controls(iRow).Controls(tCol.Coluna).Controls IsNot Nothing Then
                                        For Each oControle In panTVGRows.Controls(iRow).Controls(tCol.Coluna).Controls
                                            If TypeOf oControle Is TVGRow.CheckBoxCell.CheckBoxCtrl Then
                                                oControle.Center()
                                            End If
                                        Next
                                    End If
                                End If
                            End If
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The query carries the vehicle type of the model and the logged-in client code, or an empty
    ''' string when not logged in. Only the two chassis tab kinds are supported; any other kind
    ''' returns False and builds no rows. It also returns False when the model has no vehicle type.
    ''' </summary>
    Private Function carregaEstruturaComponentes() As Boolean
        Try
            'carrega todos os componentes disponíveis para este modelo
            If m_MainED.modeloAno.modelo.tipoVeiculoED IsNot Nothing Then
                Dim tcomponenteED As New CdvComponenteSoapWS.componenteED()      'transforma em componenteED e manda para busca
                tcomponenteED.tipoVeiculoED = New CdvComponenteSoapWS.tipoVeiculoED
                tcomponenteED.tipoVeiculoED.codTipoVeiculo = m_MainED.modeloAno.modelo.tipoVeiculoED.codTipoVeiculo
                tcomponenteED.tipoVeiculoED.codTipoVeiculoSpecified = True 'campos preenchidos porque comesse é key
                tcomponenteED.tipoVeiculoED.codCredenciado = IIf(CCdvGen.CDVLogado, NorteNix.Servidor.FunServ.getMTM.Cliente, "")
                Dim mcomponenteSoapWS As CdvComponenteSoapWS.ComponenteSoapClient = CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))

                Select Case m_tpAbaSucata
                    Case tpAbaEstoqueEntradaPorSucata.ConjChassiMonobloco, tpAbaEstoqueEntradaPorSucata.ConjChassi
                        'filtra todos os componentes e traz em forma de um componente Pai
                        tcomponenteED.pecaED = New CdvComponenteSoapWS.pecaED

                        'Conj. Chassi
                        tcomponenteED.pecaED.nomeReduzido = CCdvGen.EnumDescription(m_tpAbaSucata)

                    Case Else
                        Return False
                End Select

                ' The service returns one root, stored as the single element that
                ' adicionaTodasLinhas iterates.
                ReDim m_listComponentes(0)
                m_listComponentes(0) = mcomponenteSoapWS.listaHierarquicaSucataVeicular(tcomponenteED)

                Return m_listComponentes(0) IsNot Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Depth-first walk. Parent is the record that new records must nest under, or Nothing for the
    ''' top-level list. A row with no saved record and a new selection yields one record per
    ''' ValorCelula, and its children are captured again under each of those records.
    ''' </summary>
    Private Function capturaLinhasInformadas(ByVal Rows As List(Of ICdvTVGRow), ByVal Parent As CdvEstoqueSoapWS.estoqueEntradaED) As Boolean
        Try

            If Rows IsNot Nothing AndAlso Rows.Count > 0 Then
                Dim estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED
                For Each tRowTVG As TVGRow In Rows
                    estoqueEntradaED = Nothing
                    If tRowTVG.NroIntEstoqueSalvo = Long.MinValue AndAlso tRowTVG.ValorTotalSelecionado > 0 Then
                        'cria um diferente para cada valor 
                        For Each valorCelula As ValorCelula In tRowTVG.Valores
                            estoqueEntradaED = copiaLinhaParaEstoque(tRowTVG, valorCelula)  'copia as inf. para o envio
                            ' Passing Nothing as the parent sends the record to the top-level
                            ' list.
                            redimencionaPaisFilhos(Parent, estoqueEntradaED)

                            'verifica se possui linhas dentro (podendo ser o caso se uma linha pai não possuia um invidivíduo)
                            capturaLinhasInformadas(tRowTVG.LinhasFilhas, estoqueEntradaED)
                        Next

                        ' Already saved coupled children of a newly selected row also get a
                        ' parent-update record, nested under the last record made for this row.
                        If estoqueEntradaED IsNot Nothing AndAlso tRowTVG.LinhasFilhas IsNot Nothing AndAlso tRowTVG.LinhasFilhas.Count > 0 _
                            AndAlso tRowTVG.NroIntEstoqueSalvo = Long.MinValue Then
                            For Each sRowTVG As TVGRow In tRowTVG.LinhasFilhas
                                If sRowTVG.NroIntEstoqueSalvo <> Long.MinValue AndAlso sRowTVG.Valores(0).IndAcoplada = tpIndAcoplada.Acoplada Then
                                    Dim estoqueEntradaPaiED As CdvEstoqueSoapWS.estoqueEntradaED = configuraLinhaEstoquePai(sRowTVG)

                                    redimencionaPaisFilhos(estoqueEntradaED, estoqueEntradaPaiED)
                                End If
                            Next
                        End If

                    Else
                        'verifica se possui linhas dentro (podendo ser o caso se uma linha pai não possuia um invidivíduo)
                        capturaLinhasInformadas(tRowTVG.LinhasFilhas, estoqueEntradaED)
                    End If
                Next

                Return True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Starts from a clone of m_MainED and overwrites the component, its parent component,
    ''' situation, coupling and quantity. Each xxxSpecified flag set to True makes the optional
    ''' field go out in the SOAP message.
    ''' </summary>
    Private Function copiaLinhaParaEstoque(ByVal tvgLinha As TVGRow, ByVal tvgValor As ValorCelula) As CdvEstoqueSoapWS.estoqueEntradaED
        Try
            Dim estoqueEntradaED As New CdvEstoqueSoapWS.estoqueEntradaED
            NorteNix.Util.FunGen.ClonarObjeto(estoqueEntradaED, m_MainED)    'copia todos os campos para o envio

            estoqueEntradaED.componente = CCdvGen.PreencheComponenteED(tvgLinha.ComponenteED)
            If tvgLinha.LinhaPai IsNot Nothing Then
                estoqueEntradaED.componente.componenteED1 = CCdvGen.PreencheComponenteED(tvgLinha.LinhaPai.ComponenteED)
            End If
            estoqueEntradaED.codSitPecaEstoque = tvgValor.CodSitPecaEstoque
            estoqueEntradaED.codSitPecaEstoqueSpecified = True
            estoqueEntradaED.indNotaFiscalInativada = "N"
            estoqueEntradaED.indAcoplada = CCdvGen.EnumDescription(tvgValor.IndAcoplada)

            estoqueEntradaED.qtdInformada = tvgValor.QtdSelecionada
            estoqueEntradaED.qtdInformadaSpecified = True

            estoqueEntradaED.nroGrupoComponente = 0
            estoqueEntradaED.nroGrupoComponenteSpecified = True

            ' When the parent row has saved quantity, the record carries only the parent's saved
            ' number as its origin, tying the new child to stock that already exists.
            If tvgLinha.LinhaPai IsNot Nothing Then
                If CType(tvgLinha.LinhaPai, TVGRow).ValorTotalSalvo > 0 Then
                    estoqueEntradaED.estoqueEntradaOrigem = New CdvEstoqueSoapWS.estoqueEntradaED()

                    'preenche apenas o número interno entrada deste item
                    estoqueEntradaED.estoqueEntradaOrigem.nroIntEstoqueEntrada = CType(tvgLinha.LinhaPai, TVGRow).NroIntEstoqueSalvo
                    estoqueEntradaED.estoqueEntradaOrigem.nroIntEstoqueEntradaSpecified = True
                End If
            End If

            ' Counted for QtdRegSalvos; parent-update records from configuraLinhaEstoquePai are
            ' not counted.
            m_iQtdRegSalvos += 1
            Return estoqueEntradaED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds the update record for an already saved row, marked indAtualizaPai "S" and carrying
    ''' the row's saved number. It expects a value with positive quantity. Rows reaching here
    ''' qualify because loading their saved stock set a cell, and the cell event added a value with
    ''' positive quantity.
    ''' </summary>
    Private Function configuraLinhaEstoquePai(ByVal Row As TVGRow) As CdvEstoqueSoapWS.estoqueEntradaED
        Dim estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED
        Try
            Dim valorCelula As ValorCelula
            estoqueEntradaED = New CdvEstoqueSoapWS.estoqueEntradaED
            NorteNix.Util.FunGen.ClonarObjeto(estoqueEntradaED, m_MainED)
            estoqueEntradaED.componente = CCdvGen.PreencheComponenteED(Row.ComponenteED)
            estoqueEntradaED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            estoqueEntradaED.indAtualizaPai = "S"

            valorCelula = Row.Valores.FirstOrDefault(Function(e) e.QtdSelecionada > 0)
            estoqueEntradaED.indNotaFiscalInativada = "N"
            estoqueEntradaED.indAcoplada = CCdvGen.EnumDescription(valorCelula.IndAcoplada)
            estoqueEntradaED.codSitPecaEstoque = valorCelula.CodSitPecaEstoque
            estoqueEntradaED.codSitPecaEstoqueSpecified = True
            estoqueEntradaED.qtdInformada = valorCelula.QtdSelecionada
            estoqueEntradaED.qtdInformadaSpecified = True

            estoqueEntradaED.nroGrupoComponente = 0
            estoqueEntradaED.nroGrupoComponenteSpecified = True

            estoqueEntradaED.nroIntEstoqueEntrada = Row.NroIntEstoqueSalvo
            estoqueEntradaED.nroIntEstoqueEntradaSpecified = True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

        Return estoqueEntradaED
    End Function
    ''' <summary>
    ''' Appends a child record to the parent's listaFilhos, or to the top-level list when there is
    ''' no parent. Each append grows the array by one slot. A Nothing child is ignored.
    ''' </summary>
    Private Sub redimencionaPaisFilhos(ByRef EstoqueEntradaPaiED As CdvEstoqueSoapWS.estoqueEntradaED, ByRef EstoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED)
        If EstoqueEntradaED IsNot Nothing Then
            If EstoqueEntradaPaiED IsNot Nothing Then
                'atualiza a lista de filhos do Estoque
                If EstoqueEntradaPaiED.listaFilhos Is Nothing Then
                    ReDim EstoqueEntradaPaiED.listaFilhos(0)
                Else
                    ReDim Preserve EstoqueEntradaPaiED.listaFilhos(EstoqueEntradaPaiED.listaFilhos.GetUpperBound(0) + 1)
                End If

                EstoqueEntradaPaiED.listaFilhos(EstoqueEntradaPaiED.listaFilhos.GetUpperBound(0)) = EstoqueEntradaED
            Else
                If m_listEstoqueEntrada Is Nothing Then
                    ReDim m_listEstoqueEntrada(0)
                Else
                    ReDim Preserve m_listEstoqueEntrada(m_listEstoqueEntrada.GetUpperBound(0) + 1)
                End If

                m_listEstoqueEntrada(m_listEstoqueEntrada.GetUpperBound(0)) = EstoqueEntradaED
            End If
        End If
    End Sub


    ''' <summary>
    ''' Inclusive at both ends.
    ''' </summary>
    Private Function between(ByVal Value As Int32, ByVal Top As Int32, ByVal Bottom As Int32) As Boolean
        Try
            Return Value >= Top And Value <= Bottom
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Header button for one column. SetStyle with Selectable False keeps clicks on a header from
    ''' taking focus. Its Coluna is the cell index rows use for this column; group headers carry
    ''' bAgrupador and have no cells.
    ''' </summary>
    Public Class TVGColumn
        Inherits Button

        Private m_indAcoplada As tpIndAcoplada
        Private m_codSitPecaEstoque As tpCodSitPecaEstoque
        Private m_coluna As Int32
        Private m_agrupador As Boolean = False
        Private g_colAgrupadora As TVGColumn = Nothing

        Public Sub New()
            MyBase.New()

            Me.FlatStyle = Windows.Forms.FlatStyle.Popup
            Me.BackColor = SystemColors.Control
            Me.TextAlign = ContentAlignment.MiddleCenter
            Me.SetStyle(ControlStyles.Selectable, False)
            Me.Cursor = Cursors.Arrow
            Me.Width = 49
            Me.MinimumSize = New Size(15, 10)
            Me.AutoEllipsis = True
            Me.Margin = New System.Windows.Forms.Padding(0)
        End Sub

        Public Sub New(ByVal sTitulo As String, ByVal codSitPecaEstoque As tpCodSitPecaEstoque, ByVal indAcoplada As tpIndAcoplada, ByVal iCol As Integer, ByVal iWidthInicial As Int32, Optional ByVal bAgrupador As Boolean = False)
            Me.New()
            Try
                Me.Text = sTitulo
                m_codSitPecaEstoque = codSitPecaEstoque
                m_indAcoplada = indAcoplada
                m_coluna = iCol
                m_agrupador = bAgrupador
                Me.Width = iWidthInicial

                ' Half the starting width is the floor for border dragging; 34 gives 17 and 150
                ' gives 75.
                Me.MinimumSize = New Size(iWidthInicial / 2, 10)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public ReadOnly Property IndAcoplada() As tpIndAcoplada
            Get
                Return m_indAcoplada
            End Get
        End Property

        Public ReadOnly Property CodSitPecaEstoque() As tpCodSitPecaEstoque
            Get
                Return m_codSitPecaEstoque
            End Get
        End Property

        Public ReadOnly Property Coluna() As Integer
            Get
                Return m_coluna
            End Get
        End Property

        ''' <summary>
        ''' True only for a header created with bAgrupador that has no header of its own. These
        ''' columns have no cells, and ContaColunas skips them.
        ''' </summary>
        Public ReadOnly Property Agrupador() As Boolean
            Get
                Return g_colAgrupadora Is Nothing And m_agrupador
            End Get
        End Property

        ''' <summary>
        ''' True for a column placed under a header; its width and Left are then driven by
        ''' ajustaColunaAgrupada.
        ''' </summary>
        Public ReadOnly Property Agrupado() As Boolean
            Get
                Return g_colAgrupadora IsNot Nothing
            End Get
        End Property

        Public Property Grupo() As TVGColumn
            Get
                Return g_colAgrupadora
            End Get
            Set(ByVal value As TVGColumn)
                g_colAgrupadora = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One tree node drawn as a panel whose Controls hold the cells in column order: the tree cell
    ''' at 0, then one checkbox or value box per data column. Entered quantities live in
    ''' m_ValoresColunas and are kept current by CellChecked and CellEdited. Long.MinValue in
    ''' m_nroIntEstoqueSalvo means the row has no saved stock.
    ''' </summary>
    Public Class TVGRow
        Inherits Panel
        Implements ICdvTVGRow

        Private m_Owner As CdvTVGSucata

        ''' <summary>
        ''' Every error of the row is set against m_cellError, the tree cell, so the row has a
        ''' single error slot.
        ''' </summary>
        Friend m_prValRowEditing As New PRErrorProvider
        Private m_cellError As TreeViewCell
        Private m_iNroGrupoConjunto As Integer = 0
        ''' <summary>
        ''' Number of copies made of this row's group; above 1 the row is one copy and may hold at
        ''' most 1.
        ''' </summary>
        Private m_iQtdTotalDividir As Integer = 0
        Private m_iQtdMaximaPermitida As Integer = 0
        Private m_bColapsada As Boolean
        Private m_bErroSalvar As Boolean

        Private m_linhaPai As TVGRow = Nothing
        Private g_IconesTabWidth As Integer        'wudh que o CtrlIcone usa para posicionamento

        Private m_LinhasFilhas As New List(Of ICdvTVGRow)
        Private m_ValoresColunas As New List(Of ValorCelula)

        Private m_componenteED As New CdvComponenteSoapWS.componenteHierarquicoVO
        Private m_bDerivadaPrincipal As Boolean
        Private m_bPrazoInclusao As Boolean

        ''' <summary>
        ''' Long.MinValue means unsaved. Saved-stock matching in the owner reads this field
        ''' directly.
        ''' </summary>
        Public m_nroIntEstoqueSalvo As Long = Long.MinValue
        Private m_nroIntGrupoEstoque As Long = 0


        Private m_NroIntGrupoComponenteSalvar As Long

        Public Property ErroSalvar() As Boolean
            Get
                Return m_bErroSalvar
            End Get
            Set(ByVal value As Boolean)
                m_bErroSalvar = value
            End Set
        End Property

        Public ReadOnly Property LinhaPai() As ICdvTVGRow Implements ICdvTVGRow.LinhaPai
            Get
                Return m_linhaPai
            End Get
        End Property

        Public ReadOnly Property RowPai() As TVGRow
            Get
                Return m_linhaPai
            End Get
        End Property

        Public Property IconesTabWidth() As Integer
            Get
                Return g_IconesTabWidth
            End Get
            Set(ByVal value As Integer)
                g_IconesTabWidth = value
            End Set
        End Property

        Public ReadOnly Property ErroExiste() As Boolean Implements ICdvTVGRow.ErroExiste
            Get
                Return m_prValRowEditing.Count > 0
            End Get
        End Property

        Public ReadOnly Property ErroDescription() As String Implements ICdvTVGRow.ErroDescription
            Get
                If m_prValRowEditing.Count > 0 Then
                    Return m_prValRowEditing.GetError(m_cellError)
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property LinhasFilhas() As List(Of ICdvTVGRow) Implements ICdvTVGRow.LinhasFilhas
            Get
                Return m_LinhasFilhas
            End Get
        End Property

        Public ReadOnly Property ValorTotalSelecionado() As Integer Implements ICdvTVGRow.ValorTotalSelecionado
            Get
                If m_ValoresColunas.Count = 0 Then
                    Return 0
                Else
                    ' Only values entered by the user count here. Values created while loading
                    ' saved stock are flagged EstoqueSalvo and count in ValorTotalSalvo instead.
                    Return (From valor In m_ValoresColunas Where valor.EstoqueSalvo = False Select valor.QtdSelecionada).Sum
                End If
            End Get
        End Property

        Public ReadOnly Property ValorTotalSalvo() As Integer Implements ICdvTVGRow.ValorTotalSalvo
            Get
                If m_ValoresColunas.Count = 0 Then
                    Return 0
                Else
                    Return (From valor In m_ValoresColunas Where valor.EstoqueSalvo = True Select valor.QtdSelecionada).Sum
                End If
            End Get
        End Property

        ''' <summary>
        ''' Read from the cells, not from m_ValoresColunas, so saved and new quantities both count:
        ''' a checked box adds 1 and a value box adds its number. Value boxes showing 2 and 3 give
        ''' 5.
        ''' </summary>
        Public ReadOnly Property ValorTotal() As Integer
            Get
                Dim iRet As Integer = 0
                If Me.Controls IsNot Nothing Then
                    For Each tCtrl In Me.Controls
                        If TypeOf tCtrl Is TVGRow.CheckBoxCell Then
                            If tCtrl.Checked Then iRet += 1
                        ElseIf TypeOf tCtrl Is TVGRow.ValueBoxCell Then
                            iRet += tCtrl.Valor
                        End If
                    Next

                    Return iRet
                Else
                    Return iRet
                End If
            End Get
        End Property

        Public ReadOnly Property Valores() As List(Of ValorCelula) Implements ICdvTVGRow.Valores
            Get
                Return m_ValoresColunas
            End Get
        End Property

        Public ReadOnly Property ComponenteED() As CdvComponenteSoapWS.componenteHierarquicoVO Implements ICdvTVGRow.ComponenteED
            Get
                Return m_componenteED
            End Get
        End Property

        Public ReadOnly Property DerivadaPrincipal() As Boolean Implements ICdvTVGRow.DerivadaPrincipal
            Get
                Return m_bDerivadaPrincipal
            End Get
        End Property

#Region "Atributos Especificados para Carro e Sucata"

        Public ReadOnly Property PrazoInclusao() As Boolean
            Get
                Return m_bPrazoInclusao
            End Get
        End Property
        Public ReadOnly Property NroIntEstoqueSalvo() As Long
            Get
                Return m_nroIntEstoqueSalvo
            End Get
        End Property
        Public ReadOnly Property NroIntGrupoEstoque() As Long Implements ICdvTVGRow.NroIntGrupoEstoque
            Get
                Return m_nroIntGrupoEstoque
            End Get
        End Property

        Public ReadOnly Property Placa() As String Implements ICdvTVGRow.Placa
            Get
                Return m_Owner.m_MainED.veiculo.txtPlaca
            End Get
        End Property

        Public ReadOnly Property Chassi() As String Implements ICdvTVGRow.Chassi
            Get
                Return m_Owner.m_MainED.veiculo.txtChassi
            End Get
        End Property

        Public ReadOnly Property TipoEntradaEstoque() As tpEntradaEstoque Implements ICdvTVGRow.TipoEntradaEstoque
            Get
                Return tpEntradaEstoque.Sucata
            End Get
        End Property


#End Region

        Friend ReadOnly Property Colapsada()
            Get
                Return m_bColapsada
            End Get
        End Property

        Public ReadOnly Property PossuiValorSelecionado() As Boolean
            Get
                ' True when this row or any row below it has unsaved selected quantity.
                Return ProcuraValoresSelecionados(Me)
            End Get
        End Property

        Public Property NroIntGrupoComponenteSalvar() As Long
            Get
                Return m_NroIntGrupoComponenteSalvar
            End Get
            Set(ByVal value As Long)
                m_NroIntGrupoComponenteSalvar = value
            End Set
        End Property

        'Evento do mouse
        Dim corAntiga As Color

        Public Sub New(ByVal Owner As CdvTVGSucata, ByVal componenteED As CdvComponenteSoapWS.componenteHierarquicoVO, ByVal oLinhaPai As TVGRow, ByVal iNroGrupoConjunto As Int32, ByVal iQtdMaxGrupo As Int32)
            MyBase.New()

            Try
                Me.m_prValRowEditing = New PRErrorProvider() With {.ValidacaoAutomatica = False}

                m_componenteED = componenteED
                m_Owner = Owner
                m_linhaPai = oLinhaPai

                m_bDerivadaPrincipal = (componenteED.indComponentePrincipal = "S")
                m_bPrazoInclusao = (componenteED.indPrazoInclusao = "S")
                m_iNroGrupoConjunto = iNroGrupoConjunto
                m_iQtdTotalDividir = iQtdMaxGrupo
                ' A copy in a repeated group holds at most 1. Otherwise indDiversaPeca "S" raises
                ' the limit to c_QtdMaxComponentes, and other components use their own
                ' qtdMaxPermitida.
                If m_iQtdTotalDividir > 1 Then
                    m_iQtdMaximaPermitida = 1
                Else
                    If componenteED.indDiversaPeca = "S" Then
                        m_iQtdMaximaPermitida = c_QtdMaxComponentes
                    Else
                        m_iQtdMaximaPermitida = componenteED.qtdMaxPermitida
                    End If
                End If

                ' Stacked under the lowest existing row. The background alternates with the parity
                ' of Bottom divided by the row height: the first row (Bottom 20, odd) gets Window
                ' and the second (Bottom 40, even) gets Control.
                Me.Top = m_Owner.obtemPosicaoBottomUltimaLinha
                Me.Left = c_LeftCtrlIni
                Me.Height = c_RowHeight
                Me.Width = m_Owner.panTVGRows.Width
                Me.BackColor = IIf(Me.Bottom / c_RowHeight Mod 2 = 0, SystemColors.Control, SystemColors.Window)
                Me.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right

                Me.Name = "C_" & componenteED.nroIntComponente

                ' Children indent 20 more than their parent. A top-level row indents 20 when it
                ' has children, for its toggle icon, and 0 otherwise.
                If m_linhaPai IsNot Nothing Then
                    IconesTabWidth = oLinhaPai.IconesTabWidth + c_IconHeight
                Else
                    If componenteED.listaFilhos IsNot Nothing AndAlso componenteED.listaFilhos.Length > 0 Then
                        IconesTabWidth = c_IconHeight
                    Else
                        IconesTabWidth = 0
                    End If
                End If

                ' Cells are built after the limits and indentation are set, because the cell kind
                ' depends on the limits and the tree label starts at IconesTabWidth.
                controlesAdicionar()
                Me.Parent = m_Owner.panTVGRows
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Friend Sub PintaLinha(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
            corAntiga = Me.BackColor
            Me.BackColor = Color.LightBlue
        End Sub

        Friend Sub LimpaLinha(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
            Me.BackColor = corAntiga
        End Sub

        ''' <summary>
        ''' Recursive OR over the subtree, visiting every row even after a match.
        ''' </summary>
        Private Function ProcuraValoresSelecionados(ByVal Row As TVGRow) As Boolean
            Try
                Dim bTemValor As Boolean = Row.ValorTotalSelecionado > 0
                If Row.LinhasFilhas IsNot Nothing Then
                    For Each OrowFilho As TVGRow In Row.LinhasFilhas
                        bTemValor = bTemValor Or ProcuraValoresSelecionados(OrowFilho)
                    Next
                End If

                Return bTemValor
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Public Sub CellChecked(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Row As TVGRow
            Dim bErro As Boolean
            Dim tLastCtrlPos As TVGRow.CheckBoxCell
            Dim valor As ValorCelula
            Dim tCtrlPos As TVGRow.CheckBoxCell

            Try
                If sender IsNot Nothing Then
                    LimparErrosAdicionadosDuranteSalvar(m_Owner.g_Rows)

                    tLastCtrlPos = sender
                    Row = tLastCtrlPos.Parent
                    bErro = False
                    ' A check leaves exactly one value, quantity 1 for that column. Unchecking the
                    ' other boxes raises their own events, which re-enter this method with an
                    ' unchecked sender.
                    If tLastCtrlPos.Checked Then
                        m_ValoresColunas.Clear()

                        valor = New ValorCelula
                        valor.CodSitPecaEstoque = m_Owner.g_Columns(tLastCtrlPos.Coluna).CodSitPecaEstoque
                        valor.IndAcoplada = m_Owner.g_Columns(tLastCtrlPos.Coluna).IndAcoplada
                        valor.Coluna = tLastCtrlPos.Coluna
                        valor.QtdSelecionada = 1
                        valor.EstoqueSalvo = Row.NroIntEstoqueSalvo <> Long.MinValue

                        m_ValoresColunas.Add(valor)

                        'desmarca qualquer outro check
                        If m_Owner.ContaColunas > 2 Then
                            For i As Int32 = 1 To m_Owner.ContaColunas - 1
                                tCtrlPos = Row.Controls(i)
                                If tCtrlPos.GetHashCode <> tLastCtrlPos.GetHashCode Then
                                    If tCtrlPos.Checked Then
                                        tCtrlPos.Checked = False
                                    End If
                                End If
                            Next


                            'Controle de estoque indisponivel
                            For i As Int32 = 1 To m_Owner.ContaColunas - 1
                                ' Maps cell index i to its g_Columns index by skipping group
                                ' headers. With the extended layout, cells 1, 2, 3 and 4 sit at
                                ' g_Columns 2, 3, 5 and 6.
                                Dim ctrlPos As TVGRow.CheckBoxCell = Row.Controls(i)
                                If ctrlPos.GetHashCode = tLastCtrlPos.GetHashCode And Row.m_Owner.g_Columns(IIf(i < 3, i + 1, i + 2)).Text = "Acoplado" Then
                                    bErro = CCdvGen.RegraEstoqueIndisponivel(m_listEstoqueIndisponivel, Row)
                                End If
                            Next
                        End If

                    Else
                        If m_Owner.ContaColunas > 2 Then
                            Dim i As Int32
                            ' When a re-entrant uncheck still finds the box just checked, the loop
                            ' exits early and the new value survives. Only when no box is checked
                            ' does the loop run out with i equal to ContaColunas (5 for the
                            ' extended layout), and the values are cleared.
                            For i = 1 To m_Owner.ContaColunas - 1
                                tCtrlPos = Row.Controls(i)
                                If tCtrlPos.Checked Then
                                    Exit For    'tem um aqui e eu perdi !!!
                                End If
                            Next
                            If i = m_Owner.ContaColunas Then
                                m_ValoresColunas.Clear()

                            End If
                        End If
                    End If

                    'VALIDAR REGRA EXCLUDENCIA QUAIS COPONENTES SÃO OBRIGATÓRIOS PARA SUCATA
                    If Not bErro Then
                        CCdvGen.RegrasValidarCelulaAlterada(Row, c_ExcludentesLista, c_ExcludencesErros)
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub


        Public Sub CellEdited(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Row As TVGRow
            Dim bErro As Boolean
            Dim valor As ValorCelula
            Dim bExisteAlteracao As Boolean
            Dim tCtrlPosControl As TVGRow.ValueBoxCell
            Dim tUltimoCtrl As TVGRow.ValueBoxCell

            Try
                If sender IsNot Nothing Then
                    LimparErrosAdicionadosDuranteSalvar(m_Owner.g_Rows)

                    tUltimoCtrl = sender
                    Row = tUltimoCtrl.Parent
                    bErro = False
                    ' Values are keyed by situation and coupling, which pick out a single column.
                    ' A positive entry replaces the value for that pair or adds a new one, and
                    ' zero or an empty box removes it. This runs on every keystroke.
                    If tUltimoCtrl.Valor > 0 Then
                        valor = New ValorCelula
                        valor.CodSitPecaEstoque = m_Owner.g_Columns(tUltimoCtrl.Coluna).CodSitPecaEstoque
                        valor.IndAcoplada = m_Owner.g_Columns(tUltimoCtrl.Coluna).IndAcoplada
                        valor.Coluna = tUltimoCtrl.Coluna
                        valor.QtdSelecionada = tUltimoCtrl.Valor
                        valor.EstoqueSalvo = Row.NroIntEstoqueSalvo <> Long.MinValue

                        If m_ValoresColunas.Count > 0 Then
                            bExisteAlteracao = False
                            For Each vCelula As ValorCelula In m_ValoresColunas
                                If vCelula.CodSitPecaEstoque = valor.CodSitPecaEstoque AndAlso vCelula.IndAcoplada = valor.IndAcoplada Then
                                    ' The list is changed inside For Each only right before Exit
                                    ' For, so the loop never continues over the modified list.
                                    m_ValoresColunas.Remove(vCelula)
                                    m_ValoresColunas.Add(valor)

                                    bExisteAlteracao = True

                                    Exit For
                                End If
                            Next

                            If Not bExisteAlteracao Then
                                m_ValoresColunas.Add(valor)
                            End If
                        Else
                            m_ValoresColunas.Add(valor)
                        End If

                        If m_Owner.ContaColunas > 2 Then
                            For i As Int32 = 1 To m_Owner.ContaColunas - 1
                                Dim tCtrl As TVGRow.ValueBoxCell = Row.Controls(i)

                                If tCtrl.GetHashCode = tUltimoCtrl.GetHashCode And Row.m_Owner.g_Columns(IIf(i < 3, i + 1, i + 2)).Text = "Acoplado" Then
                                    bErro = CCdvGen.RegraEstoqueIndisponivel(m_listEstoqueIndisponivel, Row)
                                End If
                            Next
                        End If
                    Else
                        If m_ValoresColunas.Count > 0 Then
                            For Each oValor As ValorCelula In m_ValoresColunas
                                If oValor.CodSitPecaEstoque = m_Owner.g_Columns(tUltimoCtrl.Coluna).CodSitPecaEstoque AndAlso oValor.IndAcoplada = m_Owner.g_Columns(tUltimoCtrl.Coluna).IndAcoplada Then
                                    m_ValoresColunas.Remove(oValor)

                                    Exit For
                                End If
                            Next
                        End If
                    End If

                    'VALIDAR REGRA EXCLUDENCIA QUAIS COPONENTES SÃO OBRIGATÓRIOS PARA SUCATA
                    If Not bErro Then
                        CCdvGen.RegrasValidarCelulaAlterada(Row, c_ExcludentesLista, c_ExcludencesErros)
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Sub

        ''' <summary>
        ''' Clears only errors raised while a save was in progress, across the whole tree; errors
        ''' from editing stay.
        ''' </summary>
        Private Sub LimparErrosAdicionadosDuranteSalvar(ByVal rows As List(Of ICdvTVGRow))
            For Each _row As TVGRow In rows
                LimparErrosAdicionadosDuranteSalvar(_row)
            Next
        End Sub

        Private Sub LimparErrosAdicionadosDuranteSalvar(ByVal raiz As ICdvTVGRow)
            If raiz.ErroExiste AndAlso CType(TryCast(raiz, TVGRow), TVGRow).ErroSalvar Then
                raiz.ErroRemover()
            End If

            For Each _row As ICdvTVGRow In raiz.LinhasFilhas
                LimparErrosAdicionadosDuranteSalvar(_row)
            Next
        End Sub

        Public Sub ErroAdicionar(ByVal sDescription As String, Optional ByVal iColunaErro As Int32 = 0) Implements ICdvTVGRow.ErroAdicionar
            Try
                ' ErroSalvar is set on every call, True or False, from the owner's
                ' SalvarEmAndamento at that moment.
                m_prValRowEditing.SetError(m_cellError, sDescription)
                Me.ErroSalvar = m_Owner.SalvarEmAndamento
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub ErroRemover(Optional ByVal iColunaErro As Int32 = 0) Implements ICdvTVGRow.ErroRemover
            Try
                ' Clears every error of the row, whatever raised it.
                m_prValRowEditing.Clear()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Sub

        Public Sub ControleFocar(ByVal bFazerScroll As Boolean, Optional ByVal iColunaControle As Int32 = 0) Implements ICdvTVGRow.ControleFocar
            Try
                If Me.Controls(iColunaControle).CanFocus Then
                    Me.Controls(iColunaControle).Focus()
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Sums values whose coupling matches. Saved values count only with bLerEstoqueJunto, and a
        ''' situation equal to the enum's zero value (Nothing) disables the situation filter.
        ''' Example: a new coupled 2 and a saved coupled 1, with no situation filter, give 3 with
        ''' bLerEstoqueJunto and 2 without.
        ''' </summary>
        Public Function ValorTotalPorIndicador(Optional ByVal paramIndAcoplada As tpIndAcoplada = tpIndAcoplada.Acoplada, Optional ByVal paramCodSitPecaEstoque As tpCodSitPecaEstoque = tpCodSitPecaEstoque.ND, Optional ByVal bLerEstoqueJunto As Boolean = False) As Integer Implements ICdvTVGRow.ValorTotalPorIndicador
            Try
                Dim valor As Integer = 0

                For Each v As ValorCelula In m_ValoresColunas
                    If v.IndAcoplada = paramIndAcoplada Then
                        If bLerEstoqueJunto = False AndAlso v.EstoqueSalvo Then
                            Continue For
                        End If
                        If paramCodSitPecaEstoque <> Nothing AndAlso v.CodSitPecaEstoque <> paramCodSitPecaEstoque Then
                            Continue For
                        End If

                        valor += v.QtdSelecionada
                    End If
                Next

                Return valor
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Friend Sub LinhasFilhasAdicionar(ByVal childRow As TVGRow)
            Try
                m_LinhasFilhas.Add(childRow)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' The parameter is ByRef because ReDim replaces the array; the caller passes the Shared
        ''' list, which then sees the addition. Records that are dismounted, reserved, or have an
        ''' outgoing invoice number are added to it.
        ''' </summary>
        Friend Sub EstoqueSalvoCarregarLinha(ByVal estoqueSalvo As CdvEstoqueSoapWS.estoqueEntradaVO, ByRef m_listEstoqueIndisponivel() As CdvEstoqueSoapWS.estoqueEntradaVO)
            Try
                ' Set before any cell changes, so the values that the cell events create are
                ' flagged EstoqueSalvo and count as saved, not as a new selection.
                m_nroIntEstoqueSalvo = estoqueSalvo.nroIntEstoqueEntrada

                If estoqueSalvo.indDesmontado = "S" Or estoqueSalvo.indReservado = "S" Or estoqueSalvo.nroIntNFSaidaSpecified = True Then
                    If m_listEstoqueIndisponivel Is Nothing Then
                        ReDim m_listEstoqueIndisponivel(0)
                    Else
                        ReDim Preserve m_listEstoqueIndisponivel(m_listEstoqueIndisponivel.GetUpperBound(0) + 1)
                    End If

                    m_listEstoqueIndisponivel(m_listEstoqueIndisponivel.GetUpperBound(0)) = estoqueSalvo
                End If

                'coloca um array para iterar na busca da Tcol e assim achar controles ocultos
                For iIndex As Int32 = 1 To m_Owner.g_Columns.Count - 1
                    If Not m_Owner.g_Columns(iIndex).Agrupador Then
                        Dim Tcol As TVGColumn = m_Owner.g_Columns(iIndex)

                        'localizando o controle na coluna correta
                        Me.Controls(Tcol.Coluna).Enabled = False
                        'conferindo se a coluna é do tipo que deve ser preenchida
                        If Tcol.CodSitPecaEstoque = estoqueSalvo.codSitPecaEstoque And CCdvGen.EnumDescription(Tcol.IndAcoplada) = estoqueSalvo.indAcopladoEstoque Then
                            If TypeOf Me.Controls(Tcol.Coluna) Is TVGRow.CheckBoxCell Then
                                CType(Me.Controls(Tcol.Coluna), TVGRow.CheckBoxCell).Checked = True
                            ElseIf TypeOf Me.Controls(Tcol.Coluna) Is TVGRow.ValueBoxCell Then
                                'vamos embutir que são acoplados junto
                                With CType(Me.Controls(Tcol.Coluna), TVGRow.ValueBoxCell)
                                    ' Adds rather than replaces, because several saved records can
                                    ' land on one divisible row. A box showing 2 plus a record
                                    ' with informed 5 and out 1 shows 6, and the text change
                                    ' records the total through CellEdited.
                                    .Valor += estoqueSalvo.qtdInformada - estoqueSalvo.qtdSaida 'o valor a mais é o que não foi abatido do estoque recém informado
                                End With
                            End If
                        End If
                    End If
                Next

                'configura o icone de reservado nesta linha
                Dim tColIcone As TVGColumn = m_Owner.g_Columns(0)
                ' The colour is set on the tree cell and inherited by its label. Reserved wins
                ' over dismounted when both are set.
                If TypeOf Me.Controls(tColIcone.Coluna) Is TVGRow.TreeViewCell Then
                    If estoqueSalvo.indReservado = "S" Then
                        CType(Me.Controls(tColIcone.Coluna), TVGRow.TreeViewCell).ForeColor = Color.Green
                    ElseIf estoqueSalvo.indDesmontado = "S" Then
                        CType(Me.Controls(tColIcone.Coluna), TVGRow.TreeViewCell).ForeColor = Color.Red
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Builds one cell per data column in column order, so a cell's index equals its column's
        ''' Coluna. A limit of 1, or a group copy, gets checkboxes; a limit above 1 or of 0 gets
        ''' value boxes. Top-level rows hide checkboxes in coupled columns and at g_Columns indexes
        ''' below 4, and the date lock disables every data cell.
        ''' </summary>
        Private Sub controlesAdicionar()
            Try
                For i As Int32 = 0 To m_Owner.g_Columns.Count - 1
                    If Not m_Owner.g_Columns(i).Agrupador Then
                        If i = 0 Then
                            ' Group copies get their number as a label suffix; other rows pass an
                            ' empty suffix.
                            Dim tCell As New TreeViewCell(Me, IIf(m_iQtdTotalDividir > 1, m_iNroGrupoConjunto, ""))
                            m_cellError = tCell
                        Else
                            'se for uma coluna com quantidades
                            If (m_iQtdMaximaPermitida = 1 Or m_iQtdTotalDividir > 1) And m_iQtdMaximaPermitida <> 0 Then
                                Dim tCell As New CheckBoxCell(Me, i)
                                If (m_linhaPai Is Nothing AndAlso m_Owner.g_Columns(i).IndAcoplada = tpIndAcoplada.Acoplada) _
                                    Or (m_linhaPai Is Nothing And i < 4) Then
                                    tCell.Visible = False
                                End If
                                If m_Owner.m_bDataBloqueio Then
                                    tCell.Enabled = False
                                End If

                            ElseIf m_iQtdMaximaPermitida > 1 Or m_iQtdMaximaPermitida = 0 Then
                                Dim tCell As New ValueBoxCell(Me, i)
                                If m_Owner.m_bDataBloqueio Then
                                    tCell.Enabled = False
                                End If
                            End If
                        End If
                    End If
                Next
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' A connector image inside the tree cell. A non-Nothing alternate image makes it a toggle;
        ''' Nothing makes it static.
        ''' </summary>
        Public Class TreeViewIcon
            Inherits Panel

            Private imgTrocaIcon As Image


            Public Sub New(ByVal oCelula As TreeViewCell, ByVal iLeft As Int32, ByVal imgIcon As Image, ByVal imgTrocaIcon As Image)
                Try
                    Me.Top = 0
                    Me.Left = iLeft
                    Me.Height = c_RowHeight
                    Me.Width = c_IconHeight
                    Me.BackgroundImage = imgIcon
                    Me.Parent = oCelula
                    Me.imgTrocaIcon = imgTrocaIcon
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Swaps the images, toggles the row that holds this icon (icon, then cell, then row),
            ''' and moves later rows by the height of the subtree shown or hidden. Scroll-only
            ''' refresh keeps the column widths and the scroll position.
            ''' </summary>
            Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
                Dim myImg As Image
                Dim Row As TVGRow
                Dim postRow As Control
                Dim diffHeights As Int32
                Dim bAhead As Boolean
                Dim vowner As CdvTVGSucata

                MyBase.OnClick(e)

                If imgTrocaIcon IsNot Nothing Then
                    myImg = Me.BackgroundImage
                    Me.BackgroundImage = imgTrocaIcon
                    imgTrocaIcon = myImg

                    Row = TryCast(Me.Parent.Parent, TVGRow)

                    If Row IsNot Nothing Then
                        Row.Toggle()

                        postRow = Row.Parent
                        diffHeights = Row.m_Owner.linhasContar(Row.LinhasFilhas) * Row.Height

                        ' Rows are placed at absolute positions, so expanding or collapsing moves
                        ' every row that comes after the clicked one in panTVGRows.Controls. This
                        ' relies on that collection being in creation order: a parent, then its
                        ' subtree. The shift is the number of visible descendants times the row
                        ' height. Example: 3 visible descendants of 20 px move later rows by 60.
                        For Each oControl As TVGRow In postRow.Controls
                            If bAhead Then
                                If Row.Colapsada Then
                                    oControl.Top -= diffHeights
                                Else
                                    oControl.Top += diffHeights
                                End If
                            End If
                            If Not bAhead Then
                                If oControl Is Me.Parent.Parent Then
                                    bAhead = True
                                End If
                            End If
                        Next


                        ' Icon, cell, row, rows panel, then this control: four Parent steps, which
                        ' requires panTVGRows to be a direct child of the control.
                        vowner = TryCast(Me.Parent.Parent.Parent.Parent, CdvTVGSucata)
                        If vowner IsNot Nothing Then
                            vowner.atualizaComponente(True)
                        End If
                    End If
                End If
            End Sub
        End Class

        ''' <summary>
        ''' First column cell holding the indented label. The component name turns blue for a
        ''' principal component and bold when the component has children.
        ''' </summary>
        Public Class TreeViewCell
            Inherits Panel

            Public ReadOnly Property ValorLabel() As String
                Get
                    Return m_ValorLabel
                End Get
            End Property

            Private m_ValorLabel As String

            Public Sub New(ByVal oLinha As TVGRow, ByVal sSufixoNroGrupoConj As String)
                Try
                    Me.Parent = oLinha
                    Me.Top = 0
                    Me.Height = oLinha.Height
                    Me.Left = oLinha.m_Owner.g_Columns(0).Left
                    Me.Width = oLinha.m_Owner.g_Columns(0).Width - c_ErrorTab

                    Dim tLabel As New TreeViewLabel(Me, oLinha.m_componenteED.nomeReduzidoPeca & IIf(String.IsNullOrEmpty(sSufixoNroGrupoConj), "", " " & sSufixoNroGrupoConj))
                    m_ValorLabel = tLabel.Text
                    If oLinha.DerivadaPrincipal Then
                        Me.ForeColor = Color.Blue
                    End If

                    If oLinha.ComponenteED IsNot Nothing AndAlso oLinha.ComponenteED.listaFilhos IsNot Nothing AndAlso oLinha.ComponenteED.listaFilhos.Length > 0 Then
                        Me.Font = New Font(Me.Font, FontStyle.Bold)
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            Private Class TreeViewLabel
                Inherits Label

                ''' <summary>
                ''' The label starts after the indentation, so the connector icons placed in the
                ''' cell stay visible at its left.
                ''' </summary>
                Public Sub New(ByVal oCelula As TreeViewCell, ByVal sTitulo As String)
                    Try
                        Me.Parent = oCelula
                        Me.Top = 0
                        Me.Height = oCelula.Height
                        Dim oLinha As TVGRow = oCelula.Parent
                        Me.Left = oLinha.IconesTabWidth
                        Me.Width = oLinha.Width - oLinha.IconesTabWidth
                        Me.TextAlign = ContentAlignment.MiddleLeft
                        Me.AutoEllipsis = True
                        Me.Anchor = Windows.Forms.AnchorStyles.Left Or Windows.Forms.AnchorStyles.Right
                        Me.Text = sTitulo
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub
            End Class
        End Class

        ''' <summary>
        ''' Panel spanning one data column. It holds a single CheckBoxCtrl at Controls(0), which
        ''' Checked and Coluna rely on.
        ''' </summary>
        Public Class CheckBoxCell
            Inherits Panel

            Public Sub New(ByVal oLinha As TVGRow, ByVal iCol As Int32)
                Try
                    Me.Parent = oLinha
                    Me.Top = 0
                    Me.Height = oLinha.Height
                    Me.Left = oLinha.m_Owner.g_Columns(iCol).Left
                    Me.Width = oLinha.m_Owner.g_Columns(iCol).Width

                    Dim tChkPanel As New CheckBoxCtrl(Me, iCol)
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            Friend Overloads Property Checked() As Boolean
                Get
                    If Me.Controls IsNot Nothing Then
                        Dim tChk As CheckBoxCtrl = Me.Controls(0)
                        Return tChk.Checked
                    Else
                        Return False
                    End If
                End Get
                Set(ByVal value As Boolean)
                    Dim tChk As CheckBoxCtrl = Me.Controls(0)
                    ' Set through CheckState, as a click does: the box's handler listens to CheckStateChanged.
                    tChk.CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
                End Set
            End Property

            Friend ReadOnly Property Coluna() As Integer
                Get
                    Dim tChk As CheckBoxCtrl = Me.Controls(0)
                    Return tChk.Coluna
                End Get
            End Property

            Public Class CheckBoxCtrl
                Inherits CheckBox

                Private m_iColuna As Integer

                ''' <summary>
                ''' The 13 pixel box is centred in its cell. Center repeats the centring after
                ''' redimencionaControles changes the cell width.
                ''' </summary>
                Public Sub New(ByVal oCelula As CheckBoxCell, ByVal iCol As Int32)
                    Try
                        Me.Parent = oCelula
                        Me.Top = 0
                        Me.Height = oCelula.Height
                        Me.AutoSize = False
                        Me.Width = 13
                        Me.Left = oCelula.Width / 2 - Me.Width / 2
                        m_iColuna = iCol

                        AddHandler CheckStateChanged, AddressOf handleCheck
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Box, cell, row: the row clears save-time errors and handles the change,
                ''' receiving the cell as sender because CellChecked expects a CheckBoxCell.
                ''' </summary>
                Private Sub handleCheck(ByVal sender As Object, ByVal e As System.EventArgs)
                    Dim Row As CdvTVGSucata.TVGRow
                    Try
                        If sender.Parent.Parent IsNot Nothing Then
                            Row = sender.Parent.Parent
                            Row.LimparErrosAdicionadosDuranteSalvar(Row.m_Owner.g_Rows)
                            Row.CellChecked(sender.parent, e)
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                Public Sub Center()
                    Try
                        If Me.Parent IsNot Nothing Then
                            Me.Left = Me.Parent.Width / 2 - Me.Width / 2
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                Friend ReadOnly Property Coluna() As Integer
                    Get
                        Return m_iColuna
                    End Get
                End Property
            End Class
        End Class

        ''' <summary>
        ''' Panel spanning one data column and holding a single ValueCtrl at Controls(0).
        ''' </summary>
        Public Class ValueBoxCell
            Inherits Panel

            Public Sub New(ByVal oLinha As TVGRow, ByVal iCol As Int32)
                Try
                    Me.Top = 0
                    Me.Height = oLinha.Height
                    Me.Left = oLinha.m_Owner.g_Columns(iCol).Left
                    Me.Width = oLinha.m_Owner.g_Columns(iCol).Width
                    Me.Parent = oLinha

                    Dim tValueCtrl As New ValueCtrl(Me, iCol)
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            Public Overloads Property Valor() As Int32
                Get
                    If Me.Controls IsNot Nothing Then
                        Dim tTextCell As ValueCtrl = Me.Controls(0)
                        ' An empty box reads as 0. The setter writes the number as text, which
                        ' raises TextChanged and so records the value through CellEdited.
                        If Not String.IsNullOrEmpty(tTextCell.Text) Then Return CInt(tTextCell.Text)
                    End If
                    Return 0
                End Get
                Set(ByVal value As Int32)
                    If Me.Controls IsNot Nothing Then
                        Dim tTextCell As ValueCtrl = Me.Controls(0)
                        tTextCell.Text = value
                    End If
                End Set
            End Property

            Friend ReadOnly Property Coluna() As Integer
                Get
                    Dim tValue As ValueCtrl = Me.Controls(0)
                    Return tValue.Coluna
                End Get
            End Property

            Public Class ValueCtrl
                Inherits TextBox

                Private m_iColuna As Integer

                Public Sub New(ByVal oCelula As ValueBoxCell, ByVal iCol As Int32)
                    Try
                        Me.Parent = oCelula
                        Me.BorderStyle = BorderStyle.Fixed3D
                        Me.Height = oCelula.Height
                        Me.Top = (oCelula.Height - Me.Height) / 2
                        Me.Left = 0
                        Me.Width = oCelula.Width

                        Me.TextAlign = HorizontalAlignment.Center
                        Me.AutoSize = False
                        Me.Dock = DockStyle.Fill
                        If Not oCelula.Parent Is Nothing AndAlso TypeOf oCelula.Parent Is TVGRow Then
                            ' The maximum length is the number of digits in the row's limit: 100
                            ' allows 3 digits and 5 allows 1.
                            Me.MaxLength = CType(oCelula.Parent, TVGRow).m_iQtdMaximaPermitida.ToString.Length
                        Else
                            Me.MaxLength = 3
                        End If
                        ' The text is set before the handlers are attached, so creating a box
                        ' records no value.
                        Me.Text = "0"
                        m_iColuna = iCol
                        Me.BackColor = oCelula.Parent.BackColor

                        AddHandler TextChanged, AddressOf handleTextChanged
                        AddHandler Validating, AddressOf handleValidating
                        AddHandler KeyPress, AddressOf handleKeyPress
                        AddHandler MouseDown, AddressOf handleMouseDownEnder
                        AddHandler Me.Enter, AddressOf handleMouseDownEnder
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Selects the whole text on click or focus, so typing replaces the number.
                ''' </summary>
                Private Sub handleMouseDownEnder(ByVal sender As Object, ByVal e As System.EventArgs)
                    Dim tText As TextBox
                    Try
                        If sender IsNot Nothing AndAlso TypeOf sender Is TextBox Then
                            tText = sender
                            tText.SelectAll()
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Only digits and Backspace get through. Enter is turned into Tab, moving focus on
                ''' and so raising Validating for this box.
                ''' </summary>
                Private Sub handleKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
                    Try
                        If Not IsNumeric(e.KeyChar) Then
                            If e.KeyChar = Chr(Keys.Enter) Then
                                SendKeys.Send("{TAB}")
                            ElseIf e.KeyChar <> Chr(Keys.Back) Then
                                e.Handled = True
                            End If
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Late-bound call from box to cell to row; the row receives the cell as sender.
                ''' </summary>
                Private Sub handleTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                    Try
                        sender.Parent.Parent.CellEdited(sender.Parent, e)
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Checks run against ValorTotal, which includes saved quantities in disabled
                ''' boxes. A total above the row limit or above 100 sets an error and cancels,
                ''' keeping focus here; limit 3 with boxes 2 and 2 gives 4. Otherwise a non-zero
                ''' coupled box, or an existing error, reruns the unavailable-stock rule, and a
                ''' clean row has its errors cleared.
                ''' </summary>
                Private Sub handleValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
                    Dim Row As TVGRow
                    Dim moneyCtrl As ValueBoxCell
                    Dim bErro As Boolean

                    Try
                        Row = sender.parent.parent
                        moneyCtrl = sender.parent

                        If Row.ValorTotal > Row.m_iQtdMaximaPermitida Or Row.ValorTotal > c_QtdMaxComponentes Then
                            Row.ErroAdicionar("Quantidade Informada Excede o Limite Máximo", 0)
                            e.Cancel = True
                        ElseIf (Row.m_Owner.g_Columns(moneyCtrl.Coluna).Text = "Acoplado" And moneyCtrl.Valor <> 0) Or Row.ErroExiste Then
                            bErro = CCdvGen.RegraEstoqueIndisponivel(m_listEstoqueIndisponivel, Row)
                            If bErro Then e.Cancel = True
                        Else
                            Row.ErroRemover()
                            e.Cancel = False
                        End If

                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                Friend ReadOnly Property Coluna() As Integer
                    Get
                        Return Me.m_iColuna
                    End Get
                End Property
            End Class


        End Class

        ''' <summary>
        ''' Updates the children first and flips m_bColapsada last. Callers that read Colapsada
        ''' after Toggle therefore see the new state, which decides the shift direction in
        ''' TreeViewIcon.OnClick.
        ''' </summary>
        Friend Sub Toggle()
            For Each tRow As TVGRow In LinhasFilhas
                ' Hides or shows each child and its subtree; a collapsed child keeps its own
                ' children hidden.
                If m_bColapsada Then
                    tRow.Show()
                    If Not tRow.m_bColapsada Then tRow.filhasExibir(True)
                Else
                    tRow.Hide()
                    tRow.filhasExibir(False)
                End If
            Next
            m_bColapsada = Not m_bColapsada
        End Sub

        ''' <summary>
        ''' Hiding applies to the whole subtree. Showing stops below any collapsed row, so its
        ''' subtree stays hidden.
        ''' </summary>
        Private Sub filhasExibir(ByVal bExibir As Boolean)
            For Each tRow As TVGRow In LinhasFilhas
                tRow.Visible = bExibir
                If Not bExibir OrElse Not tRow.m_bColapsada Then tRow.filhasExibir(bExibir)
            Next
        End Sub

    End Class

End Class
