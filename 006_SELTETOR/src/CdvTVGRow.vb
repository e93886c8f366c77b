' Builds one row of a tree-style grid as a Windows Forms panel whose child controls are its cells,
' created by AddControls in the order of the owner's columns. Rows form a tree through ParentRow
' and ChildRows: the constructor updates the parent's tree icons, and Toggle and Deslocar recurse
' down the subtree. For vehicle rows, PlacaChanged looks up the typed plate or chassis, fills and
' locks the type, brand, model and year cells, and registers the model year; TpVeiculoChanged,
' MarcaChanged and ModeloChanged cascade the dependent lists when the user picks values by hand.
' Many members reach cells by fixed position in Controls (1 radio, 2 plate, 3 type, 4 brand, 5
' model, 6 year, 7 component, 8 date or quantity, 9 line selection), so they depend on the owner
' defining its columns in that order. The m_MontandoDetalhes flag marks programmatic filling, so
' handlers skip duplicate checks, restriction checks and validation while it is set.
Imports System.Text

Public Class CdvTVGRow
    Inherits System.Windows.Forms.Panel

    ''' <summary>
    ''' Raised only from CheckChanged; the row is passed ByRef together with the new checked state.
    ''' </summary>
    Public Event CheckChange(ByRef Row As CdvTVGRow, ByVal bChecked As Boolean)
    Public Event EstadoAlterado()

    ''' <summary>
    ''' Scans the cells in order and returns the first whose type matches the requested column
    ''' style, or Nothing when there is none. Styles with no mapping here, such as Label, also give
    ''' Nothing. Any exception is rethrown with the same message and the original as inner
    ''' exception, the pattern used by most members below.
    ''' </summary>
    Private Function FindControl(ByVal CtrlType As TVGColumnStyle) As Object
        Try
            For Each oControl As Object In Controls
                If (CtrlType = TVGColumnStyle.Ano And TypeOf oControl Is AnoCell) Or _
                    (CtrlType = TVGColumnStyle.Componente And TypeOf oControl Is ComponenteCell) Or _
                    (CtrlType = TVGColumnStyle.Marca And TypeOf oControl Is MarcaCell) Or _
                    (CtrlType = TVGColumnStyle.Modelo And TypeOf oControl Is ModeloCell) Or _
                    (CtrlType = TVGColumnStyle.Placa And TypeOf oControl Is PlacaTextCell) Or _
                    (CtrlType = TVGColumnStyle.Quantidade And TypeOf oControl Is QuantidadeCell) Or _
                    (CtrlType = TVGColumnStyle.TipoVeiculo And TypeOf oControl Is TipoVeiculoCell) Or _
                    (CtrlType = TVGColumnStyle.TreeView And TypeOf oControl Is HierarquicalTreeViewCell) Or _
                    (CtrlType = TVGColumnStyle.LineSelection And TypeOf oControl Is LineSelectionCell) Or _
                    (CtrlType = TVGColumnStyle.SelRadio And TypeOf oControl Is RadioSelectionCell) Or _
                    (CtrlType = TVGColumnStyle.DtInclusao And TypeOf oControl Is DataIncluscaoCell) Then

                    Return oControl
                End If
            Next

            Return Nothing
        Catch fc_ex As Exception
            Throw New Exception(fc_ex.Message, fc_ex)
        End Try
    End Function

    ''' <summary>
    ''' Leaves the row with no owner and no cells; members that read Owner or index Controls need a
    ''' row built by the other constructor.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Order matters here: m_Owner must be set before the name is built from Owner.RowIndex, and
    ''' ParentRow and Index must be set before AddControls, because the cells receive this row.
    ''' itemED is late-bound: its shape depends on which owner grid creates the row.
    ''' </summary>
    Public Sub New(ByVal Owner As CdvTVGBase, ByVal ParentRow As CdvTVGRow, ByVal iIndex As Integer, Optional ByVal itemED As Object = Nothing, Optional ByVal Estrangeiro As Boolean = False)
        Try
            Dim iRowHeight As Integer

            m_Owner = Owner
            ' Uses the owner's RowIndex as it stands before this row's Index setter overwrites it;
            ' with RowIndex 41 the name becomes "Row_000041", because D6 pads to six digits.
            Me.Name = "Row_" & Me.Owner.RowIndex.ToString("D6")
            ' Replaces the error provider created by the field initializer with one whose
            ' automatic validation is off, so errors appear only through AddError and disappear
            ' only through ClearError.
            m_prValRowEditing = New NorteNix.Controls.Wizards.PRErrorProvider With {.ValidacaoAutomatica = False}
            ' The owner's control name selects the row layout below and is compared again later,
            ' notably against "CdvTVGNFItens".
            m_CdvTVGOriginario = Owner.Name

            ' Opção: ESTRANGEIRO
            m_Estrangeiro = Estrangeiro
            ' Only three owner names are handled. For any other name iRowHeight stays 0, so the
            ' row gets zero height and the item fields keep their default empty instances.
            Select Case m_CdvTVGOriginario
                Case "CdvTVGDesmonte"
                    If Not itemED Is Nothing Then
                        m_ItemED = itemED
                    End If

                    ' Both flags are true only when the item field holds "S", in either case.
                    m_bDerivadaPrincipal = String.Equals(itemED.indComponentePrincipal, "S", StringComparison.OrdinalIgnoreCase)
                    m_rowAcoplada = String.Equals(itemED.indAcoplado, "S", StringComparison.OrdinalIgnoreCase)
                    iRowHeight = 20

                Case "CdvTVGMontagem"
                    If Not itemED Is Nothing Then
                        m_ItemED = itemED
                    End If

                    'Define a ED para o componente principal
                    Dim moEstoqueSoapClient As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient
                    ' Each assembly row calls the stock service once, keyed by the item's
                    ' nroIntEstoque, and keeps only the componenteED of the answer; it is exposed
                    ' through ComponenteEDCompleto.
                    moEstoqueSoapClient = CCdvGen.CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient))
                    Dim oEsto As New SELTETOR.CdvEstoqueSoapWS.estoqueED
                    oEsto.nroIntEstoque = itemED.nroIntEstoque
                    oEsto.nroIntEstoqueSpecified = True
                    oEsto = moEstoqueSoapClient.consulta(oEsto)

                    m_componenteED = oEsto.componenteED

                    ' Unlike the flags above, this comparison is case-sensitive: only an exact "N"
                    ' marks the item as new.
                    m_bnovoItemED = IIf(m_ItemED.indAcoplado.Equals("N") = True, True, False)
                    iRowHeight = 20

                Case "CdvTVGNFItens"
                    If Not itemED Is Nothing Then
                        m_ItemNfED = itemED
                    End If

                    iRowHeight = 22
            End Select

            m_ParentRow = ParentRow
            ' Setting Index also writes the owner's RowIndex, so the next row's name starts from
            ' this value.
            Index = iIndex

            Me.Left = 0
            Me.Height = iRowHeight
            ' Even indexes get the window color and odd ones the control color, so index 0 is
            ' light and index 1 shaded.
            Me.BackColor = IIf((m_iIndex Mod 2) = 0, SystemColors.Window, SystemColors.Control)
            Me.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top

            ' The parent's ChildRows is read while this row is not in it, so a count of 0 means
            ' this is the parent's first child.
            If Not Me.ParentRow Is Nothing Then
                ' Verifica a paternidade, para adicionar os ícones

                If Me.ParentRow.ChildRows.Count = 0 Then
                    If Not Me.ParentRow.ParentRow Is Nothing Then
                        ' A parent that itself has a parent gets the bottom-minus icon and a
                        ' top-level parent the plain minus icon; the 20-pixel offset applies only
                        ' when the parent had no icon yet.
                        Me.ParentRow.ChangeIcon(TVGIconType.MinusBottom, IIf(Me.ParentRow.IconStyle = TVGIconType.None, 20, 0))
                    Else
                        Me.ParentRow.ChangeIcon(TVGIconType.Minus, IIf(Me.ParentRow.IconStyle = TVGIconType.None, 20, 0))
                    End If
                Else
                    ' The former last child is no longer last, so its icon turns into a branch, or
                    ' into a minus-branch when it has children of its own.
                    If Me.ParentRow.ChildRows.Count > 0 Then
                        Me.ParentRow.ChildRows(Me.ParentRow.ChildRows.Count - 1).ChangeIcon(TVGIconType.Branch, 0)

                        If Me.ParentRow.ChildRows(Me.ParentRow.ChildRows.Count - 1).ChildRows.Count > 0 Then
                            Me.ParentRow.ChildRows(Me.ParentRow.ChildRows.Count - 1).ChangeIcon(TVGIconType.MinusBranch, 0)

                            Dim z As Integer = 1
                            ' Each child of that former last child gets a flat connector icon
                            ' numbered from 1, placed 20 pixels left of its parent's icon tab;
                            ' with two children and a tab of 40 the calls are AddFlatIcon(1, 20)
                            ' and AddFlatIcon(2, 20).
                            For Each oRow As CdvTVGRow In Me.ParentRow.ChildRows(Me.ParentRow.ChildRows.Count - 1).ChildRows
                                oRow.HierarquicalTreeView.AddFlatIcon(z, Me.ParentRow.ChildRows(Me.ParentRow.ChildRows.Count - 1).TreeViewIconTab - 20)
                                z += 1
                            Next
                        End If
                    End If
                End If
            End If

            ' Cells are created last, once owner, origin, parent and index are known, since
            ' several cell types read the row when they are built.
            AddControls(Estrangeiro)

        Catch nr_ex As Exception
            Throw New Exception(nr_ex.Message, nr_ex)
        End Try
    End Sub

    ' Campos internos
    Private m_Owner As CdvTVGBase
    ''' <summary>
    ''' Row position used for the name, the alternating color and tree icons; its setter also
    ''' updates the owner.
    ''' </summary>
    Private m_iIndex As Integer
    Private m_ParentRow As CdvTVGRow = Nothing
    ''' <summary>
    ''' Direct children only; Toggle, Deslocar, FilhasSelecionadas and FilhasSelecionaveis walk this
    ''' list.
    ''' </summary>
    Private g_ChildRows As New List(Of CdvTVGRow)
    Private m_bHasError As Boolean = False
    Private m_bSaved As Boolean = False
    ''' <summary>
    ''' Starts as an empty instance, so ItemED is not Nothing even when the constructor receives no
    ''' item.
    ''' </summary>
    Private m_ItemED As New SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO
    Private m_ItemNfED As New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED
    ''' <summary>
    ''' False means expanded; Toggle shows the children when this is True and hides them when it is
    ''' False, then inverts it.
    ''' </summary>
    Private m_bColapsada As Boolean
    Private m_CdvTVGOriginario As String
    Private m_iErrorCol As Integer
    Private m_Estrangeiro As Boolean = False
    Private m_rowAcoplada As Boolean
    Private m_bDerivadaPrincipal As Boolean
    ''' <summary>
    ''' True by default, so a row without a selection or checkbox quantity column still counts as
    ''' checkable.
    ''' </summary>
    Private m_Checkable As Boolean = True
    ''' <summary>
    ''' Zero-based position in Controls of the checkbox cell, set in AddControls as column Index
    ''' minus 1; it stays 0 when there is no such column.
    ''' </summary>
    Private m_CheckCol As Integer
    Private m_componenteED As SELTETOR.CdvEstoqueSoapWS.componenteED

    Public ReadOnly Property Owner() As CdvTVGBase
        Get
            Return m_Owner
        End Get
    End Property

    ''' <summary>
    ''' Writing Index also overwrites the shared RowIndex on the owner, which the constructor reads
    ''' when naming the next row.
    ''' </summary>
    Public Property Index() As Integer
        Get
            Return m_iIndex

        End Get
        Set(Value As Integer)
            m_iIndex = Value
            Me.m_Owner.RowIndex = m_iIndex
        End Set
    End Property

    Public ReadOnly Property ParentRow() As CdvTVGRow
        Get
            Return m_ParentRow
        End Get
    End Property

    Public ReadOnly Property ChildRows() As List(Of CdvTVGRow)
        Get
            Return g_ChildRows
        End Get
    End Property

    Public ReadOnly Property HasError() As Boolean
        Get
            Return m_bHasError
        End Get
    End Property

    Private m_MontandoDetalhes As Boolean = False

    ''' <summary>
    ''' Whatever value is assigned, every cell gets Locked(True) through a late-bound call, so each
    ''' child control needs a member of that name that takes a Boolean.
    ''' </summary>
    Public Property Saved() As Boolean
        Get
            Return m_bSaved
        End Get
        Set(Value As Boolean)
            m_bSaved = Value
            For Each oCtrl In Controls
                oCtrl.Locked(True)
            Next
        End Set
    End Property

    ''' <summary>
    ''' errorCol is one-based and 0 falls back to the owner's error column; errorCol 3 reads the
    ''' error on Controls.Item(2). A row with no flagged error returns an empty string without
    ''' touching the provider.
    ''' </summary>
    Public ReadOnly Property ErrorDescription(Optional ByVal errorCol As Integer = 0) As String
        Get
            If m_bHasError Then
                Return m_prValRowEditing.GetError(Controls.Item(IIf(errorCol > 0, errorCol, Owner.ErrorCol) - 1))
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Error text shown on cell iCol of this row; empty when it has none.
    ''' </summary>
    Public ReadOnly Property Rows(ByVal iCol As Integer) As String
        Get
            Return m_prValRowEditing.GetError(Controls.Item(iCol))
        End Get
    End Property

    Public ReadOnly Property ItemED() As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO
        Get
            Return m_ItemED
        End Get
    End Property

    Public ReadOnly Property ItemNfED() As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED
        Get
            Return m_ItemNfED
        End Get
    End Property

    ''' <summary>
    ''' Reports the icon of the first tree cell, or None when the row has no tree column; the
    ''' constructor uses this to decide the 20-pixel offset.
    ''' </summary>
    Public ReadOnly Property IconStyle() As TVGIconType
        Get
            For Each oCtrl In Controls
                If TypeOf oCtrl Is HierarquicalTreeViewCell Then
                    Return DirectCast(oCtrl, HierarquicalTreeViewCell).IconType
                End If
            Next
            Return TVGIconType.None
        End Get
    End Property

    ''' <summary>
    ''' The getter reads the first tree cell while the setter writes every tree cell; both fall back
    ''' silently when no tree cell exists.
    ''' </summary>
    Public Property TVLabel() As String
        Get
            For Each oCtrl In Controls
                If TypeOf oCtrl Is HierarquicalTreeViewCell Then
                    Return DirectCast(oCtrl, HierarquicalTreeViewCell).Caption
                End If
            Next
            Return String.Empty
        End Get
        Set(value As String)
            For Each oCtrl In Controls
                If TypeOf oCtrl Is HierarquicalTreeViewCell Then
                    CType(oCtrl, HierarquicalTreeViewCell).Caption = value
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' Returns the collapsed flag boxed as Object.
    ''' </summary>
    Friend ReadOnly Property Colapsada() As Object
        Get
            Return m_bColapsada
        End Get
    End Property

    Public ReadOnly Property CdvTVGOriginario() As String
        Get
            Return m_CdvTVGOriginario
        End Get
    End Property

    Friend m_prValRowEditing As New NorteNix.Controls.Wizards.PRErrorProvider

    ''' <summary>
    ''' The owner's value wins whenever it is positive, and the setter writes both, so all rows of
    ''' one owner share an error column. The value is one-based: AddError and ClearError subtract 1
    ''' to reach the cell.
    ''' </summary>
    Public Property ErrorCol() As Integer
        Get
            If Owner.ErrorCol > 0 Then Return Owner.ErrorCol
            Return m_iErrorCol
        End Get
        Set(Value As Integer)
            m_iErrorCol = Value
            Owner.ErrorCol = Value
        End Set
    End Property

    Public ReadOnly Property Estrangeiro() As Boolean
        Get
            Return m_Estrangeiro
        End Get
    End Property

    Public ReadOnly Property Selected() As Boolean
        Get
        End Get
    End Property

    ''' <summary>
    ''' These typed accessors locate their cell by type through FindControl and return Nothing when
    ''' the owner has no such column; the Object result is converted to the declared type.
    ''' </summary>
    Public ReadOnly Property SelRadio() As RadioSelectionCell
        Get
            Return FindControl(TVGColumnStyle.SelRadio)
        End Get
    End Property

    Public ReadOnly Property Marca() As MarcaCell
        Get
            Return FindControl(TVGColumnStyle.Marca)
        End Get
    End Property

    Public ReadOnly Property Modelo() As ModeloCell
        Get
            Return FindControl(TVGColumnStyle.Modelo)
        End Get
    End Property

    Public ReadOnly Property Componente() As ComponenteCell
        Get
            Return FindControl(TVGColumnStyle.Componente)
        End Get
    End Property

    Public ReadOnly Property Ano() As AnoCell
        Get
            Return FindControl(TVGColumnStyle.Ano)
        End Get
    End Property

    Public ReadOnly Property TipoVeiculo() As TipoVeiculoCell
        Get
            Return FindControl(TVGColumnStyle.TipoVeiculo)
        End Get
    End Property

    Public ReadOnly Property Placa() As PlacaTextCell
        Get
            Return FindControl(TVGColumnStyle.Placa)
        End Get
    End Property

    Public ReadOnly Property HierarquicalTreeView() As HierarquicalTreeViewCell
        Get
            Return FindControl(TVGColumnStyle.TreeView)
        End Get
    End Property

    Public ReadOnly Property Quantidade() As QuantidadeCell
        Get
            Return FindControl(TVGColumnStyle.Quantidade)
        End Get
    End Property


    ''' <summary>
    ''' Returns 0 when the row has no tree cell; the constructor subtracts 20 from this to place
    ''' flat icons.
    ''' </summary>
    Public ReadOnly Property TreeViewIconTab() As Integer
        Get
            Dim treeCtrl As HierarquicalTreeViewCell = FindControl(TVGColumnStyle.TreeView)
            If Not treeCtrl Is Nothing Then
                Return treeCtrl.TreeViewIconTab
            End If

            Return 0
        End Get
    End Property

    Public ReadOnly Property DataInclusao() As DataIncluscaoCell
        Get
            Return FindControl(TVGColumnStyle.DtInclusao)
        End Get
    End Property


    ''' <summary>
    ''' With no error column, ErrorCol of 0, the message is dropped and HasError is left unchanged.
    ''' With ErrorCol 3 the error icon lands on Controls.Item(2).
    ''' </summary>
    Public Sub AddError(ByVal sDescription As String)
        Try
            If ErrorCol > 0 Then
                m_prValRowEditing.SetError(Controls.Item(ErrorCol - 1), sDescription)
                m_bHasError = True
            End If

        Catch ae_ex As Exception
            Throw New Exception(ae_ex.Message, ae_ex)
        End Try
    End Sub


    ''' <summary>
    ''' Clears the icon on the owner's error column when that is positive, and resets HasError in
    ''' every case, even when no icon was removed.
    ''' </summary>
    Public Sub ClearError()
        Try
            If Owner.ErrorCol > 0 Then m_prValRowEditing.RemoveError(Controls.Item(Owner.ErrorCol - 1))
            m_bHasError = False

        Catch le_ex As Exception
            Throw New Exception(le_ex.Message, le_ex)
        End Try
    End Sub

    ''' <summary>
    ''' iColunaControle is a zero-based cell position. Focus goes to the cell's first inner control
    ''' when it can take focus, otherwise to the cell itself, and nothing happens when the cell
    ''' cannot take focus.
    ''' </summary>
    Public Sub SetFocus(bScrollList As Boolean, ByRef oScrollBar As VScrollBar, Optional iColunaControle As Integer = 0)
        Try
            If Controls.Item(iColunaControle).CanFocus() Then
                ' Exibe o foco, se possível, ..
                If Controls.Item(iColunaControle).Controls.Count > 0 AndAlso Controls.Item(iColunaControle).Controls.Item(0).CanFocus Then
                    ' ... no elemento de dentro, ...
                    Controls.Item(iColunaControle).Controls.Item(0).Focus()
                Else
                    ' ... ou no próprio controle
                    Controls.Item(iColunaControle).Focus()
                End If

                ' Verifica se exibe a lista
                If bScrollList Then
                    ' Controla o Scroll
                    If Me.Top > oScrollBar.Height - Me.Height Then
                        ' Scrolls just far enough to bring the row's bottom into view: with Top
                        ' 500, scrollbar Height 300 and row Height 20, 500 exceeds 280, so Value
                        ' becomes 220. A Value outside the scrollbar's range throws, and the
                        ' exception is rewrapped below.
                        oScrollBar.Value = Me.Top - (oScrollBar.Height - Me.Height)
                    End If
                End If
            End If

        Catch sf_ex As Exception
            Throw New Exception(sf_ex.Message, sf_ex)
        End Try
    End Sub


    Public Sub ClearChilds()
        Try
            ' Only empties the list; the child row panels themselves are not removed from any
            ' container or disposed.
            Me.g_ChildRows.Clear()

        Catch cc_ex As Exception
            Throw New Exception(cc_ex.Message, cc_ex)
        End Try
    End Sub

    ''' <summary>
    ''' iColIndex is one-based and only LabelCell positions are written. A value of 0 or less passes
    ''' the count check and fails on the indexer, surfacing as the rewrapped exception.
    ''' </summary>
    Public Sub SetLabel(ByVal iColIndex As Integer, ByVal sText As String)
        Try
            If Not Me.Controls Is Nothing Then
                If Me.Controls.Count >= iColIndex Then
                    If Not Me.Controls(iColIndex - 1) Is Nothing Then
                        If TypeOf Me.Controls(iColIndex - 1) Is LabelCell Then
                            DirectCast(Me.Controls(iColIndex - 1), LabelCell).Caption = sText
                        End If
                    End If
                End If
            End If

        Catch sl_ex As Exception
            Throw New Exception(sl_ex.Message, sl_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared handler, so it can be attached to any inner control. The sender's grandparent is
    ''' taken to be the row, as sender sits inside a cell inside the row; Parent is read late-bound,
    ''' and a grandparent of another type fails the conversion.
    ''' </summary>
    Public Shared Sub handleCheck(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Not sender.Parent.Parent Is Nothing Then
                Dim oRow As CdvTVGRow = sender.Parent.Parent
                oRow.CellChecked(sender, e)
            End If

        Catch hc_ex As Exception
            Throw New Exception(hc_ex.Message, hc_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on the cell at m_CheckCol, and only when it is a selection or quantity checkbox
    ''' cell. A row whose selection cell reported itself not checkable ignores the call.
    ''' </summary>
    Public Sub Check(ByVal bCheck As Boolean, ByVal bEnabled As Boolean)
        Try
            If Not Controls Is Nothing AndAlso m_Checkable Then
                If TypeOf Controls.Item(m_CheckCol) Is LineSelectionCell Then
                    With DirectCast(Controls.Item(m_CheckCol), LineSelectionCell)
                        .Checked = bCheck
                        .Enabled = bEnabled
                    End With
                ElseIf TypeOf Controls.Item(m_CheckCol) Is QuantidadeCell Then
                    With DirectCast(Controls.Item(m_CheckCol), QuantidadeCell)
                        .Checked = bCheck
                        .Enabled = bEnabled
                    End With
                End If
            End If

        Catch cts_ex As Exception
            Throw New Exception(cts_ex.Message, cts_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each child is shown or hidden according to this row's flag and then toggles itself. That
    ''' recursive call works from the child's own flag and inverts it, so the whole subtree flips
    ''' rather than just one level.
    ''' </summary>
    Friend Sub Toggle()
        For Each TVGRow As CdvTVGRow In ChildRows
            If m_bColapsada Then
                TVGRow.Show()
                TVGRow.Toggle()
            Else
                TVGRow.Hide()
                TVGRow.Toggle()
            End If
        Next

        m_bColapsada = Not (m_bColapsada)
    End Sub

    ''' <summary>
    ''' Reads the brand cell at position 4 and matches its text case-insensitively against the
    ''' loaded items. If "abc" matches an item "ABC" with id 12, the result carries name "abc" and
    ''' nroIntMarca 12 marked as specified. With no match only the typed name is set. With fewer
    ''' than five cells an empty object is returned.
    ''' </summary>
    Public Function ObterMarca() As SELTETOR.CdvMarcaSoapWS.marcaED
        Dim oMarcaED As New SELTETOR.CdvMarcaSoapWS.marcaED

        If Controls.Count > 4 Then
            Dim objCtrl As MarcaCell = Controls.Item(4)
            Dim sText As String = objCtrl.ValueText
            For Each oMarcaVO As SELTETOR.CdvMarcaSoapWS.marcaVO In objCtrl.Items
                If Not oMarcaVO Is Nothing Then
                    If Not String.IsNullOrEmpty(oMarcaVO.nomeMarca) _
                        AndAlso oMarcaVO.nomeMarca.ToLowerInvariant() = sText.ToLowerInvariant() Then

                        oMarcaED.nomeMarca = sText
                        oMarcaED.nroIntMarcaSpecified = True
                        oMarcaED.nroIntMarca = oMarcaVO.nroIntMarca
                        Return oMarcaED
                    End If
                End If
            Next
            oMarcaED.nomeMarca = sText
        End If
        Return oMarcaED
    End Function

    ''' <summary>
    ''' Same matching as ObterMarca, applied to the model cell at position 5: the id is filled in
    ''' only when an item's name equals the typed text ignoring case.
    ''' </summary>
    Public Function ObterModelo() As SELTETOR.CdvModeloSoapWS.modeloED
        Dim oModeloED As New SELTETOR.CdvModeloSoapWS.modeloED

        If Controls.Count > 5 Then
            Dim objCtrl As ModeloCell = Controls.Item(5)
            Dim sText As String = objCtrl.ValueText
            For Each oModeloVO As SELTETOR.CdvModeloSoapWS.modeloVO In objCtrl.Items
                If Not oModeloVO Is Nothing Then
                    If Not String.IsNullOrEmpty(oModeloVO.nomeModelo) _
                        AndAlso oModeloVO.nomeModelo.ToLowerInvariant() = sText.ToLowerInvariant() Then

                        oModeloED.nomeModelo = sText
                        oModeloED.nroIntModeloSpecified = True
                        oModeloED.nroIntModelo = oModeloVO.nroIntModelo
                        Return oModeloED
                    End If
                End If
            Next
            oModeloED.nomeModelo = sText
        End If
        Return oModeloED
    End Function

    ''' <summary>
    ''' Creates one cell per owner column in column order, so each cell's position in Controls
    ''' follows the column order and the fixed positions used elsewhere depend on it. Columns with
    ''' styles not listed here get no cell.
    ''' </summary>
    Private Sub AddControls(Optional ByVal Estrangeiro As Boolean = False)
        Try
            For Each oCol As CdvTVGColumn In m_Owner.Columns
                Select Case oCol.Style
                    Case TVGColumnStyle.TreeView
                        Dim oCtrl As New HierarquicalTreeViewCell(Me, oCol, "")

                        Me.Controls.Add(oCtrl)
                        ' The tree column becomes the error column; ErrorCol is one-based, like
                        ' the column Index.
                        ErrorCol = oCol.Index
                    Case TVGColumnStyle.Label
                        Dim oCtrl As New LabelCell(Me, oCol, "")

                        Me.Controls.Add(oCtrl)

                    ' A line-selection column becomes the checkbox used by Check, Checked and
                    ' CheckEnabled, and its Checkable value decides whether Check has any effect.
                    Case TVGColumnStyle.LineSelection
                        Dim oCtrl As New LineSelectionCell(Me, oCol)

                        Me.Controls.Add(oCtrl)
                        m_Checkable = oCtrl.Checkable
                        m_CheckCol = oCol.Index - 1

                    ' RadioValues belongs to the shared column, so each new row rewrites it. An
                    ' empty list gets one entry; otherwise the first entry is removed and the
                    ' replacement appended at the end, so [A, B] becomes [B, Sucata(1)]. Foreign
                    ' rows get value 5 and the others value 1.
                    Case TVGColumnStyle.SelRadio
                        If oCol.RadioValues.Count = 0 Then
                            If Estrangeiro Then
                                oCol.RadioValues.Add(New TVGRadioValues With {.Label = "Estrangeiro", .Value = 5})
                            Else
                                oCol.RadioValues.Add(New TVGRadioValues With {.Label = "Sucata", .Value = 1})
                            End If
                        Else
                            If Estrangeiro = False Then
                                oCol.RadioValues.Remove(oCol.RadioValues.Item(0))
                                oCol.RadioValues.Add(New TVGRadioValues With {.Label = "Sucata", .Value = 1})

                            ElseIf Estrangeiro Then
                                oCol.RadioValues.Remove(oCol.RadioValues.Item(0))
                                oCol.RadioValues.Add(New TVGRadioValues With {.Label = "Estrangeiro", .Value = 5})
                            End If
                        End If
                        Dim oCtrl As New RadioSelectionCell(Me, oCol)

                    Case TVGColumnStyle.Placa
                        ' On the invoice-items grid the error column moves to the plate column,
                        ' overriding any tree column set earlier in the loop.
                        If m_CdvTVGOriginario = "CdvTVGNFItens" Then ErrorCol = oCol.Index

                        Me.Controls.Add(New PlacaTextCell(Me, oCol))

                    Case TVGColumnStyle.TipoVeiculo
                        Me.Controls.Add(New TipoVeiculoCell(Me, oCol))

                    Case TVGColumnStyle.Marca
                        Me.Controls.Add(New MarcaCell(Me, oCol))

                    Case TVGColumnStyle.Modelo
                        Me.Controls.Add(New ModeloCell(Me, oCol))

                    Case TVGColumnStyle.Ano
                        Me.Controls.Add(New AnoCell(Me, oCol))

                    Case TVGColumnStyle.Componente
                        Me.Controls.Add(New ComponenteCell(Me, oCol))

                    ' The invoice-items grid gets a numeric quantity that starts at 1. Other grids
                    ' get a checkbox quantity, which also takes over the row's check column and
                    ' checkable state.
                    Case TVGColumnStyle.Quantidade
                        Dim oCtrl As QuantidadeCell

                        If m_CdvTVGOriginario = "CdvTVGNFItens" Then
                            oCtrl = New QuantidadeCell(Me, oCol, TVGTipoQuantidade.TextBox)
                            oCtrl.Value = 1
                        Else
                            oCtrl = New QuantidadeCell(Me, oCol, TVGTipoQuantidade.CheckBox)

                            m_Checkable = oCtrl.Checkable
                            m_CheckCol = oCol.Index - 1
                        End If

                        Me.Controls.Add(oCtrl)

                    Case TVGColumnStyle.DtInclusao
                        Me.Controls.Add(New DataIncluscaoCell(Me, oCol))

                End Select
            Next

        Catch ad_ex As Exception
            Throw New Exception(ad_ex.Message, ad_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the row's Index to the tree cell; rows without a tree column ignore the call.
    ''' </summary>
    Private Sub ChangeIcon(ByVal iIconStyle As TVGIconType, Optional ByVal iLeft As Integer = 0)
        Try
            Dim treeCtrl As HierarquicalTreeViewCell = FindControl(TVGColumnStyle.TreeView)

            If Not treeCtrl Is Nothing Then
                treeCtrl.ChangeIcon(iIconStyle, iLeft, Index)
            End If

        Catch ci_ex As Exception
            Throw New Exception(ci_ex.Message, ci_ex)
        End Try
    End Sub

    ''' <summary>
    ''' sender is the inner control, so its parent is taken as the selection cell and its
    ''' grandparent as the row. On the invoice-items grid the owner checks the selection for that
    ''' cell's column, and column 9 is left alone. Every other grid clears all errors and then
    ''' notifies the owner through RowChecked.
    ''' </summary>
    Private Sub CellChecked(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim oCell As LineSelectionCell = sender.Parent()
            Dim objCtrlRow As CdvTVGRow = CType(sender.Parent.Parent, CdvTVGRow)

            If Not sender Is Nothing Then
                If objCtrlRow.CdvTVGOriginario = "CdvTVGNFItens" Then
                    If oCell.Coluna = 9 Then
                    Else
                        Owner.VerificaSelecao(oCell.Coluna)
                    End If
                Else
                    Me.Owner.ClearAllErrors()

                    m_Owner.RowChecked()
                End If
            End If

        Catch cc_ex As Exception
            Throw New Exception(cc_ex.Message, cc_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Offsets are relative and pass down unchanged to every descendant; top 20 moves this row and
    ''' its whole subtree down 20 pixels.
    ''' </summary>
    Public Sub Deslocar(ByVal top As Integer, ByVal left As Integer)
        Me.Top += top
        Me.Left += left

        For Each row As CdvTVGRow In ChildRows
            row.Deslocar(top, left)
        Next
    End Sub

    ''' <summary>
    ''' Handlers receive this row ByRef together with the new state.
    ''' </summary>
    Public Sub CheckChanged(bChecked As Boolean)
        Try
            RaiseEvent CheckChange(Me, bChecked)

        Catch cc_ex As Exception
            Throw New Exception(cc_ex.Message, cc_ex)
        End Try
    End Sub

    ''' <summary>
    ''' True while PlacaChanged runs; TpVeiculoChanged and MarcaChanged ignore list changes during
    ''' that time, so filling cells from a found vehicle does not rebuild the lists. The Finally
    ''' below resets it even on early exits.
    ''' </summary>
    Private m_bPesquisandoPlaca As Boolean = False

    Public Sub PlacaChanged(ByVal sender As Object, ByVal iLength As Integer)
        Try
            ' sender is the inner text control; its parent is the plate cell, and the text is
            ' trimmed before it is classified.
            Dim sPlacaAux As String = DirectCast(sender.parent, PlacaTextCell).Placa.Trim()

            Dim tiposRestricao() As tipoRestricoes = Nothing
            m_bPesquisandoPlaca = True

            Me.ClearError()
            ' The radio value is cached once and only while it is not positive; later radio
            ' changes do not reach this field. A row without a radio cell fails here.
            If Not (m_iSelValue > 0) Then m_iSelValue = SelRadio.Value

            ' Foreign rows treat the input as a chassis only. If the lookup finds it in the
            ' national base, an error is flagged; otherwise the type list opens for manual entry.
            If m_Estrangeiro Then
                If (sPlacaAux.Length > 0) AndAlso (Not String.IsNullOrEmpty(sPlacaAux)) Then
                    ' The guard keeps a nested call from clearing the flag that an outer caller
                    ' set. Brand, model and year are emptied but left unlocked, and the component
                    ' is emptied and locked.
                    If Not MontandoDetalhes Then
                        MontandoDetalhes = True
                        DesabilitaMarca(False)
                        DesabilitaModelo(False)
                        DesabilitaAno(False)
                        DesabilitaComponente(True)
                        MontandoDetalhes = False
                    End If

                    Dim oEstrangeiroED As New SELTETOR.CdvVeiculoSoapWS.veiculoED With {.txtPlaca = Nothing, .txtChassi = sPlacaAux}
                    Dim oVeiculoED = CCdvGen.pesquisaVeiculo(oEstrangeiroED)

                    If oVeiculoED Is Nothing Then
                        TipoVeiculo.MontaLista()
                        TipoVeiculo.Locked = False
                    Else
                        If Not MontandoDetalhes Then AddError("Veículo consta na base nacional.")
                    End If
                    ' Plate and entered state are recorded whether or not the vehicle was found.
                    Me.m_sPlaca = sPlacaAux
                    m_placaInformada = True
                Else
                    ' Empty input locks and empties the type cell, then resets the rest through
                    ' placaLimpar.
                    DesabilitaTpVeiculo(True)
                    placaLimpar()
                End If
            Else
                ' Domestic rows first reset brand, model, year and component the same way as
                ' foreign rows.
                If Not MontandoDetalhes Then
                    MontandoDetalhes = True
                    DesabilitaMarca(False)
                    DesabilitaModelo(False)
                    DesabilitaAno(False)
                    DesabilitaComponente(True)
                    MontandoDetalhes = False
                End If

                If (Not String.IsNullOrEmpty(sPlacaAux)) AndAlso (iLength > 0) Then
                    ' Or does not short-circuit, so PlacaDuplicada is evaluated even while
                    ' filling, but its result is ignored then.
                    If m_MontandoDetalhes = True Or m_Owner.PlacaDuplicada(sPlacaAux, Me) = False Then

                        Dim oVeiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED
                        Dim oVeiculoEDConsulta As SELTETOR.CdvVeiculoSoapWS.veiculoED = Nothing

                        Dim tiposRestricao1 As StringBuilder = New StringBuilder

                        ' Chooses the lookup key by length and format: 7 characters passing the
                        ' new-format check, or fewer than 7 passing the old-format check, search
                        ' by plate; 10 to 21 characters search by chassis. Anything else clears
                        ' the row and exits, so 8 or 9 characters, or 7 failing the format check,
                        ' never reach the service.
                        If (sPlacaAux.Length = 7) AndAlso (CCdvGen.VerificaFormatoPlaca(sPlacaAux) = True) Then
                            ' Padrão Novo
                            oVeiculoEDConsulta = New SELTETOR.CdvVeiculoSoapWS.veiculoED With {.txtPlaca = sPlacaAux}

                        ElseIf ((sPlacaAux.Length >= 10) And (sPlacaAux.Length <= 21)) Then
                            ' Chassi
                            oVeiculoEDConsulta = New SELTETOR.CdvVeiculoSoapWS.veiculoED With {.txtChassi = sPlacaAux}

                        ElseIf (sPlacaAux.Length < 7) AndAlso (CCdvGen.VerificaFormatoPlacaAntiga(sPlacaAux) = True) Then
                            'Padrão Antigo
                            oVeiculoEDConsulta = New SELTETOR.CdvVeiculoSoapWS.veiculoED With {.txtPlaca = sPlacaAux}
                        Else
                            Me.placaLimpar()
                            Exit Sub
                        End If

                        Try
                            ' Restrictions are checked only when not filling. Any service
                            ' exception becomes the row's error and ends the handler; Finally
                            ' still resets the search flag.
                            oVeiculoED = CCdvGen.registraVeiculo(oVeiculoEDConsulta)

                            If Not m_MontandoDetalhes Then
                                tiposRestricao = CCdvGen.verificaRestricoesVeiculo(oVeiculoED, tiposRestricao1)
                            End If
                        Catch ex0 As Exception
                            AddError(ex0.Message)
                            Exit Sub
                        End Try

                        ' The checks run in order and stop at the first failure; the numbers 1 to
                        ' 3 tell whether the vehicle, its model or its brand was missing. A year
                        ' of 0, or one not marked as specified, is rejected separately.
                        If oVeiculoED Is Nothing Then
                            AddError("Veículo Não Encontrado (1).")

                        ElseIf oVeiculoED.modelo Is Nothing Then
                            AddError("Veículo Não Encontrado (2).")

                        ElseIf oVeiculoED.modelo.marcaED Is Nothing Then
                            AddError("Veículo Não Encontrado (3).")

                        ElseIf (oVeiculoED.anoModelo = 0L) Or (oVeiculoED.anoModeloSpecified = False) Then
                            AddError("Veículo Não Possui Ano Modelo.")

                        Else
                            ' Stores the plate text untrimmed, unlike sPlacaAux used for the
                            ' lookup.
                            m_sPlaca = DirectCast(sender.parent, PlacaTextCell).Placa
                            m_placaInformada = True

                            ' Radio value 1 accepts only vehicles whose situation is Baixado; any
                            ' other situation flags an error, locks the five detail cells and
                            ' exits.
                            If m_iSelValue = 1 Then
                                If oVeiculoED.codSituacao <> tpSituacaoVeiculo.Baixado Then
                                    AddError("Veículo em situação Inválida.")
                                    travarCampos(True)
                                    Exit Sub
                                End If
                                m_bHasError = False
                            Else
                                ' The array is read at slots 0 to 2, so a non-empty result is
                                ' expected to hold at least three entries. Slot 0 holding Alerta
                                ' shows the text gathered in tiposRestricao1; slot 1 or slot 2
                                ' holding a contact restriction flags a blocking error. While
                                ' filling, the array stays Nothing and this block is skipped.
                                If tiposRestricao IsNot Nothing Then
                                    If tiposRestricao.Length > 0 Then
                                        'Mostra os AVISOS.
                                        If tiposRestricao(0) = tipoRestricoes.Alerta Then
                                            MsgBox(tiposRestricao1.ToString(), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Pesquisar Veículo")
                                        End If

                                        'Verifica os ERROS para bloquear a inclusão do veículo.
                                        If tiposRestricao(1) = tipoRestricoes.ContatarCRVA Then
                                            AddError("VEÍCULO COM IMPEDIMENTOS DE CADASTRAMENTO. " & CCdvGen.EnumDescription(tipoRestricoes.ContatarCRVA))
                                            m_bHasError = True
                                        ElseIf tiposRestricao(2) = tipoRestricoes.ContatarDIVDES Then
                                            AddError("VEÍCULO COM IMPEDIMENTOS DE CADASTRAMENTO. " & CCdvGen.EnumDescription(tipoRestricoes.ContatarDIVDES))
                                            m_bHasError = True
                                        Else
                                            m_bHasError = False
                                        End If
                                    End If
                                End If
                            End If

                            ' Type, brand and model are loaded from the found vehicle's model,
                            ' locked, and their ids stored for the matching read-only properties.
                            TipoVeiculo.CarregaTpVeiculo(oVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo)
                            TipoVeiculo.Locked = True
                            m_codTipoVeiculo = oVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo

                            Marca.CarregaMarca(oVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo, oVeiculoED.modelo.marcaED.nroIntMarca)
                            Marca.Locked = True
                            m_nroIntMarca = oVeiculoED.modelo.marcaED.nroIntMarca

                            Modelo.CarregaModelo(oVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo, oVeiculoED.modelo.marcaED.nroIntMarca, oVeiculoED.modelo.nroIntModelo)
                            Modelo.Locked = True
                            m_nroIntModelo = oVeiculoED.modelo.nroIntModelo

                            Me.DataInclusao.Lock(True)

                            ' The year list is replaced by the single year of the vehicle and
                            ' locked; the year is known to be positive here, since 0 was rejected
                            ' above.
                            If oVeiculoED.anoModelo > 0 Then

                                Ano.Clear()
                                Ano.AddItem(New SELTETOR.CdvVeiculoSoapWS.veiculoED With {.anoModelo = oVeiculoED.anoModelo})
                                Ano.Value = oVeiculoED.anoModelo
                                Ano.Locked = True
                                m_anoModelo = oVeiculoED.anoModelo

                            End If

                            ' Carrega os dados do veículo
                            m_VeiculoED = oVeiculoED
                        End If

                        ' Any error flagged above stops the handler before the model year is
                        ' registered.
                        If m_bHasError Then Exit Sub

                        If oVeiculoED.anoModelo > 0 Then
                            Dim oModeloSoapClient As SELTETOR.CdvModeloSoapWS.ModeloSoapClient
                            oModeloSoapClient = CCdvGen.CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient))
                            Dim CodCredenciado As String

                            ' CodCredenciado comes from the owner's invoice when CDVLogado is
                            ' False on the invoice-items grid, is Nothing when CDVLogado is False
                            ' on other grids, and otherwise comes from the server session's
                            ' Cliente.
                            If CCdvGen.CDVLogado = False And Me.m_CdvTVGOriginario = "CdvTVGNFItens" Then
                                CodCredenciado = CType(m_Owner, CdvTVGItensNF).NotaFiscalED.codCredenciado
                            Else
                                CodCredenciado = IIf(CCdvGen.CDVLogado = False, Nothing, NorteNix.Servidor.FunServ.getMTM.Cliente)
                            End If

                            Dim oModeloAnoEdTmp = New SELTETOR.CdvModeloSoapWS.modeloAnoED With {.codCredenciado = CodCredenciado, .anoSpecified = True, .ano = oVeiculoED.anoModelo, .modelo = New SELTETOR.CdvModeloSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = oVeiculoED.modelo.nroIntModelo, .marcaED = New SELTETOR.CdvModeloSoapWS.marcaED With {.nroIntMarcaSpecified = True, .nroIntMarca = oVeiculoED.modelo.marcaED.nroIntMarca}}}
                            ' The model-year record returned by the service is kept and exposed
                            ' through ModeloAnoED.
                            m_ModeloAnoED = oModeloSoapClient.incluiModeloAno(oModeloAnoEdTmp)
                        End If

                        m_nroIntComponente = 0
                        ' Radio value 2 unlocks and loads the component list for the vehicle's
                        ' type and unlocks the inclusion date; every other value falls to the
                        ' certificate check below.
                        If m_iSelValue = 2 Then ' Desmonte de Veículo
                            Componente.Locked = False
                            If Not m_MontandoDetalhes Then
                                MontandoDetalhes = True
                                DesabilitaComponente(False)
                                MontandoDetalhes = False
                            End If
                            Componente.MontaLista(oVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo)
                            DataInclusao.Lock(False)

                        Else
                            If Not m_MontandoDetalhes Then
                                ' A vehicle not authorized by the Calmetec needs a certidão de
                                ' baixa when the invoice's acquisition date is on or after
                                ' CdvDataExigeCertidao. Without an acquisition date, the
                                ' emission date is compared instead. The returned vehicle
                                ' replaces m_VeiculoED, and that value is Nothing if the form
                                ' failed or was disposed.
                                If Not oVeiculoED.indAutorizadoCalmetec.Equals("S") Then
                                    ' Se a nota for a partir da data de exigência, cadastra certidão de baixa.
                                    If Owner.NotaFiscalED.dthAquisicaoSpecified And _
                                        CDate(Owner.NotaFiscalED.dthAquisicao.ToString) >= CDate(CdvPropriedades.CdvDataExigeCertidao) Then
                                        ' Runs when the acquisition date is specified and falls on
                                        ' or after the requirement date.
                                        m_VeiculoED = cadastrarCertidaoBaixa(oVeiculoED.nroIntVeiculo)
                                    Else
                                        If Not Owner.NotaFiscalED.dthAquisicaoSpecified And _
                                            Owner.NotaFiscalED.dthEmissaoSpecified And _
                                            CDate(Owner.NotaFiscalED.dthEmissao.ToString) >= CDate(CdvPropriedades.CdvDataExigeCertidao) Then
                                            m_VeiculoED = cadastrarCertidaoBaixa(oVeiculoED.nroIntVeiculo)
                                        End If
                                    End If

                                End If
                            End If
                        End If

                    Else
                        ' A plate already used on another row of the same owner flags an error and
                        ' locks the detail cells.
                        AddError("Placa Já Informada.")
                        travarCampos(True)
                    End If

                Else
                    ' Empty text or zero length resets the row and reloads the type list.
                    Me.placaLimpar()
                    Me.TipoVeiculo.MontaLista()
                End If
            End If

            m_bPesquisandoPlaca = False

        Catch pc_ex As Exception
            Throw New Exception(pc_ex.Message, pc_ex)
        Finally
            m_bPesquisandoPlaca = False
        End Try
    End Sub

    ''' <summary>
    ''' The form takes the vehicle number; a form already disposed after construction yields Nothing
    ''' without being shown. Otherwise it is shown through the shared ShowForm helper and its
    ''' veiculoED is returned. Exceptions are reported through TrataErro and yield Nothing rather
    ''' than propagating.
    ''' </summary>
    Private Function cadastrarCertidaoBaixa(ByVal nroIntVeiculo As Integer) As CdvVeiculoSoapWS.veiculoED
        Try
            Dim frmcertidao As New FrmCertidaoBaixa(nroIntVeiculo)
            If Not frmcertidao.IsDisposed Then

                NorteNix.Util.FunGen.ShowForm(frmcertidao, True)

                Return frmcertidao.veiculoED
            Else
                Return Nothing
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Applies one lock state to the type, brand, model, year and component cells; each of these
    ''' cells must exist.
    ''' </summary>
    Private Sub travarCampos(ByVal bTravar As Boolean)
        Me.TipoVeiculo.Locked = bTravar
        Me.Marca.Locked = bTravar
        Me.Modelo.Locked = bTravar
        Me.Ano.Locked = bTravar
        Me.Componente.Locked = bTravar
    End Sub


    ''' <summary>
    ''' Sets m_MontandoDetalhes for its whole run, so the change handlers fired by clearing cells
    ''' skip their cascades; the Catch resets it as well. By default it clears every detail cell and
    ''' stored id. With bApenasPlaca set, it does so only for radio value 2.
    ''' </summary>
    Private Sub placaLimpar(Optional bApenasPlaca As Boolean = False)
        Try
            m_MontandoDetalhes = True

            If Not bApenasPlaca Then
                CType(Me.Controls.Item(3), TipoVeiculoCell).Desmarca()
                DesabilitaMarca(True)
                DesabilitaModelo(True)
                DesabilitaAno(True)
                DesabilitaComponente(True)
                ' Resets the inclusion date cell at position 8 to today, formatted as
                ' day/month/year.
                CType(Me.Controls.Item(8), DataIncluscaoCell).Valor = Date.Now.ToString("dd/MM/yyyy")

                m_nroIntMarca = 0
                m_nroIntModelo = 0
                m_anoModelo = 0
                m_codTipoVeiculo = 0
                m_ModeloAnoED = Nothing
                m_VeiculoED = Nothing
                ' For radio value 2 the type and date cells stay editable, so the user can fill
                ' the row by hand.
                If Me.SelValue = 2 Then
                    CType(Me.Controls.Item(3), TipoVeiculoCell).Locked = False
                    CType(Me.Controls.Item(8), DataIncluscaoCell).Lock(False)
                End If
            Else
                If Me.SelValue = 2 Then
                    CType(Me.Controls.Item(3), TipoVeiculoCell).Desmarca()
                    DesabilitaMarca(True)
                    DesabilitaModelo(True)
                    DesabilitaAno(True)
                    DesabilitaComponente(True)
                    CType(Me.Controls.Item(8), DataIncluscaoCell).Valor = Date.Now.ToString("dd/MM/yyyy")

                    m_nroIntMarca = 0
                    m_nroIntModelo = 0
                    m_anoModelo = 0
                    m_codTipoVeiculo = 0
                    m_ModeloAnoED = Nothing
                    m_VeiculoED = Nothing
                    CType(Me.Controls.Item(3), TipoVeiculoCell).Locked = False
                    CType(Me.Controls.Item(8), DataIncluscaoCell).Lock(False)
                End If
            End If

            ' The line-selection cell at position 9 is re-enabled and the stored vehicle dropped
            ' in both paths, so PlacaVeiculo returns empty afterwards.
            CType(Me.Controls.Item(9), LineSelectionCell).Enabled = True
            m_placaInformada = False
            m_VeiculoED = Nothing
            m_MontandoDetalhes = False


        Catch pl_ex As Exception
            m_MontandoDetalhes = False
            Throw New Exception(pl_ex.Message, pl_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ignored until the owner is loaded and while a plate search is running. Foreign rows unlock
    ''' brand, model and year as free-text dropdowns, with the brand list built for the chosen type.
    ''' Domestic rows react only when no vehicle was found by plate.
    ''' </summary>
    Public Sub TpVeiculoChanged(ByVal TpVeiculoED As CdvTipoVeiculoSoapWS.tipoVeiculoED)
        Try
            If m_Owner.Loaded And Not m_bPesquisandoPlaca Then
                If m_Estrangeiro Then
                    m_codTipoVeiculo = TpVeiculoED.codTipoVeiculo
                    Me.Marca.Locked = False
                    Marca.MontaLista(m_codTipoVeiculo)
                    Marca.SetDropDownStyle(ComboBoxStyle.DropDown)
                    Me.Modelo.Locked = False
                    Me.Modelo.SetDropDownStyle(ComboBoxStyle.DropDown)
                    Me.Ano.Locked = False
                    Me.Ano.SetDropDownStyle(ComboBoxStyle.DropDown)
                Else
                    If m_VeiculoED Is Nothing Then
                        ' Brand at position 4 precedes component at position 7 in Controls, so the
                        ' component list is built with the type code just stored. The component id
                        ' is reset on each pass. Type code 0 empties and locks the brand instead
                        ' of loading it.
                        For Each oControl In Controls
                            m_nroIntComponente = 0
                            If TypeOf oControl Is MarcaCell Then
                                m_codTipoVeiculo = TpVeiculoED.codTipoVeiculo
                                If m_codTipoVeiculo > 0 Then
                                    m_MontandoDetalhes = True
                                    CType(oControl, MarcaCell).Locked = False
                                    ' CarregamentoCompleto picks MontaLista_Local when set and
                                    ' MontaLista otherwise; the same switch appears in the
                                    ' handlers below.
                                    If ListasEstaticas.CarregamentoCompleto Then
                                        CType(oControl, MarcaCell).MontaLista_Local(m_codTipoVeiculo)
                                    Else
                                        CType(oControl, MarcaCell).MontaLista(m_codTipoVeiculo)
                                    End If
                                    m_MontandoDetalhes = False
                                Else
                                    DesabilitaMarca(True)
                                End If
                            ElseIf TypeOf oControl Is ComponenteCell Then
                                m_MontandoDetalhes = True
                                CType(oControl, ComponenteCell).Locked = False
                                If ListasEstaticas.CarregamentoCompleto Then
                                    CType(oControl, ComponenteCell).MontaLista_Local(m_codTipoVeiculo)
                                Else
                                    CType(oControl, ComponenteCell).MontaLista(m_codTipoVeiculo)
                                End If
                                m_MontandoDetalhes = False
                            ElseIf TypeOf oControl Is ModeloCell Then
                                DesabilitaModelo(True)
                            ElseIf TypeOf oControl Is AnoCell Then
                                DesabilitaAno(True)
                            End If
                        Next
                    End If
                End If
            End If

        Catch tv_ex As Exception
            Throw New Exception(tv_ex.Message, tv_ex)
        End Try
    End Sub

    Private m_nroIntMarca As Integer
    ''' <summary>
    ''' Runs only when the owner is loaded, no plate search is active and no vehicle was found. A
    ''' brand with a positive id unlocks and loads the model list for the type and brand; a missing
    ''' brand or id 0 empties and locks the model.
    ''' </summary>
    Public Sub MarcaChanged(ByVal TpVeiculoED As CdvTipoVeiculoSoapWS.tipoVeiculoED, ByVal MarcaED As CdvMarcaSoapWS.marcaVO)
        Try
            If m_Owner.Loaded And Not m_bPesquisandoPlaca Then
                If m_VeiculoED Is Nothing Then
                    For Each oControl In Controls
                        If TypeOf oControl Is ModeloCell Then
                            If (Not MarcaED Is Nothing) AndAlso (MarcaED.nroIntMarca > 0) Then
                                m_nroIntMarca = MarcaED.nroIntMarca
                                m_MontandoDetalhes = True
                                CType(oControl, ModeloCell).Locked = False
                                If ListasEstaticas.CarregamentoCompleto Then
                                    CType(oControl, ModeloCell).MontaLista_Local(TpVeiculoED.codTipoVeiculo, MarcaED.nroIntMarca)
                                Else
                                    CType(oControl, ModeloCell).MontaLista(TpVeiculoED.codTipoVeiculo, MarcaED.nroIntMarca)
                                End If
                                m_MontandoDetalhes = False
                            Else
                                DesabilitaModelo(True)
                            End If
                        End If
                    Next
                End If
            End If

        Catch mc_ex As Exception
            Throw New Exception(mc_ex.Message, mc_ex)
        End Try
    End Sub

    Private m_nroIntModelo As Integer
    ''' <summary>
    ''' Unlike the handlers above, this one does not check for an active plate search. It writes the
    ''' type code into the ModeloED object it receives, so the caller's object is changed, and
    ''' rebuilds the year list for that model.
    ''' </summary>
    Public Sub ModeloChanged(ByVal TpVeiculoED As CdvTipoVeiculoSoapWS.tipoVeiculoED, ByVal ModeloED As CdvModeloSoapWS.modeloVO)
        Try
            If m_Owner.Loaded Then
                If m_VeiculoED Is Nothing Then
                    For Each oControl In Controls
                        If TypeOf oControl Is AnoCell Then
                            m_MontandoDetalhes = True
                            m_nroIntModelo = ModeloED.nroIntModelo
                            ModeloED.codTipoVeiculoSpecified = True
                            ModeloED.codTipoVeiculo = TpVeiculoED.codTipoVeiculo
                            CType(oControl, AnoCell).Clear()
                            CType(oControl, AnoCell).HabilitaAno(True, ModeloED)
                            m_MontandoDetalhes = False
                        End If
                    Next
                End If
            End If

        Catch mc_ex As Exception
            Throw New Exception(mc_ex.Message, mc_ex)
        End Try
    End Sub

    Private m_nroIntComponente As Integer
    Private m_iQtdMaxima As Integer
    ''' <summary>
    ''' Clears the row error, then reads the selected component and, for radio value 2 only, its
    ''' maximum permitted quantity. The filling flag is saved and restored rather than cleared, so a
    ''' call made during filling leaves it set, and validation runs only outside filling.
    ''' </summary>
    Public Sub ComponenteChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Me.ClearError()
            m_nroIntComponente = 0
            m_iQtdMaxima = 0

            If Controls.Count > 7 Then
                Dim bMontandoAnterior As Boolean = m_MontandoDetalhes
                m_MontandoDetalhes = True
                m_nroIntComponente = CType(sender, ComponenteCell).Value

                If Not DirectCast(sender, ComponenteCell).SelectedItem Is Nothing AndAlso m_iSelValue = 2 Then
                    m_iQtdMaxima = CType(DirectCast(sender, ComponenteCell).SelectedItem, SELTETOR.CdvComponenteSoapWS.componenteVO).qtdMaxPermitida
                End If

                m_MontandoDetalhes = bMontandoAnterior
            End If

            If Not m_MontandoDetalhes Then ValidarQtdMaxima()

        Catch cc_ex As Exception
            Throw New Exception(cc_ex.Message, cc_ex)
        End Try
    End Sub

    Public ReadOnly Property Acoplada() As Boolean
        Get
            Acoplada = m_rowAcoplada
        End Get
    End Property

    Public ReadOnly Property DerivadaPrincipal() As Boolean
        Get
            DerivadaPrincipal = m_bDerivadaPrincipal
        End Get
    End Property

    Public ReadOnly Property Checkable() As Boolean
        Get
            Checkable = m_Checkable
        End Get
    End Property

    ''' <summary>
    ''' iCheckCol is a zero-based cell position, and -1 means the row's own check column. Returns
    ''' False when that cell is neither a selection nor a quantity checkbox.
    ''' </summary>
    Public ReadOnly Property Checked(Optional iCheckCol As Integer = -1) As Boolean
        Get
            Dim iCol = If(iCheckCol < 0, m_CheckCol, iCheckCol)

            If Not Controls Is Nothing Then
                If TypeOf Controls.Item(iCol) Is LineSelectionCell Then
                    With DirectCast(Controls.Item(iCol), LineSelectionCell)
                        Return .Checked
                    End With
                ElseIf TypeOf Controls.Item(iCol) Is QuantidadeCell Then
                    With DirectCast(Controls.Item(iCol), QuantidadeCell)
                        Return .Checked
                    End With
                End If
            End If
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Counts checked rows among direct children that are checkable; with three checkable children
    ''' of which two are checked this gives 2, while FilhasSelecionaveis gives 3.
    ''' </summary>
    Public ReadOnly Property FilhasSelecionadas() As Integer
        Get
            Dim iRetorno As Integer = 0

            If Not g_ChildRows Is Nothing Then
                If g_ChildRows.Count > 0 Then
                    For Each oRow As CdvTVGRow In g_ChildRows
                        If oRow.Checkable Then
                            If oRow.Checked() Then iRetorno += 1
                        End If
                    Next
                End If
            End If
            Return iRetorno
        End Get
    End Property

    Public ReadOnly Property FilhasSelecionaveis() As Integer
        Get
            Dim iRetorno As Integer = 0

            If Not g_ChildRows Is Nothing Then
                If g_ChildRows.Count > 0 Then
                    For Each oRow As CdvTVGRow In g_ChildRows
                        If oRow.Checkable Then
                            iRetorno += 1
                        End If
                    Next
                End If
            End If
            Return iRetorno
        End Get
    End Property

    Public ReadOnly Property ComponenteEDCompleto() As SELTETOR.CdvEstoqueSoapWS.componenteED
        Get
            Return m_componenteED
        End Get
    End Property

    ''' <summary>
    ''' The getter reads either checkbox cell type, while the setter writes only a selection cell
    ''' and requires at least three cells.
    ''' </summary>
    Public Property CheckEnabled() As Boolean
        Get
            If Not Controls Is Nothing Then
                If TypeOf Controls.Item(m_CheckCol) Is LineSelectionCell Then
                    With DirectCast(Controls.Item(m_CheckCol), LineSelectionCell)
                        Return .Enabled
                    End With
                ElseIf TypeOf Controls.Item(m_CheckCol) Is QuantidadeCell Then
                    With DirectCast(Controls.Item(m_CheckCol), QuantidadeCell)
                        Return .Enabled
                    End With
                End If
            End If
            Return False
        End Get
        Set(value As Boolean)
            If Not Controls Is Nothing AndAlso Controls.Count >= 3 AndAlso _
                Not Controls.Item(m_CheckCol) Is Nothing AndAlso _
                TypeOf Controls.Item(m_CheckCol) Is LineSelectionCell Then
                DirectCast(Controls.Item(m_CheckCol), LineSelectionCell).Enabled = value
            End If
        End Set
    End Property

    Private m_bnovoItemED As Boolean

    Public ReadOnly Property NovoItemED() As Boolean
        Get
            Return m_bnovoItemED
        End Get
    End Property

    Private m_bRemovido As Boolean
    Friend Property Removido() As Boolean
        Get
            Return m_bRemovido
        End Get
        Set(value As Boolean)
            m_bRemovido = value
        End Set
    End Property

    Private m_iNroIntNFItem As Long
    Public Property nroIntNFItem() As Long
        Get
            Return m_iNroIntNFItem
        End Get
        Set(iNroIntNF As Long)
            m_iNroIntNFItem = iNroIntNF
        End Set
    End Property


    Private m_iSelValue As Integer
    ''' <summary>
    ''' The setter writes the radio cell at position 1 and stores the value only when the row has
    ''' more than one cell. Values above 1 also set UnSelect on the cell. The handlers above treat 1
    ''' and 2 as distinct modes.
    ''' </summary>
    Public Property SelValue() As Integer
        Get
            Return m_iSelValue
        End Get
        Set(value As Integer)
            If Controls.Count > 1 Then
                CType(Controls.Item(1), RadioSelectionCell).Value = value
                If value > 1 Then CType(Controls.Item(1), RadioSelectionCell).UnSelect = True
                m_iSelValue = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the line-selection cell at position 9; rows with ten cells or fewer report
    ''' False and ignore writes.
    ''' </summary>
    Public Property IsGenerico() As Boolean
        Get
            If Controls.Count > 9 Then Return CType(Controls.Item(9), LineSelectionCell).Checked
            Return False
        End Get
        Set(value As Boolean)
            If Controls.Count > 9 Then CType(Controls.Item(9), LineSelectionCell).Checked = value
        End Set
    End Property

    Public Property MontandoDetalhes() As Boolean
        Get
            Return m_MontandoDetalhes
        End Get
        Set(value As Boolean)
            m_MontandoDetalhes = value
        End Set
    End Property

    ''' <summary>
    ''' Position 8 is also read by DataInclusaoValue, so which cast succeeds depends on the owner's
    ''' column layout.
    ''' </summary>
    Public Property QuantidadeValue() As Integer
        Get
            Dim iValue As Integer = 0

            If Controls.Count > 8 Then iValue = CType(Controls.Item(8), QuantidadeCell).Value

            Return iValue
        End Get
        Set(value As Integer)
            If Controls.Count > 8 Then CType(Controls.Item(8), QuantidadeCell).Value = value
        End Set
    End Property

    Public ReadOnly Property nroIntMarca() As Integer
        Get
            Return m_nroIntMarca
        End Get
    End Property

    Public ReadOnly Property nroIntModelo() As Integer
        Get
            Return m_nroIntModelo
        End Get
    End Property

    Public ReadOnly Property nroIntComponente() As Integer
        Get
            Return m_nroIntComponente
        End Get
    End Property

    ''' <summary>
    ''' Converts the year cell's text to Integer; empty text gives 0, and non-numeric text fails the
    ''' conversion.
    ''' </summary>
    Public ReadOnly Property TextAno() As Integer
        Get
            Dim iValue As Integer = 0
            If Controls.Count > 6 Then
                If Not CType(Controls.Item(6), AnoCell).ValueText = String.Empty Then
                    iValue = CType(Controls.Item(6), AnoCell).ValueText
                End If
            End If
            Return iValue
        End Get
    End Property

    Private m_anoModelo As Integer
    Private m_codTipoVeiculo As Integer
    Public ReadOnly Property CodTpVeiculo() As Integer
        Get
            Return m_codTipoVeiculo
        End Get
    End Property

    Public Property QtdMaxima() As Integer
        Get
            Return m_iQtdMaxima
        End Get
        Set(value As Integer)
            m_iQtdMaxima = value
        End Set
    End Property

    Private m_placaInformada As Boolean = False
    Public ReadOnly Property PlacaInformada() As Boolean
        Get
            Return m_placaInformada
        End Get
    End Property

    Private m_bLocked As Boolean = False
    Public ReadOnly Property Locked() As Boolean
        Get
            Return m_bLocked
        End Get
    End Property

    Private m_VeiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED
    Public Property VeiculoEDPlaca() As SELTETOR.CdvVeiculoSoapWS.veiculoED
        Get
            Return m_VeiculoED
        End Get
        Set(value As SELTETOR.CdvVeiculoSoapWS.veiculoED)
            m_VeiculoED = value
        End Set
    End Property

    Private m_ModeloAnoED As CdvModeloSoapWS.modeloAnoED
    Public Property ModeloAnoED() As CdvModeloSoapWS.modeloAnoED
        Get
            Return m_ModeloAnoED
        End Get
        Set(value As CdvModeloSoapWS.modeloAnoED)
            m_ModeloAnoED = value
        End Set
    End Property

    Public m_sPlaca As String = String.Empty
    Public ReadOnly Property PlacaVeiculo() As String
        Get
            ' Only after a successful lookup; returns the plate stored on the found vehicle, not
            ' the typed text held in m_sPlaca.
            If m_placaInformada AndAlso Not m_VeiculoED Is Nothing Then
                Return m_VeiculoED.txtPlaca
            Else
                Return String.Empty
            End If
        End Get
    End Property

    Private m_componenteEDReduz As New CdvComponenteSoapWS.componenteHierarquicoVO
    Public ReadOnly Property ComponenteEDReduz() As CdvComponenteSoapWS.componenteHierarquicoVO
        Get
            Return m_componenteEDReduz
        End Get
    End Property

    Private m_ValoresColunas As New List(Of ValorCelula)

    Public ReadOnly Property ValorTotalSelecionado() As Integer
        Get
            ' Sums QtdSelecionada over all stored values; with 2 and 3 it returns 5, and with no
            ' values Nothing converts to 0.
            Return If(m_ValoresColunas.Count = 0, Nothing, m_ValoresColunas.Sum(Function(valor) valor.QtdSelecionada))
        End Get
    End Property

    Public ReadOnly Property Valores() As List(Of ValorCelula)
        Get
            Return m_ValoresColunas
        End Get
    End Property

    Public Property DataInclusaoValue() As String
        Get
            If Controls.Count > 8 Then Return CType(Controls.Item(8), DataIncluscaoCell).Value

            Return String.Empty
        End Get
        Set(value As String)
            If Controls.Count > 8 Then CType(Controls.Item(8), DataIncluscaoCell).Value = value
        End Set
    End Property

    Public Sub SelectionChanged(ByVal value As Integer, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Replaces the component list with one item built from the arguments and selects it;
    ''' m_nroIntComponente is not written here, unlike the ids in SetaMarca and SetaModelo.
    ''' </summary>
    Public Sub SetaComponente(ByVal iNroComponente As Integer, ByVal sNome As String)
        Try
            If Controls.Count > 7 Then
                CType(Controls.Item(7), ComponenteCell).Clear()

                With CType(Controls.Item(7), ComponenteCell)
                    Dim moComponenteVO As New CdvComponenteSoapWS.componenteVO

                    moComponenteVO.nroIntComponente = iNroComponente
                    moComponenteVO.nomeComponente = sNome
                    .AddItem(moComponenteVO)
                End With

                CType(Controls.Item(7), ComponenteCell).Value = iNroComponente

            End If

        Catch sc_ex As Exception
            Throw New Exception(sc_ex.Message, sc_ex)
        End Try
    End Sub

    ''' <summary>
    ''' The year list becomes the single given year, selected; m_anoModelo is left as it is.
    ''' </summary>
    Public Sub SetaAno(ByVal lAno As Long)
        Try
            If Controls.Count > 6 Then
                CType(Controls.Item(6), AnoCell).Clear()
                CType(Controls.Item(6), AnoCell).AddItem(New SELTETOR.CdvVeiculoSoapWS.veiculoED With {.anoModelo = lAno})
                CType(Controls.Item(6), AnoCell).Value = lAno
            End If

        Catch sa_ex As Exception
            Throw New Exception(sa_ex.Message, sa_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the brand list with one item, selects it and stores its id for nroIntMarca.
    ''' </summary>
    Public Sub SetaMarca(ByVal nroIntMarca As Integer, ByVal sNome As String)
        Try
            If Controls.Count > 4 Then
                CType(Controls.Item(4), MarcaCell).Clear()

                With CType(Controls.Item(4), MarcaCell)
                    Dim moMarcaVO As New CdvMarcaSoapWS.marcaVO

                    moMarcaVO.nomeMarca = sNome
                    moMarcaVO.nroIntMarca = nroIntMarca
                    .AddItem(moMarcaVO)
                End With

                CType(Controls.Item(4), MarcaCell).Value = nroIntMarca
                m_nroIntMarca = nroIntMarca
            End If

        Catch sm_ex As Exception
            Throw New Exception(sm_ex.Message, sm_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same as SetaMarca for the model cell at position 5, storing the id for nroIntModelo.
    ''' </summary>
    Public Sub SetaModelo(ByVal nroIntModelo As Integer, ByVal sNome As String)
        Try
            If Controls.Count > 5 Then
                CType(Controls.Item(5), ModeloCell).Clear()

                With CType(Controls.Item(5), ModeloCell)
                    Dim moModeloVO As New CdvModeloSoapWS.modeloVO

                    moModeloVO.nomeModelo = sNome
                    moModeloVO.nroIntModelo = nroIntModelo
                    .AddItem(moModeloVO)
                End With

                CType(Controls.Item(5), ModeloCell).Value = nroIntModelo
                m_nroIntModelo = nroIntModelo
            End If

        Catch sm_ex As Exception
            Throw New Exception(sm_ex.Message, sm_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the type by code without rebuilding its list, and stores the code for CodTpVeiculo.
    ''' </summary>
    Public Sub SetaTpVeiculo(ByVal iCodTPVeiculo As Integer)
        Try
            If Controls.Count > 3 Then
                CType(Controls.Item(3), TipoVeiculoCell).Value = iCodTPVeiculo
                m_codTipoVeiculo = iCodTPVeiculo
            End If

        Catch st_ex As Exception
            Throw New Exception(st_ex.Message, st_ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the value in the plate cell and locks it; m_placaInformada is not set, so PlacaVeiculo
    ''' stays empty.
    ''' </summary>
    Public Sub SetaPlacaChassi(ByVal sPlacaChassi As String)
        Try
            If Controls.Count > 2 Then
                m_sPlaca = sPlacaChassi
                CType(Controls.Item(2), PlacaTextCell).SetaPlacaChassi(sPlacaChassi)
                CType(Controls.Item(2), PlacaTextCell).Lock(True)
            End If

        Catch sp_ex As Exception
            Throw New Exception(sp_ex.Message, sp_ex)
        End Try
    End Sub

    ''' <summary>
    ''' The tree, radio and selection cells follow bStatus, except a selection cell in column 0,
    ''' which is left as it is. Plate, combo, quantity and date cells are locked whatever bStatus
    ''' is, so unlocking the line does not free them.
    ''' </summary>
    Public Sub LockLine(bStatus As Boolean)
        Try
            For Each oCtrl As Object In Controls
                If TypeOf oCtrl Is HierarquicalTreeViewCell Then
                    DirectCast(oCtrl, HierarquicalTreeViewCell).Locked(bStatus)

                ElseIf TypeOf oCtrl Is LineSelectionCell Then
                    If Not DirectCast(oCtrl, LineSelectionCell).Coluna = 0 Then
                        DirectCast(oCtrl, LineSelectionCell).Lock(bStatus)
                    End If

                ElseIf TypeOf oCtrl Is RadioSelectionCell Then
                    DirectCast(oCtrl, RadioSelectionCell).Locked(bStatus)

                ElseIf TypeOf oCtrl Is PlacaTextCell Then
                    DirectCast(oCtrl, PlacaTextCell).Lock(True)

                ElseIf TypeOf oCtrl Is BaseComboCell Then
                    DirectCast(oCtrl, BaseComboCell).Locked = True

                ElseIf TypeOf oCtrl Is QuantidadeCell Then
                    DirectCast(oCtrl, QuantidadeCell).Lock(True)

                ElseIf TypeOf oCtrl Is DataIncluscaoCell Then
                    DirectCast(oCtrl, DataIncluscaoCell).Lock(True)
                End If
            Next

            m_bLocked = bStatus

        Catch bp_ex As Exception
            Throw New Exception(bp_ex.Message, bp_ex)
        End Try
    End Sub

    ''' <summary>
    ''' For radio value 2 with a plate entered, a quantity above a nonzero maximum flags an error:
    ''' maximum 4 and quantity 5 give the error, while a maximum of 0 allows any quantity.
    ''' </summary>
    Private Sub ValidarQtdMaxima()
        Try
            If Not m_MontandoDetalhes Then
                ClearError()

                If Controls.Count > 8 Then
                    If m_iSelValue = 2 AndAlso PlacaInformada AndAlso QuantidadeValue > QtdMaxima Then
                        If QtdMaxima <> 0 Then AddError("Quantidade Informada Excede o Limite Máximo")
                    End If
                End If
            End If

        Catch vm_ex As Exception
            Throw New Exception(vm_ex.Message, vm_ex)
        End Try
    End Sub

    Private Sub HabilitaTpVeiculo()
        CType(Controls.Item(3), TipoVeiculoCell).Locked = False
        If ListasEstaticas.CarregamentoCompleto Then
            CType(Controls.Item(3), TipoVeiculoCell).MontaLista_Local()
        Else
            CType(Controls.Item(3), TipoVeiculoCell).MontaLista()
        End If
    End Sub

    ''' <summary>
    ''' Each of these helpers empties its cell, locks or unlocks it, and zeroes the stored id or
    ''' code that goes with it, so reading properties after a reset gives 0.
    ''' </summary>
    Private Sub DesabilitaTpVeiculo(bLock As Boolean)
        CType(Controls.Item(3), TipoVeiculoCell).Clear()
        CType(Controls.Item(3), TipoVeiculoCell).Locked = bLock
        m_codTipoVeiculo = 0
    End Sub

    Private Sub DesabilitaMarca(bLock As Boolean)
        CType(Controls.Item(4), MarcaCell).Clear()
        CType(Controls.Item(4), MarcaCell).Locked = bLock
        m_nroIntMarca = 0
    End Sub

    Private Sub DesabilitaModelo(bLock As Boolean)
        CType(Controls.Item(5), ModeloCell).Clear()
        CType(Controls.Item(5), ModeloCell).Locked = bLock
        m_nroIntModelo = 0
    End Sub

    Private Sub DesabilitaAno(bLock As Boolean)
        CType(Controls.Item(6), AnoCell).Clear()
        CType(Controls.Item(6), AnoCell).Locked = bLock
        m_anoModelo = 0
    End Sub

    Private Sub DesabilitaComponente(bLock As Boolean)
        CType(Controls.Item(7), ComponenteCell).Clear()
        CType(Controls.Item(7), ComponenteCell).Locked = bLock
        m_nroIntComponente = 0
    End Sub

End Class
