' Grid cell panel that holds one centred checkbox sized and placed from its row and column. In the
' CdvTVGDesmonte and CdvTVGMontagem grids, whether it shows depends on the row's parent row and
' its Acoplada flag. The inner checkbox's CheckedChanged is re-raised as CheckChanged, and its
' CheckStateChanged also goes to the shared CdvTVGRow.handleCheck. Checked, Center and Lock act on
' that checkbox and leave it alone when none exists. Each failure is rethrown as a new Exception
' that keeps the message and carries the original as inner exception.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports NorteNix.Controls

Public MustInherit Class BaseCheckCell
    Inherits Panel

    Private WithEvents m_Control As CheckBoxCtrl = Nothing
    Public Event CheckChanged(ByVal sender As Object, ByVal e As EventArgs)
    Private m_Checkable As Boolean = True

    Private Sub CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_Control.CheckedChanged
        Try
            ' Forwards with the inner checkbox, not this panel, as sender.
            RaiseEvent CheckChanged(sender, e)
        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    Public Property [Checked]() As Boolean
        Get
            If Not (m_Control Is Nothing) Then
                Return m_Control.Checked
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If Not (m_Control Is Nothing) Then
                m_Control.Checked = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' False only when the constructor hid the cell for a Desmonte or Montagem row; otherwise stays
    ''' True.
    ''' </summary>
    Public ReadOnly Property Checkable() As Boolean
        Get
            Return m_Checkable
        End Get
    End Property

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New()

        Try
            Me.Name = "CheckCell_" & ParentRow.Index.ToString()
            Me.Top = 0
            Me.Left = ParentCol.Left
            Me.Height = ParentRow.Height
            ' The owner's error column gives up 24 pixels: a 100-wide error column yields a
            ' 76-wide cell, so the box centres in the narrower area.
            Me.Width = ParentCol.Width - IIf(ParentCol.Index = ParentRow.Owner.ErrorCol, 24, 0)

            m_Control = New CheckBoxCtrl(Me, ParentCol.Index)

            ' Grids other than these two keep the defaults: visible and checkable.
            Select Case ParentRow.CdvTVGOriginario
                Case "CdvTVGDesmonte"
                    ' Desmonte: hidden and uncheckable for a top-level row or one not Acoplada, so
                    ' only an Acoplada child row shows the box.
                    If (ParentRow.ParentRow Is Nothing) Or Not ParentRow.Acoplada Then
                        Me.Visible = False
                        Me.m_Checkable = False
                    End If
                Case "CdvTVGMontagem"
                    ' Montagem: the reverse for child rows, so only a child row that is not
                    ' Acoplada shows the box.
                    If ParentRow.ParentRow Is Nothing Then
                        Me.Visible = False
                        Me.m_Checkable = False
                    ElseIf Not (ParentRow.ParentRow Is Nothing) AndAlso Not ParentRow.Acoplada Then
                        Me.Visible = True
                        Me.m_Checkable = True
                    Else
                        Me.Visible = False
                        Me.m_Checkable = False
                    End If

            End Select


            ' Attached to the row last, after size and visibility are settled.
            Me.Parent = ParentRow
        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try

    End Sub

    Private Class CheckBoxCtrl
        Inherits CheckBox

        Public Sub New(ByVal ParentCell As BaseCheckCell, ByVal iRowIndex As Integer)
            MyBase.New()

            Try
                ' Suffix is the index passed in (the column index) padded to six digits, e.g. 3
                ' gives CheckBoxCtrl_000003.
                Me.Name = "CheckBoxCtrl_" & iRowIndex.ToString("D6")
                Me.Top = 0
                Me.Height = ParentCell.Height
                Me.AutoSize = False
                Me.Width = 13
                ' With Option Strict Off the Double result is rounded to Integer: width 76 gives
                ' 38 - 6.5 = 31.5, stored as 32.
                Me.Left = (ParentCell.Width / 2) - (Me.Width / 2)
                Me.Parent = ParentCell

                'Precisa disparar métodos de validação de cabeçalho quando o pai é marcado
                AddHandler Me.CheckStateChanged, AddressOf CdvTVGRow.handleCheck

            Catch exc As Exception
                Throw New Exception(exc.Message, exc)
            End Try
        End Sub

    End Class

    Public Sub Center()
        Try
            If Not (m_Control Is Nothing) Then
                ' Call after the panel's width changes so the 13-pixel box stays in the middle.
                m_Control.Left = CInt(Me.Width / 2 - m_Control.Width / 2)
            End If
        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    Public Sub Lock(ByVal bLock As Boolean)

        Try
            ' Both the panel and the box are toggled, so a locked cell cannot be changed by the
            ' user.
            Me.Enabled = Not bLock
            If Not (m_Control Is Nothing) Then
                m_Control.Enabled = Not bLock
            End If
        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub
End Class
