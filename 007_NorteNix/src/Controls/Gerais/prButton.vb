' Wraps an inner button, cmd, in a base user control so that clicks go through a guarded path and
' permissions can keep the button disabled. Most appearance properties and IButtonControl members
' simply forward to cmd. A click on cmd runs cmd_Click. It blocks re-entry and shows the wait
' cursor. It can first ask ValidaClick handlers whether to go on, and then disable the parent
' form. Finally it raises this control's own Click. Once SetaPermissao stores a Permissao, the
' Enabled setter and OnEnabledChanged keep the button disabled while the permission is not
' authorized.
Imports NorteNix.Util
Imports NorteNix.Servidor.Permissoes

Namespace Controls.Gerais
<System.ComponentModel.DefaultEvent("Click")> Public Class prButton
  Inherits NorteNix.Controls.prBaseControl
  Implements System.Windows.Forms.IButtonControl
  Implements NorteNix.Controls.IprControleComPermissao
  Implements NorteNix.Controls.IprButton

  ''' <summary>
  ''' Re-entry guard for cmd_Click, cleared in its Finally block.
  ''' </summary>
  Private m_bLocked As Boolean = False
  ''' <summary>
  ''' When True, cmd_Click raises ValidaClick first and keeps the parent form disabled while Click
  ''' runs.
  ''' </summary>
  Private m_bLockFormOnClick As Boolean = False
  Public Event ValidaClick(ByVal Sender As Object, ByVal e As prButton.ValidaClickEventArgs)
	Public Event Click(ByVal Sender As Object, ByVal e As EventArgs)

  Private moPermissoes As NorteNix.Servidor.Permissoes.Permissao = Nothing

  Public Sub New()
    MyBase.New()
    'This call is required by the Windows Form Designer.
    InitializeComponent() 'Add any initialization after the InitializeComponent() call

  End Sub

  Protected Overrides Sub OnCreateControl()
    MyBase.OnCreateControl()
  End Sub

  ''' <summary>
  ''' Stores the permission and disables the button at once when it is not authorized. A later
  ''' authorization does not re-enable it here.
  ''' </summary>
  Public Sub SetaPermissao(ByVal oPermissoes As Permissao) Implements IprControleComPermissao.SetaPermissao

    moPermissoes = oPermissoes
    If Not moPermissoes.Autorizado() Then
      Me.Enabled = False
    End If

  End Sub
  ''' <summary>
  ''' Builds a Transacao from the three names and stores it through the other overload.
  ''' </summary>
  Public Sub SetaPermissao(ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
    SetaPermissao(New NorteNix.Servidor.Permissoes.Transacao(sWindow, sTransacao, sFuncao))
  End Sub
  Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
    If (moPermissoes Is Nothing) Then
      Return ""
    Else
      Return "Botão " & Me.Text & ": " & moPermissoes.ToString()
    End If
  End Function

    Public Property FlatStyle() As System.Windows.Forms.FlatStyle
        Get
            FlatStyle = Me.cmd.FlatStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.FlatStyle)
            Me.cmd.FlatStyle = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes cmd, not the user control itself. A True value is turned into False while a
    ''' stored permission is not authorized.
    ''' </summary>
    Public Overloads Property Enabled() As Boolean
        Get
            Enabled = Me.cmd.Enabled
        End Get
        Set(ByVal Value As Boolean)
            If Value AndAlso moPermissoes IsNot Nothing AndAlso Not moPermissoes.Autorizado() Then Value = False
            Me.cmd.Enabled = Value
        End Set
    End Property
    Public Property Image() As System.Drawing.Image
        Get
            Image = Me.cmd.Image
        End Get
        Set(ByVal Value As System.Drawing.Image)
            Me.cmd.Image = Value
        End Set
    End Property
    Public Property ImageAlign() As System.Drawing.ContentAlignment
        Get
            ImageAlign = Me.cmd.ImageAlign
        End Get
        Set(ByVal Value As System.Drawing.ContentAlignment)
            Me.cmd.ImageAlign = Value
        End Set
    End Property
    Public Property LockFormOnClick() As Boolean Implements IprButton.LockFormOnClick
        Get
            LockFormOnClick = m_bLockFormOnClick
        End Get
        Set(ByVal Value As Boolean)
            m_bLockFormOnClick = Value
        End Set
    End Property
    Private Sub cmd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd.Click
        Dim bCancelaClick As Boolean
        Dim objVal As ValidaClickEventArgs
        Dim objExcept As Exception
        ' Me.Enabled is the property above, so this checks cmd.
        If Not Me.Enabled Then Exit Sub

        'Evita o Click duplo ao usuário clicar muitas vezes no mesmo botão.
        If (m_bLocked = True) Then Exit Sub
        m_bLocked = True

        Try

            bCancelaClick = False

            ' Status text is "Executando " plus the caption, adding "..." only when the caption
            ' lacks it.
            FunGen.LigaAmpulieta("Executando " & Text & IIf(Text.Contains("..."), "", "..."), False)

            If m_bLockFormOnClick Then
                objVal = New ValidaClickEventArgs(False)
                RaiseEvent ValidaClick(Me, objVal)
                bCancelaClick = objVal.CancelaClick
                ' A handler that sets CancelaClick stops both the form lock and Click.
                If Not bCancelaClick Then Me.ParentForm.Enabled = False
            End If

            If Not bCancelaClick Then
                ' Click carries Nothing as its EventArgs, so handlers must not read e.
                RaiseEvent Click(Me, Nothing)
            End If

        Catch objExcept
            FunGen.TrataErro(objExcept)
        Finally

            ' Re-enables the form even when the click was cancelled or failed; errors have already
            ' gone to FunGen.TrataErro.
            If m_bLockFormOnClick AndAlso Me.ParentForm IsNot Nothing Then Me.ParentForm.Enabled = True

            m_bLocked = False
            FunGen.DesligaAmpulieta(False)

        End Try

    End Sub
    ''' <summary>
    ''' With a permission stored, the base handler is not called, so EnabledChanged is not raised.
    ''' An unauthorized button is simply disabled again.
    ''' </summary>
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)

      If moPermissoes Is Nothing Then
        MyBase.OnEnabledChanged(e)
      Else
        If Not moPermissoes.Autorizado() Then
          Me.Enabled = False
        End If
      End If

    End Sub
    Property DialogResult() As System.Windows.Forms.DialogResult Implements System.Windows.Forms.IButtonControl.DialogResult
        Get
            DialogResult = Me.cmd.DialogResult
        End Get
        Set(ByVal Value As System.Windows.Forms.DialogResult)
            Me.cmd.DialogResult = Value
        End Set
    End Property
    Public Sub NotifyDefault(ByVal value As Boolean) Implements System.Windows.Forms.IButtonControl.NotifyDefault
        If value Then
            If Not (Me.Parent Is Nothing) Then
                ' The form's AcceptButton becomes cmd itself, so Enter clicks it through
                ' cmd_Click.
                Me.Parent.FindForm.AcceptButton = CType(Me.cmd, System.Windows.Forms.IButtonControl)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Goes through cmd, so the lock, permission check and ValidaClick path of cmd_Click still
    ''' apply.
    ''' </summary>
    Public Shadows Sub PerformClick() Implements System.Windows.Forms.IButtonControl.PerformClick, IprButton.PerformClick
        Me.cmd.PerformClick()
    End Sub
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible), _
     System.ComponentModel.Browsable(True), System.ComponentModel.Bindable(True)> Public Overrides Property Text() As String
        Get
            Text = Me.cmd.Text
        End Get
        Set(ByVal Value As String)
            Me.cmd.Text = Value
        End Set
    End Property
    Public Property TextAlign() As System.Drawing.ContentAlignment
        Get
            TextAlign = Me.cmd.TextAlign
        End Get
        Set(ByVal Value As System.Drawing.ContentAlignment)
            Me.cmd.TextAlign = Value
        End Set
    End Property
    Public Sub SetDefault(ByVal [default] As Boolean) Implements IprButton.SetDefault
        Microsoft.VisualBasic.Compatibility.VB6.Support.SetDefault(Me.cmd, [default])
    End Sub
    Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
        MyBase.OnFontChanged(e)
        Me.cmd.Font = Me.Font
    End Sub

    ''' <summary>
    ''' Lets ValidaClick handlers veto a click; cmd_Click reads CancelaClick after raising the
    ''' event.
    ''' </summary>
    Public NotInheritable Class ValidaClickEventArgs
        Inherits EventArgs
        Private mbCancelaClick As Boolean
        Public Property CancelaClick() As Boolean
            Get
                CancelaClick = mbCancelaClick
            End Get
            Set(ByVal Value As Boolean)
                mbCancelaClick = Value
            End Set
        End Property
        ''' <summary>
        ''' The ByRef argument is only copied here, so later changes to CancelaClick do not reach
        ''' the caller's variable.
        ''' </summary>
        Public Sub New(ByRef bCancelaClick As Boolean)
            MyBase.New()
            mbCancelaClick = bCancelaClick
        End Sub
    End Class


End Class
End Namespace
