' Draws the tree column of a hierarchical grid row as a Panel holding a caption label, at most one
' 20-pixel plus, minus or line icon, and any number of flat connector icons placed by position.
' Icon types map to bitmap resources, and plus/minus icons remember their opposite image. Clicking
' such an icon swaps the images, toggles the owning row, shifts every later row by the height of
' its children and asks the enclosing CdvTVGDesmonte to refresh. TreeViewIconTab, the right edge
' of the cell's icon, is read by child rows to indent their own icon and caption.
Option Explicit On

Public Class HierarquicalTreeViewCell
    Inherits Panel

    ' ------------------------------
    ' Icons
    ' ------------------------------
    Private Shared Function SelectImg(ByVal iIconStyle As TVGIconType) As Bitmap
        Try
            ' Maps each icon type to its bitmap resource. None and any unlisted value give
            ' Nothing, which leaves an icon panel with no image.
            Select Case iIconStyle
                Case TVGIconType.Bottom
                    Return My.Resources.LineBottom
                Case TVGIconType.Branch
                    Return My.Resources.LineBranch
                Case TVGIconType.Flat
                    Return My.Resources.LineFlat
                Case TVGIconType.Minus
                    Return My.Resources.Minus
                Case TVGIconType.MinusBottom
                    Return My.Resources.MinusBottom
                Case TVGIconType.MinusBranch
                    Return My.Resources.MinusBranch
                Case TVGIconType.MinusTop
                    Return My.Resources.MinusTop
                Case TVGIconType.Plus
                    Return My.Resources.Plus
                Case TVGIconType.PlusBottom
                    Return My.Resources.PlusBottom
                Case TVGIconType.PlusBranch
                    Return My.Resources.PlusBranch
                Case TVGIconType.PlusTop
                    Return My.Resources.PlusTop
                Case TVGIconType.Top
                    Return My.Resources.LineTop
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Shared Function SwapIconType(ByVal iIconType As TVGIconType) As TVGIconType
        ' Pairs each plus form with the minus form of the same shape and back again; for example,
        ' PlusBranch maps to MinusBranch. Line types and None map to None, whose image is Nothing,
        ' so those icons never get a swap image and ignore clicks.
        Select Case iIconType
            Case TVGIconType.Plus
                Return TVGIconType.Minus
            Case TVGIconType.Minus
                Return TVGIconType.Plus
            Case TVGIconType.PlusBottom
                Return TVGIconType.MinusBottom
            Case TVGIconType.MinusBottom
                Return TVGIconType.PlusBottom
            Case TVGIconType.PlusBranch
                Return TVGIconType.MinusBranch
            Case TVGIconType.MinusBranch
                Return TVGIconType.PlusBranch
            Case TVGIconType.PlusTop
                Return TVGIconType.MinusTop
            Case TVGIconType.MinusTop
                Return TVGIconType.PlusTop
            Case Else
                Return TVGIconType.None
        End Select
    End Function

    Private Function SetIcon(ByVal iIconType As TVGIconType, ByVal iLeft As Integer, ByVal iRowIndex As Integer) As TreeViewIcon
        Try
            ' The type is recorded before the icon is created. A cell given a Bottom icon in the
            ' constructor therefore takes the replace branch in ChangeIcon later.
            m_iIconType = iIconType

            Return New TreeViewIcon(Me, iRowIndex, iLeft, SelectImg(m_iIconType))
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    Private Class TreeViewLabel
        Inherits Label

        Public Sub New(ByVal ParentCell As HierarquicalTreeViewCell, ByVal iRowIndex As Integer, ByVal sText As String)
            Try
                With Me
                    .Name = "TreeViewLabel_" & iRowIndex.ToString("D6")
                    .Top = 0
                    ' The label starts at the cell's own Left inside the cell. When the
                    ' grandparent row has an icon tab, the label moves further right by that tab
                    ' plus 20, the width of the Bottom icon this cell places at the tab.
                    .Left = ParentCell.Left
                    ' This reads the cell's ParentRow, so the cell constructor has to store it
                    ' before creating the label.
                    If ParentCell.ParentRow IsNot Nothing AndAlso ParentCell.ParentRow.ParentRow IsNot Nothing Then
                        If ParentCell.ParentRow.ParentRow.TreeViewIconTab > 0 Then
                            .Left = .Left + ParentCell.ParentRow.ParentRow.TreeViewIconTab + 20
                        End If
                    End If
                    .Height = ParentCell.Height
                    ' Width is whatever the cell leaves to the right of the label's start.
                    ' Anchoring left and right keeps that gap as the cell resizes, and
                    ' AutoEllipsis shortens long captions.
                    .Width = ParentCell.Width - .Left
                    .TextAlign = ContentAlignment.MiddleLeft
                    .AutoEllipsis = True
                    .AutoSize = False
                    .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                    .Text = sText
                    .Parent = ParentCell
                End With
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
    End Class

    Private Class TreeViewIcon
        Inherits Panel

        ''' <summary>
        ''' The alternate image: the other state of a plus/minus icon, or Nothing for line icons.
        ''' It trades places with BackgroundImage on every click.
        ''' </summary>
        Private imgTrocaIcon As System.Drawing.Image

        Public Sub New(ByVal ParentCell As HierarquicalTreeViewCell, ByVal iRowIndex As Integer, ByVal iLeft As Integer, ByVal imgIcon As System.Drawing.Image, _
                       Optional ByVal iIconIndex As Integer = 0)
            Try
                With Me
                    ' Row and icon index are padded to six and two digits; row 7 with flat icon 3
                    ' gives TreeViewIcon_000007_03.
                    .Name = "TreeViewIcon_" & iRowIndex.ToString("D6") & "_" & iIconIndex.ToString("D2")
                    .Top = 0
                    .Left = iLeft
                    .Height = 20
                    .Width = 20
                    .BackgroundImage = imgIcon
                    imgTrocaIcon = Nothing
                    .Parent = ParentCell
                End With
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub


        ''' <summary>
        ''' Stores the opposite image of the given type; the BackgroundImage currently shown is not
        ''' changed here.
        ''' </summary>
        Public Sub SetSwapIcon(ByVal iIconType As TVGIconType)
            imgTrocaIcon = SelectImg(SwapIconType(iIconType))
        End Sub

        Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
            MyBase.OnClick(e)

            ' Only plus/minus icons respond, since only they have a swap image. Swapping the two
            ' images on each click keeps the icon matching the row's current state.
            If imgTrocaIcon IsNot Nothing Then
                ' Swap icons
                Dim tmpImage As Image = Me.BackgroundImage
                Me.BackgroundImage = imgTrocaIcon
                imgTrocaIcon = tmpImage

                ' get parent row object and toggle
                ' indicating that this row was toggled
                Dim pRow As CdvTVGRow = TryCast(Me.Parent.Parent, CdvTVGRow)
                If pRow IsNot Nothing Then
                    pRow.Toggle()
                    ' get GeneralPanel control and start to adjust positions of child elements after the row selected in the toggle...
                    Dim oPanel As Control = pRow.Parent
                    ' The shift is the toggled row's direct child count times its height; 3
                    ' children at 20 pixels move each later row by 60.
                    Dim RowHeight As Integer = pRow.ChildRows.Count * pRow.Height
                    Dim bFind As Boolean
                    ' Every control in the row container is treated as a CdvTVGRow, and the
                    ' Controls order is taken as top-to-bottom order. Only rows after this one
                    ' move: up if the toggle left the row collapsed, down if it expanded it.
                    For Each c As CdvTVGRow In oPanel.Controls
                        If bFind Then
                            ' Colapsada is read after Toggle, so it already reflects the new
                            ' state.
                            If pRow.Colapsada Then
                                c.Top = c.Top - RowHeight
                            Else
                                c.Top = c.Top + RowHeight
                            End If
                        End If

                        If c Is Me.Parent.Parent Then
                            bFind = True
                        End If
                    Next

                    '... in last update, redraw it!
                    Dim oTVGDesm As CdvTVGDesmonte = TryCast(Me.Parent.Parent.Parent.Parent, CdvTVGDesmonte)
                    If oTVGDesm IsNot Nothing Then
                        oTVGDesm.RefreshControls(True)
                    End If
                End If
            End If
        End Sub
    End Class


    Private m_LabelControl As TreeViewLabel
    Private m_IconControl As TreeViewIcon
    Private m_ParentRow As CdvTVGRow
    Public ReadOnly Property ParentRow() As CdvTVGRow
        Get
            Return m_ParentRow
        End Get
    End Property

    Private m_ParentCol As CdvTVGColumn
    Public ReadOnly Property ParentCol() As CdvTVGColumn
        Get
            Return m_ParentCol
        End Get
    End Property

    ''' <summary>
    ''' Stays None until an icon is set. ChangeIcon uses None to choose between adding a first icon
    ''' and replacing the existing one.
    ''' </summary>
    Private m_iIconType As TVGIconType = TVGIconType.None
    Public ReadOnly Property IconType() As TVGIconType
        Get
            Return m_iIconType
        End Get
    End Property

    Public Property Caption() As String
        Get
            If m_LabelControl IsNot Nothing Then
                Return m_LabelControl.Text
            End If
            Return String.Empty
        End Get
        Set(ByVal value As String)
            If m_LabelControl IsNot Nothing Then
                m_LabelControl.Text = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The right edge of this cell's icon in cell coordinates, or 0 when the cell has no icon.
    ''' Child rows use it to place their own icons and labels.
    ''' </summary>
    Private m_iTreeViewIconTab As Integer
    Public ReadOnly Property TreeViewIconTab() As Integer
        Get
            Return m_iTreeViewIconTab
        End Get
    End Property

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn, ByVal sText As String)
        Try
            With Me
                ' The panel shares the TreeViewLabel_ prefix and six-digit row index with its own
                ' label.
                .Name = "TreeViewLabel_" & ParentRow.Index.ToString("D6")

                m_ParentCol = ParentCol
                m_ParentRow = ParentRow

                .Top = 0
                .Left = ParentCol.Left
                .Height = ParentRow.Height
                ' When this column is the owner's error column, the cell is 24 pixels narrower
                ' than the column.
                .Width = ParentCol.Width - IIf(ParentCol.Index = ParentRow.Owner.ErrorCol, 24, 0)
                ' m_ParentRow must already be set here, because the label reads the grandparent's
                ' icon tab through it.
                m_LabelControl = New TreeViewLabel(Me, ParentRow.Index, sText)

                ' adicionar icone caso a linha existente tambem tenha icone
                If (ParentRow.ParentRow IsNot Nothing) AndAlso ParentRow.ParentRow.TreeViewIconTab > 0 Then
                    m_IconControl = SetIcon(TVGIconType.Bottom, ParentRow.ParentRow.TreeViewIconTab, ParentRow.Index)
                    m_iTreeViewIconTab = m_IconControl.Left + m_IconControl.Width
                End If

                Dim oItemED As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO = ParentRow.ItemED

                ' Rows whose item has indComponentePrincipal equal to S show their caption in
                ' blue.
                If (oItemED IsNot Nothing) AndAlso (oItemED.indComponentePrincipal = "S") Then
                    Me.TextColor(Color.Blue)
                End If

                .Parent = ParentRow
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub TextColor(ByVal cColor As Color)
        Try
            If Me.m_LabelControl IsNot Nothing Then
                m_LabelControl.ForeColor = cColor
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub ChangeIcon(ByVal iIconType As TVGIconType, ByVal iLeft As Integer, ByVal iRowIndex As Integer)
        Try
            If m_iIconType = TVGIconType.None Then
                ' For a first icon, the label gives up iLeft pixels of width, moves right by the
                ' same amount, and the icon goes in the 20 pixels just before it. With label Left
                ' 0, width 200 and iLeft 40, the label becomes Left 40 width 160, the icon goes to
                ' Left 20, and the tab is 40. With iLeft 0 nothing is added, yet the type is still
                ' recorded.
                If m_LabelControl IsNot Nothing AndAlso (iLeft > 0) Then
                    m_LabelControl.Width -= iLeft
                    m_LabelControl.Left += iLeft
                    ' Add new icon
                    m_IconControl = New TreeViewIcon(Me, iRowIndex, m_LabelControl.Left - 20, SelectImg(iIconType))
                    m_IconControl.SetSwapIcon(iIconType)
                    m_iTreeViewIconTab = m_IconControl.Left + m_IconControl.Width
                End If
            Else
                ' For an existing icon, its image and swap image are replaced. A positive iLeft
                ' shifts both icon and label right and updates the tab.
                If m_IconControl IsNot Nothing Then
                    ' Change icon
                    m_IconControl.BackgroundImage = SelectImg(iIconType)
                    m_IconControl.SetSwapIcon(iIconType)

                    If (iLeft > 0) Then
                        m_IconControl.Left += iLeft
                        m_iTreeViewIconTab = m_IconControl.Left + m_IconControl.Width
                    End If
                End If

                If m_LabelControl IsNot Nothing AndAlso (iLeft > 0) Then
                    m_LabelControl.Width -= iLeft
                    m_LabelControl.Left += iLeft
                End If
            End If
            m_iIconType = iIconType
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ' Metodo utilizado para adicionar icones de flat independentes

    Public Sub AddFlatIcon(ByVal iFlatIndex As Integer, ByVal iLeft As Integer)
        Try
            ' Flat icons are kept only as child controls, not in a field, and have no swap image;
            ' iFlatIndex only keeps their names apart.
            Dim oIcon As New TreeViewIcon(Me, ParentRow.Index, iLeft, SelectImg(TVGIconType.Flat), iFlatIndex)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub Locked(ByVal bLock As Boolean)
        Try
            ' Disabling the panel also disables its icons, since WinForms child controls are
            ' disabled with their parent, so a locked row cannot be toggled.
            Me.Enabled = Not bLock
            If m_LabelControl IsNot Nothing Then
                m_LabelControl.Enabled = Not bLock
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
End Class
