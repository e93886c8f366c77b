' Wraps a single TextBox in a Panel that is sized and placed to one grid cell, so subclasses get a
' text cell just by passing the row and column. The constructor attaches the panel to the row
' first and then builds the inner box, which docks into the panel and copies the row's background.
' Value, Locked, MaxLength and CharacterCasing pass through to the inner box. Its TextChanged and
' KeyPress events are raised again from the cell.
Option Explicit On


Public MustInherit Class BaseTextCell
    Inherits Panel

    Private WithEvents m_Control As BaseTextCtrl

    ''' <summary>
    ''' Re-raises the inner box's event with the box itself as sender, so listeners on the cell
    ''' receive the TextBox, not the cell. A handler failure is rethrown as a new Exception that
    ''' keeps the message and holds the original as inner exception.
    ''' </summary>
    Private Sub HandleTextChange(ByVal sender As Object, ByVal e As EventArgs) Handles m_Control.TextChanged
        Try
            RaiseEvent TextChanged(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HandleKeyPress(ByVal sender As Object, ByVal e As EventArgs) Handles m_Control.KeyPress
        Try
            RaiseEvent KeyPress(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Event TextChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event KeyPress(ByVal sender As Object, ByVal e As EventArgs)

    Public ReadOnly Property ParentRow() As CdvTVGRow
        Get
            Return m_ParentRow
        End Get
    End Property

    Public ReadOnly Property ParentCol() As CdvTVGColumn
        Get
            Return m_ParentCol
        End Get
    End Property

    Public Property Value() As String
        Get
            If Me.Controls IsNot Nothing Then
                ' The inner box is the panel's first child because the constructor adds nothing
                ' else to it.
                Dim txtBox As BaseTextCtrl = DirectCast(Me.Controls(0), BaseTextCtrl)
                Return txtBox.Text
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As String)
            If Me.Controls IsNot Nothing Then
                Dim txtBox As BaseTextCtrl = DirectCast(Me.Controls(0), BaseTextCtrl)
                txtBox.Text = value
            End If
        End Set
    End Property

    Private m_bLocked As Boolean
    Public Property Locked() As Boolean
        Get
            Return m_bLocked
        End Get
        Set(ByVal value As Boolean)
            With Me
                ' The panel is disabled and the box made read-only, which stops both typing and
                ' focus. The flag is stored so the getter reports the value last set.
                .Enabled = Not value
                If Not m_Control Is Nothing Then
                    m_Control.ReadOnly = value
                End If
                m_bLocked = value
            End With
        End Set
    End Property

    Public Property MaxLength() As Integer
        Get
            If Not m_Control Is Nothing Then
                Return m_Control.MaxLength
            End If
            ' Before the inner box exists, the getters fall back to 0 and Normal casing, and the
            ' setters do nothing.
            Return 0
        End Get
        Set(ByVal value As Integer)
            If Not m_Control Is Nothing Then
                m_Control.MaxLength = value
            End If
        End Set
    End Property

    Public Property CharacterCasing() As System.Windows.Forms.CharacterCasing
        Get
            If Not m_Control Is Nothing Then
                Return m_Control.CharacterCasing
            End If
            Return System.Windows.Forms.CharacterCasing.Normal
        End Get
        Set(ByVal value As System.Windows.Forms.CharacterCasing)
            If Not m_Control Is Nothing Then
                m_Control.CharacterCasing = value
            End If
        End Set
    End Property

    Private m_ParentRow As CdvTVGRow
    Private m_ParentCol As CdvTVGColumn
    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        Try
            With Me
                .Top = 0
                .Left = ParentCol.Left
                .Height = ParentRow.Height
                .Width = ParentCol.Width
                ' The row must be the parent before the inner box is built, because the box reads
                ' its background from ParentCell.Parent.
                .Parent = ParentRow
                m_Control = New BaseTextCtrl(Me, ParentRow.Index, "")
                m_ParentCol = ParentCol
                m_ParentRow = ParentRow
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Class BaseTextCtrl
        Inherits TextBox

        Public Sub New(ByVal ParentCell As BaseTextCell, ByVal iRowIndex As Integer, ByVal sText As String)
            Try
                With Me
                    ' The row index is zero-padded to six digits, so row 42 gives the name
                    ' BaseTextCtrl_000042.
                    .Name = "BaseTextCtrl_" & iRowIndex.ToString("D6")
                    .BorderStyle = BorderStyle.Fixed3D
                    .Top = CInt((ParentCell.Height - .Height) / 2)
                    .Left = 0
                    .Width = ParentCell.Width
                    .Height = ParentCell.Height
                    .TextAlign = HorizontalAlignment.Center
                    ' AutoSize is turned off so the box can take the full cell height. Dock Fill
                    ' then keeps it covering the panel when the panel is resized.
                    Me.AutoSize = False
                    .Dock = DockStyle.Fill
                    .BackColor = ParentCell.Parent.BackColor
                    .Parent = ParentCell
                End With
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
    End Class
End Class
