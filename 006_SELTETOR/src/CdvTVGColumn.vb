' Defines a grid column header as a flat, non-focusable button that records its owning grid, its
' 1-based position, its display style and a start width. The owner-taking constructor first runs
' the parameterless one to apply the shared look, then fills in the column data.
Imports PRCDVGEN

Public Class CdvTVGColumn
    Inherits System.Windows.Forms.Button

    Private m_Owner As CdvTVGBase
    ''' <summary>
    ''' 1-based position, fixed when the column is created from the number of columns the owner
    ''' already has.
    ''' </summary>
    Private m_iIndex As Integer
    Private m_iStartWidth As Integer
    Private m_bMerge As Boolean = False
    Private m_iStyle As TVGColumnStyle = TVGColumnStyle.ND
    Private m_sRadioValues As New List(Of TVGRadioValues)
    Private m_ObjAttributes As Object

    Public ReadOnly Property Owner As CdvTVGBase
        Get
            Return m_Owner
        End Get
    End Property

    Public ReadOnly Property Index As Integer
        Get
            Return m_iIndex
        End Get
    End Property

    Public ReadOnly Property StartWidth As Integer
        Get
            Return m_iStartWidth
        End Get
    End Property

    Public Property Merge As Boolean
        Get
            Return m_bMerge
        End Get
        Set(value As Boolean)
            m_bMerge = value
        End Set
    End Property

    Public ReadOnly Property Style As TVGColumnStyle
        Get
            Return m_iStyle
        End Get
    End Property

    Public Property RadioValues As List(Of TVGRadioValues)
        Get
            Return m_sRadioValues
        End Get
        Set(value As List(Of TVGRadioValues))
            m_sRadioValues = value
        End Set
    End Property

    Public Property Attributes As Object
        Get
            Return m_ObjAttributes
        End Get
        Set(value As Object)
            m_ObjAttributes = value
        End Set
    End Property

    Public Sub New()
        MyBase.New
        Me.FlatStyle = Windows.Forms.FlatStyle.Popup
        Me.BackColor = SystemColors.Control
        Me.TextAlign = ContentAlignment.MiddleCenter
        ' Clearing Selectable keeps the header from taking keyboard focus when it is clicked.
        Me.SetStyle(Windows.Forms.ControlStyles.Selectable, False)
        Me.Cursor = Cursors.Arrow
        Me.MinimumSize = New System.Drawing.Size(15, 10)
        Me.AutoEllipsis = True
        Me.Margin = New Windows.Forms.Padding(0)
    End Sub

    Public Sub New(Owner As CdvTVGBase, Text As String, iStyle As TVGColumnStyle, Optional iStartWidth As Integer = 0)
        ' The parameterless constructor runs first, so its default MinimumSize is replaced below
        ' once the start width is known.
        Me.New
        Try
            Me.Text = Text
            ' Index is computed before this column is added to Owner.Columns, so the first column
            ' gets 1 and the name Col_01.
            Me.m_iIndex = Owner.Columns.Count + 1
            Me.m_iStyle = iStyle
            Me.m_Owner = Owner
            Me.Name = "Col_" & Me.m_iIndex.ToString("D2")
            ' A start width of 0 means the default of 100 pixels. The minimum width below is half
            ' the start width, so a start width of 75 gives 37.5, which the implicit Integer
            ' conversion rounds to 38.
            Me.m_iStartWidth = IIf(iStartWidth = 0, 100, iStartWidth)
            Me.Width = Me.m_iStartWidth
            Me.MinimumSize = New System.Drawing.Size(m_iStartWidth / 2, 10)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
