' A labelled text-entry control that holds a plain TextBox1 and a MaskedTextBox1 and shows only
' one of them: the masked box when TipoTexto is Mascarado, the plain box otherwise. TextBoxAtiva
' returns whichever box is in use, and most properties either forward to it or are copied onto
' both boxes so that switching between them keeps the settings. Each key is checked by
' FunCtrl.ValidaCaractere in KeyPress. Text that arrives any other way, such as a paste or a
' program assignment, is checked again character by character in TextChanged. The
' mbTextChangedEvent and mbDigitando flags keep these two paths from repeating or re-entering each
' other, and the accepted text is cached in m_text, which Text reads.
Imports System.Windows.Forms
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Util

Namespace Controls
''' <summary>
''' Marks TextChanged as the default event, so a double-click in the designer creates a TextChanged
''' handler.
''' </summary>
<System.ComponentModel.DefaultEvent("TextChanged")> _
Public Class prBaseText
    Inherits prBaseControl
    Implements IprBaseText, IprControleComPermissao, IprReadOnly
    'Tamanhos padrões dos campos
    Const iTamVeiculoNroRENAVAM As Integer = 9
    ''' <summary>
    ''' These lengths are copied into TextBox1.MaxLength by the TipoTexto setter.
    ''' iTamCampoObservacao is also passed to AjustaSize as a pixel width for the year and cylinder
    ''' fields.
    ''' </summary>
    Const iTamVeiculoNroMotor As Integer = 21
    Const iTamVeiculoNroCaixaCambio As Integer = 21
    Const iTamNomePessoa As Integer = 66
    Const iTamCampoObservacao As Integer = 50
    Const iTamVeiculoAnoFabricacao As Integer = 4
    Const iTamVeiculoAnoModelo As Integer = 4
    Const iTamVeiculoCilindradas As Integer = 4
    Const iTamVeiculoPotencia As Integer = 3
    Const iTamVeiculoMarca As Integer = 24
    Const iTamNroEixos As Integer = 2
    Const iTamVeiculoLotacao As Integer = 3
    Const iTamVeiculoNroCRV As Integer = 12
    Const iTamVeiculoNroProcesso As Integer = 11
    Const iTamVeiculoRTB As Integer = 11


    'Valores válidos
    Public Enum UsoTabelaCaracteres
        ''' <summary>
        ''' The enum has only four distinct values. Every name after UsarAmbos is an alias of
        ''' NaoUsar (0), so any of those aliases compares equal to NaoUsar wherever the value is
        ''' tested.
        ''' </summary>
        NaoUsar = 0
        UsarAceitos = 1
        UsarNaoAceitos = 2
        UsarAmbos = 3
        Nulo = NaoUsar
        Nenhum = NaoUsar
        Padrao = NaoUsar
        ComPadrao = NaoUsar
        PR = NaoUsar
        TexSemAcentoNComerc = NaoUsar
        Compativel = NaoUsar
        Sistema = NaoUsar
        NaoDefine = NaoUsar
        ' Names 003_MIVOVIA's designers use for the same members.
        Alfabetica = NaoUsar
        ApenasNumerosInteiros = NaoUsar
        CaracteresAceitos = NaoUsar
        Completa = NaoUsar
        ComTabelaCaracteres = NaoUsar
        Desabilitado = NaoUsar
        Genérica = NaoUsar
        Inativa = NaoUsar
        Latin_1 = NaoUsar
        NaoTrata = NaoUsar
        Nao_Usar = NaoUsar
        Nenhma = NaoUsar
        Nenhuma = NaoUsar
        None = NaoUsar
        Normal = NaoUsar
        Permitidos = NaoUsar
        Permitir = NaoUsar
        PermitirTodos = NaoUsar
        prNenhum = NaoUsar
        SemTabela = NaoUsar
        TabCaracGeral = NaoUsar
        tbNenhum = NaoUsar
        tcComumValidacao = NaoUsar
        Todos = NaoUsar
        Tudo = NaoUsar
        NaoDefinida = NaoUsar
        ' Names 005_PRACDVRPT's designers use.
        Nunca = NaoUsar
    End Enum

    ''' <summary>
    ''' Set on every PreviewKeyDown from either inner box, before the KeyDown and KeyPress of the
    ''' same key.
    ''' </summary>
    Dim miKey As Integer 'Armazena código da tecla digitada em PreviewKeyDown
    ''' <summary>
    ''' Re-entrancy guard. While it is True, TextBox1_TextChanged exits at once, so text the class
    ''' writes itself is neither validated again nor raised again as TextChanged.
    ''' </summary>
    Protected mbTextChangedEvent As Boolean = False 'TextChanged está em execução?
    ''' <summary>
    ''' True from a KeyPress until the posted LimpaDigitando runs or the next TextChanged finishes,
    ''' whichever comes first.
    ''' </summary>
    Private mbDigitando As Boolean = False 'Usuário está digitando? (diminui validação desnecessária no TextChanged)
    ''' <summary>
    ''' Passed to the character validator as VlrMaxTamanho. It is also the value derived classes can
    ''' reach, since the field is Protected.
    ''' </summary>
    Protected miVlrMaxTamanho As Short = 0 'Tamanho máximo para textbox somente números
    Private meTipo As TipoDigitacao = TipoDigitacao.QualquerCaracter 'Tipo de caixa de edição

    Private m_enabled As Boolean = True
    'Varaibles de props
    Private miBorderStyle As BorderStyle = BorderStyle.Fixed3D
    Private mbNoBorderReadOnly As Boolean = False
    Private m_labelText As String = ""
    Private m_leftControl As Integer = 0
    Private m_readOnly As Boolean = False
    Private m_maxLength As Integer = 0
    Private msPasswordChar As Char = ""
    Private mbMaiusculas As Boolean = False
    Private mbSelTextNoFoco As Boolean = False
    Private miDecimais As Byte = 0
    Private m_mask As String = ""
    Private msTabelaAceitos As String = ""
    Private msTabelaNaoAceitos As String = ""
    Private miTabelaCaracteres As UsoTabelaCaracteres = UsoTabelaCaracteres.NaoUsar
    Private m_multiline As Boolean = False
    Private m_scrollBars As ScrollBars = Windows.Forms.ScrollBars.None
    Private moLabelAlign As HorizontalAlignment = HorizontalAlignment.Left

    ''' <summary>
    ''' Cached text of the active box. It is written only by the Text setter, SomenteMaiusculas and
    ''' the TextChanged handler, and it keeps any mask literals; Text strips them on the way out.
    ''' </summary>
    Protected m_text As String = ""

    Public Sub New()

      ' This call is required by the Windows Form Designer.
      InitializeComponent()

      ' Add any initialization after the InitializeComponent() call.
      moContextMenu = New MenuCtrl(Me, components)
    End Sub

    Public Property TextAlign() As System.Windows.Forms.HorizontalAlignment
      Get
        Return TextBox1.TextAlign
      End Get
      Set(ByVal Value As System.Windows.Forms.HorizontalAlignment)
        TextBox1.TextAlign = Value
        MaskedTextBox1.TextAlign = Value
      End Set
    End Property

    Public Property SelTextNoFoco() As Boolean
      Get
        Return mbSelTextNoFoco
      End Get
      Set(ByVal Value As Boolean)
        mbSelTextNoFoco = Value
      End Set
    End Property
    Protected Overridable Property SomenteMaiusculas() As Boolean
      Get
        Return mbMaiusculas
      End Get
      Set(ByVal Value As Boolean)
        mbMaiusculas = Value
        If Value Then
          ' The flag stops the TextChanged handler from validating the uppercase copy and from
          ' raising TextChanged, so m_text is updated by hand on the next line.
          Me.mbTextChangedEvent = True
          Me.TextBoxAtiva.Text = Me.TextBoxAtiva.Text.ToUpper
          m_text = Me.TextBoxAtiva.Text
          Me.mbTextChangedEvent = False
        End If
      End Set
    End Property
    Public Property BorderStyle() As BorderStyle
      Get
        Return miBorderStyle
      End Get
      Set(ByVal Value As BorderStyle)
        ' The style is kept in miBorderStyle because AjustaCoresBordas reapplies it after the
        ' borderless read-only mode has replaced it with None.
        miBorderStyle = Value
        TextBox1.BorderStyle = Value
        MaskedTextBox1.BorderStyle = Value
      End Set
    End Property
    Public Property NoBorderReadOnly() As Boolean
      Get
        Return mbNoBorderReadOnly
      End Get
      Set(ByVal Value As Boolean)
        mbNoBorderReadOnly = Value
        Me.Refresh()
      End Set
    End Property

    Public Overloads Property BackColor() As Color
      Get
        Return TextBox1.BackColor
      End Get
      Set(ByVal Value As Color)
        ' AjustaCoresBordas assigns both boxes' colours on every Layout and Refresh, so a colour
        ' set here lasts only until the next of those.
        TextBox1.BackColor = Value
        MaskedTextBox1.BackColor = Value
      End Set
    End Property


    Public Overloads Property ForeColor() As Color
      Get
        Return TextBox1.ForeColor
      End Get
      Set(ByVal Value As Color)
        TextBox1.ForeColor = Value
        MaskedTextBox1.ForeColor = Value
      End Set
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
    System.ComponentModel.Bindable(False), System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public Property SelectionStart() As Integer Implements IprBaseText.SelectionStart
      Get
        Return TextBoxAtiva.SelectionStart
      End Get
      Set(ByVal Value As Integer)
        TextBoxAtiva.SelectionStart = Value
      End Set
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
    System.ComponentModel.Bindable(False), System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public Property SelectionLength() As Integer Implements IprBaseText.SelectionLength
      Get
        Return TextBoxAtiva.SelectionLength
      End Get
      Set(ByVal Value As Integer)
        TextBoxAtiva.SelectionLength = Value
      End Set
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
    System.ComponentModel.Bindable(False), System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public Property SelectedText() As String Implements IprBaseText.SelectedText
      Get
        Return TextBoxAtiva.SelectedText
      End Get
      Set(ByVal Value As String)
        TextBoxAtiva.SelectedText = Value
      End Set
    End Property

    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
      MyBase.OnFontChanged(e)
      TextBox1.Font = Me.Font
      MaskedTextBox1.Font = Me.Font
      Label1.Font = Me.Font
    End Sub

    Protected Overridable Property PasswordChar() As Char
      Get
        Return msPasswordChar
      End Get
      Set(ByVal Value As Char)
        msPasswordChar = Value
        MaskedTextBox1.PasswordChar = Value
      End Set
    End Property
    Protected Overridable Property Decimais() As Byte
      Get
        Return miDecimais
      End Get
      Set(ByVal Value As Byte)
        miDecimais = Value
      End Set
    End Property
    Public Shadows Property Enabled() As Boolean
      Get
        Return m_enabled
      End Get
      Set(ByVal Value As Boolean)
        ' Shadows the base Enabled: only the two inner boxes are switched, and the UserControl
        ' itself stays enabled.
        MaskedTextBox1.Enabled = Value
        TextBox1.Enabled = Value
        m_enabled = Value
      End Set
    End Property

    Public Property InsertKeyMode() As System.Windows.Forms.InsertKeyMode
      Get
        ' MaskedTextBox is the only box with an insert mode, so the plain box always reports
        ' Default and writes to it are dropped.
        If ComMascara() Then Return MaskedTextBox1.InsertKeyMode
        Return Windows.Forms.InsertKeyMode.Default
      End Get
      Set(ByVal Value As System.Windows.Forms.InsertKeyMode)
        If ComMascara() Then MaskedTextBox1.InsertKeyMode = Value
      End Set
    End Property
    Protected Overridable Property Mask() As String
      Get
        Return m_mask
      End Get
      Set(ByVal Value As String)
        ' A non-empty mask assigns meTipo directly rather than through TipoTexto. The visibility
        ' swap of the two boxes is therefore left to a later TipoTexto assignment.
        m_mask = Value
        If Value <> "" Then
          meTipo = TipoDigitacao.Mascarado
          Dim sMask As String = Value
          ' Translates this control's mask letters into MaskedTextBox syntax. For example, "UU%%"
          ' becomes ">a|>a|##": each U becomes an uppercase-forced alphanumeric position and each
          ' % a digit position. '@' and 'T' become plain 'a', and 'L' forces lowercase.
          sMask = sMask.Replace("@", "a")
          sMask = sMask.Replace("U", ">a|")
          sMask = sMask.Replace("L", "<a|")
          sMask = sMask.Replace("%", "#")
          sMask = sMask.Replace("T", "a")
          MaskedTextBox1.Mask = sMask
        Else : MaskedTextBox1.Mask = ""
        End If
      End Set
    End Property
    Protected Overridable Shadows Property MaxLength() As Integer
      Get
        Return m_maxLength
      End Get
      Set(ByVal Value As Integer)
        TextBox1.MaxLength = Value
        m_maxLength = Value
      End Set
    End Property
    Public Property [ReadOnly]() As Boolean Implements IprReadOnly.ReadOnly
      Get
        ' The effective read-only state is True when either the flag is set or an attached
        ' permission is not authorised, so the permission is consulted on every read.
        If moPermissoes Is Nothing Then Return m_readOnly
        Return Not moPermissoes.Autorizado() OrElse m_readOnly
      End Get
      Set(ByVal Value As Boolean)
        If Not moPermissoes Is Nothing Then
          ' An unauthorised permission overrides the caller: the control cannot be made editable
          ' while Autorizado() returns False.
          If moPermissoes.Autorizado() = False Then Value = True
        End If
        MaskedTextBox1.ReadOnly = Value
        TextBox1.ReadOnly = Value
        ' Read-only fields are dropped from the tab order. Refresh then recolours them through
        ' AjustaCoresBordas.
        Me.TabStop = Not Value
        m_readOnly = Value
        Me.Refresh()
      End Set
    End Property

    Protected Overridable Property CaracteresAceitos() As String
      Get
        Return msTabelaAceitos
      End Get
      Set(ByVal Value As String)
        msTabelaAceitos = Value
      End Set
    End Property
    Protected Overridable Property CaracteresNaoAceitos() As String
      Get
        Return msTabelaNaoAceitos
      End Get
      Set(ByVal Value As String)
        msTabelaNaoAceitos = Value
      End Set
    End Property
    Protected Overridable Property TabelaCaracteres() As UsoTabelaCaracteres
      Get
        Return miTabelaCaracteres
      End Get
      Set(ByVal Value As UsoTabelaCaracteres)
        miTabelaCaracteres = Value
      End Set
    End Property
    Public Overrides Property Text() As String
      Get
        ' Guards against a Nothing assigned through the Text setter, so callers always receive a
        ' string.
        If m_text Is Nothing Then m_text = ""
        If ComMascara() And Not m_text = "" Then
          ' In mask mode the cached text still holds the mask literals. It goes through
          ' FunGen.TiraMascara with the separator set ".,/-" and is trimmed; an empty text skips
          ' this and is returned as is.
          Return FunGen.TiraMascara(m_text, False, ".,/-").Trim
        Else : Return m_text
        End If
      End Get
      Set(ByVal Value As String)
        ' In design mode the flag makes the TextChanged handler exit at once, so no validation
        ' runs and no TextChanged is raised; m_text is filled directly below.
        If FunGen.DesignMode() Then mbTextChangedEvent = True
        ' Outside design mode this assignment runs TextBox1_TextChanged synchronously, which may
        ' drop characters. The text is read back on the next line so that m_text holds what was
        ' actually accepted.
        TextBoxAtiva.Text = Value
        Value = TextBoxAtiva.Text 'Para garantir passagem pelo backspace, um espaço no texto provocaria problema
        m_text = Value
      End Set
    End Property
    Public Function TextMask() As String
      ' Gives the raw cached text with mask literals, which Text strips. It is only allowed in
      ' mask mode; otherwise an exception is thrown.
      If ComMascara() Then
        Return m_text
      End If
      Throw New Exception("Propriedade Textmask só pode ser acessada quando a propriedade ComMarcara for TRUE")
    End Function
    Public Function Valor() As Double
      ' Reads the live text of the active box rather than the m_text cache, and converts it
      ' through TiraMascara with True and an empty separator set.
      Return FunGen.TiraMascara(TextBoxAtiva.Text, True, "")
    End Function
    Public Property LabelAlign() As HorizontalAlignment Implements IprBaseText.LabelAlign
      Get
        Return moLabelAlign
      End Get
      Set(ByVal Value As HorizontalAlignment)
        moLabelAlign = Value
        AjustaLabelAlign()
      End Set
    End Property
    Public Property LabelText() As String Implements IprBaseText.LabelText
      Get
        Return m_labelText
      End Get
      Set(ByVal Value As String)
        ' Label1 shows the text, while m_labelText is what LabelText and InfoPermissao read. The
        ' TipoTexto presets write Label1.Text only, so after them this property still returns its
        ' earlier value.
        Label1.Text = Value
        m_labelText = Value
        AjustaLabelAlign()
      End Set
    End Property
    Public Overridable Property LeftControl() As Integer Implements IprBaseText.LeftControl
      Get
        Return m_leftControl
      End Get
      Set(ByVal Value As Integer)
        ' The offset is widened to fit the label. With a label measuring 80 px and Value 70, the
        ' boxes start at 85. A Value already at least as wide as the label is kept.
        If System.Windows.Forms.TextRenderer.MeasureText(Label1.Text, Label1.Font).Width > Value Then
          Value = System.Windows.Forms.TextRenderer.MeasureText(Label1.Text, Label1.Font).Width + 5
        End If
        Me.MaskedTextBox1.Location = New System.Drawing.Point(Value, Me.MaskedTextBox1.Location.Y)
        Me.TextBox1.Location = New System.Drawing.Point(Value, Me.TextBox1.Location.Y)
        m_leftControl = Value
        ' Both boxes fill the rest of the width. The same calculation is repeated on every Resize.
        TextBox1.Width = Me.Width - m_leftControl
        MaskedTextBox1.Width = Me.Width - m_leftControl
        AjustaLabelAlign()
      End Set
    End Property
    Public Sub TiraLabel()
      ' Clearing the text first matters: LeftControl measures Label1.Text, so an offset of 0 is
      ' kept only once the label is empty.
      Me.LabelText = "" : Me.LeftControl = 0
    End Sub
    ''' <summary>
    ''' Positions Label1 inside the LeftControl strip. For example, with LeftControl 85 and a label
    ''' 60 px wide, Right gives 85-60-2 = 23, and Center gives 25/2 = 12.5, which VB rounds to even,
    ''' giving 12.
    ''' </summary>
    Private Sub AjustaLabelAlign()
      'Ajusta o Alinhamento da label
      If moLabelAlign = windows.Forms.HorizontalAlignment.Left Then
        Label1.Left = 0
      ElseIf moLabelAlign = windows.Forms.HorizontalAlignment.Right Then
        Label1.Left = Me.LeftControl - Label1.Width - 2
      Else
        Label1.Left = (Me.LeftControl - Label1.Width) / 2
      End If
    End Sub
    Protected Friend Property TipoTexto() As TipoDigitacao
      Get
        Return meTipo
      End Get
      Set(ByVal Value As TipoDigitacao)
        meTipo = Value
        ' Switching to Mascarado only swaps the visible box. Any other type shows the plain box
        ' and clears the mask, then applies a preset from the Select below.
        If meTipo = TipoDigitacao.Mascarado Then
          MaskedTextBox1.Visible = True : TextBox1.Visible = False

        Else
          MaskedTextBox1.Visible = False : TextBox1.Visible = True : Mask = ""
          Select Case meTipo
            Case TipoDigitacao.VeiculoNroRENAVAM
              'Tamanho do campo: 9
              TextBox1.MaxLength = Me.iTamVeiculoNroRENAVAM
              Label1.Text = "RENAVAM:"
              ' Every preset asks for a 70 px label strip. LeftControl may widen it for a long
              ' caption, and AjustaSize then adds the field width to the resulting offset;
              ' RENAVAM, for example, gives 80 + 70 = 150 px.
              LeftControl = 70
              AjustaSize(80)

            Case TipoDigitacao.VeiculoNroMotor
              'Tamanho do campo: 21
              TextBox1.MaxLength = Me.iTamVeiculoNroMotor
              Label1.Text = "Nº do Motor:"
              LeftControl = 70
              AjustaSize(170)

            Case TipoDigitacao.VeiculoNroCaixaCambio
              'Tamanho do campo: 21
              TextBox1.MaxLength = Me.iTamVeiculoNroCaixaCambio
              Label1.Text = "Cx. Câmbio:"
              LeftControl = 70
              AjustaSize(170)

            Case TipoDigitacao.VeiculoAnoFabricacao
              'Tamanho do campo: 4
              TextBox1.MaxLength = iTamVeiculoAnoFabricacao
              Label1.Text = "Fabricação:"
              LeftControl = 70
              AjustaSize(iTamCampoObservacao)

            Case TipoDigitacao.VeiculoAnoModelo
              'Tamanho do campo: 4
              TextBox1.MaxLength = iTamVeiculoAnoModelo
              Label1.Text = "Modelo:"
              LeftControl = 70
              AjustaSize(iTamCampoObservacao)

            Case TipoDigitacao.VeiculoCilindradas
              'Tamanho do campo: 4
              TextBox1.MaxLength = iTamVeiculoCilindradas
              Label1.Text = "Cilindradas:"
              LeftControl = 70
              AjustaSize(iTamCampoObservacao)

            Case TipoDigitacao.VeiculoPotencia
              'Tamanho do campo: 3
              TextBox1.MaxLength = iTamVeiculoPotencia
              Label1.Text = "Potência:"
              LeftControl = 70
              AjustaSize(40)

            Case TipoDigitacao.VeiculoMarca
              'Tamanho do campo: 24
              TextBox1.MaxLength = iTamVeiculoMarca
              Label1.Text = "Marca:"
              LeftControl = 70
              AjustaSize(190)

            Case TipoDigitacao.VeiculoQtdEixos
              'Tamanho do campo: 2
              TextBox1.MaxLength = iTamNroEixos
              Label1.Text = "Nº Eixos:"
              LeftControl = 70
              AjustaSize(30)

            Case TipoDigitacao.VeiculoLotacao
              'Tamanho do campo: 3
              TextBox1.MaxLength = iTamVeiculoLotacao
              Label1.Text = "Lotação:"
              LeftControl = 70
              AjustaSize(40)

            Case TipoDigitacao.VeiculoNroCRV
              'Tamanho do campo: 12
              TextBox1.MaxLength = iTamVeiculoNroCRV
              Label1.Text = "Nº CRV:"
              LeftControl = 70
              AjustaSize(100)

            Case TipoDigitacao.VeiculoProtocolo
              'Tamanho do campo: 11
              TextBox1.MaxLength = iTamVeiculoNroProcesso
              Label1.Text = "Processo:"
              LeftControl = 70
              AjustaSize(100)


            Case TipoDigitacao.VeiculoNroRTB
              'Tamanho do campo: 11
              TextBox1.MaxLength = iTamVeiculoRTB
              Label1.Text = "RTB:"
              LeftControl = 70
              AjustaSize(100)
              'Adiciona à lista de auto-complete a palavra "PROVISORIO".
              Dim collcomplete As New AutoCompleteStringCollection()
              collcomplete.Add("PROVISORIO")
              TextBox1.AutoCompleteMode = AutoCompleteMode.SuggestAppend
              TextBox1.AutoCompleteSource = AutoCompleteSource.CustomSource
              TextBox1.AutoCompleteCustomSource = collcomplete

            Case TipoDigitacao.NomeDePessoa
              'Tamanho do campo: 66
              TextBox1.MaxLength = Me.iTamNomePessoa
              Label1.Text = "Nome:"
              LeftControl = 70
              AjustaSize(550)

            Case TipoDigitacao.VeiculoObservacao
              TextBox1.MaxLength = Me.iTamCampoObservacao
              Label1.Text = "Observação:"
              LeftControl = 70
              AjustaSize(470)
          End Select
        End If
      End Set
    End Property

    Protected Sub AjustaSize(ByVal largura As Integer)
      ' Total width is the field width plus the current label offset. LeftControl must therefore
      ' be set first, as every preset does.
      Me.size = New System.Drawing.Size(largura + LeftControl, Me.size.Height)
    End Sub


    Friend Function ComMascara() As Boolean
      Return (Me.TipoTexto = TipoDigitacao.Mascarado)
    End Function
    Protected Overridable Property Multiline() As Boolean
      Get
        Return m_multiline
      End Get
      Set(ByVal Value As Boolean)
        ' The value is stored before the check and reset when refused, so a masked control always
        ' reports False.
        m_multiline = Value
        If ComMascara() Then
          If Value Then
            m_multiline = False
            FunGen.Aviso("MultiLine não suportado em caixa com Tipo setado para Mascarado!", Nothing)
          End If
        Else
          TextBox1.Multiline = Value
          ' A single-line box, or a control 20 px high or less, is pinned at 20 px. Only a
          ' multiline control taller than 20 lets the box fill its height.
          If Value And Me.Height > 20 Then
            TextBox1.Height = Me.Height
          Else : TextBox1.Height = 20 : Me.Height = 20
          End If
        End If
      End Set
    End Property
    Protected Overridable Property ScrollBars() As ScrollBars
      Get
        Return m_scrollBars
      End Get
      Set(ByVal Value As ScrollBars)
        If ComMascara() Then
          ' A masked control always stores None and leaves MaskedTextBox1 untouched.
          m_scrollBars = Windows.Forms.ScrollBars.None
        Else
          TextBox1.ScrollBars = Value
          m_scrollBars = Value
        End If
      End Set
    End Property
    Private Sub prBaseText_Layout(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles MyBase.Layout
      ' Every layout pass recolours and re-borders the boxes, so the read-only look follows layout
      ' changes too.
      AjustaCoresBordas()
    End Sub

    Private Sub prTextBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
      Try
        ' Same height rule as Multiline. Setting Me.Height to 20 can raise Resize again, but the
        ' second pass finds 20 and changes nothing.
        If Me.m_multiline And Me.Height > 20 Then
          TextBox1.Height = Me.Height
        Else : TextBox1.Height = 20 : Me.Height = 20
        End If
        TextBox1.Width = Me.Width - m_leftControl
        ' The masked box copies the plain box's width, so the two stay aligned whichever is
        ' visible.
        MaskedTextBox1.Width = TextBox1.Width
      Catch err As Exception
        FunGen.TrataErro(err)
      End Try
    End Sub

    'Dispara evento gotFocus e lostFocus ao entrar ou sair do MaskedTextBox1 ou 
    'TextBox1 - haja vista que o GotFocus e o LostFocus do UserControl não 
    'disparam quando algum constrole (nesse caso TextBox1) for mais não todo (ou 
    'mais do que 2 pixels) composto pelo UserControl.
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TextBox1.GotFocus, MaskedTextBox1.GotFocus
      ' Routes the inner box's focus into the control's own OnGotFocus, which applies
      ' SelTextNoFoco before raising GotFocus.
      OnGotFocus(e)
    End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TextBox1.LostFocus, MaskedTextBox1.LostFocus
      OnLostFocus(e)
    End Sub
    Private Sub TextBox1_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles TextBox1.Invalidated, MaskedTextBox1.Invalidated
      ' Forwards the repaint notice of either inner box as this control's Invalidated event.
      Me.OnInvalidated(e)
    End Sub
    Dim moContextMenu As MenuCtrl

    Private Sub TextBox1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles MaskedTextBox1.PreviewKeyDown, TextBox1.PreviewKeyDown
      ' Records the key value of the last key pressed in either box.
      miKey = e.KeyValue
    End Sub

    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click, MaskedTextBox1.Click
      Me.OnClick(e)
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox1.KeyDown, TextBox1.KeyDown
      Try
        ' Cleared first so that only a subscriber of this control's KeyDown can suppress the key.
        ' The context menu helper is skipped for suppressed keys.
        e.SuppressKeyPress = False
        Me.OnKeyDown(e)
        If Not e.SuppressKeyPress Then moContextMenu.VerificaKeyDown(e)
      Catch err As Exception
        FunGen.TrataErro(err)
      End Try
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox1.KeyPress, TextBox1.KeyPress
      Try
        ' Backspace skips the character check. It still sets mbDigitando, so the TextChanged
        ' that follows does not re-validate it either.
        If Not e.KeyChar = Chr(8) Then
          ' Every setting that affects acceptance is copied into a ValidaCaractereED, including
          ' the text and caret position before the key, and the returned character replaces the
          ' typed one.
          Dim tipo As TipoDigitacao = meTipo
          Dim oVal As New ValidaCaractereED
          oVal.Caracter = e.KeyChar.ToString
          oVal.Texto = sender.Text
          oVal.SomenteMaiusculas = Me.mbMaiusculas
          oVal.TabelaCaracteres = Me.miTabelaCaracteres
          oVal.CaracteresNaoAceitos = Me.msTabelaNaoAceitos
          oVal.CaracteresAceitos = Me.msTabelaAceitos
          oVal.ComMascara = Me.ComMascara
          oVal.VlrMaxTamanho = Me.miVlrMaxTamanho
          oVal.VlrMaxDecimais = Me.miDecimais
          oVal.PosicaoCursor = sender.SelectionStart
          oVal.Tipo = tipo
          e.KeyChar = FunCtrl.ValidaCaractere(oVal)
        End If
        ' Subscribers see the validated character, not the raw key.
        Me.OnKeyPress(e)
        ' TextChanged runs before the posted LimpaDigitando, so it sees this flag still set.
        mbDigitando = True
        ' Cleared again once this key has been processed, whether or not it changed the text.
        Me.BeginInvoke(New MethodInvoker(AddressOf LimpaDigitando))
      Catch err As Exception
        FunGen.TrataErro(err)
      End Try
    End Sub

    Private Sub LimpaDigitando()
      ' Runs through BeginInvoke after the current key message has been handled. The flag cannot
      ' stay set when the key changed nothing.
      mbDigitando = False
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox1.KeyUp, TextBox1.KeyUp
      Me.OnKeyUp(e)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.TextChanged, TextBox1.TextChanged
      Dim mbEvOriginal As Boolean = False
      ' The caret is captured before validation, because assigning Text below resets it. It is
      ' then moved left once for each rejected character.
      Dim movLastPos As Integer = sender.SelectionStart
      Try
        ' Exit Sub still runs the Finally block. A nested call therefore skips m_text and
        ' TextChanged but does clear mbDigitando.
        If mbTextChangedEvent Then mbEvOriginal = True : Exit Sub 'Se classe de herança estiver executando TextChanged
        mbTextChangedEvent = True 'Não permite que outras classes filhas executem este TextChanged
        If Not mbDigitando Then 'Não valida se classe estiver sendo digitada
          Dim sTextoConv As String = ""
          Dim tipo As TipoDigitacao = meTipo
          Dim sChar As String
          For Each sChar In sender.Text
            ' Each character is checked against the text accepted so far, so limits such as length
            ' or decimals see the rebuilt text. A return of "" means the character is rejected.
            sChar = FunCtrl.ValidaCaractere(sChar, sTextoConv, mbMaiusculas, miTabelaCaracteres, msTabelaNaoAceitos, msTabelaAceitos, Me.ComMascara, tipo)
            'Se um caractere não puder ser inserido, diminui cursor para que próximo não seja inserido
            If sChar = "" Then movLastPos -= 1
            sTextoConv += sChar
          Next
          ' Finalmente controle.text = texto validado
          sender.Text = sTextoConv
          ' Math.Max keeps the caret at 0 or more when more characters were rejected than stood
          ' before it.
          sender.SelectionStart = Math.Max(movLastPos, 0)
        End If
      Catch err As Exception
        FunGen.TrataErro(err)
      Finally
        If Not mbEvOriginal Then
          ' Reads the box after validation, so m_text and TextChanged subscribers always see the
          ' accepted text. This also happens when validation threw and TrataErro handled it.
          m_text = sender.Text
          OnTextChanged(e)
        End If
        mbDigitando = False
      End Try
    End Sub
    Protected Overridable Overloads Sub OnTextChanged(ByVal e As EventArgs)
      ' Subscribers may change the text inside the event. The flag makes those changes bypass
      ' validation and re-raising.
      mbTextChangedEvent = True
      Try
        MyBase.OnTextChanged(e)
      Finally
        ' Released even when a subscriber throws, so later changes are still handled.
        mbTextChangedEvent = False
      End Try
    End Sub


    Protected Overridable Overloads Sub OnLostFocus(ByVal e As System.EventArgs)
      MyBase.OnLostFocus(e)
    End Sub
    Protected Overridable Overloads Sub OnGotFocus(ByVal e As System.EventArgs)
      ' With SelTextNoFoco set, entering a non-empty field selects all of it before GotFocus is
      ' raised.
      If mbSelTextNoFoco AndAlso Me.TextBoxAtiva.TextLength > 0 Then
        Me.TextBoxAtiva.SelectionStart = 0
        Me.TextBoxAtiva.SelectionLength = Me.TextBoxAtiva.TextLength
      End If
      MyBase.OnGotFocus(e)
    End Sub

    Public Overrides Sub Refresh()
      MyBase.Refresh()
      AjustaCoresBordas()
    End Sub

    Private Sub AjustaCoresBordas()

      ' Read-only uses the shared read-only text colour. With NoBorderReadOnly it also drops the
      ' border and takes the parent's background, so it looks like a label; otherwise it keeps the
      ' chosen border on the Control colour.
      If m_readOnly Then
        Me.MaskedTextBox1.ForeColor = FunCtrl.DefaultForeColorReadOnly
        Me.TextBox1.ForeColor = FunCtrl.DefaultForeColorReadOnly
        If mbNoBorderReadOnly Then
          Me.MaskedTextBox1.BorderStyle = BorderStyle.None
          Me.TextBox1.BorderStyle = BorderStyle.None
          Me.TextBox1.Top = 3 'Compensa bug do WinForms do .NET 2003.
          Me.MaskedTextBox1.Top = 3
          Me.MaskedTextBox1.BackColor = FunCtrl.getBackColorParentNoTransparent(Me, SystemColors.Control)
          Me.TextBox1.BackColor = Me.MaskedTextBox1.BackColor
        Else : Me.MaskedTextBox1.BorderStyle = miBorderStyle
          Me.TextBox1.BorderStyle = miBorderStyle
          Me.TextBox1.Top = 0
          Me.MaskedTextBox1.Top = 0
          Me.MaskedTextBox1.BackColor = SystemColors.Control
          Me.TextBox1.BackColor = SystemColors.Control
        End If
      Else
        ' The editable look restores Window colours and the border stored in miBorderStyle, which
        ' overrides any BackColor or ForeColor set earlier.
        Me.MaskedTextBox1.ForeColor = SystemColors.WindowText
        Me.TextBox1.ForeColor = SystemColors.WindowText
        Me.MaskedTextBox1.BackColor = SystemColors.Window
        Me.TextBox1.BackColor = SystemColors.Window
        Me.MaskedTextBox1.BorderStyle = miBorderStyle
        Me.MaskedTextBox1.Top = 0
        Me.TextBox1.BorderStyle = miBorderStyle
        Me.TextBox1.Top = 0
      End If

    End Sub

    Protected Function TextBoxAtiva() As TextBoxBase
      ' Every forwarding member depends on this choice. It follows TipoTexto, not which box
      ' happens to be visible.
      If Me.ComMascara Then
        Return MaskedTextBox1
      Else
        Return TextBox1
      End If
    End Function

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
    System.ComponentModel.Bindable(False), System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public Overloads Property ContextMenuStrip() As System.Windows.Forms.ContextMenuStrip Implements IprBaseText.ContextMenuStrip
      Get
        Return TextBoxAtiva.ContextMenuStrip
      End Get
      Set(ByVal Value As System.Windows.Forms.ContextMenuStrip)
        ' Assigned to both boxes so the menu survives a switch between masked and plain mode.
        TextBox1.ContextMenuStrip = Value
        MaskedTextBox1.ContextMenuStrip = Value
      End Set
    End Property
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
    System.ComponentModel.Bindable(False), System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public Overloads ReadOnly Property CanUndo() As Boolean Implements IprBaseText.CanUndo
      Get
        Return TextBoxAtiva.CanUndo
      End Get
    End Property
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
    System.ComponentModel.Bindable(False), System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property HandleTextBox() As IntPtr Implements IprBaseText.HandleTextBox
      Get
        Return TextBoxAtiva.Handle
      End Get
    End Property
    Public Sub SelectAll() Implements IprBaseText.SelectAll
      TextBoxAtiva.SelectAll()
    End Sub

    Protected Overridable Property AcceptsReturn() As Boolean
      Get
        ' Only the plain box has this setting. A masked control ignores it.
        Return TextBox1.AcceptsReturn
      End Get
      Set(ByVal Value As Boolean)
        TextBox1.AcceptsReturn = Value
      End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until SetaPermissao is called. With no permission, ReadOnly and InfoPermissao
    ''' fall back to the local flag and to an empty string.
    ''' </summary>
    Dim moPermissoes As Servidor.Permissoes.Permissao = Nothing
    Public Sub SetaPermissao(ByVal permissoes As Permissao) Implements IprControleComPermissao.SetaPermissao
      ' permissoes must not be Nothing, since Autorizado() is called on it straight away. An
      ' authorised permission does not clear a ReadOnly that was already set.
      moPermissoes = permissoes
      If moPermissoes.Autorizado() = False Then Me.ReadOnly = True
    End Sub

    Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
      Dim sBody As String = ""
      If moPermissoes Is Nothing Then
        sBody = ""
      Else
        ' The caption is cleaned of ':' and the '&' accelerator marker. For example, "&Nome:"
        ' gives "Campo Nome: " followed by the permission's ToString.
        sBody = "Campo " & LabelText.Replace(":", "").Replace("&", "") & ": " & moPermissoes.ToString
      End If
      Return sBody
    End Function
  End Class
End Namespace
