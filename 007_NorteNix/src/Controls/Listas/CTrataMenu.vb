' Keeps the row context menu of a list grid in step with three ItemMenu collections: an upper
' standard list of row actions, a custom list, and a lower standard list of grid tools. Changes to
' the collections set a dirty flag and call RefreshMenu, which rebuilds the ContextMenuStrip and
' side buttons in upper, custom, lower order and then syncs each control's state. While the list
' form is active, the same menu items are lent to the MDI form's Ações menu when it opens and
' taken back when it closes. A second mode, chosen by the parameterless constructor, fills the
' custom list from a late-bound VB6 menu form and forwards clicks to it.
Option Explicit On
Imports NorteNix.Util
Imports NorteNix.Enumeradores
Imports NorteNix.Columas


Namespace Controls.Listas
    Public Class CTrataMenu
        ''' <summary>
        ''' Shared by every instance: set True when a .NET list form initializes or is activated and
        ''' False when one deactivates. VB6-mode instances leave the Ações menu alone while it is
        ''' True.
        ''' </summary>
        Protected Shared MenuVBNet As Boolean = False
        ''' <summary>
        ''' Shared flag that lets InicializaVB6 take effect once per process; later calls on any
        ''' instance return at once.
        ''' </summary>
        Protected Shared MenuVB6jaCriado As Boolean = False
#Region "Declaração de Objetos"
        ''' <summary>
        ''' Grid whose properties seed the standard items and whose row count and read-only state
        ''' drive refreshes; stays Nothing in VB6 mode.
        ''' </summary>
        Private moDataGrid As prDataGrid
        Private moFormMDI As MDI.Forms.BaseMDI
        ''' <summary>
        ''' Late-bound VB6 form; the code calls its RetornaItensMenu and ItemMenuClicado members.
        ''' </summary>
        Private moFrmMenusVB6 As Object

        Private WithEvents moFormLista As Form
        ''' <summary>
        ''' Single ContextMenuStrip rebuilt by RefreshMenu; its items are moved, not copied, into
        ''' the MDI Ações menu and into button menus while those are open.
        ''' </summary>
        Private WithEvents menuContexto As New ContextMenuStrip
        ''' <summary>
        ''' Upper standard list, filled by AdicionaBotoesPadrao and placed first in the menu.
        ''' </summary>
        Private WithEvents moItemMenuListaPadrao1 As New ListaItemMenu
        ''' <summary>
        ''' Lower standard list of grid tools, placed last after a separator.
        ''' </summary>
        Private WithEvents moItemMenuListaPadrao2 As New ListaItemMenu
        ''' <summary>
        ''' Custom items; in VB6 mode this is the only list that gets filled.
        ''' </summary>
        Private WithEvents moItemMenuListaPersonalizados As New ListaItemMenu
        Private WithEvents m_itemMenu As ItemMenu
        ''' <summary>
        ''' True while AtualizaMenuMDI and VoltaMenuMDI are attached to the MDI Ações menu, so
        ''' attaching twice or detaching when not attached does nothing.
        ''' </summary>
        Private mbAddHandlerMenuAcoes As Boolean = False
        ''' <summary>
        ''' Dirty flag: when True the next RefreshMenu discards and rebuilds every menu item;
        ''' RefreshMenu clears it only after finishing without error.
        ''' </summary>
        Private mbMudouMenu As Boolean = False
        ''' <summary>
        ''' Selects VB6 mode, where clicks go to moFrmMenusVB6 and custom-list change events do not
        ''' rebuild the menu.
        ''' </summary>
        Private mbListaVB6 As Boolean
        ''' <summary>
        ''' Guards the Add_ handler against re-entering itself while a rebuild is running.
        ''' </summary>
        Private mbAdding As Boolean = False

#Region "Declaração de eventos"
        Public Event HabilitaItensMenuLista()
        ''' <summary>
        ''' Raised for clicks in .NET mode, with footer toolbar names already mapped by
        ''' NomeEquivalente.
        ''' </summary>
        Public Event ItemMenuClicado(ByVal sToolName As String)
        Public Event NovoBotao(ByRef oItemMenu As ItemMenu)
        Public Event RefreshBotoesLaterais()
        ''' <summary>
        ''' Raised for each top-level menu item name just before RefreshMenu clears the menu, so
        ''' listeners can drop the matching side button.
        ''' </summary>
        Public Event RemoveBotao(ByRef sToolName As String)
        ''' <summary>
        ''' Raised with the item name before a submenu opens, either from a menu dropdown or from
        ''' SetaSubMenuBotao.
        ''' </summary>
        Public Event AntesAbrirSubMenu(ByVal sToolName As String)
