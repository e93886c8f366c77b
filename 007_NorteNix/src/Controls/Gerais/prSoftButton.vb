' Wraps an inner Windows Forms button, btn, so it can act as a form button with a status,
' permission checks and an optional form lock. Clicks on btn, including those from PerformClick,
' are re-raised as this control's Click only while Status is Enabled. BorderStyle, Status and the
' mouse handlers switch btn between a flat borderless look and its standard style. A ReadOnly
' status found at Load swaps btn for a borderless read-only text box. An unauthorized permission
' keeps the control disabled, and the IButtonControl members forward to btn.
Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic.Compatibility
Imports NorteNix.Util
Imports NorteNix.Servidor.GeraisPermissoes
Imports NorteNix.Servidor
Imports NorteNix.Constantes
Imports NorteNix.Controles.Enumeracoes


Namespace Controls.Gerais
<System.ComponentModel.DefaultEvent("Click")> _
Public Class prSoftButton
    Implements System.Windows.Forms.IButtonControl, IprControleComPermissao, IprButton

    Public Enum ButtonStatus
        Enabled = 1 'ENABLED THEN DON'T WRITE DEFAULT
        [ReadOnly] = 2
        Disabled = 3
    End Enum

    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)

    Private m_Status As ButtonStatus = ButtonStatus.Enabled
    Private miBorderStyle As Windows.Forms.BorderStyle = Windows.Forms.BorderStyle.None
    ''' <summary>
    ''' Colours are kept here because ForeColor and BackColor shadow the base ones. The shadowing
    ''' setters push them to btn, and EnabledMouseMove restores the fore colour from this field.
    ''' </summary>
    Private miForeColor As System.Drawing.Color = System.Drawing.SystemColors.WindowText
    Private miBackColor As System.Drawing.Color = System.Drawing.SystemColors.ButtonFace

    Private moPermissoes As Servidor.Permissoes.Permissao = Nothing

    Private m_bLockFormOnClick As Boolean = False
    'Criei apenas para vir a ser o readonly no formulário de consulta
    Private txtAux As New System.Windows.Forms.TextBox


    Public Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            Return miBorderStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            miBorderStyle = Value
            ' Reapplies the flat or standard choice for the new border style at once, rather than
            ' on the next mouse move.
            EnabledMouseMove()
        End Set
    End Property

    <System.ComponentModel.Browsable(True), _
    System.ComponentModel.Bindable(True), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
     Public Overrides Property Text() As String
        Get
            Return btn.Text
        End Get
        Set(ByVal Value As String)
            btn.Text = Value
        End Set
    End Property

    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)
        btn.Font = Me.Font
    End Sub

    Public Shadows Property ForeColor() As System.Drawing.Color
        Get
            Return miForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            miForeColor = Value
            btn.ForeColor = Value
        End Set
    End Property
    Public Shadows Property BackColor() As System.Drawing.Color
        Get
            Return miBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            miBackColor = Value
            btn.BackColor = miBackColor
        End Set
    End Property


#Region " Variables "

#End Region

#Region " Properties "

#Region " Status "
    Public Property Status() As ButtonStatus
        Get
            Return m_Status
        End Get
        Set(ByVal Value As ButtonStatus)
            ' Only the look changes here. Disabled greys the text but leaves btn enabled; clicks
            ' are blocked by the check in btn_Click instead. The grey stays until EnabledMouseMove
            ' runs again, and a change to or from ReadOnly takes effect only at Load.
            m_Status = Value
            AppearanceButton(Value)
        End Set
    End Property
#End Region

#Region " LockFormOnClick "
    Public Property LockFormOnClick() As Boolean Implements IprButton.LockFormOnClick
        Get
            Return m_bLockFormOnClick
        End Get
        Set(ByVal Value As Boolean)
            m_bLockFormOnClick = Value
        End Set
    End Property
#End Region

#End Region

#Region " Methods "

    Private Sub EnabledMouseMove()
        ' With the None border, AppearanceButton makes btn flat at rest, and this switches it to
        ' the standard style while the mouse moves over it. MouseMove and MouseLeave together
        ' therefore give a hover effect, while FixedSingle stays flat throughout.
        If miBorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            btn.FlatStyle = Windows.Forms.FlatStyle.Flat
        Else
            btn.FlatStyle = Windows.Forms.FlatStyle.Standard
        End If
        btn.ForeColor = miForeColor
    End Sub

    Private Sub AppearanceButton(ByVal statusShow As ButtonStatus)
        ' Flat with a zero border and hover and press colours equal to Control, so a borderless
        ' button shows no frame or colour change of its own.
        If miBorderStyle = Windows.Forms.BorderStyle.None Then
            btn.FlatAppearance.BorderSize = 0
            btn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
            btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
            btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        End If
        If statusShow = ButtonStatus.Disabled Then
            btn.ForeColor = System.Drawing.Color.Gray
        End If
    End Sub

