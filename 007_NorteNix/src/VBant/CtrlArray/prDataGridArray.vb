' Groups several prDataGrid controls into one indexed array, the way VB6 control arrays did, and
' exposes their events as single events on the array. The base class stores the controls and their
' Short indexes. This class gives that storage prDataGrid types through Item, GetIndex and
' SetIndex, and tells the base which control type it holds. When the base passes a control to the
' HookUpControlEvents override, each grid event whose array event already has subscribers is wired
' to a private handler. That handler re-raises the array event with the original sender and
' arguments, so one subscriber serves every grid.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Namespace VBant.CtrlArray
Public Class prDataGridArray
Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray
Implements IExtenderProvider
	Public Sub New()
		MyBase.New()
	End Sub
	''' <summary>
	''' Overload that passes a component container straight to the base constructor, for arrays
	''' created alongside a designed form's components.
	''' </summary>
	Public Sub New(ByVal Container As IContainer)
		MyBase.New(Container)
	End Sub


	''' <summary>
	''' Each event is declared Shadows, so it hides any same-named member of the base class. Its
	''' compiler-made backing field, the event name plus Event (for example EnterEvent), is what
	''' HookUpControlEvents tests for subscribers.
	''' </summary>
	Public Shadows Event MouseHover As System.EventHandler
	Public Shadows Event SystemColorsChanged As System.EventHandler
	Public Shadows Event Enter As System.EventHandler
	Public Shadows Event Leave As System.EventHandler
	Public Shadows Event LostFocus As System.EventHandler
	Public Shadows Event GotFocus As System.EventHandler
	Public Shadows Event Validating As System.ComponentModel.CancelEventHandler
	''' <summary>
	''' Several events reuse delegate types declared inside prDataGrid, so their argument shapes
	''' follow that control and must be kept in step with it.
	''' </summary>
	Public Shadows Event BotaoMaisClick As NorteNix.Controls.Listas.prDataGrid.BotaoMaisClickEventHandler
	Public Shadows Event MouseMove As System.Windows.Forms.MouseEventHandler
	Public Shadows Event MouseDown As System.Windows.Forms.MouseEventHandler
	Public Shadows Event AntesDeMoverItem As NorteNix.Controls.Listas.prDataGrid.AntesDeMoverItemEventHandler
	Public Shadows Event BotaoCancelarClick As NorteNix.Controls.Listas.prDataGrid.BotaoCancelarClickEventHandler
	Public Shadows Event ItemCheckBoxChanged As NorteNix.Controls.Listas.prDataGrid.ItemCheckBoxChangedEventHandler
	Public Shadows Event AntesDeRemoverItem As NorteNix.Controls.Listas.prDataGrid.AntesDeRemoverItemEventHandler
	Public Shadows Event BotaoOKClick As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventHandler
	Public Shadows Event BotaoLocalizarValida As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventHandler
	Public Shadows Event AntesDeImprimirLista As NorteNix.Controls.Listas.prDataGrid.AntesDeImprimirListaEventHandler
	Public Shadows Event BotaoLocalizarEnvia As System.EventHandler
	Public Shadows Event MouseUp As System.Windows.Forms.MouseEventHandler
	Public Shadows Event HabilitaItensMenuLista As System.EventHandler
	Public Shadows Event ItemMenuClicado As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventHandler
	Public Shadows Event DoubleClick As NorteNix.Controls.Listas.prDataGrid.DoubleClickEventHandler
	Public Shadows Event ListCleared As NorteNix.Controls.Listas.prDataGrid.ListClearedEventHandler
	Public Shadows Event DepoisDeImprimirLista As NorteNix.Controls.Listas.prDataGrid.DepoisDeImprimirListaEventHandler
	Public Shadows Event KeyUp As System.Windows.Forms.KeyEventHandler
	Public Shadows Event SelectionChanged As NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventHandler
	Public Shadows Event BotaoFecharClick As NorteNix.Controls.Listas.prDataGrid.BotaoFecharClickEventHandler
	''' <summary>
	''' Only prDataGrid targets reach the base check. For any other object the function ends without
	''' Return and yields False, the Boolean default, so this provider extends nothing but grids.
	''' </summary>
	Public Function CanExtend(ByVal Target As Object) As Boolean Implements IExtenderProvider.CanExtend
		If TypeOf Target Is NorteNix.Controls.Listas.prDataGrid Then
			Return BaseCanExtend(Target)
		End If
	End Function
	''' <summary>
	''' Returns the Short index the base recorded for this grid. A handler can cast the forwarded
	''' sender to prDataGrid and pass it here to learn which element raised the event.
	''' </summary>
	Public Function GetIndex(ByVal o As NorteNix.Controls.Listas.prDataGrid) As Short
		Return BaseGetIndex(o)
	End Function
	''' <summary>
	''' Stores the index for the grid in the base class. GetIndex reads the same value back.
	''' </summary>
	Public Sub SetIndex(ByVal o As NorteNix.Controls.Listas.prDataGrid, ByVal Index As Short)
		BaseSetIndex(o, Index)
	End Sub
	''' <summary>
	''' ShouldSerializeIndex and ResetIndex follow the designer's ShouldSerialize/Reset naming
	''' pattern for an Index property, and both defer entirely to the base.
	''' </summary>
	Public Function ShouldSerializeIndex(ByVal o As NorteNix.Controls.Listas.prDataGrid) As Boolean
		Return BaseShouldSerializeIndex(o)
	End Function
	Public Sub ResetIndex(ByVal o As NorteNix.Controls.Listas.prDataGrid)
		BaseResetIndex(o)
	End Sub
	''' <summary>
	''' Default property, so arr(2) means arr.Item(2). The base returns Object, and CType narrows it
	''' to prDataGrid.
	''' </summary>
	Default Public ReadOnly Property Item(ByVal Index As Short) As NorteNix.Controls.Listas.prDataGrid
		Get
			Item = CType(BaseGetItem(Index), NorteNix.Controls.Listas.prDataGrid)
		End Get
	End Property
	''' <summary>
	''' The IsNothing tests read each array event's subscriber list at the moment this runs. A grid
	''' event is attached only when something already handles the matching array event, and grid
	''' events with no array subscriber stay unattached. A subscriber added later is not wired by
	''' this call for grids it has already processed.
	''' </summary>
	Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
		Dim ctl As NorteNix.Controls.Listas.prDataGrid = CType(o, NorteNix.Controls.Listas.prDataGrid)
		' Each line pairs one grid event with the private handler that re-raises it. Handler names
		' do not always match the event: BotaoMaisClick goes to HandleBotaoClick,
		' ItemCheckBoxChanged to HandleItemCheck and SelectionChanged to HandleItemClick, so
		' search by event name when editing.
		If Not IsNothing(EnterEvent) Then AddHandler ctl.Enter, New EventHandler(AddressOf HandleEnter)
		If Not IsNothing(LeaveEvent) Then AddHandler ctl.Leave, New EventHandler(AddressOf HandleLeave)
		If Not IsNothing(LostFocusEvent) Then AddHandler ctl.LostFocus, New EventHandler(AddressOf HandleLostFocus)
		If Not IsNothing(GotFocusEvent) Then AddHandler ctl.GotFocus, New EventHandler(AddressOf HandleGotFocus)
		If Not IsNothing(ValidatingEvent) Then AddHandler ctl.Validating, New CancelEventHandler(AddressOf HandleValidating)
		If Not IsNothing(BotaoMaisClickEvent) Then AddHandler ctl.BotaoMaisClick, New NorteNix.Controls.Listas.prDataGrid.BotaoMaisClickEventHandler(AddressOf HandleBotaoClick)
		If Not IsNothing(MouseMoveEvent) Then AddHandler ctl.MouseMove, New System.Windows.Forms.MouseEventHandler(AddressOf HandleMouseMove)
		If Not IsNothing(MouseDownEvent) Then AddHandler ctl.MouseDown, New System.Windows.Forms.MouseEventHandler(AddressOf HandleMouseDown)
		If Not IsNothing(AntesDeMoverItemEvent) Then AddHandler ctl.AntesDeMoverItem, New NorteNix.Controls.Listas.prDataGrid.AntesDeMoverItemEventHandler(AddressOf HandleAntesDeMoverItem)
		If Not IsNothing(BotaoCancelarClickEvent) Then AddHandler ctl.BotaoCancelarClick, New NorteNix.Controls.Listas.prDataGrid.BotaoCancelarClickEventHandler(AddressOf HandleBotaoCancelarClick)
		If Not IsNothing(ItemCheckBoxChangedEvent) Then AddHandler ctl.ItemCheckBoxChanged, New NorteNix.Controls.Listas.prDataGrid.ItemCheckBoxChangedEventHandler(AddressOf HandleItemCheck)
		If Not IsNothing(AntesDeRemoverItemEvent) Then AddHandler ctl.AntesDeRemoverItem, New NorteNix.Controls.Listas.prDataGrid.AntesDeRemoverItemEventHandler(AddressOf HandleAntesDeRemoverItem)
		If Not IsNothing(BotaoOKClickEvent) Then AddHandler ctl.BotaoOkClick, New NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventHandler(AddressOf HandleBotaoOKClick)
		If Not IsNothing(BotaoLocalizarValidaEvent) Then AddHandler ctl.BotaoLocalizarValida, New NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventHandler(AddressOf HandleBotaoLocalizarValida)
		' The grid's AntesDeImprimirLista event is routed through HandleBotaoImprimirClick, which
		' raises the array's AntesDeImprimirLista.
		If Not IsNothing(AntesDeImprimirListaEvent) Then AddHandler ctl.AntesDeImprimirLista, New NorteNix.Controls.Listas.prDataGrid.AntesDeImprimirListaEventHandler(AddressOf HandleBotaoImprimirClick)
		If Not IsNothing(BotaoLocalizarEnviaEvent) Then AddHandler ctl.BotaoLocalizarEnvia, New NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarEnviaEventHandler(AddressOf HandleBotaoLocalizarEnvia)
		If Not IsNothing(MouseUpEvent) Then AddHandler ctl.MouseUp, New System.Windows.Forms.MouseEventHandler(AddressOf HandleMouseUp)
		If Not IsNothing(HabilitaItensMenuListaEvent) Then AddHandler ctl.HabilitaItensMenuLista, New NorteNix.Controls.Listas.prDataGrid.HabilitaItensMenuListaEventHandler(AddressOf HandleHabilitaItensMenuLista)
		If Not IsNothing(ItemMenuClicadoEvent) Then AddHandler ctl.ItemMenuClicado, New NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventHandler(AddressOf HandleItemMenuClicado)
		If Not IsNothing(DoubleClickEvent) Then AddHandler ctl.DoubleClick, New NorteNix.Controls.Listas.prDataGrid.DoubleClickEventHandler(AddressOf HandleDoubleClick)
		If Not IsNothing(ListClearedEvent) Then AddHandler ctl.ListCleared, New NorteNix.Controls.Listas.prDataGrid.ListClearedEventHandler(AddressOf HandleListCleared)
		If Not IsNothing(DepoisDeImprimirListaEvent) Then AddHandler ctl.DepoisDeImprimirLista, New NorteNix.Controls.Listas.prDataGrid.DepoisDeImprimirListaEventHandler(AddressOf HandleDepoisDeImprimirLista)
		If Not IsNothing(KeyUpEvent) Then AddHandler ctl.KeyUp, New System.Windows.Forms.KeyEventHandler(AddressOf HandleKeyUp)
		If Not IsNothing(SelectionChangedEvent) Then AddHandler ctl.SelectionChanged, New NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventHandler(AddressOf HandleItemClick)
		If Not IsNothing(BotaoFecharClickEvent) Then AddHandler ctl.BotaoFecharClick, New NorteNix.Controls.Listas.prDataGrid.BotaoFecharClickEventHandler(AddressOf HandleBotaoFecharClick)
	End Sub
	''' <summary>
	''' The forwarding handlers below pass sender and e through unchanged. The sender a subscriber
	''' sees is the grid that fired, not the array.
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
	''' The same CancelEventArgs object goes back to the grid's Validating event. A subscriber that
	''' sets e.Cancel to True therefore cancels validation for that particular grid.
	''' </summary>
	Private Sub HandleValidating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
		RaiseEvent Validating(sender, e)
	End Sub

	''' <summary>
	''' Despite its generic name, this handler serves only the grid's BotaoMaisClick event.
	''' </summary>
	Private Sub HandleBotaoClick(ByVal sender As Object, ByVal e As System.EventArgs)
		RaiseEvent BotaoMaisClick(sender, e)
	End Sub
	Private Sub HandleMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		RaiseEvent MouseMove(sender, e)
	End Sub
	Private Sub HandleMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		RaiseEvent MouseDown(sender, e)
	End Sub
	Private Sub HandleAntesDeMoverItem(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.AntesDeMoverItemEventArgs)
		RaiseEvent AntesDeMoverItem(sender, e)
	End Sub
	Private Sub HandleBotaoCancelarClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoCancelarClickEventArgs)
		RaiseEvent BotaoCancelarClick(sender, e)
	End Sub
	Private Sub HandleItemCheck(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemCheckBoxChangedEventArgs)
		RaiseEvent ItemCheckBoxChanged(sender, e)
	End Sub
	Private Sub HandleAntesDeRemoverItem(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.AntesDeRemoverItemEventArgs)
		RaiseEvent AntesDeRemoverItem(sender, e)
	End Sub
	Private Sub HandleBotaoOKClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs)
		RaiseEvent BotaoOKClick(sender, e)
	End Sub
	Private Sub HandleBotaoLocalizarValida(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs)
		RaiseEvent BotaoLocalizarValida(sender, e)
	End Sub
	''' <summary>
	''' Re-raises as AntesDeImprimirLista, not as a click event, whatever the handler name suggests.
	''' </summary>
	Private Sub HandleBotaoImprimirClick(ByVal sender As Object, ByVal e As System.EventArgs)
		RaiseEvent AntesDeImprimirLista(sender, e)
	End Sub
	Private Sub HandleBotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs)
		RaiseEvent BotaoLocalizarEnvia(sender, e)
	End Sub
	Private Sub HandleMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		RaiseEvent MouseUp(sender, e)
	End Sub
	Private Sub HandleHabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs)
		RaiseEvent HabilitaItensMenuLista(sender, e)
	End Sub
	Private Sub HandleItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs)
		RaiseEvent ItemMenuClicado(sender, e)
	End Sub
	Private Sub HandleDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
		RaiseEvent DoubleClick(sender, e)
	End Sub
	Private Sub HandleListCleared(ByVal sender As Object, ByVal e As System.EventArgs)
		RaiseEvent ListCleared(sender, e)
	End Sub
	Private Sub HandleDepoisDeImprimirLista(ByVal sender As Object, ByVal e As System.EventArgs)
		RaiseEvent DepoisDeImprimirLista(sender, e)
	End Sub
	Private Sub HandleKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
		RaiseEvent KeyUp(sender, e)
	End Sub
	''' <summary>
	''' Despite its name, this handler raises SelectionChanged; it is the target of the grid's
	''' SelectionChanged event.
	''' </summary>
	Private Sub HandleItemClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventArgs)
		RaiseEvent SelectionChanged(sender, e)
	End Sub
	Private Sub HandleBotaoFecharClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoFecharClickEventArgs)
		RaiseEvent BotaoFecharClick(sender, e)
	End Sub
	''' <summary>
	''' Tells the base class which control type this array holds. It must match the prDataGrid casts
	''' in Item and HookUpControlEvents, or those casts would fail.
	''' </summary>
	Protected Overrides Function GetControlInstanceType() As System.Type
		Return GetType(NorteNix.Controls.Listas.prDataGrid)
	End Function
End Class
End Namespace
