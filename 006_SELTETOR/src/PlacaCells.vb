' Two grid-cell panels, PlacaCell and PlacaTextCell, each host one plate entry control and
' re-raise that control's TextChanged and Validated events as their own (PlacaCell also re-raises
' SelectedValueChanged). Each cell takes its size from its column and row, builds its inner
' control from that size, and then attaches itself to the row. When the inner text changes, the
' nested control reaches the owning CdvTVGRow through Parent.Parent and passes it the new text
' length. It skips that call when the text equals the plate already loaded on the row, or while
' Clear is resetting the text under the class-wide m_LimpaPlaca flag.
Imports NorteNix.Controls
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Veiculos
Imports SELTETOR.CdvVeiculoSoapWS

Partial Public Class PlacaCell
    Inherits System.Windows.Forms.Panel

    Private m_ParentRow As CdvTVGRow
    Private m_ParentCol As CdvTVGColumn
    ''' <summary>
    ''' Shared, so the VeiculoED property returns the same value from every PlacaCell instance.
    ''' </summary>
    Private Shared m_VeiculoED As veiculoED
    ''' <summary>
    ''' Shared across all PlacaCell instances, so while one cell's Clear runs, every PlacaCell's
    ''' change handler holds back its row notification.
    ''' </summary>
    Shared m_LimpaPlaca As Boolean = False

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

    Public ReadOnly Property Placa() As String
        Get
            ' Comparison operators share precedence and run left to right, so this reads as
            ' "m_Control is not Nothing".
            If m_Control Is Nothing = False Then
                Placa = m_Control.Text
            Else
                Placa = String.Empty
            End If
        End Get
    End Property

    Public ReadOnly Property VeiculoED() As CdvVeiculoSoapWS.veiculoED
        Get
            Return m_VeiculoED
        End Get
    End Property

    Public ReadOnly Property isValid() As Boolean
        Get
            ' Depends on the inner PlacaCtrl being child 0, which the constructor makes it as the
            ' cell's only child. Any other child at index 0 makes TryCast return Nothing.
            isValid = TryCast(Me.Controls.Item(0), PlacaCtrl).IsValid
        End Get
    End Property

    Partial Private Class PlacaCtrl
        Inherits VeiPlaca

        Sub New(ByVal ParentCell As PlacaCell, ByVal iRowIndex As Integer)
            MyBase.New()
            Try
                ' Row index padded to six digits, e.g. row 42 gives "PlacaCtrl_000042".
                MyBase.Name = "PlacaCtrl_" & iRowIndex.ToString("D6")
                MyBase.Top = 0
                MyBase.Left = ParentCell.Left
                MyBase.Height = ParentCell.Height
                MyBase.Width = ParentCell.Width
                MyBase.Text = String.Empty
                MyBase.LeftControl = 0
                MyBase.AutoSize = False
                ' Fill docking overrides the Top, Left, Height and Width set above once the
                ' control has a parent.
                MyBase.Dock = DockStyle.Fill
                ' Wired after Text is emptied, so the initial reset raises no notification.
                AddHandler Me.TextChanged, AddressOf Me.PlacaChanged
                MyBase.Parent = ParentCell
            Catch ex As Exception
                ' Rewraps with the same message; the original exception stays as InnerException.
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub PlacaChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                ' Late-bound chain: sender is this control, its Parent the cell, and the cell's
                ' Parent the row. The cell joins the row only at the end of its constructor, so
                ' changes before that are ignored.
                If sender.Parent.Parent Is Nothing = False Then
                    Dim ParentVGRow As CdvTVGRow = CType(sender.Parent.Parent, CdvTVGRow)

                    If ParentVGRow.VeiculoEDPlaca Is Nothing = False Then
                        ' Text that matches the plate already loaded for the row is not reported,
                        ' so writing the same plate back does not retrigger the row.
                        If ParentVGRow.VeiculoEDPlaca.txtPlaca = TryCast(sender.parent, PlacaCell).Placa Then
                            Exit Sub
                        End If
                    End If

                    If Not m_LimpaPlaca Then
                        ' Reports the text length, e.g. "ABC1234" passes 7.
                        ParentVGRow.PlacaChanged(sender, CType(sender, PlacaCtrl).Text.Length)
                    End If

                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

    End Class

    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Bound through the WithEvents field m_Control; the forwarded sender is the inner control, not
    ''' this panel.
    ''' </summary>
    Private Sub HandleTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Control.TextChanged
        Try
            RaiseEvent TextChanged(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HandleSelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Control.SelectedValueChanged
        Try
            RaiseEvent SelectedValueChanged(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HandleValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Control.Validated
        Try
            RaiseEvent Validated(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private WithEvents m_Control As PlacaCtrl = Nothing

    Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New()
        Try
            Me.Name = "PlacaCell_" & ParentRow.Index.ToString("D6")
            Me.Top = 0
            Me.Left = ParentCol.Left
            Me.Height = ParentRow.Height
            ' Narrows the cell by 24 when this column is the owner's ErrorCol, e.g. width 120
            ' becomes 96.
            Me.Width = ParentCol.Width - IIf(ParentCol.Index = ParentRow.Owner.ErrorCol, 24, 0)

            ' The inner control copies this panel's Left, Height and Width, so those are set
            ' first.
            m_Control = New PlacaCtrl(Me, ParentRow.Index)

            m_ParentCol = ParentCol
            m_ParentRow = ParentRow
            ' Set last, so Parent.Parent in PlacaChanged resolves to the row only once the cell is
            ' fully built.
            Me.Parent = ParentRow
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Public Sub Clear()
        Try
            If m_Control Is Nothing = False Then
                ' The flag brackets the text reset so PlacaChanged does not report the clearing to
                ' the row.
                m_LimpaPlaca = True
                m_Control.Text = ""
                m_LimpaPlaca = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub Lock(ByVal bLock As Boolean)
        Try
            ' Disabling the panel also blocks input to its child; ReadOnly is set on the child as
            ' well.
            Me.Enabled = Not bLock
            If m_Control Is Nothing = False Then
                m_Control.ReadOnly = bLock
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub SetaPlaca(ByVal sPlaca As String)
        Try
            ' Unlike Clear, this assignment goes through the normal change path, so the row is
            ' notified unless the value matches its loaded plate.
            TryCast(Me.Controls.Item(0), PlacaCtrl).Text = sPlaca
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class

''' <summary>
''' Same cell pattern as PlacaCell, but it uses a masked alphanumeric box docked to the top and
''' forwards only TextChanged and Validated.
''' </summary>
Public Class PlacaTextCell
    Inherits System.Windows.Forms.Panel

    Private m_ParentRow As CdvTVGRow
    Private m_ParentCol As CdvTVGColumn
    Private Shared m_VeiculoED As veiculoED
    ''' <summary>
    ''' Private to this class and separate from PlacaCell's flag, so clearing one kind of cell does
    ''' not suppress the other.
    ''' </summary>
    Private Shared m_LimpaPlaca As Boolean = False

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

    Public ReadOnly Property Placa() As String
        Get
            If m_Control Is Nothing = False Then
                Placa = m_Control.Text
            Else
                Placa = String.Empty
            End If
        End Get
    End Property

    Public ReadOnly Property VeiculoED() As CdvVeiculoSoapWS.veiculoED
        Get
            Return m_VeiculoED
        End Get
    End Property

    Private Class PlacaCtrl
        Inherits prMask

        Sub New(ByVal ParentCell As PlacaTextCell, ByVal iRowIndex As Integer)
            MyBase.New()
            Try
                MyBase.Name = "PlacaCtrl_" & iRowIndex.ToString("D6")
                MyBase.Top = 0
                MyBase.Left = ParentCell.Left
                MyBase.Height = ParentCell.Height
                MyBase.Width = ParentCell.Width

                MyBase.Text = String.Empty
                MyBase.LeftControl = 0
                ' Accepts at most 21 characters; the setting on the next line limits input to
                ' letters and digits.
                MyBase.MaxLength = 21
                MyBase.TipoTexto = TipoDigitacao.AlphaNumeric
                MyBase.AutoSize = False
                ' Dock Top takes over from the Top, Left and Width set above once the control has
                ' a parent; the box keeps its own height (docked to fill, its resize looped).
                MyBase.Dock = DockStyle.Top
                ' Hooked after Text is emptied, so construction itself does not notify the row.
                AddHandler Me.TextChanged, AddressOf Me.PlacaChanged
                MyBase.Parent = ParentCell
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub PlacaChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                If sender.Parent.Parent Is Nothing = False Then
                    Dim ParentVGRow As CdvTVGRow = CType(sender.Parent.Parent, CdvTVGRow)

                    If ParentVGRow.VeiculoEDPlaca Is Nothing = False Then
                        ' The sender's parent is cast to PlacaTextCell here; for any other parent,
                        ' TryCast yields Nothing.
                        If ParentVGRow.VeiculoEDPlaca.txtPlaca = TryCast(sender.parent, PlacaTextCell).Placa Then
                            Exit Sub
                        End If
                    End If

                    If Not m_LimpaPlaca Then
                        ' Passes the current length, e.g. a 17-character entry passes 17, bounded
                        ' above by MaxLength 21.
                        ParentVGRow.PlacaChanged(sender, CType(sender, PlacaCtrl).Text.Length)
                    End If


                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

    End Class

    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' The sender is the inner masked control, so handlers that need the cell must walk up through
    ''' its Parent.
    ''' </summary>
    Private Sub HandleTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Control.TextChanged
        Try
            RaiseEvent TextChanged(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HandleValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Control.Validated
        Try
            RaiseEvent Validated(sender, e)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private WithEvents m_Control As PlacaCtrl = Nothing

    Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New()
        Try
            Me.Name = "PlacaTextCell_" & ParentRow.Index.ToString("D6")
            Me.Top = 0
            Me.Left = ParentCol.Left
            Me.Height = ParentRow.Height
            ' Same ErrorCol rule as PlacaCell: 24 pixels are reserved when this column is the
            ' owner's error column.
            Me.Width = ParentCol.Width - IIf(ParentCol.Index = ParentRow.Owner.ErrorCol, 24, 0)

            m_Control = New PlacaCtrl(Me, ParentRow.Index)

            m_ParentCol = ParentCol
            m_ParentRow = ParentRow
            Me.Parent = ParentRow
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Public Sub Clear()
        Try
            If m_Control Is Nothing = False Then
                ' Set and reset around the assignment, so only this text reset is silenced.
                m_LimpaPlaca = True
                m_Control.Text = ""
                m_LimpaPlaca = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub Lock(ByVal bLock As Boolean)
        Try
            Me.Enabled = Not bLock
            If m_Control Is Nothing = False Then
                m_Control.ReadOnly = bLock
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub



    Public Sub SetaPlacaChassi(ByVal sPlacaChassi As String)
        Try
            ' Relies on the masked control being child 0; the text raises the row notification
            ' like typed input.
            TryCast(Me.Controls.Item(0), PlacaCtrl).Text = sPlacaChassi
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
