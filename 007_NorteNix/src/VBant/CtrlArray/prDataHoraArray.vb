#Region " prDataHoraArray control array member class "

Namespace VBant.CtrlArray
''' <summary>
''' Groups prDataHora controls into one indexed array and sends each member's events to one set of
''' events on this class, so a single handler serves every member. The sender is always the member
''' control itself, so a handler can call GetIndex(sender) to find which member fired.
''' </summary>
Public Class prDataHoraArray
    Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray
    Implements System.ComponentModel.IExtenderProvider

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Initializes a new instance of the <see cref="prDataHoraArray" /> class.
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Initializes a new instance of the <see cref="prDataHoraArray" /> class.
    ''' </summary>
    ''' <param name="Container">The container.</param>
    '''-----------------------------------------------------------------------------
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [mouse hover].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event MouseHover As System.EventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [system colors changed].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event SystemColorsChanged As System.EventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [enter].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event Enter As System.EventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [leave].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event Leave As System.EventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [lost focus].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event LostFocus As System.EventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [got focus].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event GotFocus As System.EventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [validating].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event Validating As System.ComponentModel.CancelEventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [key press].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event KeyPress As System.Windows.Forms.KeyPressEventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [click].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event Click As System.EventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [change].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event Change As System.EventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [key down].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event KeyDown As System.Windows.Forms.KeyEventHandler
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Occurs when [invalid].
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Public Event Invalid As System.EventHandler

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Determines whether this instance can extend the specified target.
    ''' </summary>
    ''' <param name="Target">The target.</param>
    ''' <returns><c>true</c> if this instance can extend the specified target; otherwise, <c>false</c>.</returns>
    '''-----------------------------------------------------------------------------
    Public Function CanExtend(ByVal Target As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        ' Any other type returns False, so the Index extender property is only offered on
        ' prDataHora controls. For a matching type, the base class still has the final say.
        If TypeOf Target Is NorteNix.Controls.Gerais.prDataHora Then
            Return BaseCanExtend(Target)
        Else
            Return False
        End If
    End Function

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Gets the index.
    ''' </summary>
    ''' <param name="o">The o.</param>
    '''-----------------------------------------------------------------------------
    Public Function GetIndex(ByVal o As NorteNix.Controls.Gerais.prDataHora) As Short
        ' GetIndex, SetIndex, ShouldSerializeIndex and ResetIndex follow the
        ' Get/Set/ShouldSerialize/Reset naming the designer pairs for an extender property called
        ' Index. Renaming any of them breaks that pairing.
        Return BaseGetIndex(o)
    End Function

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Sets the index.
    ''' </summary>
    ''' <param name="o">The o.</param>
    ''' <param name="Index">The index.</param>
    '''-----------------------------------------------------------------------------
    Public Sub SetIndex(ByVal o As NorteNix.Controls.Gerais.prDataHora, ByVal Index As Short)
        ' Index is a Short, so valid values run from -32768 to 32767.
        BaseSetIndex(o, Index)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Determines whether the index should be serialized.
    ''' </summary>
    ''' <param name="o">The o.</param>
    ''' <returns><c>true</c> if the index should be serialized, <c>false</c> otherwise.</returns>
    '''-----------------------------------------------------------------------------
    Public Function ShouldSerializeIndex(ByVal o As NorteNix.Controls.Gerais.prDataHora) As Boolean
        ' When this returns False, the designer writes no SetIndex call for the control.
        Return BaseShouldSerializeIndex(o)
    End Function

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Resets the index.
    ''' </summary>
    ''' <param name="o">The o.</param>
    '''-----------------------------------------------------------------------------
    Public Sub ResetIndex(ByVal o As NorteNix.Controls.Gerais.prDataHora)
        BaseResetIndex(o)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Gets the item.
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Default Public ReadOnly Property Item(ByVal Index As Short) As NorteNix.Controls.Gerais.prDataHora
        Get
            ' The cast throws if the stored object is not a prDataHora. CanExtend only accepts
            ' that type, which keeps the two in step.
            Return CType(BaseGetItem(Index), NorteNix.Controls.Gerais.prDataHora)
        End Get
    End Property

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Hooks up control events.
    ''' </summary>
    ''' <param name="o">The object to hook events on.</param>
    '''-----------------------------------------------------------------------------
    Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
        'Extender controls don't generate Enter/Leave events as local controls do...
        Dim ctl As NorteNix.Controls.Gerais.prDataHora
        ' Each handler below is attached only if something already subscribes to the matching
        ' event on this class when the member is hooked. A subscription added afterwards gets no
        ' events from members hooked earlier. Attach the shared handlers before members are given
        ' an index.
        ctl = CType(o, NorteNix.Controls.Gerais.prDataHora)
        If Not IsNothing(EnterEvent) Then AddHandler ctl.Enter, New System.EventHandler(AddressOf HandleEnter)
        If Not IsNothing(LeaveEvent) Then AddHandler ctl.Leave, New System.EventHandler(AddressOf HandleLeave)
        If Not IsNothing(LostFocusEvent) Then AddHandler ctl.LostFocus, New System.EventHandler(AddressOf HandleLostFocus)
        If Not IsNothing(GotFocusEvent) Then AddHandler ctl.GotFocus, New System.EventHandler(AddressOf HandleGotFocus)
        ' CancelEventArgs is passed through as the same object, so a shared handler that sets
        ' Cancel = True cancels validation on the member control and keeps focus there.
        If Not IsNothing(ValidatingEvent) Then AddHandler ctl.Validating, New System.ComponentModel.CancelEventHandler(AddressOf HandleValidating)
        If Not IsNothing(KeyPressEvent) Then AddHandler ctl.KeyPress, New System.Windows.Forms.KeyPressEventHandler(AddressOf HandleKeyPress)
        If Not IsNothing(ClickEvent) Then AddHandler ctl.Click, New System.EventHandler(AddressOf HandleClick)
        ' The legacy Change event maps onto the control's TextChanged, so it fires on every text
        ' change, including changes made from code.
        If Not IsNothing(ChangeEvent) Then AddHandler ctl.TextChanged, New System.EventHandler(AddressOf HandleChange)
        If Not IsNothing(KeyDownEvent) Then AddHandler ctl.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf HandleKeyDown)
        If Not IsNothing(MouseHoverEvent) Then AddHandler ctl.MouseHover, New System.EventHandler(AddressOf HandleMouseHover)
        If Not IsNothing(SystemColorsChangedEvent) Then AddHandler ctl.SystemColorsChanged, New System.EventHandler(AddressOf HandleSystemColorsChanged)
        ' Invalidated uses InvalidateEventHandler while HandleInvalid takes a plain EventArgs.
        ' Visual Basic's relaxed delegate conversion allows this. Handlers of Invalid get
        ' InvalidateEventArgs typed as EventArgs and must cast it to read the invalidated
        ' rectangle.
        If Not IsNothing(InvalidEvent) Then AddHandler ctl.Invalidated, New System.Windows.Forms.InvalidateEventHandler(AddressOf HandleInvalid)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the enter.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each Handle* method raises the event with the original sender and event args unchanged.
        ' A Handled or Cancel flag set by a subscriber therefore reaches the member control.
        RaiseEvent Enter(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the leave.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Leave(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the lost focus.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent LostFocus(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the got focus.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleGotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent GotFocus(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the validating.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="System.ComponentModel.CancelEventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Runs only for members hooked while Validating had a subscriber. Otherwise the member
        ' validates with no shared logic involved.
        RaiseEvent Validating(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the key press.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="KeyPressEventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Setting e.Handled in a subscriber suppresses the key on the member control, because the
        ' same KeyPressEventArgs object is passed through.
        RaiseEvent KeyPress(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the click.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Click(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the change.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleChange(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Change(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the key down.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="KeyEventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Setting e.Handled or e.SuppressKeyPress in a subscriber acts on the member control,
        ' because the KeyEventArgs object is the one the control raised.
        RaiseEvent KeyDown(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the invalid.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleInvalid(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Invalid(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the mouse hover.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleMouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent MouseHover(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Handles the system colors changed.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub HandleSystemColorsChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent SystemColorsChanged(sender, e)
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   Gets the type of the control instance.
    ''' </summary>
    ''' <returns>Type.</returns>
    '''-----------------------------------------------------------------------------
    Protected Overrides Function GetControlInstanceType() As System.Type
        ' Must name the same type that CanExtend, Item and the other typed members use, so the
        ' base class deals with one member type throughout.
        Return GetType(NorteNix.Controls.Gerais.prDataHora)
    End Function

End Class
End Namespace
#End Region
