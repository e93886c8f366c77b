' Supplies the design-time smart-tag panel for prDataGrid. GetSortedActionItems lists four
' commands under a "Propriedades" header, and the designer calls the matching public Sub by name
' when one is clicked. Each editing command first sets the shared edit mode on
' prDataGridConfiguracao. It then passes a clone of the grid's data to that form's Altera and
' writes back only when Altera returns True. Write-backs go through property descriptors from
' GetPropertyByName, and every command ends by refreshing the panel through the service captured
' in the constructor.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports NorteNix.Controls.Listas

Namespace Controls.Listas
Friend Class prDataGridActionList
    Inherits DesignerActionList
    Private objDataGrid As prDataGrid
    Private designerActionSvc As DesignerActionUIService
    Public Sub New(ByVal component As IComponent)
        MyBase.New(component)
        ' The cast throws if the component is not a prDataGrid, so this list can only serve that
        ' control.
        Me.objDataGrid = CType(component, prDataGrid)
        ' GetService may yield Nothing when the host lacks this service, and every command's
        ' closing Refresh call relies on this field.
        Me.designerActionSvc = CType(GetService(GetType(DesignerActionUIService)), DesignerActionUIService)
    End Sub


    ''' <summary>
    ''' Only Fill and None alternate. Any other style, such as Top, becomes Fill, and a later click
    ''' returns it to None rather than to Top.
    ''' </summary>
    Public Sub OnDock()
        If objDataGrid.Dock = DockStyle.Fill Then
            objDataGrid.Dock = DockStyle.None
        Else
            objDataGrid.Dock = DockStyle.Fill
        End If
        ' Refreshing makes the panel call GetSortedActionItems again, so the dock item's caption
        ' flips to match the new state.
        Me.designerActionSvc.Refresh(objDataGrid)
    End Sub

    Public Sub OnColunasModificadas()
        ' This is a shared field, so it must be set before Altera runs for the form to know which
        ' collection it is editing.
        prDataGridConfiguracao.gTipoEdicaoPrList = prDataGridConfiguracao.enTipoEdicaoPrList.Colunas

        'cria um novo objeto de coleção de colunas e a configura com as propriedades atuais do
        'prDataGrid
        Dim objNewColunas As ListaColunaED = CType(objDataGrid.Colunas.Clone, ListaColunaED)

        'abre form
        Dim objfrmColecao As New prDataGridConfiguracao

        ' The clone replaces the collection only when Altera returns True; the panel is refreshed
        ' either way.
        If objfrmColecao.Altera(objNewColunas) Then
            'Se usuário clicou em ok, atribui as mudanças a coleção original
            Me.GetPropertyByName("Colunas").SetValue(objDataGrid, objNewColunas)
        End If

        Me.designerActionSvc.Refresh(Me.objDataGrid)
    End Sub

    Public Sub OnMenuPersonalizadoModificado()
        prDataGridConfiguracao.gTipoEdicaoPrList = prDataGridConfiguracao.enTipoEdicaoPrList.Menus_Personalizado

        ' The clone keeps the live collection intact until the user confirms.
        Dim objNewItemMenu As ListaItemMenu = objDataGrid.ColecaoMenusPersonalizados.Clone()

        'abre form
        Dim objfrmColecao As New prDataGridConfiguracao

        If objfrmColecao.Altera(objNewItemMenu) Then
            'Se usuário clicou em ok, atribui as mudanças a coleção original

            Me.GetPropertyByName("ColecaoMenusPersonalizados").SetValue(objDataGrid, objNewItemMenu)
        End If

        Me.designerActionSvc.Refresh(Me.objDataGrid)
    End Sub

    Public Sub OnMenuPadraoModificado()
        prDataGridConfiguracao.gTipoEdicaoPrList = prDataGridConfiguracao.enTipoEdicaoPrList.Menus_Padrao

        ' The default menus are written back as separate grid properties rather than as one
        ' collection.
        Dim objNewItemMenu As ListaItemMenu = Me.objDataGrid.getCloneColecaoMenuPadrao()

        'abre form
        Dim objfrmColecao As New prDataGridConfiguracao

        ' Six attributes (Visible, GerarBotao, Titulo, TituloBotao, AlturaBotao, ToolTip) are
        ' copied for each of the four keyed items. Each key must exist in the clone and each
        ' property name must exist on the grid. Every SetValue is its own change, so an exception
        ' part-way leaves the earlier assignments applied.
        If objfrmColecao.Altera(objNewItemMenu) Then
            'Se usuário clicou em ok, atribui as mudanças a coleção original

            Me.GetPropertyByName("BotaoNovoVisible").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjNovo").Visible)
            Me.GetPropertyByName("BotaoDetalhesVisible").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjDetalhes").Visible)
            Me.GetPropertyByName("BotaoEditarVisible").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjEditar").Visible)
            Me.GetPropertyByName("BotaoExcluirVisible").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjExcluir").Visible)

            Me.GetPropertyByName("BotaoNovoGerarBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjNovo").GerarBotao)
            Me.GetPropertyByName("BotaoDetalhesGerarBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjDetalhes").GerarBotao)
            Me.GetPropertyByName("BotaoEditarGerarBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjEditar").GerarBotao)
            Me.GetPropertyByName("BotaoExcluirGerarBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjExcluir").GerarBotao)

            Me.GetPropertyByName("BotaoNovoTitulo").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjNovo").Titulo)
            Me.GetPropertyByName("BotaoDetalhesTitulo").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjDetalhes").Titulo)
            Me.GetPropertyByName("BotaoEditarTitulo").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjEditar").Titulo)
            Me.GetPropertyByName("BotaoExcluirTitulo").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjExcluir").Titulo)

            Me.GetPropertyByName("BotaoNovoTituloBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjNovo").TituloBotao)
            Me.GetPropertyByName("BotaoDetalhesTituloBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjDetalhes").TituloBotao)
            Me.GetPropertyByName("BotaoEditarTituloBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjEditar").TituloBotao)
            Me.GetPropertyByName("BotaoExcluirTituloBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjExcluir").TituloBotao)

            Me.GetPropertyByName("BotaoNovoAlturaBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjNovo").AlturaBotao)
            Me.GetPropertyByName("BotaoDetalhesAlturaBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjDetalhes").AlturaBotao)
            Me.GetPropertyByName("BotaoEditarAlturaBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjEditar").AlturaBotao)
            Me.GetPropertyByName("BotaoExcluirAlturaBotao").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjExcluir").AlturaBotao)

            Me.GetPropertyByName("BotaoNovoToolTip").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjNovo").ToolTip)
            Me.GetPropertyByName("BotaoDetalhesToolTip").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjDetalhes").ToolTip)
            Me.GetPropertyByName("BotaoEditarToolTip").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjEditar").ToolTip)
            Me.GetPropertyByName("BotaoExcluirToolTip").SetValue(objDataGrid, objNewItemMenu("mnuPRLObjExcluir").ToolTip)
        End If

        Me.designerActionSvc.Refresh(Me.objDataGrid)
    End Sub

    ''' <summary>
    ''' TypeDescriptor returns the component's descriptor set as the designer sees it. Setting
    ''' values through it, instead of assigning directly, lets the designer observe each change.
    ''' </summary>
    Private Function GetPropertyByName(ByVal propName As [String]) As PropertyDescriptor
        Dim prop As PropertyDescriptor
        prop = TypeDescriptor.GetProperties(Me.objDataGrid)(propName)
        If prop Is Nothing Then
            ' A misspelled name surfaces here as an ArgumentException, with the requested name as
            ' the parameter name.
            Throw New ArgumentException("Propriedade não encontrada.", propName)
        Else
            Return prop
        End If
    End Function 'GetPropertyByName

    ''' <summary>
    ''' The order of the Add calls is the display order. Each method-name string must match a public
    ''' Sub of this class, or invoking that item fails.
    ''' </summary>
    Public Overrides Function GetSortedActionItems() As DesignerActionItemCollection
        Dim dataGridItems As New DesignerActionItemCollection()

        Dim dockText As [String]
        ' The caption is recomputed on every refresh, so it always describes the action that
        ' OnDock will perform next.
        If Me.objDataGrid.Dock = DockStyle.Fill Then
            dockText = "Undock in parent container."
        Else
            dockText = "Dock in parent container."
        End If


        dataGridItems.Add(New DesignerActionHeaderItem("Propriedades"))
        dataGridItems.Add(New DesignerActionMethodItem(Me, "OnMenuPadraoModificado", "Editar Menus Padrão...", "Propriedades", "Modificar os menus padrão da lista."))
        dataGridItems.Add(New DesignerActionMethodItem(Me, "OnMenuPersonalizadoModificado", "Editar Menus Personalizados...", "Propriedades", "Modificar os menus personalizados da lista."))
        dataGridItems.Add(New DesignerActionMethodItem(Me, "OnColunasModificadas", "Editar Colunas...", "Propriedades", "Modificar as colunas da lista."))
        dataGridItems.Add(New DesignerActionMethodItem(Me, "OnDock", dockText, "Propriedades", "Docks or undocks the prDataGrid in the parent container."))
        Return dataGridItems
    End Function 'GetSortedActionItems
End Class
End Namespace
