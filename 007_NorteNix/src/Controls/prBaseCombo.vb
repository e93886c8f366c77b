Imports NorteNix.Servidor.Permissoes.Permissao
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.MDI.GDD
Imports NorteNix.Util
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Controls
<DefaultEvent("TextChanged")> _
Public Class prBaseCombo
    Inherits prBaseControl
    Implements IprBaseText, IprReadOnly, IprControleComPermissao
    'Esta classe cria um componente controle  Combo

    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    ''' <summary>
    ''' Shadows the base event. Subscribers get the inner combo's change with this control as
    ''' sender.
    ''' </summary>
    Public Shadows Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' The same list height the ReadOnly setter restores.
    ''' </summary>
    Const mDropDownHeightDefault As Integer = 106
    ''' <summary>
    ''' Re-entrancy guard shared by every inner-combo handler. While it is True, those handlers
    ''' neither filter nor re-raise their events. Code that changes ComboBox1 without wanting
    ''' events, or while a subscriber is running, sets it around the change.
    ''' </summary>
    Protected mbExecChange As Boolean = False
    Dim mbDigitando As Boolean = False
    Dim miSelectedIndexAux As Integer = -1

    Dim moHist As HistoricoCombo 'Para usar histórico no combo(digitando respeita historico)
    Dim WithEvents moItems As New ObservableCollection(Of Integer)
    Dim mbUsarHistorico As Boolean = False
    Dim msChaveHistorico As String = ""
    Dim miLeftControl As Integer = 0    'preserva a largura do label
    Dim miValueCol As Integer = 0       'mantem a coluna para value
    Dim msColDelim As String = ";"      'Delimitador usado para começar o objeto valor
    Dim miNewIndex As Integer = -1      'Numero do index gerado no evento newindex
    Dim mbReadOnly As Boolean = False
    Dim meTipo As TipoDigitacao = TipoDigitacao.QualquerCaracter
    Dim mbSomenteMaiusculas As Boolean = False  'Mantem estado para controle de maiusculas
    Dim moLabelAlign As HorizontalAlignment
    Dim moDropDownStyle As ComboBoxStyle
    Dim moItensComPermissao As SortedList 'Armazena items com controle de acesso(permissões)
    Dim moPermissoes As Servidor.Permissoes.Permissao = Nothing 'Armazena objeto de controle de acesso(permissões)
    Dim moContextMenu As MenuCtrl
    Dim mbFinding As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first: the properties set below forward to ComboBox1. Setting
    ''' DropDownStyle here also sets the stored style, which would otherwise be Simple, the enum's
    ''' zero value. ReadOnly restores that stored style. MaxLength 0 means no length limit.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        moContextMenu = New MenuCtrl(Me, components)
        moHist = New HistoricoCombo()
        ' The label starts empty, so LeftControl measures 0 and hides it until LabelText is set.
        Me.Label1.Text = ""
        Me.AutoCompleteMode = Windows.Forms.AutoCompleteMode.None
        Me.Sorted = False
        Me.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDown
        Me.MaxLength = 0
    End Sub

#Region "ComboInterno"
    'Esta classe é para evitar o problema do SuggestAppend
    'quando inicia digitação e tem somente uma sugestão e o combo esta dropado.
    'Ao teclar esc ou enter na sugestão, pelo seu evento padrão, o DropDownClosed não eh chamado
    'nesta classe controlamos que o DropDownClosed sera chamado.
    Friend Class ComboInterno
        Inherits ComboBox

        Private mbDroped As Boolean
        Private msTexto As String
        Public Sub New()
            mbDroped = False
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
            msTexto = Me.Text
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>
        ''' .NET gives an entry whose display value is Nothing (a blank entry) no text, so there ""
        ''' selects no entry and a list keeps its choice. Mono's search finds the blank, which reads "".
        ''' </summary>
        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Dim iBranco As Integer = If(DropDownStyle = ComboBoxStyle.DropDownList AndAlso value IsNot Nothing AndAlso value = "", FindStringExact(""), -1)
                If iBranco >= 0 AndAlso FilterItemOnProperty(Items(iBranco), DisplayMember) Is Nothing Then Exit Property
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Mono raises no TextChanged when a choice changes the text of a DropDownList; the screens
        ''' load on TextChanged, so a choice that changed the text raises it here.
        ''' </summary>
        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As System.EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Me.Text <> msTexto Then Me.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnDropDownClosed(ByVal e As System.EventArgs)
            MyBase.OnDropDownClosed(e)
        End Sub

        ''' <summary>
        ''' Only this override changes mbDroped. Enter clears it and every other key sets it, before
        ''' the base class raises KeyDown.
        ''' </summary>
        Protected Overloads Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode <> Keys.Enter Then
                mbDroped = True
            Else
                mbDroped = False
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            MyBase.OnKeyUp(e)
        End Sub

        ''' <summary>
        ''' This shadows by signature (Overloads), so it only applies through a reference typed as
        ''' ComboInterno. ComboBox1 is declared with that type, so prBaseCombo.DroppedDown() gets
        ''' this version.
        ''' </summary>
        Public Overloads Property DroppedDown() As Boolean
            Get
                ' In SuggestAppend mode the suggestion list is not the combo's own drop-down. Here
                ' "dropped" means a key other than Enter was the last one pressed. It stays True
                ' until Enter is pressed.
                If Me.AutoCompleteMode = Windows.Forms.AutoCompleteMode.SuggestAppend Then
                    If MyBase.DroppedDown Then
                        Return True
                    Else
                        Return mbDroped
                    End If
                Else
                    Return MyBase.DroppedDown
                End If
            End Get
            Set(ByVal value As Boolean)
                MyBase.DroppedDown = value
            End Set
        End Property

    End Class
#End Region 'ComboInterno

