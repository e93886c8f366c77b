' Wraps a Controls.Listas.ItemMenu in a structure whose properties all forward to it, creating the
' wrapped object on first access through ItemMenu. Two properties are inverted views, NotVisible
' over Visible and SemPermissao over PossuiPermissao, so setting either to True turns the wrapped
' flag off. Every other property is passed straight through.
Namespace VBant
Public Structure ItemMenuVB6
    Private moItemMenu As Controls.Listas.ItemMenu
    ''' <summary>
    ''' Lazy creation means a freshly declared ItemMenuVB6 never hands out Nothing. Because this is
    ''' a structure, the new object is stored in whichever copy reads ItemMenu first. Copies taken
    ''' afterwards share that object, while copies taken before each create their own, and a setter
    ''' assignment replaces the object only in the copy it runs on.
    ''' </summary>
    Friend Property ItemMenu() As Controls.Listas.ItemMenu
        Get
            If moItemMenu Is Nothing Then moItemMenu = New Controls.Listas.ItemMenu
            Return moItemMenu
        End Get
        Set(ByVal value As Controls.Listas.ItemMenu)
            moItemMenu = value
        End Set
    End Property
    ''' <summary>
    ''' Every forwarding property goes through ItemMenu rather than moItemMenu, which is what
    ''' triggers the lazy creation.
    ''' </summary>
    Public Property Nome() As String
        Get
            Return ItemMenu.Nome
        End Get
        Set(ByVal value As String)
            ItemMenu.Nome = value
        End Set
    End Property
    Public Property Titulo() As String
        Get
            Return ItemMenu.Titulo
        End Get
        Set(ByVal value As String)
            ItemMenu.Titulo = value
        End Set
    End Property
    Public Property ToolTip() As String
        Get
            Return ItemMenu.ToolTip
        End Get
        Set(ByVal value As String)
            ItemMenu.ToolTip = value
        End Set
    End Property
    Public Property TransacoesAssociadas() As String
        Get
            Return ItemMenu.TransacoesAssociadas
        End Get
        Set(ByVal value As String)
            ItemMenu.TransacoesAssociadas = value
        End Set
    End Property
    Public Property Icone() As System.Drawing.Image
        Get
            Return ItemMenu.Icone
        End Get
        Set(ByVal value As System.Drawing.Image)
            ItemMenu.Icone = value
        End Set
    End Property
    Public Property Enabled() As Boolean
        Get
            Return ItemMenu.Enabled
        End Get
        Set(ByVal value As Boolean)
            ItemMenu.Enabled = value
        End Set
    End Property
    Public Property BeginGroup() As Boolean
        Get
            Return ItemMenu.BeginGroup
        End Get
        Set(ByVal value As Boolean)
            ItemMenu.BeginGroup = value
        End Set
    End Property
    Public Property Checked() As Boolean
        Get
            Return ItemMenu.Checked
        End Get
        Set(ByVal value As Boolean)
            ItemMenu.Checked = value
        End Set
    End Property
    Public Property DefaultDblClick() As Boolean
        Get
            Return ItemMenu.DefaultDblClick
        End Get
        Set(ByVal value As Boolean)
            ItemMenu.DefaultDblClick = value
        End Set
    End Property
    ''' <summary>
    ''' Example: NotVisible = True sets ItemMenu.Visible to False, and reading NotVisible back
    ''' returns True.
    ''' </summary>
    Public Property NotVisible() As Boolean
        Get
            Return Not ItemMenu.Visible
        End Get
        Set(ByVal value As Boolean)
            ItemMenu.Visible = Not value
        End Set
    End Property
    ''' <summary>
    ''' Same inversion here: SemPermissao = False sets PossuiPermissao to True.
    ''' </summary>
    Public Property SemPermissao() As Boolean
        Get
            Return Not ItemMenu.PossuiPermissao
        End Get
        Set(ByVal value As Boolean)
            ItemMenu.PossuiPermissao = Not value
        End Set
    End Property
    ''' <summary>
    ''' Forwards the permission object to the wrapped item; any effect on PossuiPermissao, and so on
    ''' SemPermissao, happens inside ItemMenu.SetaPermissao.
    ''' </summary>
    Public Sub SetaPermissao(ByVal oPermissao As Servidor.Permissoes.Permissao)
        ItemMenu.SetaPermissao(oPermissao)
    End Sub
    Public Property ItemMenuPai() As String
        Get
            Return ItemMenu.ItemMenuPai
        End Get
        Set(ByVal value As String)
            ItemMenu.ItemMenuPai = value
        End Set
    End Property
    Public Property GerarBotao() As Boolean
        Get
            Return ItemMenu.GerarBotao
        End Get
        Set(ByVal value As Boolean)
            ItemMenu.GerarBotao = value
        End Set
    End Property
    Public Property AlturaBotao() As Integer
        Get
            Return ItemMenu.AlturaBotao
        End Get
        Set(ByVal value As Integer)
            ItemMenu.AlturaBotao = value
        End Set
    End Property
    Public Property TituloBotao() As String
        Get
            Return ItemMenu.TituloBotao
        End Get
        Set(ByVal value As String)
            ItemMenu.TituloBotao = value
        End Set
    End Property
End Structure
End Namespace
