' Groups prCombo controls into an indexed control array and re-raises their events as events of
' the array. One handler can then serve every combo and tell them apart by the sender it receives.
' Each combo's Short index is read, set, reset and checked for serialization through the extender
' methods, which all delegate to the base class. HookUpControlEvents connects a combo's events to
' private handlers, and each handler raises the matching array event with the combo as sender.
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls

Namespace VBant.CtrlArray
    Public Class prComboArray
        Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray
        Implements ComponentModel.IExtenderProvider
#Region "Code Inserted by Array Extender"
        Public Sub New()
        End Sub

        Public Sub New(ByVal Container As ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub

        ''' <summary>
        ''' Shadows hides any inherited member with the same name, so subscribers attach to these
        ''' array-level declarations.
        ''' </summary>
        Public Shadows Event MouseHover As System.EventHandler 'UPGRADE_ISSUE: Event Controls.MouseHover was not upgraded. Click for more: 'ms-help://MS.VSCC.v80/dv_commoner/local/redirect.htm?keyword="7C06C4A5-F5D5-46C8-BDAF-11FCFCDF846B"'
        Public Shadows Event SystemColorsChanged As System.EventHandler
        Public Shadows Event Enter As System.EventHandler
        Public Shadows Event Leave As System.EventHandler
        Public Shadows Event LostFocus As System.EventHandler
        Public Shadows Event GotFocus As System.EventHandler
        Public Shadows Event Validating As System.ComponentModel.CancelEventHandler
        Public Shadows Event Click As System.EventHandler
        Public Shadows Event Hide As System.EventHandler
        Public Shadows Event KeyPress As Controls.prBaseCombo.KeyPressEventHandler
        Public Shadows Event KeyUp As Controls.prBaseCombo.KeyUpEventHandler
        Public Shadows Event DropDown As System.EventHandler
        Public Shadows Event KeyDown As Controls.prBaseCombo.KeyDownEventHandler
        Public Shadows Event Change As System.EventHandler

        ''' <summary>
        ''' Only prCombo targets reach BaseCanExtend. For any other object the If is skipped and the
        ''' function returns the default False, so the extender offers Index only on combos.
        ''' </summary>
        Public Function CanExtend(ByVal Target As Object) As Boolean Implements ComponentModel.IExtenderProvider.CanExtend
            'UPGRADE_WARNING: TypeOf has a new behavior. Click for more: 'ms-help://MS.VSCC.v80/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
            If TypeOf Target Is Controls.Gerais.prCombo Then
                Return Me.BaseCanExtend(Target)
            End If
        End Function

        ''' <summary>
        ''' The brackets let the name be used as an identifier. A handler can cast its sender to
        ''' prCombo and pass it here to learn which combo fired the event.
        ''' </summary>
        Public Function [GetIndex](ByVal o As Controls.Gerais.prCombo) As Short
            Return MyBase.BaseGetIndex(o)
        End Function

        Public Sub SetIndex(ByVal o As Controls.Gerais.prCombo, ByVal Index As Short)
            MyBase.BaseSetIndex(o, Index, False)
        End Sub

        ''' <summary>
        ''' ShouldSerializeIndex and ResetIndex follow the designer naming pattern for the
        ''' extender's Index property. They decide whether the index is written out and clear it
        ''' back.
        ''' </summary>
        Public Function ShouldSerializeIndex(ByVal o As Controls.Gerais.prCombo) As Boolean
            Return MyBase.BaseShouldSerializeIndex(o)
        End Function

        Public Sub ResetIndex(ByVal o As Controls.Gerais.prCombo)
            MyBase.BaseResetIndex(o)
        End Sub

        ''' <summary>
        ''' This is the default property, so arr(2) returns the combo stored at index 2. The CType
        ''' cast fails at run time if the stored item is not a prCombo.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal Index As Short) As Controls.Gerais.prCombo
            Get
                Item = CType(BaseGetItem(Index), Controls.Gerais.prCombo)
            End Get
        End Property

        ''' <summary>
        ''' Each check reads the hidden backing field VB creates for an event (EnterEvent for Enter,
        ''' and so on), which is Nothing while that event has no subscribers. A combo is therefore
        ''' wired only for events that already have handlers when this runs. Subscribing to an array
        ''' event later does not reach combos hooked earlier unless this method runs again for them.
        ''' </summary>
        Protected Overrides Sub HookUpControlEvents(ByVal o As System.Object)
            Dim ctl As Controls.Gerais.prCombo = CType(o, Controls.Gerais.prCombo)
            If Not IsNothing(EnterEvent) Then
                AddHandler ctl.Enter, New EventHandler(AddressOf HandleEnter)
            End If
            If Not IsNothing(LeaveEvent) Then
                AddHandler ctl.Leave, New EventHandler(AddressOf HandleLeave)
            End If
            If Not IsNothing(LostFocusEvent) Then
                AddHandler ctl.LostFocus, New Controls.prBaseCombo.LostFocusEventHandler(AddressOf HandleLostFocus)
            End If
            If Not IsNothing(GotFocusEvent) Then
                AddHandler ctl.GotFocus, New EventHandler(AddressOf HandleGotFocus)
            End If
            If Not IsNothing(ValidatingEvent) Then
                AddHandler ctl.Validating, New System.ComponentModel.CancelEventHandler(AddressOf HandleValidating)
            End If
            ' The array's Click is driven by the combo's SelectedIndexChanged, so it fires on a
            ' change of selection rather than on a mouse click.
            If Not IsNothing(ClickEvent) Then
                AddHandler ctl.SelectedIndexChanged, New NorteNix.Controls.prBaseCombo.SelectedIndexChangedEventHandler(AddressOf HandleClick)
            End If
            If Not IsNothing(KeyPressEvent) Then
                AddHandler ctl.KeyPress, New Controls.prBaseCombo.KeyPressEventHandler(AddressOf HandleKeyPress)
            End If
            If Not IsNothing(KeyUpEvent) Then
                AddHandler ctl.KeyUp, New Controls.prBaseCombo.KeyUpEventHandler(AddressOf HandleKeyUp)
            End If
            If Not IsNothing(DropDownEvent) Then
                AddHandler ctl.DropDown, New Controls.prBaseCombo.DropDownEventHandler(AddressOf HandleDropDown)
            End If
            If Not IsNothing(KeyDownEvent) Then
                AddHandler ctl.KeyDown, New Controls.prBaseCombo.KeyDownEventHandler(AddressOf HandleKeyDown)
            End If
            ' Change is raised from the combo's TextChanged event.
            If Not IsNothing(ChangeEvent) Then
                AddHandler ctl.TextChanged, New Controls.prBaseCombo.TextChangedEventHandler(AddressOf HandleChange)
            End If
        End Sub

        ''' <summary>
        ''' Each handler passes sender and arguments on unchanged, so array subscribers see the
        ''' individual combo as sender.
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

        ''' <summary>
        ''' The same CancelEventArgs object is passed on, so setting Cancel in an array subscriber
        ''' reaches the combo's own validating arguments.
        ''' </summary>
        Private Sub HandleValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub

        Private Sub HandleClick(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Private Sub HandleKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        Private Sub HandleKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
            RaiseEvent KeyUp(sender, e)
        End Sub

        Private Sub HandleDropDown(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent DropDown(sender, e)
        End Sub

        Private Sub HandleKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub

        Private Sub HandleChange(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent Change(sender, e)
        End Sub
        ''' <summary>
        ''' Tells the base class which control type this array manages. This matches the prCombo
        ''' casts used in the other methods.
        ''' </summary>
        Protected Overrides Function GetControlInstanceType() As System.Type
            Return GetType(Controls.Gerais.prCombo)
        End Function
#End Region
    End Class
End Namespace