#Region "Combos Herdados"
    Protected Overridable Shadows Property AutoCompleteMode() As AutoCompleteMode
        Get
            Return Me.ComboBox1.AutoCompleteMode
        End Get
        Set(ByVal value As AutoCompleteMode)
            Me.ComboBox1.AutoCompleteMode = value
        End Set
    End Property

    Protected Overridable Shadows Property AutoCompleteSource() As AutoCompleteSource
        Get
            Return Me.ComboBox1.AutoCompleteSource
        End Get
        Set(ByVal value As AutoCompleteSource)
            Me.ComboBox1.AutoCompleteSource = value
        End Set
    End Property

    Public Overloads Property BackColor() As Color
        Get
            Return Me.ComboBox1.BackColor
        End Get
        Set(ByVal value As Color)
            Me.ComboBox1.BackColor = value
        End Set
    End Property

    Public Overloads Property ForeColor() As Color
        Get
            Return Me.ComboBox1.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.ComboBox1.ForeColor = value
        End Set
    End Property

    Public Shadows Property Enabled() As Boolean
        Get
            Return Me.ComboBox1.Enabled
        End Get
        Set(ByVal value As Boolean)
            Me.ComboBox1.Enabled = value
        End Set
    End Property

    Protected Overridable Shadows Property Sorted() As Boolean
        Get
            Return Me.ComboBox1.Sorted
        End Get
        Set(ByVal value As Boolean)
            Me.ComboBox1.Sorted = value
            Me.ComboBox1.Refresh()
        End Set
    End Property

    Protected Overridable Shadows Property DropDownStyle() As ComboBoxStyle
        Get
            Return moDropDownStyle
        End Get
        Set(ByVal value As ComboBoxStyle)
            moDropDownStyle = value
            ' While read-only the style is only stored. ReadOnly applies it when turned off.
            If Not mbReadOnly Then
                Me.ComboBox1.DropDownStyle = moDropDownStyle
            End If
            'se não for DropDown deve-se verificar se o Historico esta False
            If moDropDownStyle <> Windows.Forms.ComboBoxStyle.DropDown Then
                Me.UsarHistorico = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Child fonts follow this control's font. The label position is not remeasured here.
    ''' </summary>
    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)
        Me.ComboBox1.Font = Me.Font
        Me.Label1.Font = Me.Font
    End Sub

    Protected Overridable Shadows Property UsarHistorico() As Boolean
        Get
            Return Me.mbUsarHistorico
        End Get
        Set(ByVal value As Boolean)
            ' Acts only on a change. Enabling forces the inner combo to DropDown and loads history
            ' for the current key.
            If value <> Me.mbUsarHistorico Then
                Me.mbUsarHistorico = value
                If Me.mbUsarHistorico Then
                    'se for DropDownLIST não deve usar o historico
                    Me.ComboBox1.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDown
                    Me.LeHistorico()
                End If
            End If
        End Set
    End Property

    Protected Overridable Property NomeChaveHistorico() As String
        Get
            Return Me.msChaveHistorico
        End Get
        Set(ByVal value As String)
            ' A new key reloads the list when history is on.
            Me.msChaveHistorico = value
            If Me.mbUsarHistorico Then
                Me.LeHistorico()
            End If
        End Set
    End Property

    Public Overrides Property Text() As String
        Get
            Return Me.ComboBox1.Text
        End Get
        Set(ByVal value As String)

            ' The caret position is taken before the change and restored in Finally, clamped to
            ' the new length. For example, caret 8 with new text "abc" becomes 3.
            Dim iSelStart As Integer = SelectionStart
            Dim iIndex As Integer
            Dim oItem As Object
            Try
                iIndex = 0
                'Selecionando o texto de acordo
                'verificando antes se esta no modo UsarHistorico
                If UsarHistorico Then
                    'Atualizando histórico
                    LeHistorico()
                End If
                ' A DropDownList cannot hold free text, so the value has to match an item.
                ' CItemCombo items match on Text, others on DisplayMember. No match clears the
                ' selection. Exit Try still runs Finally.
                If ComboBox1.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDownList Then
                    If ComboBox1.Items.Count > 0 Then
                        'ajustado para Combos DropDownList, evento populate criado nos forms
                        For Each oItem In ComboBox1.Items
                            If TypeName(oItem).ToUpper = "CITEMCOMBO" Then
                                If oItem.text = value Then
                                    ComboBox1.SelectedIndex = iIndex
                                    Exit Try
                                End If
                            ElseIf value = CallByName(oItem, ComboBox1.DisplayMember, CallType.Get) Then
                                ComboBox1.SelectedIndex = iIndex
                                Exit Try
                            End If
                            iIndex += 1
                        Next
                    End If
                    ComboBox1.SelectedIndex = -1
                Else
                    ComboBox1.Text = value
                    If UsarHistorico Then
                        'Atualizando histórico
                        AtualizaHistorico()
                    End If
                End If
            Catch ex As Exception
                ' Errors are rewrapped as a plain Exception with the original as InnerException.
                ' Callers cannot catch by specific exception type.
                Throw New Exception(ex.Message, ex)
            Finally
                'Gerenciando a seleção do texto
                'A alteração do texto do combo estava permitindo formatação condições inválidas
                If iSelStart > Text.Length Then
                    iSelStart = Text.Length
                End If
                SelectionStart = iSelStart
            End Try
        End Set
    End Property

    Public Property LabelAlign() As HorizontalAlignment Implements IprBaseText.LabelAlign
        Get
            Return moLabelAlign
        End Get
        Set(ByVal value As HorizontalAlignment)
            moLabelAlign = value
            ExecutaResize()
        End Set
    End Property

    Public Property LabelText() As String Implements IprBaseText.LabelText
        Get
            Return Me.Label1.Text
        End Get
        Set(ByVal value As String)
            Me.Label1.Text = value
            ExecutaResize()
        End Set
    End Property

    Public Property LeftControl() As Integer Implements IprBaseText.LeftControl
        Get
            Return Me.miLeftControl
        End Get
        Set(ByVal value As Integer)
            'Ajusta o posicionamento do controle, myLeft é usado  quando o usuário ajusta automaticamente
            Dim PosNovo As New System.Drawing.Size
            ' The combo never covers the label: a value narrower than the text becomes the text
            ' width plus 5. For example, label 60 px and value 40 give 65. The control's width
            ' grows to keep the combo's width.
            PosNovo = TextRenderer.MeasureText(Me.Label1.Text, Me.Label1.Font)
            If PosNovo.Width > value Then
                value = TextRenderer.MeasureText(Me.Label1.Text, Me.Label1.Font).Width + 5
            End If

            Me.ComboBox1.Location = (New Point(value, Me.ComboBox1.Location.Y))
            Me.miLeftControl = value
            Me.Width = Me.ComboBox1.Width + Me.miLeftControl
            'Inicia não visível quando não tiver nenhuma label, só for mostrado o combo;
            Me.Label1.Visible = miLeftControl > 0
        End Set
    End Property

    Protected Overridable Sub RemoveItem(ByVal iIndex As Integer)
        Try
            'Verifica se existe lista de controle de acesso e se existe remove o item para nao ter maior de uma ocorrencia
            If moItensComPermissao IsNot Nothing Then
                Dim sItemInserir As String
                'Verifica se o item a ser inserido eh crusp
                If TypeOf (ComboBox1.Items(iIndex)) Is CItemCombo Then
                    sItemInserir = DirectCast(ComboBox1.Items(iIndex), CItemCombo).RawItem
                Else
                    'Caso nao seja crusp formata o item para inserir
                    sItemInserir = ComboBox1.Items(iIndex).ToString
                End If
                If moItensComPermissao.ContainsKey(sItemInserir) Then
                    moItensComPermissao.Remove(sItemInserir)
                End If
            End If

            ' The selection is cleared before removal, so SelectedIndexChanged reports -1 before
            ' the item goes.
            If Me.ComboBox1.SelectedIndex = iIndex Then
                Me.ComboBox1.SelectedIndex = -1
            End If

            Me.ComboBox1.Items.RemoveAt(iIndex)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Function ListCount() As Integer
        Return Me.ComboBox1.Items.Count
    End Function

    ''' <summary>
    ''' Values are kept only for indexes moItems already holds. The getter returns 0 past its end.
    ''' The setter first extends moItems with zeros to cover a valid item index.
    ''' </summary>
    Protected Overridable Default Property ItemData(ByVal iIndex As Integer) As Integer
        Get
            If iIndex < moItems.Count Then
                Return Me.moItems(iIndex)
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            While iIndex < Me.ComboBox1.Items.Count AndAlso iIndex > Me.moItems.Count - 1
                Me.moItems.Add(0)
            End While
            moItems(iIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' Also clears moItems and the permission list, so items with permissions must be registered
    ''' again.
    ''' </summary>
    Protected Overridable Sub Clear()
        Try
            Me.ComboBox1.Items.Clear()
            Me.ComboBox1.Text = ""
            Me.moItems.Clear()
            If moItensComPermissao IsNot Nothing Then
                moItensComPermissao.Clear()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Protected Overridable Sub AddItem(ByVal sItem As String, Optional ByVal iIndex As Integer = -1)
        Try
            'Antes de adicionar o item verifica se a lista esta OK para receber este tipo de item. Todos os tipos devem ser iguais para nao ha problemas.
            If VerificaTipoDados("CItemCombo") Then
                'Define qual é o membro do cItemCombo.
                ComboBox1.DisplayMember = "Text"
                'Ajuste para campo tipo Texto validando se foi digitado espaço. Acontece sair do campo sem digitar texto
                If sItem.Trim = "" Then sItem += msColDelim 'coloca o delimitativo novamente

                If iIndex = -1 Then
                    miNewIndex = Me.ComboBox1.Items.Add(New CItemCombo(sItem, msColDelim))
                Else
                    Me.ComboBox1.Items.Insert(iIndex, New CItemCombo(sItem, msColDelim))
                    miNewIndex = iIndex
                End If
            Else 'se não for cItemCombo entao adiciona como string
                miNewIndex = Me.ComboBox1.Items.Add(sItem)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Protected Overridable Shadows Property MaxLength() As Integer
        Get
            Return Me.ComboBox1.MaxLength
        End Get
        Set(ByVal value As Integer)
            Me.ComboBox1.MaxLength = value
        End Set
    End Property

    Protected Overridable Shadows Property ValueCol() As Integer
        Get
            Return miValueCol
        End Get
        Set(ByVal value As Integer)
            miValueCol = value
        End Set
    End Property

    Protected Overridable Shadows Property ColDelim() As String
        Get
            Return msColDelim
        End Get
        Set(ByVal value As String)
            msColDelim = value
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Bindable(False)> _
    Protected Shadows ReadOnly Property Items() As ComboBox.ObjectCollection
        Get
            Return Me.ComboBox1.Items
        End Get
    End Property

    <Browsable(False)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Bindable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property Value() As Object
        Get
            Try
                SelecionarItemPeloText()

                If Me.ComboBox1.Items.Count > 0 And Not Me.ComboBox1.SelectedItem Is Nothing Then
                    'se a coleção de itens do combo for crusp entao retorne o valor
                    If Me.ComboBox1.Items(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        'Garante uma sempre entre as colunas avaliadas
                        If miValueCol >= Me.ComboBox1.SelectedItem.Value.Count Then
                            Return ""
                        Else
                            Return Me.ComboBox1.SelectedItem.Value(miValueCol)
                        End If
                    Else
                        If Me.ComboBox1.ValueMember <> "" Then
                            Return CallByName(Me.ComboBox1.SelectedItem, Me.ComboBox1.ValueMember, CallType.Get)
                        Else
                            Return Me.ComboBox1.SelectedItem.ToString
                        End If
                    End If
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
        Set(ByVal value As Object)
            Dim bAchou As Boolean
            Dim valor As Boolean
            Dim ctdata As String
            Dim iItem As Integer
            'Garatir que não seja executado o comando sem valor:
            Try
                If value Is Nothing Then
                    Me.ComboBox1.SelectedIndex = -1
                    Exit Property
                Else
                    If value.ToString = "" Then
                        Me.ComboBox1.SelectedIndex = -1
                        Exit Property
                    End If
                End If
                bAchou = False
                If Me.ComboBox1.Items.Count > 0 Then
                    If Me.ComboBox1.Items(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        For iItem = 0 To Me.ComboBox1.Items.Count - 1
                            valor = False
                            ' Numeric values compare with Val, so "007" or "7.0" match an item
                            ' whose column reads 7. Non-numeric values compare without regard to
                            ' case.
                            If IsNumeric(value) Then
                                valor = (Val(Me.ComboBox1.Items(iItem).Value(miValueCol).ToString) = Val(value))
                            Else
                                valor = Me.ComboBox1.Items(iItem).Value(miValueCol).ToString.ToUpper = value.ToString.ToUpper
                            End If
                            If valor Then
                                Me.ComboBox1.SelectedIndex = iItem
                                bAchou = True
                                Exit For
                            End If
                        Next
                        ' No match: an editable combo searching column 0 shows the value as free
                        ' text with no selection. Otherwise the text is cleared under
                        ' mbExecChange, so no filtering or TextChanged follows.
                        If Not bAchou Then
                            'caso não encontre o valor, mas o combo não seja DROPDOWNLIST coloca o valor no text
                            If miValueCol = 0 And Me.ComboBox1.DropDownStyle <> Windows.Forms.ComboBoxStyle.DropDownList Then
                                bAchou = True
                                Me.ComboBox1.SelectedIndex = -1
                                Me.ComboBox1.Text = value
                            Else
                                mbExecChange = True
                                Me.ComboBox1.Text = ""
                                mbExecChange = False
                            End If
                        End If
                    Else
                        'verifica se a coluna a ser exibida é a selecionada para poder pesquisar.
                        For iItem = 0 To ComboBox1.Items.Count - 1
                            ctdata = ""
                            If Me.ComboBox1.ValueMember <> "" Then
                                ctdata = CallByName(Me.ComboBox1.Items(iItem), Me.ComboBox1.ValueMember, CallType.Get).ToString
                            Else
                                ctdata = Me.ComboBox1.Items(iItem).ToString
                            End If

                            If ctdata.ToUpper = value.ToString.ToUpper Then
                                'pesquisa peloID
                                Me.ComboBox1.SelectedIndex = iItem
                                bAchou = True
                                Exit For
                            End If
                        Next
                        If Not bAchou Then
                            If Me.ComboBox1.DropDownStyle <> Windows.Forms.ComboBoxStyle.DropDownList Then
                                'caso não encontre o valor, mas o combo não seja DROPDOWNLIST coloca o valor no text
                                bAchou = True
                                Me.ComboBox1.SelectedIndex = -1
                                Me.ComboBox1.Text = value
                            Else
                                mbExecChange = True
                                Me.ComboBox1.Text = ""
                                mbExecChange = False
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Always)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    <Bindable(False)> _
    Public Property List(ByVal iIndex As Integer) As String
        Get
            If TypeOf (ComboBox1.Items(iIndex)) Is CItemCombo Then
                Return DirectCast(ComboBox1.Items(iIndex), CItemCombo).RawItem
            Else
                Return ComboBox1.Items(iIndex).ToString
            End If
        End Get
        Set(ByVal value As String)
            ' For CItemCombo only Text is replaced. List(i) returns RawItem, so a later read can
            ' differ from what was set.
            If TypeOf (ComboBox1.Items(iIndex)) Is CItemCombo Then
                DirectCast(ComboBox1.Items(iIndex), CItemCombo).Text = value
            Else
                ComboBox1.Items(iIndex) = value
            End If
        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Always)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    <Bindable(False)> _
    Public Shadows Property ListIndex() As Integer
        Get
            Return Me.SelectedIndex
        End Get
        Set(ByVal value As Integer)
            Me.SelectedIndex = value
        End Set
    End Property

    Protected Overridable Function NewIndex() As Integer
        Return Me.miNewIndex
    End Function

    'Para setar o controle em modo ReadOnly basta alterar para ReadOnly = True
    'e para manter no normal basta alterar para ReadOnly = False
    Public Property [ReadOnly]() As Boolean Implements IprReadOnly.ReadOnly
        Get
            Return mbReadOnly
        End Get
        Set(ByVal value As Boolean)

            If moPermissoes Is Nothing Then
                'Caso não tenha permissões automaticamente torna o controle como ReadOnly
                mbReadOnly = value
            ElseIf moPermissoes.Autorizado Then
                'Caso exista objeto permissões acompanha o ativo do objeto.
                mbReadOnly = value
            Else
                'Caso o usuario não tenha permissão para editar forçamos o controle como ReadOnly
                mbReadOnly = True
            End If

            ' Read-only uses DropDown style with a list height of 1 instead of disabling the
            ' control. The text stays selectable and copyable, but the list cannot be used.
            If mbReadOnly Then
                'Travando commboDropDown quando for readonly true para combos do tipo dindo
                Me.ComboBox1.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDown
                Me.ComboBox1.DropDownHeight = 1
                DirectCast(Me.ComboBox1, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Control
                DirectCast(Me.ComboBox1, System.Windows.Forms.ComboBox).ForeColor = FunCtrl.DefaultForeColorReadOnly
            Else
                'Volta o dindo do jeito q estava
                Me.ComboBox1.DropDownStyle = moDropDownStyle
                Me.ComboBox1.DropDownHeight = 106
                DirectCast(Me.ComboBox1, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
                DirectCast(Me.ComboBox1, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
            End If
            ' TabStop follows the requested value, not mbReadOnly.
            Me.TabStop = (Not value)
        End Set
    End Property

    ''' <summary>
    ''' Joins every value column with ';' whatever ColDelim is, e.g. {"1","Ana"} gives "1;Ana".
    ''' </summary>
    Public Function Linha(ByVal indice As Integer) As String
        'verifica se a coleção não é crusp mas se contem uma crusp
        If TypeOf (ComboBox1.Items(indice)) Is CItemCombo Then
            Dim item As CItemCombo = DirectCast(ComboBox1.Items(indice), CItemCombo)
            Dim sitem As String = ""
            'Monta string pra retornar os pedaços do Combo que não estao sendo usados como parte do value
            For i = 0 To item.Value.Count - 1
                sitem = sitem & ";" & item.Value(i).ToString
            Next
            If sitem <> "" Then sitem = sitem.Substring(1)
            Return sitem
        Else
            Return ComboBox1.Items(indice).ToString
        End If
    End Function

    ''' <summary>
    ''' Tipo define o que é permitido digitar no Combo
    ''' </summary>
    ''' <value>QualquerCaracter SoNumeros</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overridable Property Tipo() As TipoDigitacao
        Get
            Return Me.TipoTexto
        End Get
        Set(ByVal value As TipoDigitacao)
            Me.TipoTexto = value
        End Set
    End Property

    Friend Shadows Property TipoTexto() As TipoDigitacao
        Get
            Return meTipo
        End Get
        Set(ByVal value As TipoDigitacao)
            meTipo = value
        End Set
    End Property

    Protected Overridable Property SomenteMaiusculas() As Boolean
        Get
            Return mbSomenteMaiusculas
        End Get
        Set(ByVal value As Boolean)
            mbSomenteMaiusculas = value
        End Set
    End Property

    'Crie uma nova lista de permissões caso nao exista ainda para guarda todos os items com permissões
    'Armazene dentro da lista o item juntamente com sua permissão (Função generica para os foms)
    Protected Overridable Overloads Sub AddItemComPerm(ByVal objItem As Object, ByVal objPerm As Permissao, Optional ByVal iIndex As Integer = -1)
        If objPerm.Autorizado Then
            AddItem(objItem, iIndex)
        End If
        If moItensComPermissao Is Nothing Then
            moItensComPermissao = New SortedList()
        End If
        objPerm.LabelText = objItem.ToString
        moItensComPermissao.Add(objItem.ToString, objPerm)
    End Sub
    'Esta rotina por definição da interface deve possuir os mesmos tipos e a mesma quantidade de argumentos.
    Protected Overridable Overloads Sub AddItemComPerm(ByVal objItem As Object, ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String, Optional ByVal iIndex As Integer = -1)
        ' Transacao is passed where a Permissao is expected.
        Dim objTrans As New Servidor.Permissoes.Transacao(sWindow, sTransacao, sFuncao)
        Me.AddItemComPerm(objItem, objTrans, iIndex)
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '' SetaPermissoes()
    '' Recebe uma ojbeto tipo permissao e aplica ao controle. Para
    '' compatibilizar com os controles que não usam permissoes.
    '' qdo o objeto permissao é nothing o controle é liberado"
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub SetaPermissao(ByVal oPermissoes As Permissao) Implements IprControleComPermissao.SetaPermissao
        ' Nothing leaves any permission already set in place. An authorised permission does not
        ' undo an earlier read-only.
        If Not oPermissoes Is Nothing Then
            Me.moPermissoes = oPermissoes
            If Not Me.moPermissoes.Autorizado() Then
                Me.ReadOnly = True
            End If
        End If
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '' InfoPermissao()
    '' Retorna uma string formata imprimindo a classe permissao associada
    '' Adicionado os itens com permissão também
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
        Dim sRetorno As String = ""
        Dim objPerm As Permissao
        If Me.moPermissoes Is Nothing And Me.moItensComPermissao Is Nothing Then
            sRetorno = ""
        ElseIf Me.moPermissoes Is Nothing Then
            ' Caso o controle nao seja protegido por permissao usa-se "sempre autorizado"
            sRetorno = "Combo " & Me.LabelText.Replace(":", "").Replace("&", "") & ": " & Permissao.TextSempreAutorizado
        Else
            sRetorno = "Combo " & Me.LabelText.Replace(":", "").Replace("&", "") & ": " & Me.moPermissoes.ToString
        End If

        ' Items shown in the list come first: their permission if registered, else "sempre
        ' autorizado". Unauthorised items, which are never in the list, are appended after them.
        ' ':' and '&' are removed from labels, so "&Cliente:" becomes "Cliente".
        If Me.moItensComPermissao IsNot Nothing Then
            Dim iItem As Short
            Dim sItemInserir As String
            For iItem = 0 To ComboBox1.Items.Count - 1

                'Verifica se o item a ser inserido eh crusp
                If TypeOf (ComboBox1.Items(iItem)) Is CItemCombo Then
                    sItemInserir = DirectCast(ComboBox1.Items(iItem), CItemCombo).RawItem
                Else
                    'Caso nao seja crusp formata o item para inserir
                    sItemInserir = ComboBox1.Items(iItem).ToString
                End If
                If Me.moItensComPermissao.ContainsKey(sItemInserir) Then
                    objPerm = CType(Me.moItensComPermissao.Item(sItemInserir), Permissao)
                    sRetorno = sRetorno & CStr(String.Concat(Chr(13) & Chr(10), "  ", objPerm.LabelText, ": ", objPerm.ToString))
                Else
                    sRetorno = sRetorno & Chr(13) & Chr(10) & "  " & Me.ComboBox1.Items(iItem).text.Replace(":", "").Replace("&", "") & ": sempre autorizado"
                End If
            Next

            'Imprime os items do combo com permissão após todos os itens sem permissão já impressos na tela
            For iPerm As Short = 0 To moItensComPermissao.Count - 1
                objPerm = CType(Me.moItensComPermissao.GetByIndex(iPerm), Permissao)
                If Not objPerm.Autorizado Then
                    sRetorno = sRetorno & CStr(String.Concat(Chr(13) & Chr(10), "  ", objPerm.LabelText, ": ", objPerm.ToString))
                End If
            Next

        End If

        Return sRetorno
    End Function

    Protected Overridable Sub AddItem(ByVal objItem As Object, Optional ByVal iIndex As Integer = -1)
        Try
            If Not objItem Is Nothing Then
                ' Strings go to the string overload and become CItemCombo. Nothing is ignored
                ' without error.
                If TypeOf objItem Is String Then
                    Dim s As String = CType(objItem, String)
                    AddItem(s, iIndex)
                    Exit Sub
                End If

                If VerificaTipoDados(objItem.GetType.Name) Then
                    If iIndex = -1 Then
                        'Ajuste para o uso correto de tipo string. O uso dos  objetos deve ser feito no CprCombo
                        miNewIndex = Me.ComboBox1.Items.Add(objItem)
                    Else
                        Me.ComboBox1.Items.Insert(iIndex, objItem)
                        miNewIndex = iIndex
                    End If
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    'Carrega os itens no combo com mais de um de uma vez, tem que ser da mesa classe
    Protected Overridable Sub AddItem(ByVal objItens() As Object)
        Try
            ' Only the first element's type is checked. After a range insert NewIndex returns -1.
            If Not objItens Is Nothing AndAlso objItens.Length > 0 AndAlso VerificaTipoDados(objItens(0).GetType.Name) Then
                Me.ComboBox1.Items.AddRange(objItens)
                miNewIndex = -1
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Comparison is trimmed but case-sensitive, unlike the Value setter. Returns -1 for an empty
    ''' list or no match.
    ''' </summary>
    Public Function IndexOf(ByVal oValue As Object) As Integer
        Dim iIndex As Integer
        Dim oItem As Object
        Try
            If ComboBox1.Items.Count > 0 Then
                iIndex = 0
                For Each oItem In ComboBox1.Items
                    If TypeName(oItem).ToUpper = "CITEMCOMBO" Then
                        'verifica se o valor da coluna selecionada e igual ao que foi passado
                        If oItem.value(miValueCol).ToString.Trim = oValue.ToString.Trim Then
                            Return iIndex
                        End If
                    Else
                        If oValue.ToString.Trim = CallByName(oItem, ComboBox1.ValueMember, CallType.Get).ToString.Trim Then
                            Return iIndex
                        End If
                    End If
                    iIndex += 1
                Next
            End If
            Return -1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Items that are not CItemCombo are searched only when DisplayMember is set.
    ''' </summary>
    Public Function IndexOfText(ByVal sTexto As String) As Integer
        Dim iIndex As Integer
        Dim oItem As Object
        Dim oValor As Object
        Try
            If ComboBox1.Items.Count > 0 Then
                iIndex = 0
                For Each oItem In ComboBox1.Items
                    If TypeName(oItem).ToUpper = "CITEMCOMBO" Then
                        If oItem.text.ToString.Trim = sTexto.Trim Then
                            Return iIndex
                        End If
                    Else
                        If ComboBox1.DisplayMember <> String.Empty Then
                            oValor = CallByName(oItem, ComboBox1.DisplayMember, CallType.Get)
                            If Not oValor Is Nothing AndAlso oValor.ToString.Trim = sTexto.Trim Then
                                Return iIndex
                            End If
                        End If
                    End If
                    iIndex += 1
                Next
            End If
            Return -1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Right alignment ends the label 2 px before the combo. Centre alignment rounds half-way
    ''' values to even, e.g. (80 − 39) / 2 = 20.5 becomes 20. The control's height follows the
    ''' combo's.
    ''' </summary>
    Private Sub ExecutaResize()
        Try
            If moLabelAlign = Windows.Forms.HorizontalAlignment.Left Then
                Label1.Left = 0
            ElseIf moLabelAlign = Windows.Forms.HorizontalAlignment.Right Then
                Label1.Left = LeftControl - Label1.Width - 2
            Else
                Label1.Left = (LeftControl - Label1.Width) / 2
            End If
            Me.Label1.Top = 3
            Me.ComboBox1.Top = 0
            Me.ComboBox1.Left = Me.LeftControl
            Me.ComboBox1.Width = Me.Width - Me.LeftControl
            Me.Height = Me.ComboBox1.Height
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first item's type name is compared, ignoring case and namespace. An empty list
    ''' accepts any type.
    ''' </summary>
    Private Function VerificaTipoDados(ByVal sTipoInformado As String) As Boolean
        Try
            'Se não há itens então o tipo de objeto pode ser qualquer um.
            If Me.ComboBox1.Items.Count = 0 Then Return True

            'Se há itens então o tipo de objeto deve ser igual ao
            'primeiro item (verificação pobre...mas é o que tem por hora..)
            If Me.ComboBox1.Items(0).GetType.Name.ToUpper <> sTipoInformado.ToUpper Then
                Throw New Exception("Tipo informado incompatível com o primeiro objeto da coleção de itens do controle.")
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Blank text is not recorded. After saving, the list is rebuilt, which clears items and
    ''' selection.
    ''' </summary>
    Protected Overridable Sub AtualizaHistorico()
        Try
            'adiciona o registro, a chave esta em uma variavel de classe 'NomeChaveHistorico
            If Me.ComboBox1.Text.Trim <> "" Then
                Me.moHist.GravaHistorico(NomeChaveHistorico, Me.moHist.AtualizaHistorico(Me.ComboBox1.Text.Trim, NomeChaveHistorico))
                'Atualiza o combo
                LeHistorico()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Only ComboBox1.Items is cleared. moItems and the permission list are left as they are. Each
    ''' entry goes through AddItem and becomes CItemCombo.
    ''' </summary>
    Private Sub LeHistorico()
        Try
            Dim lista As List(Of String)
            Dim itens As String
            'Remove todos os itens
            Me.ComboBox1.Items.Clear()

            lista = Me.moHist.CarregaHistorico(NomeChaveHistorico)
            For Each itens In lista
                AddItem(itens, -1)
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub SelecionarItemPeloText()

        Try
            'Tem que ser do mesmo tipo indicado no combo. Ideal é string, mas podem ter outros.
            'Caso o resultado esperado para cadeia crasp, eh necessario redefinir, devido a metodo herdado
            'desta classe ser escondido para esta ocorrencia
            Dim x As Integer
            ' Runs only in the stored DropDown style, with nothing selected, non-blank text and at
            ' least one item. CItemCombo items match on column 0, not on ValueCol. The first match
            ' wins.
            If (Me.DropDownStyle = ComboBoxStyle.DropDown _
                        AndAlso Me.ComboBox1.SelectedItem Is Nothing _
                        AndAlso Not Me.ComboBox1.Text.Trim.Equals(String.Empty) _
                        AndAlso Me.ComboBox1.Items.Count > 0) Then
                'Verifica se o valor informado é um item da lista.
                If Me.ComboBox1.Items(0).GetType.Name.ToUpper() = "CITEMCOMBO" Then
                    For x = 0 To Me.ComboBox1.Items.Count - 1
                        If Me.ComboBox1.Items(x).Value(0).ToString = Me.ComboBox1.Text.Trim Then
                            Me.ComboBox1.SelectedIndex = x
                            Exit For
                        End If
                    Next
                Else
                    For x = 0 To Me.ComboBox1.Items.Count - 1
                        ' When ValueMember is set, the text is still compared with the
                        ' DisplayMember property, because the text shows display values.
                        If Me.ComboBox1.ValueMember <> "" Then
                            If Convert.ToString(CallByName(Me.ComboBox1.Items(x), Me.ComboBox1.DisplayMember, CallType.Get)) = Me.ComboBox1.Text.Trim Then
                                Me.ComboBox1.SelectedIndex = x
                                Exit For
                            End If
                        Else
                            'retirado coloquei quando estiver a mais de..
                            If Me.ComboBox1.Items(x).ToString = Me.ComboBox1.Text.Trim Then
                                Me.ComboBox1.SelectedIndex = x
                                Exit For
                            End If
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    'Sobrecarga _displayMember para...
    Protected Overridable Shadows Property DisplayMember() As String
        Get
            Return Me.ComboBox1.DisplayMember
        End Get
        Set(ByVal value As String)
            Me.ComboBox1.DisplayMember = value
            Me.ComboBox1.Refresh()
        End Set
    End Property

    'Sobrecarga _ValueMember para...
    Protected Overridable Shadows Property ValueMember() As String
        Get
            Return Me.ComboBox1.ValueMember
        End Get
        Set(ByVal value As String)
            Me.ComboBox1.ValueMember = value
            Me.ComboBox1.Refresh()
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Browsable(False)> _
    <Bindable(False)> _
    Public Shadows Property SelectedIndex() As Integer
        Get
            SelecionarItemPeloText()
            Return Me.ComboBox1.SelectedIndex
        End Get
        Set(ByVal value As Integer)
            Me.ComboBox1.SelectedIndex = value
            Me.ComboBox1.Refresh()
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Bindable(False)> _
    Public Shadows Property SelectedItem() As Object
        Get
            SelecionarItemPeloText()
            Return Me.ComboBox1.SelectedItem
        End Get
        Set(ByVal value As Object)
            Me.ComboBox1.SelectedItem = value
            Me.ComboBox1.Refresh()
        End Set
    End Property

    Protected Overridable Property Value(ByVal iCol As Integer) As Object
        Get
            Try
                If Me.ComboBox1.Items.Count > 0 And Not Me.ComboBox1.SelectedItem Is Nothing Then
                    'se a coleção de itens do combo for crusp entao retorne o valor
                    If Me.ComboBox1.Items(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        Return Me.ComboBox1.SelectedItem.Value(iCol)
                    Else
                        Return Nothing
                    End If
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
        Set(ByVal value As Object)
            Dim bAchou As Boolean
            Dim iItem As Integer
            'Garantir que não seja executado o comando sem valor:
            Try
                If value Is Nothing Then
                    Me.ComboBox1.SelectedIndex = -1
                    Exit Property
                End If
                bAchou = False
                If Me.ComboBox1.Items.Count > 0 Then
                    If Me.ComboBox1.Items(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        For iItem = 0 To Me.ComboBox1.Items.Count - 1
                            If Me.ComboBox1.Items(iItem).Value(iCol).ToString.ToUpper = value.ToString.ToUpper Then
                                Me.ComboBox1.SelectedIndex = iItem
                                bAchou = True
                                Exit For
                            End If
                        Next
                        If Not bAchou Then
                            'caso não encontre o valor, mas o combo não seja DROPDOWNLIST coloca o valor no text
                            If iCol = 0 And Me.ComboBox1.DropDownStyle <> Windows.Forms.ComboBoxStyle.DropDownList Then
                                bAchou = True
                                Me.ComboBox1.SelectedIndex = -1
                                Me.ComboBox1.Text = value
                            Else
                                Throw New Exception("Valor informado não foi encontrado.")
                            End If
                        End If
                    Else
                        Throw New Exception("Propriedade Value(iCol) não pode ser informada quando a coleção de itens do controle não for do tipo CITEMCOMBO.")
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Private Function PropriedadeFormatada(ByVal oOBJ As Object, ByVal sFormato As String, Optional ByVal sMascara As String = "") As String
        Dim sRetorno As String = ""
        Dim iIni As Integer = 0, iFim As Integer = 0
        Dim lCampos As List(Of String)
        Dim lFormat As List(Of String)
        Dim sBase As String
        Dim lExisteMask As Boolean
        Try
            Dim i As Integer
            sBase = ""
            iIni = 0
            iFim = 0
            lCampos = New List(Of String)()
            lFormat = New List(Of String)()
            lExisteMask = (sMascara <> "")
            sBase = sFormato

            ' The loop always runs once because iIni starts at 0. After each field, the next quote
            ' search decides whether another field follows.
            While iIni <> -1
                iIni = sBase.IndexOf("'", 0)
                iFim = sBase.IndexOf("'", iIni + 1)

                iIni = iIni + 1
                lCampos.Add(sBase.Substring(iIni, iFim - iIni))

                'tira o que ja foi atendido
                sBase = sBase.Substring(iFim + 1)

                iIni = sBase.IndexOf("'", 0)

                ' With a mask, each field's format is the mask text up to the first occurrence of
                ' the template character that follows the field. The last field takes the rest.
                ' For example template "'Data'|'Valor'" and mask "dd/MM/yyyy|N2" give "dd/MM/yyyy"
                ' and "N2".
                If lExisteMask Then
                    'tira o que ja foi atendido
                    If sBase.Trim.Length > 0 Then
                        lFormat.Add(sMascara.Substring(0, sMascara.IndexOf(sBase.Substring(0, 1))))

                        'tira o que ja foi atendido + 1
                        sMascara = sMascara.Substring(sMascara.IndexOf(sBase.Substring(0, 1)) + 1)
                    Else
                        lFormat.Add(sMascara)
                    End If

                End If

            End While

            sBase = sFormato
            For i = 0 To lCampos.Count - 1
                If lExisteMask Then
                    ' Replace changes every copy of the quoted name, so a field repeated in the
                    ' template is filled everywhere.
                    sBase = sBase.Replace("'" + lCampos.Item(i) + "'", Format(ObtemValor(lCampos.Item(i), oOBJ), lFormat.Item(i)))
                Else
                    sBase = sBase.Replace("'" + lCampos.Item(i) + "'", ObtemValor(lCampos.Item(i), oOBJ))
                End If
            Next

            sRetorno = sBase

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

        Return sRetorno
    End Function

    ''' <summary>
    ''' A dotted name is walked one property at a time. For example "Cliente.Nome" reads Cliente,
    ''' then Nome on the result. A Nothing object or value at any step yields "".
    ''' </summary>
    Private Function ObtemValor(ByVal sDataName As String, ByVal oOBJ As Object, Optional ByVal sTabelaDominio As String = "", Optional ByVal bMostrarCodigoDominio As Boolean = False, Optional ByVal oTrataBD As ManutBD = Nothing) As Object
        Dim sClasse As String = ""
        Try
            If oOBJ Is Nothing Then Return ""
            Dim oValor As Object = Nothing
            If sDataName.Contains(".") Then
                sClasse = sDataName.Substring(0, sDataName.IndexOf("."))
                sDataName = sDataName.Substring(sDataName.IndexOf(".") + 1)
                oOBJ = CallByName(oOBJ, sClasse, CallType.Get)
                Return ObtemValor(sDataName, oOBJ, sTabelaDominio, bMostrarCodigoDominio, oTrataBD)
            Else
                oValor = CallByName(oOBJ, sDataName, CallType.Get)
                If oValor Is Nothing Then
                    Return ""
                End If
                If sTabelaDominio <> "" Then

                    ' A table holding both '=' and '|' is treated as an inline list and read by
                    ' BuscaDominio. Any other non-empty table name needs oTrataBD, otherwise this
                    ' throws. With bMostrarCodigoDominio the code comes first, e.g. "2 - Inativo".
                    If sTabelaDominio.Contains("=") And sTabelaDominio.Contains("|") Then
                        oValor = IIf(bMostrarCodigoDominio, oValor.ToString + " - ", "") & BuscaDominio(sTabelaDominio, oValor.ToString)
                    Else
                        If oTrataBD Is Nothing Then
                            Throw New Exception("Utilize na inicialização do formulário a rotina prLista.SetTrataBD(ByRef oTrataBD As PRD1LibC.GDDtrataBD) informando o objeto TrataBD do automódulo.")
                        Else
                            oValor = IIf(bMostrarCodigoDominio, oValor.ToString + " - ", "") & oTrataBD.DescrDominio(sTabelaDominio, CType(oValor, Integer))
                        End If
                    End If
                End If
                If oValor Is Nothing Then oValor = ""
                Return oValor
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Recebe a tabela de dominio contendo pares de valor e retorna sua descrição
    ''' sTabDominio: tabela de dominio neste formato:  1=valor 1|2=valor 2|3=valor3
    ''' sValor : valor da celula a ser procurado
    ''' </summary>
    ''' <param name="sTabDominio"></param>
    ''' <param name="sValor"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' #Lapide - 125
    Private Function BuscaDominio(ByVal sTabDominio As String, ByVal sValor As String) As String
        Dim saPares() As String
        Dim sRet As String = ""
        Dim saCell() As String
        Dim sCell As String
        Try
            saPares = Split(sTabDominio, "|")

            If saPares.Length > 1 Then
                For Each sCell In saPares
                    saCell = Split(sCell, "=")

                    If saCell.Length = 2 Then
                        'verifica se o valor condiz com a celula procurada
                        If saCell(0) = sValor Then
                            sRet = saCell(1)
                            Return sRet
                        End If
                    End If

                Next
            End If

            Return sRet
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    <EditorBrowsable(EditorBrowsableState.Always)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    <Bindable(False)> _
    Protected Overridable Property Value(ByVal sPropriedade As String) As Object
        Get
            Try
                If Me.ComboBox1.Items.Count > 0 And Not Me.ComboBox1.SelectedItem Is Nothing Then
                    'se a coleção de itens do combo não for crusp entao retorne o valor
                    If Me.ComboBox1.Items(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        Return Nothing
                    Else
                        Return CallByName(Me.ComboBox1.SelectedItem, sPropriedade, CallType.Get)
                    End If
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
        Set(ByVal value As Object)
            Dim bAchou As Boolean
            Dim iItem As Integer
            'Garantir que não seja executado o comando sem valor:
            Try
                If value Is Nothing Then
                    Me.ComboBox1.SelectedIndex = -1
                    Exit Property
                End If
                bAchou = False
                If Me.ComboBox1.Items.Count > 0 Then
                    'Verifica se a coleção de itens de  não são cruspi

                    If Me.ComboBox1.Items(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        Throw New Exception("Propriedade Value(sPropriedade) não pode ser informada quando a coleção de itens do controle for do tipo CITEMCOMBO.")
                    Else
                        For iItem = 0 To Me.ComboBox1.Items.Count - 1
                            If CallByName(Me.ComboBox1.Items(iItem), sPropriedade, CallType.Get).ToString.ToUpper = value.ToString.ToUpper Then
                                Me.ComboBox1.SelectedIndex = iItem
                                bAchou = True
                                Exit For
                            End If
                        Next
                    End If
                    If Not bAchou Then
                        If Me.ComboBox1.DropDownStyle <> Windows.Forms.ComboBoxStyle.DropDownList Then
                            'caso não encontre o valor, mas o combo não seja DROPDOWNLIST coloca o valor no text
                            bAchou = True
                            Me.ComboBox1.SelectedIndex = -1
                            Me.ComboBox1.Text = value
                        Else
                            Throw New Exception("Valor informado não foi encontrado.")
                        End If
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Private Sub ComboBox1_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ListControlConvertEventArgs) Handles ComboBox1.Format
        Try
            If ComboBox1.DisplayMember.Contains("'") Then
                e.Value = PropriedadeFormatada(e.ListItem, DisplayMember)
            Else
                ' FindStringExact sets mbFinding. While it is set, CItemCombo items are matched on
                ' RawItem rather than on the text they display.
                If TypeOf e.ListItem Is CItemCombo AndAlso mbFinding Then e.Value = DirectCast(e.ListItem, CItemCombo).RawItem
                ' An item whose display value is Nothing (a blank entry) reads "", as under .NET; Mono
                ' hands the item itself here as the value, which would show its type name.
                If e.Value Is e.ListItem AndAlso ComboBox1.DisplayMember <> "" AndAlso TypeDescriptor.GetProperties(e.ListItem).Find(ComboBox1.DisplayMember, True) IsNot Nothing Then e.Value = ""
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Eventos"

    Private Sub prCombo_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            Me.ExecutaResize()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ComboBox1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDown
        Dim width As Single
        Dim obj As Object
        Try
            ' In read-only mode the current item is recorded when the list opens. DropDownClosed
            ' puts it back, so a pick from the list does not stick.
            If mbReadOnly Then miSelectedIndexAux = Me.IndexOfText(Text)
            'apenas se foi indicado pra mostrar o histórico é que sera usado
            If Me.UsarHistorico Then Me.LeHistorico()
            'Link: http://support.microsoft.com/kb/329813/pt-br
            ' Resize the ComboBox so all the items are visible.  Add Margin to sides to make it look a little better.
            ' Get the maximum width of the items
            width = 0
            ' The list is widened to the widest item plus 15 px, e.g. 180 becomes 195. It never
            ' shrinks.
            Using oGraphics As Graphics = ComboBox1.CreateGraphics()
                For Each obj In ComboBox1.Items
                    Dim declarationSize As SizeF = oGraphics.MeasureString(ComboBox1.GetItemText(obj), ComboBox1.Font)
                    width = declarationSize.Width + 15
                    If width > ComboBox1.DropDownWidth Then ComboBox1.DropDownWidth = width
                Next
            End Using

            RaiseEvent DropDown(Me, e)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        Try
            OnComboLostFocus(e)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Protected Overridable Sub OnComboLostFocus(ByVal e As EventArgs)
        'adicionando ao historio se for solicitado
        If Me.UsarHistorico Then
            Me.AtualizaHistorico()
        End If
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.Click
        Try
            If mbExecChange Then Exit Sub
            ' The guard is held while subscribers run. A subscriber that changes the selection or
            ' text then causes no nested Click, SelectedIndexChanged or TextChanged.
            mbExecChange = True : RaiseEvent Click(Me, e) : mbExecChange = False
        Catch ex As Exception
            mbExecChange = False
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            If mbExecChange Then Exit Sub
            mbExecChange = True : RaiseEvent SelectedIndexChanged(Me, e) : mbExecChange = False
        Catch ex As Exception
            mbExecChange = False
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedValueChanged
        Try
            If mbExecChange Then Exit Sub
            mbExecChange = True : RaiseEvent SelectedValueChanged(Me, e) : mbExecChange = False
        Catch ex As Exception
            mbExecChange = False
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Try
            If mbExecChange Then Exit Sub
            mbExecChange = True : RaiseEvent SelectionChangeCommitted(Me, e) : mbExecChange = False
        Catch ex As Exception
            mbExecChange = False
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ComboBox1.KeyDown
        Try
            'bloqueando as setinhas jogando o evento
            If mbReadOnly Then
                moContextMenu.VerificaKeyDown(e)
                Dim oArNoAllowed As New List(Of Integer)
                oArNoAllowed.Add(Keys.Control + Keys.Right)
                oArNoAllowed.Add(Keys.Control + Keys.Left)
                oArNoAllowed.Add(Keys.Control + Keys.Shift + Keys.Right)
                oArNoAllowed.Add(Keys.Control + Keys.Shift + Keys.Left)
                oArNoAllowed.Add(Keys.Shift + Keys.Left)
                oArNoAllowed.Add(Keys.Shift + Keys.Right)
                oArNoAllowed.Add(Keys.Shift + Keys.Home)
                oArNoAllowed.Add(Keys.Shift + Keys.End)
                oArNoAllowed.Add(Keys.Left)
                oArNoAllowed.Add(Keys.Right)
                oArNoAllowed.Add(Keys.Home)
                oArNoAllowed.Add(Keys.End)
                If Not oArNoAllowed.Contains(e.KeyData) Then e.SuppressKeyPress = True
            Else
                ' Reset first, so the context-menu check below only sees a press suppressed by a
                ' subscriber.
                e.SuppressKeyPress = False
                RaiseEvent KeyDown(Me, e)
                'Caso a pessoa complete a letra/valor apresenta a opção da tecla copia1
                If Not e.SuppressKeyPress Then moContextMenu.VerificaKeyDown(e)
            End If
        Catch exp As Exception
            FunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Keys for the "PLACA" and "CHASSI" history are forced to upper case before validation.
    ''' Backspace skips ValidaCaractere; every other character may be replaced or rejected.
    ''' An empty result marks the key as handled.
    ''' </summary>
    Protected Overridable Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        'Caso exista algo digitando nao difere maiusculo/minusculo. Tanto faz ser maiuscula/minuscula.
        'Apenas pode fazer o filtro o filtro depois. Δ Problema está quando um nome começa com minusculo, exemplo: da silva
        'é transformado em letra maiuscula, gerando da Silva, pois a Sql não é case sensitive e não permite indices maisculo/minusculo.
        If (Me.UsarHistorico AndAlso (Me.NomeChaveHistorico.ToUpper = "PLACA" Or Me.NomeChaveHistorico.ToUpper = "CHASSI")) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If

        If e.KeyChar <> Chr(8) Then
            e.KeyChar = FunCtrl.ValidaCaractere(e.KeyChar.ToString, Me.ComboBox1.Text, Me.mbSomenteMaiusculas, prBaseText.UsoTabelaCaracteres.NaoUsar, "", "", False, Me.meTipo)
        End If
        If e.KeyChar = "" Then e.Handled = True
    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ComboBox1.KeyPress
        Try
            'Verifica se o Caracter digitado esta nas regras do usuario
            OnKeyPress(e)
            'Caso o objeto não foi "marcado" para ser descartado faz as verificacoes, perdão letras maiusculas e numeros não são descartados, apenas tornados válidos
            If Not e.Handled And e.KeyChar <> "" Then
                'o prBasecombo so execute seus eventos se o caractere digitado é valido.
                RaiseEvent KeyPress(Me, e)
                ' mbDigitando is set only when both this control's rules and the subscribers
                ' accepted the key. Only then does the next TextChanged skip filtering.
                If Not e.Handled And e.KeyChar <> "" Then mbDigitando = True
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ComboBox1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ComboBox1.KeyUp
        Try
            RaiseEvent KeyUp(Me, e)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Per-character filter for text that did not arrive by typing. Keys typed are already checked
    ''' in OnKeyPress, so that path sets mbDigitando and skips this step. Pasted text and text set
    ''' in code get every character passed through ValidaCaractere here. The text is then rewritten
    ''' under mbExecChange so the rewrite does not run this handler again.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.TextChanged
        Dim mbGeraEventoAux As Boolean = False 'Permite o lançamento de evento dentro de um dos outros lançamando de eventos
        Try
            Dim cStEX As String = ""
            Dim cSt As String
            Dim iletras As Integer
            'Retira os caracteres indevidos se a prop soNumeros da um True
            iletras = sender.SelectionStart
            ' When a change comes from inside a guarded block, mbGeraEventoAux stops Finally from
            ' raising TextChanged a second time. Exit Sub inside Try still runs Finally, so
            ' mbDigitando is still reset.
            If mbExecChange Then
                mbGeraEventoAux = True
                Exit Sub
            End If

            If Not mbDigitando Then
                'retira os caracteres errados
                cStEX = ""
                For Each cSt In Me.ComboBox1.Text
                    cSt = FunCtrl.ValidaCaractere(cSt, Me.ComboBox1.Text, Me.meTipo)
                    If cSt = "" Then
                        'garantindo que nao haja abertura a mais
                        iletras -= 1
                    End If
                    cStEX += cSt
                Next
                mbExecChange = True
                Me.ComboBox1.Text = cStEX
                mbExecChange = False
                Me.ComboBox1.SelectionStart = Math.Max(0, iletras)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        Finally
            If Not mbGeraEventoAux Then
                mbExecChange = True
                Try
                    RaiseEvent TextChanged(Me, e)
                Catch exp As Exception
                    FunGen.TrataErro(exp)
                Finally
                    mbExecChange = False
                End Try
            End If
            ' mbDigitando lasts for one TextChanged only. Every change after it is filtered again
            ' unless a new accepted key press sets it.
            mbDigitando = False
            'Para nao dar problema na rotina de validação de caracter é necessario que 
            'seja Append a primeira coisa que o use digita acrescente evitando trocar texto
            'existente. Com append depois de digitado adicionamos a marcação para que a validação
            'de caracteres seja feita arancando os caracteres diferentes forçando sempre a adição do caracter.
            If AutoCompleteMode.Equals(AutoCompleteMode.Append) Or AutoCompleteMode.Equals(AutoCompleteMode.SuggestAppend) Then
                ' With an appending autocomplete mode, the flag is left True. The text the inner
                ' combo appends on the next change then skips the per-character filter.
                mbDigitando = True
            End If
        End Try
    End Sub

    Private Sub ComboBox1_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.DropDownClosed
        Try
            If mbReadOnly And miSelectedIndexAux >= 0 Then
                ComboBox1.SelectedIndex = miSelectedIndexAux
            End If
            RaiseEvent DropDownClosed(Me, e)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    <Browsable(False)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Bindable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Shadows Property SelectionStart() As Integer Implements IprBaseText.SelectionStart
        Get
            Return Me.ComboBox1.SelectionStart
        End Get
        Set(ByVal value As Integer)
            Me.ComboBox1.SelectionStart = value
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Browsable(False)> _
    <Bindable(False)> _
    Public Shadows Property SelectionLength() As Integer Implements IprBaseText.SelectionLength
        Get
            Return Me.ComboBox1.SelectionLength
        End Get
        Set(ByVal value As Integer)
            Me.ComboBox1.SelectionLength = value
        End Set
    End Property

    <Browsable(False)> _
    <Bindable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    Public Shadows Property SelectedText() As String Implements IprBaseText.SelectedText
        Get
            Return Me.ComboBox1.SelectedText
        End Get
        Set(ByVal value As String)
            Me.ComboBox1.SelectedText = value
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Bindable(False)> _
    Public Shadows Property ContextMenuStrip As System.Windows.Forms.ContextMenuStrip Implements IprBaseText.ContextMenuStrip
        Get
            Return Me.ComboBox1.ContextMenuStrip
        End Get
        Set(ByVal value As System.Windows.Forms.ContextMenuStrip)
            Me.ComboBox1.ContextMenuStrip = value
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Bindable(False)> _
    Public ReadOnly Property CanUndo() As Boolean Implements IprBaseText.CanUndo
        Get
            'SOBRESCRITA PARA SEGURANÇA O ITEM NÃO PODE SER ALTERADO DIRETO POR USUARIO
            Return False
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Bindable(False)> _
    Public ReadOnly Property HandleTextBox() As System.IntPtr Implements IprBaseText.HandleTextBox
        'SOBRESCRITA PARA SEGURANÇA O ITEM NÃO PODE SER ALTERADO DIRETO POR USUARIO
        Get
            ' The handle of the whole inner combo, not of its edit box.
            Return Me.ComboBox1.Handle
        End Get
    End Property

    Public Shadows Sub SelectAll() Implements IprBaseText.SelectAll
        Me.ComboBox1.SelectAll()
    End Sub
#End Region 'Evento

    Public Function DroppedDown() As Boolean
        Return Me.ComboBox1.DroppedDown
    End Function

    ''' <summary>
    ''' FormattingEnabled is on, so the base search reads each item's text through the Format
    ''' handler. The flag must stay set for the whole call.
    ''' </summary>
    Public Function FindStringExact(ByVal text As String) As Integer
        mbFinding = True
        'ajuste para controle de acesso via menus e atalhos teclado
        Dim iAux As Integer = ComboBox1.FindStringExact(text)
        mbFinding = False
        Return iAux
    End Function
End Class
End Namespace
