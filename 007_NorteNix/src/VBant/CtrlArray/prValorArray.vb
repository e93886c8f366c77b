' Groups prValor controls into an indexed control array in the VB6 compatibility style. As an
' extender provider, it gives each prValor an Index that the designer can set and serialize. Index
' reads and writes, item lookup and the element type all go to the BaseControlArray base. Events
' work as a relay: when a control is hooked up, one private handler is attached for each array
' event that already has a subscriber. That handler re-raises the array event with the original
' sender, so a single subscriber serves every element and can find the firing element with
' GetIndex.
Namespace VBant.CtrlArray
Public Class prValorArray
    Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray
    Implements System.ComponentModel.IExtenderProvider

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub

    Public Event MouseHover As System.EventHandler
    Public Event SystemColorsChanged As System.EventHandler
    Public Event Enter As System.EventHandler
    Public Event Leave As System.EventHandler
    Public Event LostFocus As System.EventHandler
    Public Event GotFocus As System.EventHandler
    Public Event Validating As System.ComponentModel.CancelEventHandler
    Public Event KeyPress As System.Windows.Forms.KeyPressEventHandler
    Public Event Click As System.EventHandler
    Public Event Change As System.EventHandler
    Public Event KeyDown As System.Windows.Forms.KeyEventHandler

    ''' <summary>
    ''' Only prValor targets qualify, and any other type returns False without consulting the base.
    ''' </summary>
    Public Function CanExtend(ByVal Target As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        If TypeOf Target Is NorteNix.Controls.Gerais.prValor Then
            Return BaseCanExtend(Target)
        End If
        Return False
    End Function

    Public Function GetIndex(ByVal o As NorteNix.Controls.Gerais.prValor) As Short
        Return BaseGetIndex(o)
    End Function

    Public Sub SetIndex(ByVal o As NorteNix.Controls.Gerais.prValor, ByVal Index As Short)
        BaseSetIndex(o, Index, False)
    End Sub

    Public Function ShouldSerializeIndex(ByVal o As NorteNix.Controls.Gerais.prValor) As Boolean
        Return BaseShouldSerializeIndex(o)
    End Function

    Public Sub ResetIndex(ByVal o As NorteNix.Controls.Gerais.prValor)
        BaseResetIndex(o)
    End Sub

    ''' <summary>
    ''' Looks the element up by its Index value and casts the base result to prValor.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Index As Short) As NorteNix.Controls.Gerais.prValor
        Get
            Return CType(BaseGetItem(Index), NorteNix.Controls.Gerais.prValor)
        End Get
    End Property

    ''' <summary>
    ''' Each check reads the hidden backing field that Visual Basic declares for an event
    ''' (EnterEvent for Enter, and so on), which is Nothing while the array event has no subscriber.
    ''' Only events someone listens to are wired, so a subscription added after a control was hooked
    ''' does not reach that control through this method.
    ''' </summary>
    Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
        Dim ctl As NorteNix.Controls.Gerais.prValor = CType(o, NorteNix.Controls.Gerais.prValor)
        If Not IsNothing(EnterEvent) Then
            AddHandler ctl.Enter, New System.EventHandler(AddressOf HandleEnter)
        End If
        If Not IsNothing(LeaveEvent) Then
            AddHandler ctl.Leave, New System.EventHandler(AddressOf HandleLeave)
        End If
        If Not IsNothing(LostFocusEvent) Then
            AddHandler ctl.LostFocus, New System.EventHandler(AddressOf HandleLostFocus)
        End If
        If Not IsNothing(GotFocusEvent) Then
            AddHandler ctl.GotFocus, New System.EventHandler(AddressOf HandleGotFocus)
        End If
        ' The same CancelEventArgs object reaches the array's subscribers, so setting Cancel there
        ' cancels validation of that control.
        If Not IsNothing(ValidatingEvent) Then
            AddHandler ctl.Validating, New System.ComponentModel.CancelEventHandler(AddressOf HandleValidating)
        End If
        If Not IsNothing(KeyPressEvent) Then
            AddHandler ctl.KeyPress, New System.Windows.Forms.KeyPressEventHandler(AddressOf HandleKeyPress)
        End If
        If Not IsNothing(ClickEvent) Then
            AddHandler ctl.Click, New System.EventHandler(AddressOf HandleClick)
        End If
        ' The array's Change event is fed from the control's TextChanged event, so Change fires on
        ' every text change of any element.
        If Not IsNothing(ChangeEvent) Then
            AddHandler ctl.TextChanged, New System.EventHandler(AddressOf HandleChange)
        End If
        If Not IsNothing(KeyDownEvent) Then
            AddHandler ctl.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf HandleKeyDown)
        End If
        If Not IsNothing(MouseHoverEvent) Then
            AddHandler ctl.MouseHover, New System.EventHandler(AddressOf HandleMouseHover)
        End If
        If Not IsNothing(SystemColorsChangedEvent) Then
            AddHandler ctl.SystemColorsChanged, New System.EventHandler(AddressOf HandleSystemColorsChanged)
        End If
    End Sub

    ''' <summary>
    ''' Each relay passes sender and event arguments through unchanged, so sender is the element
    ''' control, not the array.
    ''' </summary>
    Private Sub HandleEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Enter(sender, e)
    End Sub

    Private Sub HandleLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Leave(sender, e)
    End Sub

    Private Sub HandleLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent LostFocus(sender, e)
    End Sub

    Private Sub HandleGotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent GotFocus(sender, e)
    End Sub

    Private Sub HandleValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        RaiseEvent Validating(sender, e)
    End Sub

    Private Sub HandleKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        RaiseEvent KeyPress(sender, e)
    End Sub

    Private Sub HandleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Click(sender, e)
    End Sub

    Private Sub HandleChange(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Change(sender, e)
    End Sub

    Private Sub HandleKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        RaiseEvent KeyDown(sender, e)
    End Sub

    Private Sub HandleMouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent MouseHover(sender, e)
    End Sub

    Private Sub HandleSystemColorsChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent SystemColorsChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Tells the base class which control type this array holds.
    ''' </summary>
    Protected Overrides Function GetControlInstanceType() As System.Type
        Return GetType(NorteNix.Controls.Gerais.prValor)
    End Function
End Class
End Namespace