#End Region
#End Region
        ''' <summary>
        ''' Grid mode: the standard items are built and the menu is first rendered here, before
        ''' InicializarMenus attaches it to the grid.
        ''' </summary>
        Public Sub New(ByRef oDataGrid As prDataGrid)
            Try
                mbListaVB6 = False

                moDataGrid = oDataGrid
                mbMudouMenu = True
                AdicionaBotoesPadrao()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' VB6 mode: there is no grid, so moDataGrid stays Nothing and the lists start empty until
        ''' MontaItensMenuVB6 fills the custom list.
        ''' </summary>
        Public Sub New()
            mbListaVB6 = True
        End Sub
        ''' <summary>
        ''' Because the guard is a shared flag, only the first instance in the process to call this
        ''' stores the VB6 form; other instances get it through AdicionaMenuVB6.
        ''' </summary>
        Public Sub InicializaVB6(ByRef oFrmMenu As Object)
            If CTrataMenu.MenuVB6jaCriado Then Exit Sub

            CTrataMenu.MenuVB6jaCriado = True

            moFrmMenusVB6 = oFrmMenu
            mbListaVB6 = True
        End Sub
        Public Sub AdicionaMenuVB6(ByRef oMdi As Object, ByRef oFrmMenusVB6 As Object)
            Try
                ' Only while the handlers are not attached are the MDI and VB6 form stored and the
                ' handlers attached; otherwise the call just re-enables the Ações menu.
                If Not mbAddHandlerMenuAcoes Then
                    ' DirectCast throws when oMdi is not a BaseMDI, and the exception is rethrown
                    ' wrapped.
                    moFormMDI = DirectCast(oMdi, MDI.Forms.BaseMDI)
                    moFrmMenusVB6 = oFrmMenusVB6
                    AdicionaHandlerMenuAcoes()
                End If
                moFormMDI.mnuAcoes.Enabled = True
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Disables Ações and detaches; RemoveHandlerMenuAcoes first lets VoltaMenuMDI empty or
        ''' return the items still in the Ações dropdown.
        ''' </summary>
        Public Sub RemoveMenuVB6()
            Try
                moFormMDI.mnuAcoes.Enabled = False
                RemoveHandlerMenuAcoes()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' In VB6 mode this rebuilds the menu from the VB6 form's tools each time the Ações menu
        ''' opens.
        ''' </summary>
        Private Sub MontaItensMenuVB6()
            If moFrmMenusVB6 Is Nothing Then Exit Sub

            ' Late-bound call; the result must expose a Tools collection whose entries have Name,
            ' Caption, TooltipText, Visible, Enabled and BeginGroup.
            Dim ContextMenu As Object = moFrmMenusVB6.RetornaItensMenu()

            ' All three lists and the menu are emptied; in VB6 mode the custom list's Clear_ and
            ' Add_ handlers skip rebuilding, so the single RefreshMenu below does the whole
            ' rebuild.
            menuContexto.Items.Clear()
            moItemMenuListaPadrao1.Clear()
            moItemMenuListaPadrao2.Clear()
            moItemMenuListaPersonalizados.Clear()

            Dim i As Integer
            For i = 0 To ContextMenu.Tools.Count - 1
                Dim ItemMenu As New ItemMenu
                ItemMenu.Nome = ContextMenu.Tools(i).Name
                ItemMenu.Titulo = ContextMenu.Tools(i).Caption
                ItemMenu.ToolTip = ContextMenu.Tools(i).TooltipText
                ItemMenu.Visible = ContextMenu.Tools(i).Visible
                ItemMenu.Enabled = ContextMenu.Tools(i).Enabled
                ItemMenu.BeginGroup = ContextMenu.Tools(i).BeginGroup

                ' VB6 tools never get side buttons.
                ItemMenu.GerarBotao = False
                moItemMenuListaPersonalizados.Add(ItemMenu)
            Next

            mbMudouMenu = True
            RefreshMenu()
        End Sub

        ''' <summary>
        ''' Needs the grid to be sited on a form; the form is held WithEvents so its Activated and
        ''' Deactivate events move the menu in and out of the MDI.
        ''' </summary>
        Friend Sub InicializarMenus()
            Try
                If FunGen.DesignMode() Then Exit Sub

                moFormLista = moDataGrid.ParentForm

                moFormMDI = Nothing
                ' Only a BaseMDI parent has the Ações menu; any other parent, or none, leaves
                ' moFormMDI Nothing, and AdicionaHandlerMenuAcoes then attaches nothing.
                If Not moFormLista.MdiParent Is Nothing _
                AndAlso TypeOf moFormLista.MdiParent Is MDI.Forms.BaseMDI Then
                    moFormMDI = DirectCast(moFormLista.MdiParent, MDI.Forms.BaseMDI)
                End If

                moDataGrid.dgvLista.ContextMenuStrip = menuContexto

                ' Tells VB6-mode instances that a .NET list now owns the Ações menu.
                MenuVBNet = True
                AdicionaHandlerMenuAcoes()

                RaiseEvent HabilitaItensMenuLista()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Detaching from the MDI also returns borrowed items; dropping the form afterwards stops
        ''' its activation events from reaching this object.
        ''' </summary>
        Friend Sub Finalizar()
            Try
                If FunGen.DesignMode() Then Exit Sub

                RemoveHandlerMenuAcoes()

                moFormLista = Nothing
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Searches the upper, custom, then lower list; when a name is in more than one list the
        ''' first one found wins. Returns Nothing when no list has it.
        ''' </summary>
        Friend Function getItemMenu(ByVal sName As String) As ItemMenu
            sName = NomeEquivalente(sName)

            If moItemMenuListaPadrao1.Contains(sName) Then
                Return moItemMenuListaPadrao1.Item(sName)
            ElseIf moItemMenuListaPersonalizados.Contains(sName) Then
                Return moItemMenuListaPersonalizados.Item(sName)
            ElseIf moItemMenuListaPadrao2.Contains(sName) Then
                Return moItemMenuListaPadrao2.Item(sName)
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Names are mapped by getItemMenu; a name found in no list makes it return Nothing, and
        ''' the property sets below then throw a NullReferenceException.
        ''' </summary>
        Friend Sub setVisibleEnabledItemMenu(ByVal sName As String, ByVal bVisible As Boolean, ByVal bEnabled As Boolean)
            Dim oItem As ItemMenu
            oItem = getItemMenu(sName)
            oItem.Visible = bVisible
            oItem.Enabled = bEnabled
        End Sub

        ' Métodos para mechar com os menus de contexto
        Friend Function getMenuPersonalizado() As ListaItemMenu
            ' Reading through this property also sets the shared
            ' prDataGridConfiguracao.gTipoEdicaoPrList flag to Menus_Personalizado.
            Return ColecaoMenusPersonalizados
        End Function

        Friend Sub setMenuPersonalizado(ByVal colecaoMenu As ListaItemMenu)
            ' The setter copies the items into the existing collection rather than replacing it,
            ' so the WithEvents wiring on moItemMenuListaPersonalizados stays in place.
            ColecaoMenusPersonalizados = colecaoMenu
        End Sub

        Friend Function getCloneColecaoMenuPadrao() As ListaItemMenu
            ' Callers get a clone of the upper standard list, not the list the menu is built from.
            Return CType(ColecaoMenusPadraoSuperior.Clone, ListaItemMenu)
        End Function

        ''' <summary>
        ''' Order here is lower, upper, custom, which differs from the menu order of upper, custom,
        ''' lower.
        ''' </summary>
        Friend Function getListaItensMenuVisiveis() As List(Of ItemMenu)
            Dim oListaVisiveis As New List(Of ItemMenu)

            For Each item As ItemMenu In ColecaoMenusPadraoInferior
                If item.Visible Then
                    oListaVisiveis.Add(item)
                End If
            Next

            For Each item As ItemMenu In ColecaoMenusPadraoSuperior
                If item.Visible Then
                    oListaVisiveis.Add(item)
                End If
            Next

            For Each item As ItemMenu In ColecaoMenusPersonalizados
                If item.Visible Then
                    oListaVisiveis.Add(item)
                End If
            Next

            Return oListaVisiveis
        End Function

        ''' <summary>
        ''' Same traversal order as getListaItensMenuVisiveis, filtered on GerarBotao instead of
        ''' Visible.
        ''' </summary>
        Friend Function getListaItensMenuQueGeramBotao() As List(Of ItemMenu)
            Dim oListaVisiveis As New List(Of ItemMenu)

            For Each item As ItemMenu In ColecaoMenusPadraoInferior
                If item.GerarBotao Then
                    oListaVisiveis.Add(item)
                End If
            Next

            For Each item As ItemMenu In ColecaoMenusPadraoSuperior
                If item.GerarBotao Then
                    oListaVisiveis.Add(item)
                End If
            Next

            For Each item As ItemMenu In ColecaoMenusPersonalizados
                If item.GerarBotao Then
                    oListaVisiveis.Add(item)
                End If
            Next

            Return oListaVisiveis
        End Function

        ''' <summary>
        ''' Only upper standard and custom items are disabled; lower-list tools such as copy and
        ''' print keep their state.
        ''' </summary>
        Friend Sub DesabilitaItensLinhaNeutra()
            For Each ItemMenu As ItemMenu In ColecaoMenusPadraoSuperior
                ItemMenu.Enabled = False
            Next

            For Each ItemMenu As ItemMenu In ColecaoMenusPersonalizados
                ItemMenu.Enabled = False
            Next
        End Sub

