Imports NorteNix.Util
Imports NorteNix.Servidor

Namespace Controls.Gerais
''' <summary>
''' Controle de dados herdando de TextBox e implementando Infra.
''' </summary>
Public Class prMask
Inherits NorteNix.Controls.prBaseText
    Implements NorteNix.Controls.IprTextMask


    ''' <summary>
    ''' Declaring an event named TextChanged here shadows the inherited one. Code holding a prMask
    ''' reference subscribes to this event, while code holding a base-type reference still gets the
    ''' base event. OnTextChanged raises both.
    ''' </summary>
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Usar Tipo
    ''' </summary>
    Public Overloads Property SomenteMaiusculas() As Boolean
        Get
            Return MyBase.SomenteMaiusculas
        End Get
        Set(ByVal Value As Boolean)
            MyBase.SomenteMaiusculas = Value
        End Set
    End Property

    ''' <summary>
    ''' Retorna ou determina o caracter usado quando a propriedade MultiLine é false e o ReadOnly é false
    ''' </summary>
    Public Overloads Property PasswordChar() As Char
        Get
            Return MyBase.PasswordChar
        End Get
        Set(ByVal Value As Char)
            MyBase.PasswordChar = Value
        End Set
    End Property

    ''' <summary>
    ''' Retorna ou determina a máscara para digitação
    ''' </summary>
    Public Overloads Property Mask() As String
        Get
            Return MyBase.Mask
        End Get
        Set(ByVal Value As String)
            MyBase.Mask = Value
        End Set
    End Property

    ''' <summary>
    ''' Retorna ou determina quais são os caracteres em branco que são aceitos pelo controle quando usado uma máscara
    ''' </summary>
    Public Overloads Property CaracteresAceitos() As String
        Get
            Return MyBase.CaracteresAceitos
        End Get
        Set(ByVal Value As String)
            MyBase.CaracteresAceitos = Value
        End Set
    End Property

    ''' <summary>
    ''' Retorna ou determina quais são os caracteres em branco que nao são aceitos pelo controle quando usado uma máscara
    ''' </summary>
    Public Overloads Property CaracteresNaoAceitos() As String
        Get
            Return MyBase.CaracteresNaoAceitos
        End Get
        Set(ByVal Value As String)
            MyBase.CaracteresNaoAceitos = Value
        End Set
    End Property

    ''' <summary>
    ''' Retorna ou determina se a digitacao desse campo será inteligente (automática com tabelas de acentos) 
    ''' </summary>
    Public Overloads Property TabelaCaracteres() As prBaseText.UsoTabelaCaracteres
        Get
            Return MyBase.TabelaCaracteres
        End Get
        Set(ByVal Value As prBaseText.UsoTabelaCaracteres)
            MyBase.TabelaCaracteres = Value
        End Set
    End Property

    ''' <summary> 
    ''' Gets or sets a value indicating whether this is a multiline System.Windows.Forms.TextBox control. 
    ''' </summary> 
    ''' <value> 
    ''' true if this is a multiline System.Windows.Forms.TextBox control; otherwise, false. The default 
    ''' is false. 
    ''' </value> 
    Public Overloads Property Multiline() As Boolean
        Get
            Return MyBase.Multiline
        End Get
        Set(ByVal Value As Boolean)
            MyBase.Multiline = Value
        End Set
    End Property

    ''' <summary>
    ''' Retorna ou determina se o texto digitado na caixa poderá criar barras de rolagem 
    ''' </summary>
    Public Overloads Property ScrollBars() As System.Windows.Forms.ScrollBars
        Get
            Return MyBase.ScrollBars
        End Get
        Set(ByVal Value As System.Windows.Forms.ScrollBars)
            MyBase.ScrollBars = Value
        End Set
    End Property

    ''' <summary>
    ''' Pega ou atruibui tamanho maximo ao campo (TextBox.MaxLength)
    ''' </summary>
    Public Overloads Property MaxLength() As Integer
        Get
            Return MyBase.MaxLength
        End Get
        Set(ByVal Value As Integer)
            MyBase.MaxLength = Value
        End Set
    End Property

    ''' <summary> 
    ''' Gets or sets a value indicating whether a multiline System.Windows.Forms.TextBox control 
    ''' should capture pressed RETURN keys when a dialog box, such as a System.Windows.Forms.Form 
    ''' control, that has a System.Windows.Forms.Button control, has focus. 
    ''' </summary>
    Public Overloads Property AcceptsReturn() As Boolean
        Get
            Return MyBase.AcceptsReturn
        End Get
        Set(ByVal Value As Boolean)
            MyBase.AcceptsReturn = Value
        End Set
    End Property

    ''' <summary>
    ''' Public name for the base TipoTexto property; both refer to the same value.
    ''' </summary>
    Public Overloads Property Tipo() As TipoDigitacao
        Get
            Return MyBase.TipoTexto
        End Get
        Set(ByVal Value As TipoDigitacao)
            MyBase.TipoTexto = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the plain Text under another name. It is hidden from the editor, the property grid,
    ''' designer serialization and data binding, so the designer never persists it next to Text.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
    System.ComponentModel.Browsable(False), _
    System.ComponentModel.Bindable(False)> _
    Public Overloads Property RawData() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal Value As String)
            MyBase.Text = Value
        End Set
    End Property


    ''' <summary>
    ''' With ComMascara the getter returns the base TextMask, otherwise the plain Text. The setter
    ''' always writes Text whichever mode is active, so getter and setter do not go through the same
    ''' member.
    ''' </summary>
    Public Overloads Property TextMask() As String Implements NorteNix.Controls.IprTextMask.TextMask
        Get
            If Me.ComMascara Then
                Return MyBase.TextMask
            End If
            Return MyBase.Text
        End Get
        Set(ByVal Value As String)
            MyBase.Text = Value
        End Set

    End Property

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        ' Every new instance starts uppercase-only. A form that needs mixed case has to set
        ' SomenteMaiusculas to False explicitly.
        SomenteMaiusculas = True

    End Sub

    ''' <summary>
    ''' E disparado na ocorrencia da alteração do controle
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        ' Base handling runs first, so handlers of the inherited event run before subscribers of
        ' this class's TextChanged.
        MyBase.OnTextChanged(e)
        RaiseEvent TextChanged(Me, e)
    End Sub
End Class
End Namespace
