' Shows a read-only caption inside a grid row, lined up under one column. The outer panel takes
' its position and size from the row and column, then builds a private label that fills it with
' centred text. The panel is attached to the row last. Caption and ForeColor pass straight through
' to that inner label, so callers never touch the label itself.
Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports System.Runtime.InteropServices

Public Class LabelCell
    Inherits System.Windows.Forms.Panel

    ''' <summary>
    ''' Created once in the constructor and never replaced. The property fallbacks below only matter
    ''' if it is still Nothing.
    ''' </summary>
    Private m_Control As LabelCellCtrl = Nothing

#Region " Propriedades "

    Public Property Caption() As String
        Set(ByVal value As String)
            If Not m_Control Is Nothing Then
                m_Control.Text = value
            End If

        End Set
        Get
            If Not m_Control Is Nothing Then
                Return m_Control.Text
            Else
                ' An empty string, not Nothing, so callers can concatenate or compare the caption
                ' without a null check.
                Return ""
            End If

        End Get
    End Property

    Public Shadows Property ForeColor() As Color
        Set(ByVal value As Color)
            If Not m_Control Is Nothing Then
                m_Control.ForeColor = value
            End If

        End Set
        Get
            If Not m_Control Is Nothing Then
                Return m_Control.ForeColor
            Else
                Return Color.Black
            End If

        End Get
    End Property

#End Region

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn, Optional ByVal sText As String = "")
        Try
            ' The column index is zero-padded to six digits, e.g. index 7 gives
            ' "LabelCell_000007".
            Me.Name = "LabelCell_" + ParentCol.Index.ToString("D6")
            Me.Top = 0
            Me.Height = ParentRow.Height
            Me.Left = ParentCol.Left
            ' The error column is drawn 24 pixels narrower than the column itself, e.g. a
            ' 100-pixel error column yields a 76-pixel cell; every other column keeps its full
            ' width.
            Me.Width = ParentCol.Width - IIf(ParentCol.Index = ParentRow.Owner.ErrorCol, 24, 0)

            ' This must come after the size is set, because the label's constructor copies this
            ' panel's current Width and Height.
            m_Control = New LabelCellCtrl(Me, ParentRow.Index)

            Me.Parent = ParentRow
        Catch ex As Exception
            ' The exception is rethrown with the same message and the original kept as inner
            ' exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Class LabelCellCtrl
        Inherits System.Windows.Forms.Label

        Public Sub New(ByVal ParentCell As LabelCell, ByVal iRowIndex As Integer)
            Try
                ' The label is named by row index, while the panel is named by column index.
                Me.Name = "LabelCellCtrl_" + iRowIndex.ToString("D6")
                Me.Top = 0
                Me.Left = 0
                Me.Width = ParentCell.Width
                Me.Height = ParentCell.Height

                TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                ' Anchoring to both sides makes the label stretch horizontally when the panel
                ' width changes; its height stays fixed.
                Me.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right

                Me.Parent = ParentCell
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

    End Class

End Class