#Region "Properties Privadas"
        Private Property ColecaoMenusPersonalizados() As ListaItemMenu
            Get
                Try
                    prDataGridConfiguracao.gTipoEdicaoPrList = prDataGridConfiguracao.enTipoEdicaoPrList.Menus_Personalizado
                    Return moItemMenuListaPersonalizados
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Get
            Set(ByVal value As ListaItemMenu)
                Try
                    ' Clearing first makes this a replacement rather than an append; each item of
                    ' value is then added in order.
                    moItemMenuListaPersonalizados.Clear()

                    Dim oItemMenu As ItemMenu
                    For Each oItemMenu In value
                        moItemMenuListaPersonalizados.Add(oItemMenu)
                    Next
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Set
        End Property

        Private ReadOnly Property ColecaoMenusPadraoSuperior() As ListaItemMenu
            Get
                Return moItemMenuListaPadrao1
            End Get
        End Property

        Private ReadOnly Property ColecaoMenusPadraoInferior() As ListaItemMenu
            Get
                Return moItemMenuListaPadrao2
            End Get
        End Property
#End Region
        ' Trata a tela ativa
        Private Sub moFormLista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles moFormLista.Activated
            Try
                ' Reclaims the Ações menu for this list each time its form becomes active.
                MenuVBNet = True

                AdicionaHandlerMenuAcoes()
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ' Trata a tela deixa de ser ativa
        Private Sub moFormLista_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles moFormLista.Deactivate
            Try
                ' Borrowed items are returned and handlers detached before the flag is lowered,
                ' letting a VB6 list claim the menu next.
                RemoveHandlerMenuAcoes()

                MenuVBNet = False
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ' Adicionou um item no menu personalizado
        Private Sub moItemMenuListaPersonalizados_Add_(ByVal oObjED As ItemMenu) Handles moItemMenuListaPersonalizados.Add_
            ' A rebuild started here may add items again; the flag stops that nested Add_ from
            ' starting another rebuild, and Finally resets it even when the rebuild fails.
            If mbAdding Then Exit Sub
            mbAdding = True

            Try
                ' In VB6 mode adds come from MontaItensMenuVB6, which does one rebuild itself.
                If Not mbListaVB6 Then
                    mbMudouMenu = True
                    RefreshMenu()
                End If
            Catch ex As Exception
                TrataErro(ex)
            Finally
                mbAdding = False
            End Try
        End Sub

        ' Limpou todos os itens do menu personalizado
        Private Sub moItemMenuListaPersonalizados_Clear_() Handles moItemMenuListaPersonalizados.Clear_
            ' Clearing the custom list forces a full rebuild in grid mode, so the removed items
            ' leave the menu.
            Try
                If Not mbListaVB6 Then
                    mbMudouMenu = True
                    RefreshMenu()
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Double-click runs the first enabled, visible, permitted item marked DefaultDblClick,
        ''' scanning upper, custom, then lower; failing that it falls back to the item titled
        ''' Detalhes if that item qualifies.
        ''' </summary>
        Friend Sub ProcessaDblClick()
            Dim oItemDefault As ItemMenu = Nothing
            For Each oLista As ListaItemMenu In New ListaItemMenu() {moItemMenuListaPadrao1, moItemMenuListaPersonalizados, moItemMenuListaPadrao2}
                For Each oItemMenu As ItemMenu In oLista
                    ' Example: the title "&Detalhes..." becomes "Detalhes" after the mnemonic and
                    ' ellipsis are removed, then matches case-insensitively through ToUpper.
                    If oItemMenu.Titulo.Replace("&", "").Replace("...", "").ToUpper.Equals("Detalhes".ToUpper) Then
                        oItemDefault = oItemMenu
                        Exit For
                    End If
                Next
                ' Exit For above leaves only the inner loop; this stops the outer loop once a
                ' match is found.
                If Not oItemDefault Is Nothing Then Exit For
            Next

            For Each oLista As ListaItemMenu In New ListaItemMenu() {moItemMenuListaPadrao1, moItemMenuListaPersonalizados, moItemMenuListaPadrao2}
                For Each oItemMenu As ItemMenu In oLista
                    If oItemMenu.DefaultDblClick And oItemMenu.Enabled And oItemMenu.Visible And oItemMenu.PossuiPermissao Then
                        ProcessaItemMenuClick(oItemMenu.Nome)
                        ' Return skips the Detalhes fallback once a marked item has run.
                        Return
                    End If
                Next
            Next

            If Not oItemDefault Is Nothing Then
                If oItemDefault.Enabled And oItemDefault.Visible And oItemDefault.PossuiPermissao Then
                    ProcessaItemMenuClick(oItemDefault.Nome)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Clears DefaultDblClick on every other item in the list; items that share the given name
        ''' keep it.
        ''' </summary>
        Private Sub MudaDblClickDefault(ByVal nomeMenuDblDefault As String, ByVal menu As ListaItemMenu)
            For Each oItemMenu As ItemMenu In menu
                If oItemMenu.Nome <> nomeMenuDblDefault Then
                    oItemMenu.DefaultDblClick = False
                End If
            Next
        End Sub

        ''' <summary>
        ''' Routes a property change: layout-affecting properties force a full rebuild,
        ''' DefaultDblClick is made exclusive across all three lists, and anything else re-syncs
        ''' only the list that changed.
        ''' </summary>
        Private Sub TestaMenu(ByVal menu As ListaItemMenu, ByVal e As ObjEDEventArgs)
            Try
                Select Case e.Propriedade
                    Case "BeginGroup", "Nome", "PossuiPermissao", "Visible", "GerarBotao", "AlturaBotao"
                        mbMudouMenu = True
                        RefreshMenu()
                        Exit Sub
                    Case "DefaultDblClick"
                        ' Turning the flag off needs no action; turning it on clears it everywhere
                        ' else, so only one item answers a double-click. No refresh follows this
                        ' case.
                        If CBool(e.ValorNovo) Then
                            MudaDblClickDefault(e.NomeItemMenu, moItemMenuListaPadrao1)
                            MudaDblClickDefault(e.NomeItemMenu, moItemMenuListaPadrao2)
                            MudaDblClickDefault(e.NomeItemMenu, moItemMenuListaPersonalizados)
                        End If
                    Case Else
                        ' Other properties, such as Titulo or Enabled, only need the existing
                        ' controls updated.
                        RefreshListaMenu(menu)
                End Select
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ' Modificou alguma coisa no menu padrão
        Private Sub moItemMenuListaPadrao1_ObjetoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs) Handles moItemMenuListaPadrao1.ObjetoModificado
            Try
                TestaMenu(moItemMenuListaPadrao1, e)
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ' Modificou alguma coisa no menu padrão
        Private Sub moItemMenuListaPadrao2_ObjetoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs) Handles moItemMenuListaPadrao2.ObjetoModificado
            Try
                TestaMenu(moItemMenuListaPadrao2, e)
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ' Modificou alguma coisa no menu personalizado
        Private Sub moItemMenuListaPersonalizados_ObjetoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs) Handles moItemMenuListaPersonalizados.ObjetoModificado
            Try
                TestaMenu(moItemMenuListaPersonalizados, e)
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Runs RefreshMenu with mbMudouMenu as it stands, so it rebuilds only when the menu is
        ''' already marked dirty. Errors are rethrown to the raiser.
        ''' </summary>
        Private Sub AtualizaLista() Handles m_itemMenu.AtualizaLista
            Try
                RefreshMenu()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' DropDownOpening handler for Ações: moves the context menu items into that dropdown.
        ''' </summary>
        Private Sub AtualizaMenuMDI(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                ' VB6 mode defers to a .NET list that owns the menu; otherwise it empties the
                ' dropdown and rebuilds the context menu from the VB6 form before moving the
                ' items.
                If mbListaVB6 Then
                    If MenuVBNet Then Exit Sub
                    VoltaMenuMDI(sender, e)
                    MontaItensMenuVB6()
                End If

                If TypeOf sender Is System.Windows.Forms.ToolStripMenuItem Then
                    ' Adding an item to another collection takes it out of menuContexto, so index
                    ' 0 is always the next one and the loop runs the original count of times.
                    ' Example: 5 items give 5 moves, and menuContexto ends empty.
                    For i As Integer = 0 To menuContexto.Items.Count - 1
                        sender.DropDownItems.Add(menuContexto.Items(0))
                    Next
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' DropDownClosed handler, also called by RemoveHandlerMenuAcoes: gives the items back to
        ''' menuContexto so the grid's right-click menu works again.
        ''' </summary>
        Private Sub VoltaMenuMDI(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                ' In VB6 mode the items are discarded instead, since MontaItensMenuVB6 rebuilds
                ' them on the next opening.
                If mbListaVB6 Then
                    If MenuVBNet Then Exit Sub
                    DirectCast(sender, System.Windows.Forms.ToolStripMenuItem).DropDownItems.Clear()
                    Exit Sub
                End If

                If TypeOf sender Is System.Windows.Forms.ToolStripMenuItem Then
                    ' Same index-0 move as in AtualizaMenuMDI, in the other direction.
                    For i As Integer = 0 To sender.DropDownItems.Count - 1
                        menuContexto.Items.Add(sender.DropDownItems(0))
                    Next
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        Private Sub AdicionaHandlerMenuAcoes()
            Try
                ' Needs moFormMDI; with none it returns without setting the flag, so a later call
                ' can still attach.
                If Not mbAddHandlerMenuAcoes AndAlso Not moFormMDI Is Nothing Then
                    AddHandler moFormMDI.mnuAcoes.DropDownOpening, AddressOf AtualizaMenuMDI
                    AddHandler moFormMDI.mnuAcoes.DropDownClosed, AddressOf VoltaMenuMDI

                    moFormMDI.mnuAcoes.Enabled = True
                    mbAddHandlerMenuAcoes = True
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        Private Sub RemoveHandlerMenuAcoes()
            Try
                If mbAddHandlerMenuAcoes Then
                    If Not moFormMDI Is Nothing Then
                        ' Items still in the Ações dropdown are handed back before the handlers
                        ' are unhooked.
                        VoltaMenuMDI(moFormMDI.mnuAcoes, Nothing)
                        RemoveHandler moFormMDI.mnuAcoes.DropDownOpening, AddressOf AtualizaMenuMDI
                        RemoveHandler moFormMDI.mnuAcoes.DropDownClosed, AddressOf VoltaMenuMDI
                        moFormMDI.mnuAcoes.Enabled = False
                    End If
                    ' The flag is lowered even when there is no MDI.
                    mbAddHandlerMenuAcoes = False
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Marks a parent's side button as opening a submenu. Example: a parent button titled
        ''' "Mais..." becomes "Mais &gt;&gt;"; a title already ending in "&gt;&gt;" is left alone.
        ''' </summary>
        Private Sub AjustaTituloBotaoComSubMenu(ByVal oItemMenu As ItemMenu)
            Try
                If oItemMenu.ItemMenuPai <> "" AndAlso Not Me.getItemMenu(oItemMenu.ItemMenuPai).oBotao Is Nothing Then
                    ' A button text shorter than two characters makes Substring throw, and the
                    ' exception comes back wrapped.
                    If Me.getItemMenu(oItemMenu.ItemMenuPai).oBotao.Text.Substring(Me.getItemMenu(oItemMenu.ItemMenuPai).oBotao.Text.Length - 2) <> ">>" Then
                        Me.getItemMenu(oItemMenu.ItemMenuPai).oBotao.Text = Replace(Me.getItemMenu(oItemMenu.ItemMenuPai).oBotao.Text, "...", "") & " >>"
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Builds the ToolStripMenuItem for one ItemMenu and stores it in oControle, where
        ''' RefreshListaMenu and child items later find it.
        ''' </summary>
        Private Function NovoItemMenu(ByVal oItemMenu As ItemMenu) As ToolStripMenuItem
            Try
                Dim oNovo As New ToolStripMenuItem
                oNovo.Name = oItemMenu.Nome
                oNovo.Visible = oItemMenu.Visible
                oNovo.Enabled = oItemMenu.Enabled
                oNovo.Text = oItemMenu.Titulo
                oNovo.CheckOnClick = oItemMenu.CheckOnClick
                oNovo.ToolTipText = oItemMenu.ToolTip
                ' This second Visible assignment overrides the one above: Disponivel decides,
                ' using the grid's read-only state, or False when there is no grid.
                If Not moDataGrid Is Nothing Then
                    oNovo.Visible = oItemMenu.Disponivel(moDataGrid.ReadOnly)
                Else
                    oNovo.Visible = oItemMenu.Disponivel(False)
                End If
                oNovo.Image = oItemMenu.Icone
                ' Detached again in RemoverMenuHandler before each rebuild, and detached from a
                ' parent by AdicionaMenu once a child is attached under it.
                AddHandler oNovo.Click, AddressOf ItemMenuClick
                oItemMenu.oControle = oNovo
                Return oNovo
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' Builds the standard items once per grid-mode instance. The row actions in the upper list
        ''' take titles, visibility and button settings from the grid; the lower-list grid tools are
        ''' set up here with their own values.
        ''' </summary>
        Private Sub AdicionaBotoesPadrao()
            Try
                Dim oItemMenu As ItemMenu

                'Acoes
                ' Novo
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjNovo"
                oItemMenu.Titulo = moDataGrid.BotaoNovoTitulo
                oItemMenu.TituloBotao = moDataGrid.BotaoNovoTituloBotao
                oItemMenu.ToolTip = moDataGrid.BotaoNovoToolTip
                oItemMenu.Visible = moDataGrid.BotaoNovoVisible
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = moDataGrid.BotaoNovoGerarBotao
                oItemMenu.AlturaBotao = moDataGrid.BotaoNovoAlturaBotao
                ' Not available when the list is read-only; Detalhes omits this line and keeps the
                ' ItemMenu default.
                oItemMenu.DisponivelEmReadOnly = False
                moItemMenuListaPadrao1.Add(oItemMenu)

                ' Detalhes
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjDetalhes"
                oItemMenu.Titulo = moDataGrid.BotaoDetalhesTitulo
                oItemMenu.TituloBotao = moDataGrid.BotaoDetalhesTituloBotao
                oItemMenu.ToolTip = moDataGrid.BotaoDetalhesToolTip
                oItemMenu.Visible = moDataGrid.BotaoDetalhesVisible
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = moDataGrid.BotaoDetalhesGerarBotao
                oItemMenu.AlturaBotao = moDataGrid.BotaoDetalhesAlturaBotao
                ' Detalhes answers double-clicks unless another item claims DefaultDblClick.
                oItemMenu.DefaultDblClick = True
                moItemMenuListaPadrao1.Add(oItemMenu)

                'Editar
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjEditar"
                oItemMenu.Titulo = moDataGrid.BotaoEditarTitulo
                oItemMenu.TituloBotao = moDataGrid.BotaoEditarTituloBotao
                oItemMenu.ToolTip = moDataGrid.BotaoEditarToolTip
                oItemMenu.Visible = moDataGrid.BotaoEditarVisible
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = moDataGrid.BotaoEditarGerarBotao
                oItemMenu.AlturaBotao = moDataGrid.BotaoEditarAlturaBotao
                oItemMenu.DisponivelEmReadOnly = False
                moItemMenuListaPadrao1.Add(oItemMenu)

                'Excluir
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjExcluir"
                oItemMenu.Titulo = moDataGrid.BotaoExcluirTitulo
                oItemMenu.TituloBotao = moDataGrid.BotaoExcluirTituloBotao
                oItemMenu.ToolTip = moDataGrid.BotaoExcluirToolTip
                oItemMenu.Visible = moDataGrid.BotaoExcluirVisible
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = moDataGrid.BotaoExcluirGerarBotao
                oItemMenu.AlturaBotao = moDataGrid.BotaoExcluirAlturaBotao
                oItemMenu.DisponivelEmReadOnly = False
                moItemMenuListaPadrao1.Add(oItemMenu)

                'fim
                ' Histórico
                oItemMenu = New ItemMenu
                ' BeginGroup makes AdicionaMenu put a separator before this item.
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjHistorico"
                oItemMenu.Titulo = "Histórico..."
                oItemMenu.ToolTip = "Historico de atualizações"
                oItemMenu.Visible = False
                oItemMenu.Enabled = False
                oItemMenu.GerarBotao = True
                moItemMenuListaPadrao2.Add(oItemMenu)

                ' Inativar
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjInativar"
                oItemMenu.Titulo = "Inativar..."
                oItemMenu.ToolTip = "Inativar"
                oItemMenu.Visible = False
                oItemMenu.Enabled = False
                oItemMenu.GerarBotao = True
                oItemMenu.DisponivelEmReadOnly = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'fim
                'Copiar para Excel
                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjCopiarPlanilha"
                oItemMenu.Titulo = "Copiar para Excel"
                oItemMenu.ToolTip = "Copiar para Excel"
                oItemMenu.Visible = True
                ' Copy items follow the grid's PodeCopiar; RefreshListaMenu also disables them
                ' while the grid has no rows.
                oItemMenu.Enabled = moDataGrid.PodeCopiar
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Copiar como Texto
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjCopiarTexto"
                oItemMenu.Titulo = "Copiar"
                oItemMenu.ToolTip = "Copiar"
                oItemMenu.Visible = True
                oItemMenu.Enabled = moDataGrid.PodeCopiar
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Linha
                'Selecionar Parte da Linha com o Mouse
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjSelParteLinha"
                oItemMenu.Titulo = "Selecionar parte da linha"
                oItemMenu.ToolTip = "Selecionar parte da linha"
                oItemMenu.Visible = True
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = False
                oItemMenu.Nome = "mnuPRLObjColAutoSize"
                oItemMenu.Titulo = "Ajustar Colunas"
                oItemMenu.ToolTip = "Ajustar Colunas"
                oItemMenu.Visible = True
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Localizar
                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjLocalizar"
                oItemMenu.Titulo = "Localizar"
                oItemMenu.ToolTip = "Localizar"
                oItemMenu.Visible = False
                oItemMenu.Enabled = False
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Atualizar
                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjAtualizar"
                oItemMenu.Titulo = "Atualizar"
                oItemMenu.ToolTip = "Atualizar a lista"
                oItemMenu.Visible = False
                oItemMenu.Enabled = False
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Totalização
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjTotalizacao"
                oItemMenu.Titulo = "Totalização"
                oItemMenu.ToolTip = "Totalização"
                ' CheckOnClick lets the item toggle its own check mark; RefreshListaMenu copies
                ' Checked back from the ItemMenu.
                oItemMenu.CheckOnClick = True
                oItemMenu.Visible = False
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Mais...
                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjMais"
                oItemMenu.Titulo = "Mais"
                oItemMenu.ToolTip = "Mais"
                oItemMenu.Visible = True
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Imprimir
                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjImprimir"
                oItemMenu.Titulo = "Imprimir"
                oItemMenu.ToolTip = "Imprimir"
                oItemMenu.Visible = True
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Procurar na Lista dentre os Podutos Cadastrados
                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjProcuraLista"
                oItemMenu.Titulo = "Procurar na lista..."
                oItemMenu.ToolTip = "Procurar na lista"
                oItemMenu.Visible = True
                oItemMenu.Enabled = True
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                ' Visualizar a impressao somente da selecao
                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjVisualizarImpressaoSelecao"
                oItemMenu.Titulo = "Imprimir itens selecionados"
                oItemMenu.ToolTip = "Imprimir itens selecionados"
                oItemMenu.Visible = False
                oItemMenu.Enabled = False
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Visualizar Transacoes
                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjVisualizaTransacoes"
                oItemMenu.Titulo = "Visualizar Transações..."
                oItemMenu.ToolTip = "Visualizar nomes das transações associdas aos itens do menu de contexto."
                oItemMenu.Visible = False
                oItemMenu.Enabled = False
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                'Visualizar Arvore
                oItemMenu = New ItemMenu
                oItemMenu.BeginGroup = True
                oItemMenu.Nome = "mnuPRLObjArvore"
                oItemMenu.Titulo = "Árvore"
                oItemMenu.ToolTip = "Visualizar lista em forma de árvore"
                oItemMenu.CheckOnClick = True
                ' Tree and detailed-list views are enabled and shown only when the grid offers
                ' tree view.
                oItemMenu.Enabled = moDataGrid.VisualizacaoListaArvore
                oItemMenu.Visible = oItemMenu.Enabled
                oItemMenu.Checked = False
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                oItemMenu = New ItemMenu
                oItemMenu.Nome = "mnuPRLObjLista"
                oItemMenu.Titulo = "Lista Detalhada"
                oItemMenu.ToolTip = "Visualizar lista em forma de colunas detalhadas"
                oItemMenu.CheckOnClick = True
                oItemMenu.Enabled = moDataGrid.VisualizacaoListaArvore
                oItemMenu.Visible = oItemMenu.Enabled
                oItemMenu.Checked = False
                oItemMenu.GerarBotao = False
                moItemMenuListaPadrao2.Add(oItemMenu)

                ' Forces a full build of the menu and side buttons from the lists just filled.
                mbMudouMenu = True
                RefreshMenu()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' VB6 mode passes the raw control name to the VB6 form; grid mode raises ItemMenuClicado
        ''' with the mapped name. Errors go to TrataErro and do not reach the caller.
        ''' </summary>
        Private Sub ProcessaItemMenuClick(ByVal nomeItemMenu As String)
            Try
                If mbListaVB6 Then
                    moFrmMenusVB6.ItemMenuClicado(nomeItemMenu)
                Else
                    RaiseEvent ItemMenuClicado(NomeEquivalente(nomeItemMenu))
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        Private Sub ItemMenuClick(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Late-bound Name of the clicked control, equal to the ItemMenu's Nome set in
            ' NovoItemMenu.
            ProcessaItemMenuClick(CStr(sender.name))
        End Sub

        ''' <summary>
        ''' Places one item's control: top-level items go into menuContexto, at iIndex or at the
        ''' end, with a separator for a group start; child items go under their parent's control.
        ''' The parent must have been placed first, since its oControle is read here.
        ''' </summary>
        Friend Sub AdicionaMenu(ByVal oItemMenu As ItemMenu, Optional ByVal iIndex As Integer = -1)
            Try
                Dim menuItem As ToolStripMenuItem = NovoItemMenu(oItemMenu)
                AddHandler menuItem.DropDownOpened, AddressOf ItemMenu_DropDownOpened

                If oItemMenu.ItemMenuPai = "" Then
                    If iIndex > -1 Then
                        If oItemMenu.BeginGroup Then
                            ' No separator when one already sits at iIndex or when iIndex is 0;
                            ' otherwise the separator takes iIndex and the item lands one after
                            ' it. Example: iIndex 3 with a menu item at 3 gives the separator at 3
                            ' and the item at 4.
                            If TypeOf (menuContexto.Items.Item(iIndex)) Is ToolStripSeparator Then
                            ElseIf iIndex > 0 Then
                                menuContexto.Items.Insert(iIndex, New ToolStripSeparator)
                                iIndex = iIndex + 1
                            End If
                        End If
                        menuContexto.Items.Insert(iIndex, menuItem)
                    Else
                        If oItemMenu.BeginGroup Then
                            ' The empty branch means no separator at the very start of the menu or
                            ' right after another separator.
                            If menuContexto.Items.Count = 0 OrElse TypeOf (menuContexto.Items.Item(menuContexto.Items.Count - 1)) Is ToolStripSeparator Then
                            ElseIf menuContexto.Items.Count > 0 Then
                                menuContexto.Items.Add(New ToolStripSeparator)
                            End If
                        End If
                        menuContexto.Items.Add(menuItem)
                    End If
                    Dim bGeraBotao As Boolean = oItemMenu.GerarBotao
                    ' With an MDI outside design mode, side buttons also need the grid's
                    ' PrefForcarBotoesLaterais; otherwise GerarBotao alone decides.
                    If Not DesignMode() AndAlso Not getMDI Is Nothing Then
                        bGeraBotao = bGeraBotao And moDataGrid.PrefForcarBotoesLaterais
                    End If
                    If bGeraBotao Then
                        moDataGrid.NovoBotao(oItemMenu)
                    End If
                Else
                    ' getItemMenu searches all three lists, so the parent may sit in another list
                    ' as long as it was built before this child.
                    Dim oCollDropDownItem As System.Windows.Forms.ToolStripItemCollection = Me.getItemMenu(oItemMenu.ItemMenuPai).oControle.DropDownItems()
                    If oItemMenu.BeginGroup Then
                        Dim IDItensVisiveis As Int16 = 0
                        Dim historico As ToolStripItem
                        For Each historico In oCollDropDownItem
                            If historico.Visible Then
                                IDItensVisiveis = IDItensVisiveis + 1
                            End If
                        Next

                        ' Separator only when the parent already shows at least one visible child,
                        ' so a submenu never starts with one.
                        If IDItensVisiveis > 0 Then
                            oCollDropDownItem.Add(New ToolStripSeparator)
                        End If
                    End If
                    oCollDropDownItem.Add(menuItem)
                    ' The parent now opens a submenu, so its own click no longer triggers
                    ' ItemMenuClicado.
                    RemoveHandler Me.getItemMenu(oItemMenu.ItemMenuPai).oControle.Click, AddressOf ItemMenuClick
                    AjustaTituloBotaoComSubMenu(oItemMenu)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Friend Sub AdicionaMenuItem(ByVal oItemMenu As ItemMenu)
            Try
                ' Adding to the custom list fires its Add_ handler, which rebuilds the menu in
                ' grid mode; listeners are then asked to refresh side buttons.
                moItemMenuListaPersonalizados.Add(oItemMenu)
                RaiseEvent RefreshBotoesLaterais()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Friend Sub AdicionaMenuItem(ByVal nome As String, ByVal titulo As String, ByVal geraBotao As Boolean _
                , Optional ByVal alturaBotao As Int32 = 0 _
                , Optional ByVal objPermissao As Servidor.Permissoes.Permissao = Nothing)
            Try
                Dim oItemMenu As New ItemMenu
                oItemMenu.Nome = nome
                oItemMenu.Titulo = titulo
                oItemMenu.GerarBotao = geraBotao
                oItemMenu.SetaPermissao(objPermissao)

                ' Zero or a negative height keeps the ItemMenu's own AlturaBotao.
                If alturaBotao > 0 Then
                    oItemMenu.AlturaBotao = alturaBotao
                End If

                AdicionaMenuItem(oItemMenu)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Maps names of the separate footer toolbar buttons to the menu item they stand for.
        ''' Example: "btnMaisRodape" gives "mnuPRLObjMais"; any other name comes back unchanged.
        ''' </summary>
        Friend Function NomeEquivalente(ByVal sToolName As String) As String
            Try
                Dim sNomeEquivalente As String = sToolName 'tem de ser inicializado com o valor que vem
                'Este nome é por causa do tab de Rodape do DataGrid cuja ToolBar está
                'separada do DataGrid 
                If sNomeEquivalente.Equals("btnImprimirRodape") Then
                    sNomeEquivalente = "mnuPRLObjImprimir"
                ElseIf sNomeEquivalente.Equals("btnMaisRodape") Then
                    sNomeEquivalente = "mnuPRLObjMais"
                ElseIf sNomeEquivalente.Equals("btnNovo") Then
                    sNomeEquivalente = "mnuPRLObjNovo"
                Else
                    'não faz nada, não troca o nome
                End If
                Return sNomeEquivalente
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' Lends a top-level item's submenu to a button's ContextMenuStrip and shows it at (x, y)
        ''' relative to the button.
        ''' </summary>
        Friend Function SetaSubMenuBotao(ByRef menuBotao As System.Windows.Forms.ContextMenuStrip, ByVal sender As Object, ByVal x As Integer, ByVal y As Integer) As String
            Try
                Dim sNomePrincipal As String = ""
                Dim iCont As Int32

                Dim sNovoNome As String = NomeEquivalente(CStr(sender.name))
                ' Items.Item by key returns Nothing for an unknown name, and an item without
                ' children shows nothing.
                If Not menuContexto.Items.Item(sNovoNome) Is Nothing AndAlso CType(menuContexto.Items.Item(sNovoNome), System.Windows.Forms.ToolStripMenuItem).DropDownItems.Count > 0 Then
                    For iCont = 0 To CType(menuContexto.Items.Item(sNovoNome), System.Windows.Forms.ToolStripMenuItem).DropDownItems.Count - 1
                        ' Each Add moves one child out of the menu item, so index 0 is always the
                        ' next.
                        menuBotao.Items.Add(CType(menuContexto.Items.Item(sNovoNome), System.Windows.Forms.ToolStripMenuItem).DropDownItems(0))
                    Next

                    RaiseEvent AntesAbrirSubMenu(sNovoNome)

                    menuBotao.Show(CType(sender, System.Windows.Forms.Control), New Point(x, y))
                    sNomePrincipal = sNovoNome
                End If

                ' Returns "" when the item has no sub items. Otherwise it returns the mapped menu
                ' name, which is passed to ResetaSubMenuBotao after the menu closes. Until then
                ' the sub items live in menuBotao.
                Return sNomePrincipal
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Friend Sub ResetaSubMenuBotao(ByRef menuBotao As System.Windows.Forms.ContextMenuStrip, ByVal sNomeMenu As String)
            Try
                Dim iCont As Integer
                ' Moves every item back from menuBotao. Each Add empties menuBotao by one, so
                ' index 0 is always the next. A footer toolbar name is mapped to its menu name.
                For iCont = 0 To menuBotao.Items.Count - 1
                    CType(menuContexto.Items.Item(NomeEquivalente(sNomeMenu)), System.Windows.Forms.ToolStripMenuItem).DropDownItems.Add(menuBotao.Items(0))
                Next
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Re-syncs only the lower tools list, for example so copy and print follow a new row
        ''' count.
        ''' </summary>
        Friend Sub RefreshListaMenuInferior()
            Try
                RefreshListaMenu(moItemMenuListaPadrao2)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Depth-first: children are detached before the parent. Errors are swallowed, so a rebuild
        ''' carries on.
        ''' </summary>
        Private Sub RemoverMenuHandler(ByVal objMenu As ToolStripMenuItem)
            Try
                Dim iCont As Integer
                For iCont = 0 To objMenu.DropDownItems.Count - 1
                    If TypeOf (objMenu.DropDownItems.Item(iCont)) Is ToolStripMenuItem Then
                        RemoverMenuHandler(CType(objMenu.DropDownItems.Item(iCont), ToolStripMenuItem))
                    End If
                Next
                RemoveHandler objMenu.Click, AddressOf ItemMenuClick
                RemoveHandler objMenu.DropDownOpened, AddressOf ItemMenu_DropDownOpened
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' The full rebuild runs only when mbMudouMenu is set; the state sync after it runs on
        ''' every call.
        ''' </summary>
        Private Sub RefreshMenu()
            Try
                Dim mbAtivarCopiar As Boolean
                If mbMudouMenu Then
                    ' Side buttons are removed by name for every top-level menu item before the
                    ' items are cleared.
                    For i As Integer = 0 To menuContexto.Items.Count - 1
                        If TypeOf (menuContexto.Items(i)) Is ToolStripMenuItem Then
                            RemoverMenuHandler(CType(menuContexto.Items(i), ToolStripMenuItem))
                            RaiseEvent RemoveBotao(DirectCast(menuContexto.Items(i), System.Windows.Forms.ToolStripItem).Name)
                        End If
                    Next
                    menuContexto.Items.Clear()

                    mbAtivarCopiar = False
                    ' Order is upper, custom, lower. A separator goes before the first custom item
                    ' only when some upper item is visible and permitted; another goes before the
                    ' lower list when anything precedes it. Example: Novo visible plus one custom
                    ' item X gives the upper items, separator, X, separator, lower tools; with no
                    ' custom items only the second separator appears.
                    For Each oItemMenu As ItemMenu In moItemMenuListaPadrao1
                        AdicionaMenu(oItemMenu)
                        mbAtivarCopiar = mbAtivarCopiar Or (oItemMenu.Visible And oItemMenu.PossuiPermissao)
                    Next
                    For Each oItemMenu As ItemMenu In moItemMenuListaPersonalizados
                        If mbAtivarCopiar Then
                            menuContexto.Items.Add(New ToolStripSeparator)
                            mbAtivarCopiar = False
                        End If
                        AdicionaMenu(oItemMenu)
                    Next
                    If menuContexto.Items.Count > 0 Then
                        menuContexto.Items.Add(New ToolStripSeparator)
                    End If
                    For Each oItemMenu As ItemMenu In moItemMenuListaPadrao2
                        AdicionaMenu(oItemMenu)
                    Next

                    RaiseEvent RefreshBotoesLaterais()
                End If

                ' After a rebuild mbMudouMenu is still True here, so RefreshListaMenu skips the
                ' per-control updates (those controls were just built from the items) and only
                ' sets enabled state, checks and group separators.
                RefreshListaMenu(moItemMenuListaPadrao1)
                RefreshListaMenu(moItemMenuListaPersonalizados)
                RefreshListaMenu(moItemMenuListaPadrao2)
                ' Runs last, so parent enablement reflects children after their own Enabled has
                ' been set.
                HabilitaMenusComSubMenus(menuContexto.Items)

                ' Stays True if anything above threw, so the next call rebuilds again.
                mbMudouMenu = False
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' A parent with sub items is enabled only if at least one leaf below it is both enabled
        ''' and visible. The function returns whether any leaf at or below this level qualifies. Example:
        ''' children that are (disabled) and (enabled but hidden) leave the parent disabled.
        ''' </summary>
        Private Function HabilitaMenusComSubMenus(ByVal lista As ToolStripItemCollection) As Boolean
            Dim fRetorno As Boolean = False
            Dim iCont As Int16
            For iCont = 0 To lista.Count - 1
                If TypeOf (lista.Item(iCont)) Is ToolStripMenuItem Then
                    Dim oItem As ToolStripMenuItem = DirectCast(lista.Item(iCont), ToolStripMenuItem)
                    If oItem.DropDownItems.Count > 0 Then
                        ' The recursion settles nested parents first, so this parent sees their
                        ' final state.
                        oItem.Enabled = HabilitaMenusComSubMenus(oItem.DropDownItems)
                        fRetorno = fRetorno Or oItem.Enabled
                    Else
                        fRetorno = fRetorno Or (oItem.Enabled And oItem.Visible)
                    End If
                End If
            Next
            Return fRetorno
        End Function

        ''' <summary>
        ''' Pushes ItemMenu state onto existing controls. The per-control part runs only outside a
        ''' rebuild; the part after the key lookup applies to top-level items only, since Items.Item
        ''' searches menuContexto's own items and not submenus.
        ''' </summary>
        Private Sub RefreshListaMenu(ByVal lista As ListaItemMenu)
            Try
                Dim bMostrarTituloBotao As Boolean = False
                ' Side button titles are refreshed only when side buttons are forced for an MDI
                ' outside design mode.
                If Not DesignMode() AndAlso Not getMDI Is Nothing Then
                    bMostrarTituloBotao = moDataGrid.PrefForcarBotoesLaterais
                End If

                For Each oItemMenu As ItemMenu In lista

                    If Not mbMudouMenu Then
                        'vejo se estou numa tela readonly
                        Dim bReadOnly As Boolean = False
                        If Not moDataGrid Is Nothing Then
                            bReadOnly = moDataGrid.ReadOnly
                            If oItemMenu.GerarBotao And bMostrarTituloBotao Then
                                moDataGrid.AtualizarTituloBotao(oItemMenu)
                            End If
                        End If

                        If Not oItemMenu.oControle Is Nothing Then
                            With oItemMenu.oControle
                                .Text = oItemMenu.Titulo
                                ' Visible comes from Disponivel with the grid's read-only state,
                                ' not from the ItemMenu's Visible directly.
                                .Visible = oItemMenu.Disponivel(bReadOnly)
                                .ToolTipText = oItemMenu.ToolTip
                                .Enabled = oItemMenu.Enabled
                                .Image = oItemMenu.Icone
                            End With
                        End If

                        AjustaTituloBotaoComSubMenu(oItemMenu)
                    End If

                    If menuContexto.Items.Item(oItemMenu.Nome) Is Nothing = False Then
                        Dim iBeginGroup As Int32
                        Dim menu As ToolStripMenuItem = CType(menuContexto.Items.Item(oItemMenu.Nome), ToolStripMenuItem)
                        ' These row-dependent items are enabled only while the grid has rows, and
                        ' for each one the grid's print button follows the row count too. Example:
                        ' with 0 rows Copiar is disabled even when its Enabled is True.
                        If oItemMenu.Nome.Equals("mnuPRLObjCopiarTexto") Or oItemMenu.Nome.Equals("mnuPRLObjCopiarPlanilha") Or oItemMenu.Nome.Equals("mnuPRLObjImprimir") Or oItemMenu.Nome.Equals("mnuPRLObjSelParteLinha") Or oItemMenu.Nome.Equals("mnuPRLObjTotalizacao") Or oItemMenu.Nome.Equals("mnuPRLObjProcuraLista") Then
                            menu.Enabled = oItemMenu.Enabled And ContaItensLista() > 0
                            moDataGrid.BotaoImprimirEnabled = ContaItensLista() > 0
                        Else
                            menu.Enabled = oItemMenu.Enabled
                        End If
                        menu.CheckOnClick = oItemMenu.CheckOnClick
                        menu.Checked = oItemMenu.Checked
                        If oItemMenu.BeginGroup Then
                            ' The entry just before the item, where AdicionaMenu places the group
                            ' separator, takes the item's Visible value, so a hidden group head
                            ' does not leave its separator showing.
                            iBeginGroup = menuContexto.Items.IndexOfKey(oItemMenu.Nome) - 1
                            If iBeginGroup >= 0 Then
                                menuContexto.Items(iBeginGroup).Visible = oItemMenu.Visible
                            End If
                        End If
                    End If
                Next
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ' Retorna a quantidade de itens na lista
        Private Function ContaItensLista() As Integer
            Try
                Dim iRetorno As Integer = 0
                ' Without a grid the function ends here and returns Integer's default 0, which
                ' keeps row-dependent items disabled.
                If moDataGrid Is Nothing Then Exit Function
                iRetorno = moDataGrid.dgvLista.RowCount
                Return iRetorno
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Private Sub ItemMenu_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                ' Only items with children report an upcoming submenu, under the item's own name
                ' without mapping.
                If DirectCast(sender, System.Windows.Forms.ToolStripMenuItem).HasDropDownItems Then
                    RaiseEvent AntesAbrirSubMenu(DirectCast(sender, System.Windows.Forms.ToolStripMenuItem).Name)
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Returns indented permission text for an item and, recursively, for its children in the
        ''' same list, each child two spaces deeper. Example: nivel "    " for a root gives six
        ''' spaces for its children.
        ''' </summary>
        Private Function InfoPermissaoColecaoMenus(ByVal lista As ListaItemMenu, ByVal itemName As String, ByVal nivel As String) As String
            Dim val As String = ""
            Dim isRoot As Boolean = False

            ' A name absent from the list yields "". When the grid is read-only, an item not
            ' available in read-only lists is skipped together with its children.
            If lista.Contains(itemName) Then
                Dim bReadOnly As Boolean = False
                If moDataGrid IsNot Nothing Then
                    bReadOnly = moDataGrid.ReadOnly
                End If
                'verifico see este menu pode estar ou nao visível conforme o tipo de tela
                If (lista(itemName).DisponivelEmReadOnly And bReadOnly) Or Not bReadOnly Then
                    'verifico apenas uma vez por linhag se o menu tem submenus
                    For Each objItemMenu As ItemMenu In lista
                        ' Checks once whether any item in the list names this one as its parent.
                        If objItemMenu.ItemMenuPai = itemName Then
                            isRoot = True
                            Exit For
                        End If
                    Next

                    ' An empty InfoPermissao adds no line, but the children are still visited.
                    val = lista.Item(itemName).InfoPermissao
                    If val <> "" Then
                        val = nivel & val & vbCrLf
                    End If

                    'se nao for item raiz, encerro a funcao
                    If isRoot Then
                        For Each objItemMenu As ItemMenu In lista
                            'se o item do submenu tem o submenu como pai, invoco esta funcao
                            'recursivamente
                            If objItemMenu.ItemMenuPai = itemName Then
                                val &= InfoPermissaoColecaoMenus(lista, objItemMenu.Nome, nivel & "  ")
                            End If
                        Next
                    End If
                End If
            End If

            Return val
        End Function

        ''' <summary>
        ''' Collects permission text from root items of the upper and custom lists only; the lower
        ''' tools list is left out. The header line is added only when some text was found.
        ''' </summary>
        Friend Function InfoPermissao() As String
            Dim val As String = ""
            For Each objItemMenu As ItemMenu In moItemMenuListaPadrao1
                If objItemMenu.ItemMenuPai = "" Then
                    val &= InfoPermissaoColecaoMenus(moItemMenuListaPadrao1, objItemMenu.Nome, "    ")
                End If
            Next
            For Each objItemMenu As ItemMenu In moItemMenuListaPersonalizados
                If objItemMenu.ItemMenuPai = "" Then
                    val &= InfoPermissaoColecaoMenus(moItemMenuListaPersonalizados, objItemMenu.Nome, "    ")
                End If
            Next

            If Not val = "" Then
                val = "  Opções de Menu" & vbCrLf & val
            End If

            Return val
        End Function

        Friend Sub PopupContextMenu()
            ' Shows the menu at the mouse's screen position, from code rather than from a
            ' right-click.
            menuContexto.Show(New Point(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y))
        End Sub
    End Class
End Namespace
