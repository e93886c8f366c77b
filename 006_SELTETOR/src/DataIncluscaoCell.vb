' Shows a date in a grid cell through a Panel holding one TextBox. The box starts locked and
' filled with today's date in dd/MM/yyyy form. Lock switches it between editable with a white
' background and locked with the system control colour. Value and Valor both read and write the
' box's text: Value goes through the stored field and Valor through the panel's first child.
Option Explicit On

Public Class DataIncluscaoCell
    Inherits Panel

    ' ------------------------------
    ' GENERIC  CELL -> VALUE TEXT
    ' ------------------------------

    Private Class TextValueCtrl
        Inherits TextBox
        ''' <summary>
        ''' Locking both disables the box and makes it read-only. The constructor sets this to True,
        ''' so a new cell cannot be edited until Lock(False) is called.
        ''' </summary>
        Public WriteOnly Property LockedTxt() As Boolean
            Set(ByVal bLock As Boolean)
                Me.Enabled = Not bLock
                Me.ReadOnly = bLock
            End Set
        End Property

        Public Sub New(ByVal ParentCell As DataIncluscaoCell, ByVal iRowIndex As Integer)
            Try
                With Me
                    ' The name carries the column index, not the row index, padded to six digits;
                    ' column 3 gives DtInclusaoValueCtrl_000003.
                    .Name = "DtInclusaoValueCtrl_" & iRowIndex.ToString("D6")
                    .BorderStyle = BorderStyle.Fixed3D
                    .Top = CInt((ParentCell.Height - .Height) / 2)
                    .Left = 0
                    .Width = ParentCell.Width
                    .Height = ParentCell.Height
                    .TextAlign = HorizontalAlignment.Center
                    Me.AutoSize = False
                    .Dock = DockStyle.Fill
                    ' Ten characters is exactly the length of the dd/MM/yyyy pattern written just
                    ' below.
                    Me.MaxLength = 10
                    .Text = Date.Now.ToString("dd/MM/yyyy")
                    .BackColor = ParentCell.BackColor
                    .LockedTxt = True
                    .Parent = ParentCell
                End With
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
    End Class

    Private m_ControlTextValue As TextValueCtrl

    Private Sub SetValueControl()
        Try
            m_ControlTextValue = New TextValueCtrl(Me, ParentCol.Index)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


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

    Public Property Value() As String
        Get
            Return m_ControlTextValue.Text.ToString()
        End Get
        Set(ByVal value As String)
            m_ControlTextValue.Text = value
        End Set
    End Property

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        Try
            With Me
                .Name = "DataIncluscaoCell_" & ParentRow.Index.ToString()
                .Top = 0
                .Left = ParentCol.Left
                .Height = ParentRow.Height
                ' When this column is the owner's error column, the cell is 24 pixels narrower
                ' than the column and leaves that strip uncovered. Otherwise it takes the full
                ' column width.
                .Width = ParentCol.Width - IIf(ParentCol.Index = ParentRow.Owner.ErrorCol, 24, 0)

                ' The box is created before the panel joins the row, so it copies the panel's own
                ' BackColor rather than the row's.
                m_ControlTextValue = New TextValueCtrl(Me, ParentCol.Index)

                .Parent = ParentRow
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub Lock(ByVal bLock As Boolean)
        Try
            ' Does nothing if the box was never created.
            If m_ControlTextValue IsNot Nothing Then
                m_ControlTextValue.LockedTxt = bLock

                If Not bLock Then
                    m_ControlTextValue.BackColor = Color.White
                Else
                    m_ControlTextValue.BackColor = SystemColors.Control
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Property Valor As String
        Get
            If Me.Controls IsNot Nothing Then
                Dim txtBox As TextValueCtrl = DirectCast(Me.Controls(0), TextValueCtrl)
                ' An empty box comes back as String.Empty.
                If Not String.IsNullOrEmpty(txtBox.Text) Then
                    Return txtBox.Text
                End If
            End If
            Return String.Empty
        End Get
        Set(ByVal value As String)
            If Me.Controls IsNot Nothing Then
                Dim txtBox As TextValueCtrl = DirectCast(Me.Controls(0), TextValueCtrl)
                txtBox.Text = value
            End If
        End Set
    End Property

End Class
