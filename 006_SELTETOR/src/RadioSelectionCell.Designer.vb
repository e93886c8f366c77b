Imports NorteNix.Infra.UI
Imports NorteNix.Infra.Error
Public Class RadioSelectionCell
    Inherits Panel
    Private Shared m_ParentRow As CdvTVGRow
    Public Event CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Property Value() As Integer
        Get
            For Each radioChild As RadioSelectionCtrl In Me.Controls
                If radioChild.Checked Then
                    Return radioChild.Value
                End If
            Next
        End Get
        Set(ByVal value As Integer)
            For Each radioChild As RadioSelectionCtrl In Me.Controls
                If radioChild.Value = value Then
                    radioChild.Checked = True
                    Exit For
                End If
            Next
        End Set
    End Property
    Public WriteOnly Property UnSelect() As Boolean
        Set(ByVal value As Boolean)
            For Each radioChild As RadioSelectionCtrl In Me.Controls
                radioChild.Checked = False
            Next
        End Set
    End Property
    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        Try
            Me.Name = "SelRadioCell" + ParentRow.Index.ToString("D6")
            Me.Top = 0
            Me.Height = ParentRow.Height
            Me.Left = ParentCol.Left
            Me.Width = ParentCol.Width - IIf(ParentCol.Index = ParentRow.Owner.ErrorCol, 24, 0)
            m_ParentRow = ParentRow
            If Not ParentCol.RadioValues Is Nothing AndAlso ParentCol.RadioValues.Count > 0 Then
                For Each radioItem As TVGRadioValues In ParentCol.RadioValues
                    Dim radio As New RadioSelectionCtrl(Me, ParentRow.Index, radioItem.Label, radioItem.Value)
                    If Not Me.Controls Is Nothing AndAlso Me.Controls.Count > 1 Then
                        radio.Left = Me.Controls.Item(Me.Controls.Count - 2).Left + Me.Controls.Item(Me.Controls.Count - 2).Width + 2
                    Else
                        radio.Checked = True
                    End If
                Next
            End If
            Me.Parent = ParentRow
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Public Sub ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            RaiseEvent CheckedChanged(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Sub Locked(ByVal bLock As Boolean)
        Try
            Me.Enabled = Not bLock
            If Not Me.Controls Is Nothing AndAlso Me.Controls.Count > 0 Then
                For Each oControlItem As RadioSelectionCtrl In Me.Controls
                    oControlItem.Enabled = Not bLock
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private Shared Sub SelectionChange(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Not sender.Parent.Parent Is Nothing Then
                If Not TryCast(sender.parent.parent, CdvTVGRow).MontandoDetalhes Then
                    If TryCast(sender, RadioSelectionCell.RadioSelectionCtrl).Checked Then
                        Dim row As CdvTVGRow = CType(sender.Parent.Parent, CdvTVGRow)
                        row.SelectionChanged(TryCast(sender, RadioSelectionCell.RadioSelectionCtrl).Value, e)
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    Private Class RadioSelectionCtrl
        Inherits RadioButton
        Private m_iValue As Integer

        Public Sub New(ByVal ParentCell As RadioSelectionCell, ByVal iRowIndex As Integer, ByVal sText As String, ByVal iValue As Integer)
            Try
                Me.Name = "RadioSelectionCtrl_" + iRowIndex.ToString("D6") + ParentCell.Controls.Count.ToString("D6")
                Me.Top = 0
                Me.Height = ParentCell.Height
                Me.TextAlign() = ContentAlignment.MiddleLeft
                Me.AutoEllipsis = True
                Me.Left = 5
                Me.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
                Me.Text = sText
                m_iValue = iValue
                Me.AutoSize = True
                Me.Width = Me.PreferredSize.Width
                Me.Parent = ParentCell
                If m_ParentRow.CdvTVGOriginario = "CdvTVGNFItens" Then
                    AddHandler CheckedChanged, AddressOf SelectionChange
                Else
                    AddHandler CheckedChanged, AddressOf Me.ValueChanged
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public ReadOnly Property Value() As Integer
            Get
                Return m_iValue
            End Get
        End Property

        Private Sub ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If Not Me.Parent Is Nothing Then
                    TryCast(Me.Parent, RadioSelectionCell).ValueChanged(sender, e)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
    End Class
End Class