#End Region

#Region " Events "

    Private Sub btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn.Click
        If Status = ButtonStatus.Enabled Then
            Try
                ' The parent form is disabled while the handlers run and re-enabled in Finally,
                ' even when a handler throws. Errors go to FunGen.TrataErro instead of to the
                ' caller. A ParentForm must exist when LockFormOnClick is set, and the sender
                ' passed on is btn, not this control.
                If m_bLockFormOnClick Then Me.ParentForm.Enabled = False
                RaiseEvent Click(sender, e)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            Finally
                If m_bLockFormOnClick Then Me.ParentForm.Enabled = True
            End Try
        End If

    End Sub

    Private Sub btn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn.MouseLeave
        If Status = ButtonStatus.Enabled Then
            AppearanceButton(ButtonStatus.Enabled)
        End If
    End Sub

    Private Sub btn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn.MouseMove
        If Status = ButtonStatus.Enabled Then
            EnabledMouseMove()
        End If
    End Sub

    ''' <summary>
    ''' Builds a text box matching btn's text, position, size and colours, borderless and read-only
    ''' with no tab stop, so the caption shows as plain text.
    ''' </summary>
    Private Sub CriaControlAux()
        With txtAux
            .Name = "txtAux"
            .Text = btn.Text
            .Top = btn.Top
            .Left = btn.Left
            .Enabled = btn.Enabled
            .Visible = btn.Visible
            .TabIndex = 200

            .Location = btn.Location
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            .ForeColor = Me.btn.ForeColor
            .BackColor = Me.btn.BackColor
            .TextAlign = System.Windows.Forms.HorizontalAlignment.Center

            .Width = Me.btn.Width
            .Height = btn.Height
            .SelectionStart = 0
            .ReadOnly = True
            .TabStop = False
        End With

        Call Me.Controls.Add(txtAux)
    End Sub
    Private Sub prSoftButton_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Status must be set before Load for the read-only swap to happen. Otherwise the
        ' appearance is applied only at run time, and any text box added earlier is removed.
        If Status = ButtonStatus.ReadOnly Then
            CriaControlAux()
            btn.Visible = False
        Else
            If Not FunGen.DesignMode() Then
                AppearanceButton(Status)
            End If
            If Controls.Contains(txtAux) Then Controls.Remove(txtAux)
        End If
    End Sub
#End Region

#Region "Segurança"
    Public Sub SetaPermissao(ByVal permissoes As Servidor.Permissoes.Permissao) Implements IprControleComPermissao.SetaPermissao
        moPermissoes = permissoes
        ' A Nothing argument throws here. The disabling passes through OnEnabledChanged, which
        ' then keeps the control disabled.
        If Not moPermissoes.Autorizado Then Enabled = False
    End Sub
    Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
        If moPermissoes Is Nothing Then Return ""
        Return "Botão " + Text + ": " + moPermissoes.ToString
    End Function
    ''' <summary>
    ''' While the permission is unauthorized, any enabling is undone by setting Enabled back to
    ''' False, and the base handler does not run for it. Without a permission, or when authorized,
    ''' the base behaviour is kept.
    ''' </summary>
    Protected Overloads Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        If moPermissoes Is Nothing Then
            MyBase.OnEnabledChanged(e)
        Else
            If moPermissoes.Autorizado Then
                MyBase.OnEnabledChanged(e)
            Else
                Enabled = False
            End If
        End If
    End Sub
#End Region


#Region "IButtonControl Interface"
    Property DialogResult() As System.Windows.Forms.DialogResult Implements System.Windows.Forms.IButtonControl.DialogResult
        Get
            Return btn.DialogResult
        End Get
        Set(ByVal Value As System.Windows.Forms.DialogResult)
            btn.DialogResult = Value
        End Set
    End Property
    Sub NotifyDefault(ByVal value As Boolean) Implements System.Windows.Forms.IButtonControl.NotifyDefault
        If value Then
            If Not Me.Parent Is Nothing Then
                ' The inner btn, not this control, becomes the form's AcceptButton; a false value
                ' changes nothing.
                Me.Parent.FindForm.AcceptButton = btn
            End If
        End If
    End Sub
    Sub PerformClick() Implements System.Windows.Forms.IButtonControl.PerformClick, IprButton.PerformClick
        btn.PerformClick()
    End Sub
    Public Sub SetDefault(ByVal [default] As Boolean) Implements IprButton.SetDefault
        ' Applies the VB6 compatibility default-button helper to btn.
        VB6.SetDefault(btn, [default])
    End Sub
#End Region


End Class
End Namespace
