Imports System.ComponentModel
Imports NorteNix.Util
Imports NorteNix.Util.Relatorios

Namespace Controls.Listas
    ''' <summary>
    ''' The list control of the list screens: a DataGridView (dgv / dgvLista) whose columns come from
    ''' Colunas and whose rows come from AddElemento (one data object per row) or AdicionaItens (a
    ''' string matrix). Around it: the criteria bar on top, which takes the controls the designer
    ''' adds to this control; the side buttons (Localizar, Limpar, one per menu item that generates a
    ''' button, OK/Cancelar or Fechar/Ajuda); and the footer with the counter, InfoStatus and the
    ''' Imprimir and Mais buttons. CTrataMenu builds the context menu and the item buttons.
    ''' Row and column numbers given to and returned by the members count from 1 unless
    ''' LinhaColunaBaseZERO is True; no selected row is always -1.
    ''' </summary>
    <Designer(GetType(prDataGridDesigner))> _
    Partial Public Class prDataGrid
        Implements IprControleComPermissao

#Region " Enumerações "
        ''' <summary>
        ''' Only two distinct values exist: every name after Lista equals 1, so Grade, Detalhes or
        ''' Pesquisa all compare equal to Lista.
        ''' </summary>
        Public Enum OpcoesVisualizacao
            Arvore = 0
            Lista = 1
            ' Names used by designers of other parts for Lista.
            Listagem = Lista
            Detalhes = Lista
            List = Lista
            ListaArvoreEstatico = Lista
            LstDetalhes = Lista
            Grade = Lista
            Todos = Lista
            Padrao = Lista
            PRCustomGrid = Lista
            NaoOrdenado = Lista
            TextBox = Lista
            VisualizacaoDetalhada = Lista
            LINHAS = Lista
            Pesquisa = Lista
        End Enum

        ''' <summary>
        ''' Every name here equals 0, so any OpcoesBotoesMovimento value compares equal to every
        ''' other.
        ''' </summary>
        Public Enum OpcoesBotoesMovimento
            BotoesInvisiveis = 0
            ' Names used by designers of other parts for BotoesInvisiveis.
            Nenhum = BotoesInvisiveis
            Todos = BotoesInvisiveis
            Ambos = BotoesInvisiveis
            OmitirTodos = BotoesInvisiveis
            NaoDefinido = BotoesInvisiveis
            BotoesNaoVisiveis = BotoesInvisiveis
            NaoMostrar = BotoesInvisiveis
            Itens_Selecionados_Lista = BotoesInvisiveis
            Invisivel = BotoesInvisiveis
            SemBotoesMovimento = BotoesInvisiveis
            NivelLinha = BotoesInvisiveis
            Nunca = BotoesInvisiveis
            Cima_Baixo = BotoesInvisiveis
        End Enum

        ''' <summary>
        ''' A single value, 0; SaidaImpressao holds it.
        ''' </summary>
        Public Enum OpcoesSaidaImpressao
            PreferenciasDoUsuario = 0
        End Enum
#End Region

#Region " Argumentos dos eventos "
        ''' <summary>
        ''' iIndex carries LinhaSelecionada, so it is in the list's base, never -1.
        ''' </summary>
        Public Class SelectionChangedEventArgs
            Inherits EventArgs
            Public iIndex As Integer
            Public Sub New(ByVal i As Integer)
                iIndex = i
            End Sub
        End Class

        ''' <summary>
        ''' sToolName is the item name as passed to ProcessaItemMenu, already mapped for the footer
        ''' buttons.
        ''' </summary>
        Public Class ItemMenuClicadoEventArgs
            Inherits EventArgs
            Public sToolName As String
            Public Sub New(ByVal sNome As String)
                sToolName = sNome
            End Sub
        End Class

        ''' <summary>
        ''' A BotaoOkClick handler sets bCancelaUnloadAutomatico to keep the form open; otherwise
        ''' FechaForm runs with DialogResult.OK.
        ''' </summary>
        Public Class BotaoOkClickEventArgs
            Inherits EventArgs
            Public bCancelaUnloadAutomatico As Boolean = False
        End Class

        Public Class BotaoFecharClickEventArgs
            Inherits EventArgs
            Public bCancelaUnloadAutomatico As Boolean = False
        End Class

        Public Class BotaoCancelarClickEventArgs
            Inherits EventArgs
            Public bCancelaUnloadAutomatico As Boolean = False
        End Class

        ''' <summary>
        ''' A BotaoLocalizarValida handler sets bCancelaEnvio to stop both BotaoLocalizarEnvia and
        ''' the automatic collapse of the criteria bar.
        ''' </summary>
        Public Class BotaoLocalizarValidaEventArgs
            Inherits EventArgs
            Public bCancelaEnvio As Boolean = False
        End Class

        ''' <summary>
        ''' Set by a BotaoLimparClick handler to skip LimpaCriterios and ListClear.
        ''' </summary>
        Public Class BotaoLimparClickEventArgs
            Inherits EventArgs
            Public bCancelaLimpezaAutomatica As Boolean = False
        End Class

        ''' <summary>
        ''' iIndex is the row in the list's base; bCancela keeps both the grid row and its data
        ''' object.
        ''' </summary>
        Public Class AntesDeRemoverItemEventArgs
            Inherits EventArgs
            Public iIndex As Integer
            Public bCancela As Boolean = False
        End Class

        Public Class AntesDeMoverItemEventArgs
            Inherits EventArgs
        End Class

        ''' <summary>
        ''' iIndex is the row in the list's base whose check box in column 0 changed.
        ''' </summary>
        Public Class ItemCheckBoxChangedEventArgs
            Inherits EventArgs
            Public iIndex As Integer
        End Class

        ''' <summary>
        ''' Raised for each cell while a row is added by AddElemento. ValorCelula starts with the
        ''' value read from the object (after the column's domain and format) and is what the cell
        ''' shows.
        ''' </summary>
        Public Class CellAddValueEventArgs
            Inherits EventArgs
            ''' <summary>
            ''' A handler may replace ValorCelula; the cell gets whatever value it holds after the
            ''' event.
            ''' </summary>
            Public ColunaED As ColunaED
            Public ObjetoED As Object
            Public ValorCelula As Object
        End Class
#End Region

#Region " Eventos "
        ''' <summary>
        ''' Raised only when a row is selected after a selection change; HabilitaItensMenuLista
        ''' comes first on every change.
        ''' </summary>
        Public Event SelectionChanged(ByVal sender As Object, ByVal e As SelectionChangedEventArgs)
        Public Event ListCleared(ByVal sender As Object, ByVal e As EventArgs)
        Public Event ItemMenuClicado(ByVal sender As Object, ByVal e As ItemMenuClicadoEventArgs)
        Public Event HabilitaItensMenuLista(ByVal sender As Object, ByVal e As EventArgs)
        Public Event ItemCheckBoxChanged(ByVal sender As Object, ByVal e As ItemCheckBoxChangedEventArgs)
        ''' <summary>
        ''' Shadows hides Control.DoubleClick; a cell double click raises this one, and having any
        ''' handler stops the menu's default double-click item.
        ''' </summary>
        Public Shadows Event DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        Public Event AntesDeImprimirLista(ByVal sender As Object, ByVal e As EventArgs)
        Public Event DepoisDeImprimirLista(ByVal sender As Object, ByVal e As EventArgs)
        Public Event BotaoOkClick(ByVal sender As Object, ByVal e As BotaoOkClickEventArgs)
        Public Event BotaoMaisClick(ByVal sender As Object, ByVal e As EventArgs)
        Public Event BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As EventArgs)
        Public Event BotaoLocalizarValida(ByVal sender As Object, ByVal e As BotaoLocalizarValidaEventArgs)
        Public Event BotaoLimparClick(ByVal sender As Object, ByVal e As BotaoLimparClickEventArgs)
        Public Event BotaoFecharClick(ByVal sender As Object, ByVal e As BotaoFecharClickEventArgs)
        Public Event BotaoCancelarClick(ByVal sender As Object, ByVal e As BotaoCancelarClickEventArgs)
        Public Event AntesDeRemoverItem(ByVal sender As Object, ByVal e As AntesDeRemoverItemEventArgs)
        Public Event AntesDeMoverItem(ByVal sender As Object, ByVal e As AntesDeMoverItemEventArgs)
        ''' <summary>
        ''' Raised once per cell of each row added by AddElemento, not for rows from AdicionaItens
        ''' or ItemValue.
        ''' </summary>
        Public Event CellAddValue(ByVal sender As Object, ByVal e As CellAddValueEventArgs)
#End Region

#Region " Variáveis "
        ''' <summary>
        ''' Created in New right after InitializeComponent; while it is Nothing, ItemPadrao hands
        ''' out fresh default items.
        ''' </summary>
        Private WithEvents moTrataMenu As CTrataMenu
        ''' <summary>
        ''' Each Add, Insert, Remove and Clear of this list rebuilds the grid columns through
        ''' MontaColunas, which also empties the rows.
        ''' </summary>
        Private WithEvents moColunas As New ListaColunaED
        ''' <summary>
        ''' The data object of each grid row, in the grid's row order (kept in step when sorting).
        ''' </summary>
        Private moItensED As New List(Of Object)
        ''' <summary>
        ''' Set by SetTrataBD and read only by FormataValor to translate domain-table codes; while
        ''' Nothing those codes are shown as they are.
        ''' </summary>
        Private moTrataBD As MDI.GDD.ManutBD
        ''' <summary>
        ''' Controls added to this control from outside after construction go to the criteria bar.
        ''' </summary>
        Private mbConstruido As Boolean = False
        ''' <summary>
        ''' Also pushed into moColunas, so row and column numbers share one base.
        ''' </summary>
        Private mbBaseZERO As Boolean = False
        ''' <summary>
        ''' Kept only so the getter can return it; the tab control itself lives in pnlCriterios once
        ''' set.
        ''' </summary>
        Private moSSTab As TabControl
        ''' <summary>
        ''' Counter texts: AtualizaContador uses the singular only for exactly one row, the plural
        ''' for 0 and for several.
        ''' </summary>
        Private msContadorSingular As String = "item listado"
        Private msContadorPlural As String = "itens listados"
        Private msInfoMsg As String = ""
        ''' <summary>
        ''' Full height of the criteria bar; remembered while collapsed and restored when it is
        ''' expanded again.
        ''' </summary>
        Private miAlturaCriterios As Integer = 80
        Private mbCriteriosAtiva As Boolean = True
        ''' <summary>
        ''' True while the criteria bar is collapsed to the strip showing BarraCriteriosInfoMsg.
        ''' </summary>
        Private mbRecolhido As Boolean = False
        Private mbDialogo As Boolean = False
        Private mbFecharAjuda As Boolean = True
        Private mbBotoesLaterais As Boolean = True
        Private mbAlinharAoTopo As Boolean = True
        ''' <summary>
        ''' Only read in OnLoad, when it makes Localizar the form's AcceptButton.
        ''' </summary>
        Private mbLocalizarDefault As Boolean = False
        Private mbCheckBoxes As Boolean = False
        ''' <summary>
        ''' Applied to every grid column by AplicaColuna and passed to the items' Disponivel when
        ''' their buttons are refreshed.
        ''' </summary>
        Private mbReadOnly As Boolean = False
        Private mbPermitirOrdenacao As Boolean = True
        ''' <summary>
        ''' Its numeric value is used as the side buttons' width in pixels by ArrumaBotoes.
        ''' </summary>
        Private miLargura As enLarguraBotoesLaterais = enLarguraBotoesLaterais.Pequeno
        ''' <summary>
        ''' Margins in pixels around and between the side buttons.
        ''' </summary>
        Private miMargemLateral As Integer = 7
        Private miMargemVertical As Integer = 3
        ''' <summary>
        ''' Buttons made by NovoBotao, in creation order, which is also the order ArrumaBotoes
        ''' stacks them in.
        ''' </summary>
        Private moBotoesItens As New List(Of Button)
#End Region

        Public Sub New()
            InitializeComponent()
            ' The column base must be set before any column is added, so numbers given by the
            ' screens are read right from the start.
            moColunas.SetaBaseIndiceZERO(mbBaseZERO)
            ' Building CTrataMenu reads the Botao* properties; ItemPadrao still sees moTrataMenu
            ' as Nothing at that point.
            moTrataMenu = New CTrataMenu(Me)
            ' Collapsing or resizing the criteria bar moves the item buttons that align to the
            ' grid's top.
            AddHandler pnlCriterios.Resize, AddressOf ArrumaBotoes
            ' From here on, controls added to this control are moved to the criteria bar, and
            ' ArrumaBotoes stops skipping.
            mbConstruido = True
            AtualizaContador()
            ArrumaBotoes()
        End Sub

#Region " Propriedades da lista "
        ''' <summary>
        ''' The grid itself, as PrintControls and CTrataMenu reach it.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property dgv() As DataGridView
            Get
                ' Returns the inner DataGridView itself, so changes made through it bypass this
                ' control's bookkeeping.
                Return dgvLista
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), Editor(GetType(Editor_prList), GetType(System.Drawing.Design.UITypeEditor))> _
        Public Property Colunas() As ListaColunaED
            Get
                Return moColunas
            End Get
            Set(ByVal Value As ListaColunaED)
                ' Clear and each Add raise events that run MontaColunas, so n columns rebuild the
                ' grid n + 1 times and empty any rows listed.
                moColunas.Clear()
                For Each oColuna As ColunaED In Value
                    ' The same ColunaED objects are added, so later changes to them reach this
                    ' grid through ObjetoModificado.
                    moColunas.Add(oColuna)
                Next
                ' Copied after the columns, since Clear and Add leave this setting of the list
                ' untouched.
                moColunas.CabecalhoMultiLinha = Value.CabecalhoMultiLinha
            End Set
        End Property

        Public Property LinhaColunaBaseZERO() As Boolean
            Get
                Return mbBaseZERO
            End Get
            Set(ByVal Value As Boolean)
                ' Rows and columns switch base together; nothing already listed moves, only how
                ' the numbers given are read.
                mbBaseZERO = Value
                moColunas.SetaBaseIndiceZERO(Value)
            End Set
        End Property

        Private ReadOnly Property Base() As Integer
            Get
                ' With base 1, row 3 is grid index 2.
                Return If(mbBaseZERO, 0, 1)
            End Get
        End Property

        ''' <summary>
        ''' With CheckBoxes the first grid column is the check box column, so the columns of
        ''' Colunas start one further on.
        ''' </summary>
        Private ReadOnly Property Desloc() As Integer
            Get
                ' E.g. with CheckBoxes, Colunas' first column is grid column 1 and grid column 0
                ' is the tick box.
                Return If(mbCheckBoxes, 1, 0)
            End Get
        End Property

        Public Property CheckBoxes() As Boolean
            Get
                Return mbCheckBoxes
            End Get
            Set(ByVal Value As Boolean)
                ' Only a real change rebuilds, because MontaColunas also clears the rows.
                If mbCheckBoxes <> Value Then
                    mbCheckBoxes = Value
                    MontaColunas()
                End If
            End Set
        End Property

        Public Property MultiSelect() As Boolean
            Get
                Return dgvLista.MultiSelect
            End Get
            Set(ByVal Value As Boolean)
                ' Passed straight to the grid.
                dgvLista.MultiSelect = Value
            End Set
        End Property

        Public Property [ReadOnly]() As Boolean
            Get
                Return mbReadOnly
            End Get
            Set(ByVal Value As Boolean)
                ' Kept so NovoBotao and AtualizarTituloBotao pass it to the items.
                mbReadOnly = Value
                ' True makes every grid column read-only; False lets each column's own ReadOnly
                ' decide again.
                AplicaColunas()
            End Set
        End Property

        Public Property GridLines() As Boolean
            Get
                ' Any border style other than None reads as True; True always sets Single.
                Return dgvLista.CellBorderStyle <> DataGridViewCellBorderStyle.None
            End Get
            Set(ByVal Value As Boolean)
                dgvLista.CellBorderStyle = If(Value, DataGridViewCellBorderStyle.Single, DataGridViewCellBorderStyle.None)
            End Set
        End Property

        Public Property ColumnHeadersVisible() As Boolean
            Get
                Return dgvLista.ColumnHeadersVisible
            End Get
            Set(ByVal Value As Boolean)
                dgvLista.ColumnHeadersVisible = Value
            End Set
        End Property

        Public Property CabecalhoMultiLinha() As Boolean
            Get
                ' Header text wrapping; a NotSet wrap mode reads as False.
                Return dgvLista.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
            End Get
            Set(ByVal Value As Boolean)
                dgvLista.ColumnHeadersDefaultCellStyle.WrapMode = If(Value, DataGridViewTriState.True, DataGridViewTriState.False)
            End Set
        End Property

        Public Property PermitirOrdenacaoPorColuna() As Boolean
            Get
                Return mbPermitirOrdenacao
            End Get
            Set(ByVal Value As Boolean)
                mbPermitirOrdenacao = Value
                ' Re-applies sorting to every column: a column sorts only when both this and its
                ' Ordenavel are True.
                AplicaColunas()
            End Set
        End Property

        Public Property PermitirExclusaoLinhasPeloUsuario() As Boolean
            Get
                Return dgvLista.AllowUserToDeleteRows
            End Get
            Set(ByVal Value As Boolean)
                ' Passed straight to the grid; UserDeletingRow still lets the screen refuse each
                ' deletion.
                dgvLista.AllowUserToDeleteRows = Value
            End Set
        End Property

        Public Property PermitirInclusaoLinhasPeloUsuario() As Boolean = False
        ''' <summary>
        ''' When True, SelectionChanged clears any row selection as soon as it appears.
        ''' </summary>
        Public Property NaoSelecionar() As Boolean = False
        Public Property PodeCopiar() As Boolean = True
        ''' <summary>
        ''' mnuPRLObjTotalizacao flips this value.
        ''' </summary>
        Public Property TotalizacaoAtiva() As Boolean = False
        Public Property VisualizacaoListaArvore() As Boolean = False
        Public Property TipoDeVisualizacaoSelecionado() As OpcoesVisualizacao = OpcoesVisualizacao.Lista
        Public Property NiveisTreeView() As String = ""
        Public Property TituloItemTreeView() As String = ""
        Public Property ListaDragImage() As Image
        Public Property SmallIcons() As ImageList
        Public Property BotoesMovimentoItens() As OpcoesBotoesMovimento = OpcoesBotoesMovimento.BotoesInvisiveis
        Public Property BotaoMovCima() As Boolean = True
        Public Property BotaoMovBaixo() As Boolean = True
        Public Property BotaoEliminar() As Boolean = False
        ''' <summary>
        ''' Passed to PrintControls by Imprimir.
        ''' </summary>
        Public Property OrientacaoImpressao() As OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Automatico
        Public Property SaidaImpressao() As OpcoesSaidaImpressao = OpcoesSaidaImpressao.PreferenciasDoUsuario
        ''' <summary>
        ''' An AntesDeImprimirLista handler sets it to stop that printing.
        ''' </summary>
        <Browsable(False)> _
        Public Property CancelaImpressao() As Boolean = False

        Public Property ToolTipText() As String
            Get
                ' The tooltip belongs to the grid only, not to the criteria bar or the buttons.
                Return ttpDica.GetToolTip(dgvLista)
            End Get
            Set(ByVal Value As String)
                ttpDica.SetToolTip(dgvLista, Value)
            End Set
        End Property
#End Region

#Region " Propriedades da barra de critérios, dos botões e do rodapé "
        Public Property BarraCriteriosAtiva() As Boolean
            Get
                Return mbCriteriosAtiva
            End Get
            Set(ByVal Value As Boolean)
                mbCriteriosAtiva = Value
                ' Hiding the bar also hides Localizar, Limpar and Recolher, since ArrumaBotoes
                ' shows them only while the bar is active.
                pnlCriterios.Visible = Value
                ArrumaBotoes()
            End Set
        End Property

        Public Property BarraCriteriosAltura() As Integer
            Get
                Return miAlturaCriterios
            End Get
            Set(ByVal Value As Integer)
                miAlturaCriterios = Value
                ' While collapsed the new height is only remembered and is applied by the next
                ' expand.
                If Not mbRecolhido Then pnlCriterios.Height = Value
            End Set
        End Property

        Public Property BarraCriteriosBorderStyle() As BorderStyle
            Get
                Return pnlCriterios.BorderStyle
            End Get
            Set(ByVal Value As BorderStyle)
                pnlCriterios.BorderStyle = Value
            End Set
        End Property

        ''' <summary>
        ''' Text of the criteria used; shown while the bar is collapsed and printed under the title.
        ''' </summary>
        Public Property BarraCriteriosInfoMsg() As String
            Get
                ' Also passed to PrintControls as the criteria text under the title.
                Return msInfoMsg
            End Get
            Set(ByVal Value As String)
                msInfoMsg = Value
                ' Updated at once, though lblInfoMsg is visible only while the bar is collapsed.
                lblInfoMsg.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' A tab control of the form holding the criteria; it is moved into the criteria bar.
        ''' </summary>
        <Browsable(False)> _
        Public Property BarraCriteriosSSTab() As TabControl
            Get
                Return moSSTab
            End Get
            Set(ByVal Value As TabControl)
                moSSTab = Value
                ' Moved only when not already in the bar; setting Nothing leaves the previous tab
                ' control where it is.
                If Value IsNot Nothing AndAlso Value.Parent IsNot pnlCriterios Then
                    pnlCriterios.Controls.Add(Value)
                End If
            End Set
        End Property

        Public Property BotaoLocalizarText() As String
            Get
                ' Text of the Localizar side button.
                Return btnLocalizar.Text
            End Get
            Set(ByVal Value As String)
                btnLocalizar.Text = Value
            End Set
        End Property

        Public Property BotaoLocalizarVisible() As Boolean
            Get
                ' Tag Nothing means the screen wants the button; "oculto" means it hid it.
                ' ArrumaBotoes decides the real Visible, so this reads the wish, not the screen.
                Return btnLocalizar.Tag Is Nothing
            End Get
            Set(ByVal Value As Boolean)
                ' The Tag is the hidden mark rather than Visible itself, because ArrumaBotoes also
                ' hides the button when the criteria bar is off.
                btnLocalizar.Tag = If(Value, Nothing, "oculto")
                ArrumaBotoes()
            End Set
        End Property

        Public Property BotaoLocalizarEnabled() As Boolean
            Get
                Return btnLocalizar.Enabled
            End Get
            Set(ByVal Value As Boolean)
                ' Passed straight to the button.
                btnLocalizar.Enabled = Value
            End Set
        End Property

        Public Property BotaoLocalizarDefault() As Boolean
            Get
                Return mbLocalizarDefault
            End Get
            Set(ByVal Value As Boolean)
                ' Only read in OnLoad, so setting it later has no effect on AcceptButton.
                mbLocalizarDefault = Value
            End Set
        End Property

        Public Property BotaoLimparVisible() As Boolean
            Get
                Return btnLimpar.Tag Is Nothing
            End Get
            Set(ByVal Value As Boolean)
                ' Same Tag mark as Localizar, read by ArrumaBotoes.
                btnLimpar.Tag = If(Value, Nothing, "oculto")
                ArrumaBotoes()
            End Set
        End Property

        Public Property BotaoRecolherVisible() As Boolean
            Get
                Return btnRecolher.Tag Is Nothing
            End Get
            Set(ByVal Value As Boolean)
                ' Same Tag mark as Localizar; Recolher also hides with the criteria bar.
                btnRecolher.Tag = If(Value, Nothing, "oculto")
                ArrumaBotoes()
            End Set
        End Property

        ''' <summary>
        ''' Dialog mode: OK and Cancelar take the place of Fechar and Ajuda.
        ''' </summary>
        Public Property Dialogo() As Boolean
            Get
                Return mbDialogo
            End Get
            Set(ByVal Value As Boolean)
                ' ArrumaBotoes shows OK and Cancelar in dialog mode, otherwise Fechar and Ajuda.
                mbDialogo = Value
                ArrumaBotoes()
            End Set
        End Property

        Public Property BotaoOkTitulo() As String
            Get
                Return btnOk.Text
            End Get
            Set(ByVal Value As String)
                ' Caption of the OK button shown in dialog mode.
                btnOk.Text = Value
            End Set
        End Property

        Public Property BotaoOkEnabled() As Boolean
            Get
                Return btnOk.Enabled
            End Get
            Set(ByVal Value As Boolean)
                ' Passed straight to the OK button.
                btnOk.Enabled = Value
            End Set
        End Property

        Public Property BotoesFecharAjuda() As Boolean
            Get
                Return mbFecharAjuda
            End Get
            Set(ByVal Value As Boolean)
                ' Only has effect outside dialog mode: ArrumaBotoes shows Fechar and Ajuda when
                ' this is True and Dialogo is False.
                mbFecharAjuda = Value
                ArrumaBotoes()
            End Set
        End Property

        Public Property BotoesLaterais() As Boolean
            Get
                Return mbBotoesLaterais
            End Get
            Set(ByVal Value As Boolean)
                mbBotoesLaterais = Value
                ' Hides the whole button panel, OK and Cancelar included; no relayout is needed.
                pnlBotoes.Visible = Value
            End Set
        End Property

        ''' <summary>
        ''' The item buttons start level with the top of the grid instead of right under Limpar.
        ''' </summary>
        Public Property BotoesAlinharAoTopoDoGrid() As Boolean
            Get
                Return mbAlinharAoTopo
            End Get
            Set(ByVal Value As Boolean)
                ' See ArrumaBotoes: with the criteria bar 80 high and a margin of 3, item buttons
                ' start no higher than 83.
                mbAlinharAoTopo = Value
                ArrumaBotoes()
            End Set
        End Property

        Public Property LaguraBotoesLaterais() As enLarguraBotoesLaterais
            Get
                Return miLargura
            End Get
            Set(ByVal Value As enLarguraBotoesLaterais)
                ' The enum's numeric value becomes the button width in pixels.
                miLargura = Value
                ArrumaBotoes()
            End Set
        End Property

        Public Property MargemLateralExterna() As Integer
            Get
                Return miMargemLateral
            End Get
            Set(ByVal Value As Integer)
                ' The panel is the button width plus twice this margin: with 7, 14 pixels wider
                ' than the buttons.
                miMargemLateral = Value
                ArrumaBotoes()
            End Set
        End Property

        Public Property MargemVerticalExterna() As Integer
            Get
                Return miMargemVertical
            End Get
            Set(ByVal Value As Integer)
                ' Gap above, below and between the side buttons; it also sets the collapsed height
                ' of the criteria bar.
                miMargemVertical = Value
                ArrumaBotoes()
            End Set
        End Property

        Public Property StatusBarVisible() As Boolean
            Get
                Return pnlRodape.Visible
            End Get
            Set(ByVal Value As Boolean)
                ' Hides the footer with the counter, InfoStatus and the Imprimir and Mais buttons.
                pnlRodape.Visible = Value
            End Set
        End Property

        Public Property BotaoRodapeText() As String
            Get
                Return btnMaisRodape.Text
            End Get
            Set(ByVal Value As String)
                ' Caption of the footer Mais button.
                btnMaisRodape.Text = Value
            End Set
        End Property

        Public Property BotaoRodapeVisible() As Boolean
            Get
                Return btnMaisRodape.Tag Is Nothing
            End Get
            Set(ByVal Value As Boolean)
                ' Footer buttons are not placed by ArrumaBotoes, so both the Tag mark and Visible
                ' are set here.
                btnMaisRodape.Tag = If(Value, Nothing, "oculto")
                btnMaisRodape.Visible = Value
            End Set
        End Property

        Public Property BotaoRodapeEnabled() As Boolean
            Get
                Return btnMaisRodape.Enabled
            End Get
            Set(ByVal Value As Boolean)
                ' Passed straight to the footer Mais button.
                btnMaisRodape.Enabled = Value
            End Set
        End Property

        Public Property BotaoImprimirText() As String
            Get
                Return btnImprimirRodape.Text
            End Get
            Set(ByVal Value As String)
                ' Caption of the footer Imprimir button.
                btnImprimirRodape.Text = Value
            End Set
        End Property

        Public Property BotaoImprimirVisible() As Boolean
            Get
                Return btnImprimirRodape.Tag Is Nothing
            End Get
            Set(ByVal Value As Boolean)
                ' Same as the Mais button: the Tag mark and Visible are both set here.
                btnImprimirRodape.Tag = If(Value, Nothing, "oculto")
                btnImprimirRodape.Visible = Value
            End Set
        End Property

        Public Property BotaoImprimirEnabled() As Boolean
            Get
                Return btnImprimirRodape.Enabled
            End Get
            Set(ByVal Value As Boolean)
                ' Passed straight to the footer Imprimir button.
                btnImprimirRodape.Enabled = Value
            End Set
        End Property

        Public Property ContadorSingular() As String
            Get
                Return msContadorSingular
            End Get
            Set(ByVal Value As String)
                msContadorSingular = Value
                ' The counter is redrawn at once, e.g. "1 item listado" or "5 itens listados".
                AtualizaContador()
            End Set
        End Property

        Public Property ContadorPlural() As String
            Get
                Return msContadorPlural
            End Get
            Set(ByVal Value As String)
                msContadorPlural = Value
                ' Used for 0 and for more than one row.
                AtualizaContador()
            End Set
        End Property

        Public Property InfoStatus() As String
            Get
                Return lblInfoStatus.Text
            End Get
            Set(ByVal Value As String)
                ' Footer status text; ListClear empties it unless told not to.
                lblInfoStatus.Text = Value
            End Set
        End Property
#End Region

#Region " Propriedades dos itens de menu padrão "
        ''' <summary>
        ''' The standard item behind the Botao(Novo|Detalhes|Editar|Excluir)* properties. While
        ''' CTrataMenu is being built it reads these properties to create the items, and gets the
        ''' defaults from a fresh item.
        ''' </summary>
        Private Function ItemPadrao(ByVal sNome As String) As ItemMenu
            ' Before CTrataMenu exists each call returns a new item, so getters give the defaults
            ' and setters change nothing.
            If moTrataMenu Is Nothing Then
                ' "mnuPRLObj" is 9 characters, so "mnuPRLObjNovo" gives "Novo", shown as "Novo..."
                ' with the tooltip "Novo".
                Dim sTitulo As String = sNome.Substring(9)
                ' Only Excluir gets no "...", so "mnuPRLObjExcluir" is titled plain "Excluir".
                Dim oItem As New ItemMenu(sNome, sTitulo & If(sTitulo = "Excluir", "", "..."), True)
                oItem.ToolTip = sTitulo
                Return oItem
            End If
            Return moTrataMenu.getItemMenu(sNome)
        End Function

        Public Property BotaoNovoTitulo() As String
            Get
                ' Once CTrataMenu exists, each Botao* property reads and writes its item of that
                ' name.
                Return ItemPadrao("mnuPRLObjNovo").Titulo
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjNovo").Titulo = Value
            End Set
        End Property

        Public Property BotaoNovoTituloBotao() As String
            Get
                Return ItemPadrao("mnuPRLObjNovo").TituloBotao
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjNovo").TituloBotao = Value
            End Set
        End Property

        Public Property BotaoNovoToolTip() As String
            Get
                Return ItemPadrao("mnuPRLObjNovo").ToolTip
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjNovo").ToolTip = Value
            End Set
        End Property

        Public Property BotaoNovoVisible() As Boolean
            Get
                Return ItemPadrao("mnuPRLObjNovo").Visible
            End Get
            Set(ByVal Value As Boolean)
                ' Changes the item itself; whether and how it shows is left to CTrataMenu.
                ItemPadrao("mnuPRLObjNovo").Visible = Value
            End Set
        End Property

        Public Property BotaoNovoGerarBotao() As Boolean
            Get
                Return ItemPadrao("mnuPRLObjNovo").GerarBotao
            End Get
            Set(ByVal Value As Boolean)
                ' Whether CTrataMenu makes a side button for this item through NovoBotao.
                ItemPadrao("mnuPRLObjNovo").GerarBotao = Value
            End Set
        End Property

        Public Property BotaoNovoAlturaBotao() As Integer
            Get
                Return ItemPadrao("mnuPRLObjNovo").AlturaBotao
            End Get
            Set(ByVal Value As Integer)
                ' Height of the item's side button; ArrumaBotoes stacks the buttons by their
                ' heights.
                ItemPadrao("mnuPRLObjNovo").AlturaBotao = Value
            End Set
        End Property

        Public Property BotaoDetalhesTitulo() As String
            Get
                ' Same pattern as Novo, for the item "mnuPRLObjDetalhes".
                Return ItemPadrao("mnuPRLObjDetalhes").Titulo
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjDetalhes").Titulo = Value
            End Set
        End Property

        Public Property BotaoDetalhesTituloBotao() As String
            Get
                Return ItemPadrao("mnuPRLObjDetalhes").TituloBotao
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjDetalhes").TituloBotao = Value
            End Set
        End Property

        Public Property BotaoDetalhesToolTip() As String
            Get
                Return ItemPadrao("mnuPRLObjDetalhes").ToolTip
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjDetalhes").ToolTip = Value
            End Set
        End Property

        Public Property BotaoDetalhesVisible() As Boolean
            Get
                Return ItemPadrao("mnuPRLObjDetalhes").Visible
            End Get
            Set(ByVal Value As Boolean)
                ItemPadrao("mnuPRLObjDetalhes").Visible = Value
            End Set
        End Property

        Public Property BotaoDetalhesGerarBotao() As Boolean
            Get
                Return ItemPadrao("mnuPRLObjDetalhes").GerarBotao
            End Get
            Set(ByVal Value As Boolean)
                ItemPadrao("mnuPRLObjDetalhes").GerarBotao = Value
            End Set
        End Property

        Public Property BotaoDetalhesAlturaBotao() As Integer
            Get
                Return ItemPadrao("mnuPRLObjDetalhes").AlturaBotao
            End Get
            Set(ByVal Value As Integer)
                ItemPadrao("mnuPRLObjDetalhes").AlturaBotao = Value
            End Set
        End Property

        Public Property BotaoEditarTitulo() As String
            Get
                ' Same pattern as Novo, for the item "mnuPRLObjEditar".
                Return ItemPadrao("mnuPRLObjEditar").Titulo
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjEditar").Titulo = Value
            End Set
        End Property

        Public Property BotaoEditarTituloBotao() As String
            Get
                Return ItemPadrao("mnuPRLObjEditar").TituloBotao
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjEditar").TituloBotao = Value
            End Set
        End Property

        Public Property BotaoEditarToolTip() As String
            Get
                Return ItemPadrao("mnuPRLObjEditar").ToolTip
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjEditar").ToolTip = Value
            End Set
        End Property

        Public Property BotaoEditarVisible() As Boolean
            Get
                Return ItemPadrao("mnuPRLObjEditar").Visible
            End Get
            Set(ByVal Value As Boolean)
                ItemPadrao("mnuPRLObjEditar").Visible = Value
            End Set
        End Property

        Public Property BotaoEditarGerarBotao() As Boolean
            Get
                Return ItemPadrao("mnuPRLObjEditar").GerarBotao
            End Get
            Set(ByVal Value As Boolean)
                ItemPadrao("mnuPRLObjEditar").GerarBotao = Value
            End Set
        End Property

        Public Property BotaoEditarAlturaBotao() As Integer
            Get
                Return ItemPadrao("mnuPRLObjEditar").AlturaBotao
            End Get
            Set(ByVal Value As Integer)
                ItemPadrao("mnuPRLObjEditar").AlturaBotao = Value
            End Set
        End Property

        Public Property BotaoExcluirTitulo() As String
            Get
                ' Same pattern as Novo, for "mnuPRLObjExcluir", whose default title has no "...".
                Return ItemPadrao("mnuPRLObjExcluir").Titulo
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjExcluir").Titulo = Value
            End Set
        End Property

        Public Property BotaoExcluirTituloBotao() As String
            Get
                Return ItemPadrao("mnuPRLObjExcluir").TituloBotao
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjExcluir").TituloBotao = Value
            End Set
        End Property

        Public Property BotaoExcluirToolTip() As String
            Get
                Return ItemPadrao("mnuPRLObjExcluir").ToolTip
            End Get
            Set(ByVal Value As String)
                ItemPadrao("mnuPRLObjExcluir").ToolTip = Value
            End Set
        End Property

        Public Property BotaoExcluirVisible() As Boolean
            Get
                Return ItemPadrao("mnuPRLObjExcluir").Visible
            End Get
            Set(ByVal Value As Boolean)
                ItemPadrao("mnuPRLObjExcluir").Visible = Value
            End Set
        End Property

        Public Property BotaoExcluirGerarBotao() As Boolean
            Get
                Return ItemPadrao("mnuPRLObjExcluir").GerarBotao
            End Get
            Set(ByVal Value As Boolean)
                ItemPadrao("mnuPRLObjExcluir").GerarBotao = Value
            End Set
        End Property

        Public Property BotaoExcluirAlturaBotao() As Integer
            Get
                Return ItemPadrao("mnuPRLObjExcluir").AlturaBotao
            End Get
            Set(ByVal Value As Integer)
                ItemPadrao("mnuPRLObjExcluir").AlturaBotao = Value
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), Editor(GetType(Editor_prList), GetType(System.Drawing.Design.UITypeEditor))> _
        Public Property ColecaoMenusPersonalizados() As ListaItemMenu
            Get
                ' moTrataMenu exists from construction, so the designer's code can set this on the
                ' finished control.
                Return moTrataMenu.getMenuPersonalizado()
            End Get
            Set(ByVal Value As ListaItemMenu)
                moTrataMenu.setMenuPersonalizado(Value)
            End Set
        End Property

        Public Function getItemMenu(ByVal sName As String) As ItemMenu
            ' Passed to CTrataMenu; available only after construction.
            Return moTrataMenu.getItemMenu(sName)
        End Function

        Public Function getCloneColecaoMenuPadrao() As ListaItemMenu
            ' Passed to CTrataMenu, which makes the copy.
            Return moTrataMenu.getCloneColecaoMenuPadrao()
        End Function

        ''' <summary>
        ''' The user's preference to show the item buttons inside the main window; always on
        ''' without it.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property PrefForcarBotoesLaterais() As Boolean
            Get
                ' OrElse stops before objPref is read when there is no main window, in which case
                ' the answer is True.
                Return FunGen.getMDI Is Nothing OrElse FunGen.getMDI.objPref.getConfig.ForcarBotoesItensMenu
            End Get
        End Property
#End Region

#Region " Conteúdo da lista "
        Public Sub SetTrataBD(ByVal oTrataBD As MDI.GDD.ManutBD)
            ' Must be set before AddElemento for domain-table codes to be translated; rows already
            ' added are not reformatted.
            moTrataBD = oTrataBD
        End Sub

        ''' <summary>
        ''' The data objects of the rows, in the grid's order: ItemED(i) is the object of grid row i
        ''' counted from 0.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property ItemED() As List(Of Object)
            Get
                ' The live list, not a copy: adding or removing here breaks its match with the
                ' grid rows.
                Return moItensED
            End Get
        End Property

        <Browsable(False)> _
        Public ReadOnly Property ItemEDSelecionado() As Object
            Get
                ' LinhaAtual gives a grid index from 0, which is also the moItensED index.
                Dim i As Integer = LinhaAtual()
                ' Also Nothing for rows from AdicionaItens or ItemValue, whose objects are stored
                ' as Nothing.
                Return If(i < 0, Nothing, moItensED(i))
            End Get
        End Property

        <Browsable(False)> _
        Public ReadOnly Property ContaItens() As Integer
            Get
                ' Counts every grid row, selected or not.
                Return dgvLista.RowCount
            End Get
        End Property

        <Browsable(False)> _
        Public ReadOnly Property ContaItensSelecionados() As Integer
            Get
                ' Only whole selected rows count; in cell selection (mnuPRLObjSelParteLinha) this
                ' can be 0 with cells selected.
                Return dgvLista.SelectedRows.Count
            End Get
        End Property

        ''' <summary>
        ''' Adds one row per object: an array or list of objects, or a single object. Each column
        ''' shows the object's property or field named by DataPropertyName (or by the column's Name
        ''' when that is empty; a dotted name walks into sub-objects), translated by the column's
        ''' domain and format and then offered to CellAddValue.
        ''' </summary>
        Public Sub AddElemento(ByVal oElementos As Object)
            ' Nothing adds no row and skips FimDeCarga, so the counter is not redrawn.
            If oElementos Is Nothing Then Exit Sub
            ' A String is IEnumerable of Char; excluding it makes a string one row instead of one
            ' row per character.
            If TypeOf oElementos Is IEnumerable AndAlso Not TypeOf oElementos Is String Then
                For Each oED As Object In CType(oElementos, IEnumerable)
                    AdicionaLinha(oED)
                Next
            Else
                AdicionaLinha(oElementos)
            End If
            ' Runs once after the whole batch, even for an empty list.
            FimDeCarga()
        End Sub

        Private Sub AdicionaLinha(ByVal oED As Object)
            ' Added before the grid row, so ItemED(i) and grid row i stay in step.
            moItensED.Add(oED)
            Dim oLinha As DataGridViewRow = dgvLista.Rows(dgvLista.Rows.Add())
            ' The object also rides on the row's Tag, so dgvLista_Sorted can rebuild moItensED in
            ' the new order.
            oLinha.Tag = oED
            For i As Integer = 0 To moColunas.Count - 1
                ' Colunas is read in its own base while the cell is offset by Desloc: with base 1
                ' and check boxes, Colunas(1) fills cell 1.
                Dim oColuna As ColunaED = moColunas(i + Base)
                Dim e As New CellAddValueEventArgs
                e.ColunaED = oColuna
                e.ObjetoED = oED
                ' E.g. DataPropertyName "" and Name "Cliente.Nome" reads the object's Cliente,
                ' then that object's Nome.
                e.ValorCelula = FormataValor(oColuna, LeMembro(oED, If(oColuna.DataPropertyName = "", oColuna.Name, oColuna.DataPropertyName)))
                RaiseEvent CellAddValue(Me, e)
                ' The handler's value is the one stored, so a screen can replace any cell.
                oLinha.Cells(i + Desloc).Value = e.ValorCelula
            Next
        End Sub

        ''' <summary>
        ''' Value of a property or field, following dots ("a.b"); Nothing when a part is missing.
        ''' </summary>
        Private Function LeMembro(ByVal oObj As Object, ByVal sCaminho As String) As Object
            ' An empty path splits into one empty part and gives Nothing, as does an empty part
            ' such as "a..b".
            For Each sNome As String In sCaminho.Split("."c)
                If oObj Is Nothing OrElse sNome = "" Then Return Nothing
                ' IgnoreCase lets "cliente.nome" find Cliente and Nome; only public instance
                ' properties and fields are looked at.
                Dim oMembros() As Reflection.MemberInfo = oObj.GetType.GetMember(sNome, Reflection.MemberTypes.Property Or Reflection.MemberTypes.Field, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
                ' A missing member at any step gives Nothing rather than an error; with several
                ' matches the first is used.
                If oMembros.Length = 0 Then Return Nothing
                If TypeOf oMembros(0) Is Reflection.PropertyInfo Then
                    oObj = CType(oMembros(0), Reflection.PropertyInfo).GetValue(oObj, Nothing)
                Else
                    oObj = CType(oMembros(0), Reflection.FieldInfo).GetValue(oObj)
                End If
            Next
            Return oObj
        End Function

        ''' <summary>
        ''' Tabela_Dominio is either a list "S=Sim|N=Não" or the code of a domain table read through
        ''' SetTrataBD; Mostrar_Codigo_Dominio puts the code before the description. Then the
        ''' date tags and Mascara format the value.
        ''' </summary>
        Private Function FormataValor(ByVal oColuna As ColunaED, ByVal oValor As Object) As Object
            ' Nothing becomes an empty cell and skips domain and format.
            If oValor Is Nothing Then Return ""
            Dim sDescr As String = Nothing
            ' A "=" in Tabela_Dominio marks an inline list; otherwise it is a table code for
            ' moTrataBD.
            If oColuna.Tabela_Dominio.Contains("=") Then
                For Each sPar As String In oColuna.Tabela_Dominio.Split("|"c)
                    ' With "S=Sim|N=Não" and value "N" the description is "Não"; text after the
                    ' first "=" is kept whole; a repeated code lets the last pair win.
                    If sPar.Split("="c)(0) = CStr(oValor) Then sDescr = sPar.Substring(sPar.IndexOf("="c) + 1)
                Next
            ElseIf oColuna.Tabela_Dominio <> "" AndAlso moTrataBD IsNot Nothing Then
                ' Without SetTrataBD a table code is ignored and the raw value goes on to
                ' formatting.
                sDescr = moTrataBD.DescrDominio(oColuna.Tabela_Dominio, oValor)
            End If
            ' Any description found, even "" from a pair like "S=", replaces the value; with
            ' Mostrar_Codigo_Dominio, "N" shows "N - Não".
            If sDescr IsNot Nothing Then Return If(oColuna.Mostrar_Codigo_Dominio, oValor & " - " & sDescr, sDescr)
            If TypeOf oValor Is Date Then
                ' Only these three tags format a date; any other tag leaves the date as it is.
                Select Case oColuna.Tag
                    Case BaseColunaED.enTypeTag.data : Return Format(oValor, "dd/MM/yyyy")
                    Case BaseColunaED.enTypeTag.data_hms : Return Format(oValor, "dd/MM/yyyy HH:mm:ss")
                    Case BaseColunaED.enTypeTag.data_hm : Return Format(oValor, "dd/MM/yyyy HH:mm")
                End Select
            End If
            ' Numeric strings count too; e.g. Mascara "#,##0.00" shows 1234.5 with two decimals
            ' and the current culture's separators.
            If oColuna.Mascara <> "" AndAlso IsNumeric(oValor) Then Return Format(CDec(oValor), oColuna.Mascara)
            Return oValor
        End Function

        ''' <summary>
        ''' Rows from a string matrix m(coluna, linha), as the older screens build it: the first
        ''' index is the column, the second the row, both counted from the list's base.
        ''' </summary>
        Public Sub AdicionaItens(ByVal sMatriz(,) As String)
            ' With base 1 index 0 of both dimensions is skipped; sMatriz(1 To 3, 1 To 10) gives 10
            ' rows of 3 cells.
            For iLinha As Integer = Base To UBound(sMatriz, 2)
                ' A Nothing object keeps ItemED in step with the rows; the row's Tag stays
                ' Nothing, which sorting copies back as Nothing.
                moItensED.Add(Nothing)
                Dim oLinha As DataGridViewRow = dgvLista.Rows(dgvLista.Rows.Add())
                ' Matrix columns past the last of Colunas are dropped: with 3 columns defined,
                ' matrix columns 4 and 5 are ignored.
                For iCol As Integer = Base To Math.Min(UBound(sMatriz, 1), moColunas.Count - 1 + Base)
                    oLinha.Cells(iCol - Base + Desloc).Value = sMatriz(iCol, iLinha)
                Next
            Next
            FimDeCarga()
        End Sub

        Private Sub FimDeCarga()
            ' Every load path ends here, so the counter and CTrataMenu's menu refresh follow each
            ' change of rows.
            AtualizaContador()
            moTrataMenu.RefreshListaMenuInferior()
        End Sub

        ''' <summary>
        ''' Empties the list; InfoStatus is cleared too unless bLimpaInfoStatus is False.
        ''' </summary>
        Public Sub ListClear(Optional ByVal bLimpaInfoStatus As Boolean = True)
            dgvLista.Rows.Clear()
            ' Both lists are emptied together so they stay in step.
            moItensED.Clear()
            ' InfoStatus is the footer text; MontaColunas calls ListClear with the default, so
            ' changing columns clears it too.
            If bLimpaInfoStatus Then InfoStatus = ""
            FimDeCarga()
            ' Raised after the counter is redrawn, also when MontaColunas rebuilds the columns.
            RaiseEvent ListCleared(Me, EventArgs.Empty)
        End Sub

        Private Function Coluna(ByVal oColuna As Object) As Integer
            ' A name is looked up with getColumnIndex; an unknown name yields -1, which maps to an
            ' index below 0 and makes the cell access throw.
            If TypeOf oColuna Is String Then Return getColumnIndex(CStr(oColuna)) - Base + Desloc
            ' E.g. base 1 with check boxes: column 2 is 2 - 1 + 1 = grid column 2.
            Return CInt(oColuna) - Base + Desloc
        End Function

        ''' <summary>
        ''' Value of a cell; the column is its number or its Name. Writing past the last row adds
        ''' rows up to it.
        ''' </summary>
        <Browsable(False)> _
        Public Property ItemValue(ByVal iLinha As Integer, ByVal oColuna As Object) As Object
            Get
                ' Reading needs the row to exist; a row past the end throws.
                Return dgvLista.Rows(iLinha - Base).Cells(Coluna(oColuna)).Value
            End Get
            Set(ByVal Value As Object)
                ' Writing past the end grows the list one row at a time: base 1, empty list, row 3
                ' adds three rows and writes grid row 2.
                Do While dgvLista.RowCount <= iLinha - Base
                    ' Rows made here get a Nothing object, like those from AdicionaItens.
                    moItensED.Add(Nothing)
                    dgvLista.Rows.Add()
                    FimDeCarga()
                Loop
                dgvLista.Rows(iLinha - Base).Cells(Coluna(oColuna)).Value = Value
            End Set
        End Property

        ''' <summary>
        ''' Value of a cell of the selected row (see LinhaSelecionada).
        ''' </summary>
        <Browsable(False)> _
        Public Property SelectedItem(ByVal oColuna As Object) As Object
            Get
                ' Needs a selected row: with none LinhaAtual gives -1 and the grid access throws.
                Return dgvLista.Rows(LinhaAtual()).Cells(Coluna(oColuna)).Value
            End Get
            Set(ByVal Value As Object)
                dgvLista.Rows(LinhaAtual()).Cells(Coluna(oColuna)).Value = Value
            End Set
        End Property

        <Browsable(False)> _
        Public WriteOnly Property ItemForeColor(ByVal iLinha As Integer, ByVal iColuna As Integer) As Color
            Set(ByVal Value As Color)
                ' The column is a number only, in the list's base, shifted past the check box
                ' column.
                dgvLista.Rows(iLinha - Base).Cells(iColuna - Base + Desloc).Style.ForeColor = Value
            End Set
        End Property

        <Browsable(False)> _
        Public WriteOnly Property ItemFontBold(ByVal iLinha As Integer, ByVal iColuna As Integer) As Boolean
            Set(ByVal Value As Boolean)
                ' A new Font on the grid's font each time; False sets an explicit Regular style on
                ' the cell.
                dgvLista.Rows(iLinha - Base).Cells(iColuna - Base + Desloc).Style.Font = New Font(dgvLista.Font, If(Value, FontStyle.Bold, FontStyle.Regular))
            End Set
        End Property
#End Region

#Region " Colunas "
        ''' <summary>
        ''' Number of the column with that Name (in the list's base); -1 when there is none.
        ''' </summary>
        Public Function getColumnIndex(ByVal sNome As String) As Integer
            For i As Integer = 0 To moColunas.Count - 1
                ' Names compare without regard to case and the first match wins; e.g. base 1 with
                ' "Cod" and "Nome", "nome" gives 2.
                If String.Equals(moColunas(i + Base).Name, sNome, StringComparison.OrdinalIgnoreCase) Then Return i + Base
            Next
            Return -1
        End Function

        Public Sub ColunaRemove(ByVal iColuna As Integer)
            ' The number is in the list's base; the removal rebuilds the grid columns and empties
            ' the rows.
            moColunas.Remove(iColuna)
        End Sub

        ''' <summary>
        ''' Changes a column; an argument "NAO_ALTERAR" (or a width below 0) leaves that setting as
        ''' it is. Widths are in twips, as the older screens give them.
        ''' </summary>
        Public Sub ColunaAltera(ByVal iColuna As Integer, ByVal sNome As String, ByVal sTitulo As String, ByVal iLargura As Integer, _
                                ByVal sAlinhamento As String, ByVal sVisivel As String, ByVal sOrdenavel As String, ByVal sTabelaDominio As String)
            Const NAO_ALTERAR As String = "NAO_ALTERAR"
            ' iColuna is in the list's base, since the list's indexer subtracts it.
            Dim oColuna As ColunaED = moColunas(iColuna)
            If sNome <> NAO_ALTERAR Then oColuna.Name = sNome
            If sTitulo <> NAO_ALTERAR Then oColuna.HeaderText = sTitulo
            ' Integer division by 15 twips per pixel: 1500 becomes 100 and 0 becomes 0, which
            ' AplicaColuna raises to 5.
            If iLargura >= 0 Then oColuna.Width = iLargura \ 15
            ' The text is converted as a number, so it must hold the enum's value, e.g. "64" for
            ' MiddleRight.
            If sAlinhamento <> NAO_ALTERAR Then oColuna.Alinhamento = CType(sAlinhamento, DataGridViewContentAlignment)
            ' CBool takes "True"/"False" or numeric text such as "1" and "0".
            If sVisivel <> NAO_ALTERAR Then oColuna.Visible = CBool(sVisivel)
            If sOrdenavel <> NAO_ALTERAR Then oColuna.Ordenavel = CBool(sOrdenavel)
            If sTabelaDominio <> NAO_ALTERAR Then oColuna.Tabela_Dominio = sTabelaDominio
        End Sub

        Public Sub AjustaTamanhoColunas()
            ' AllCells sizes each column to its widest cell, header included.
            dgvLista.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        Public Sub OrdenarColuna(ByVal iColuna As Integer, ByVal bAscendente As Boolean)
            ' The column is in the list's base; sorting raises Sorted, which puts ItemED back in
            ' step.
            dgvLista.Sort(dgvLista.Columns(iColuna - Base + Desloc), If(bAscendente, ListSortDirection.Ascending, ListSortDirection.Descending))
        End Sub

        ''' <summary>
        ''' Rebuilds the grid columns from Colunas; rows already listed are cleared.
        ''' </summary>
        Private Sub MontaColunas()
            ' Rows are cleared first because their cells follow the old column layout, and ItemED
            ' must stay in step.
            ListClear()
            dgvLista.Columns.Clear()
            If mbCheckBoxes Then
                ' The tick column is always grid column 0, which is why Desloc is 1 while it
                ' exists.
                dgvLista.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "colCheckBox", .HeaderText = "", .Width = 24})
            End If
            For Each oColuna As ColunaED In moColunas
                Dim oColGrid As DataGridViewColumn
                ' A CheckBox column gets tick cells; every other type shows text cells.
                If oColuna.Type = BaseColunaED.enTypeColunm.CheckBox Then
                    oColGrid = New DataGridViewCheckBoxColumn
                Else
                    oColGrid = New DataGridViewTextBoxColumn
                End If
                dgvLista.Columns.Add(oColGrid)
                ' Applied after the column is in the grid.
                AplicaColuna(oColuna, oColGrid)
            Next
            ' The grid itself stays editable, so each column's ReadOnly alone decides, as
            ' AplicaColuna sets it.
            dgvLista.ReadOnly = False
        End Sub

        Private Sub AplicaColunas()
            ' Math.Min stops at whichever is shorter, Colunas or the grid's own columns past the
            ' tick column, so a missing grid column is never reached.
            For i As Integer = 0 To Math.Min(moColunas.Count, dgvLista.ColumnCount - Desloc) - 1
                AplicaColuna(moColunas(i + Base), dgvLista.Columns(i + Desloc))
            Next
        End Sub

        Private Sub AplicaColuna(ByVal oColuna As ColunaED, ByVal oColGrid As DataGridViewColumn)
            oColGrid.Name = oColuna.Name
            oColGrid.HeaderText = oColuna.HeaderText
            ' A width below 5, such as 0 from ColunaAltera, is raised to 5 pixels.
            oColGrid.Width = Math.Max(oColuna.Width, 5)
            ' A ColunaPaiAuxiliar column is never shown, whatever its Visible.
            oColGrid.Visible = oColuna.Visible And oColuna.Type <> BaseColunaED.enTypeColunm.ColunaPaiAuxiliar
            ' Either the list's or the column's read-only makes the cells read-only.
            oColGrid.ReadOnly = mbReadOnly Or oColuna.ReadOnly
            ' Header-click sorting needs both the list's permission and the column's Ordenavel.
            oColGrid.SortMode = If(mbPermitirOrdenacao And oColuna.Ordenavel, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            oColGrid.DefaultCellStyle.Alignment = oColuna.Alinhamento
            ' Wrapping is switched on for multiline columns and never switched off here.
            If oColuna.Tag = BaseColunaED.enTypeTag.multiline Then oColGrid.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End Sub

        Private Sub moColunas_Add_(ByVal oObjED As ColunaED) Handles moColunas.Add_
            ' Each of these four handlers rebuilds the grid columns and clears the rows.
            MontaColunas()
        End Sub

        Private Sub moColunas_Insert_(ByVal iIndex As Integer, ByVal oObjED As ColunaED) Handles moColunas.Insert_
            MontaColunas()
        End Sub

        Private Sub moColunas_Remove_(ByVal iIndex As Integer, ByVal sName As String) Handles moColunas.Remove_
            MontaColunas()
        End Sub

        Private Sub moColunas_Clear_() Handles moColunas.Clear_
            MontaColunas()
        End Sub

        Private Sub moColunas_ObjetoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs) Handles moColunas.ObjetoModificado
            ' Found by reference in moColunas, so only the changed column is reapplied and the
            ' rows are kept.
            Dim i As Integer = moColunas.ToList.IndexOf(CType(sender, ColunaED))
            ' -1 when the object no longer belongs to the list; then nothing is done.
            If i >= 0 Then AplicaColuna(CType(sender, ColunaED), dgvLista.Columns(i + Desloc))
        End Sub
#End Region

#Region " Seleção "
        ''' <summary>
        ''' Grid index of the selected row: the current row when it is selected, else the first
        ''' selected one; -1 when none is.
        ''' </summary>
        Private Function LinhaAtual() As Integer
            ' The current row wins when it is selected, so with several rows selected it is the
            ' focused one; otherwise the first in row order.
            If dgvLista.CurrentRow IsNot Nothing AndAlso dgvLista.CurrentRow.Selected Then Return dgvLista.CurrentRow.Index
            For Each oLinha As DataGridViewRow In dgvLista.Rows
                If oLinha.Selected Then Return oLinha.Index
            Next
            ' Also -1 in cell selection, where no row as a whole is selected.
            Return -1
        End Function

        <Browsable(False)> _
        Public Property LinhaSelecionada() As Integer
            Get
                Dim i As Integer = LinhaAtual()
                ' -1 stays -1 in either base; any other index is shifted into the list's base.
                Return If(i < 0, -1, i + Base)
            End Get
            Set(ByVal Value As Integer)
                ' Out of range clears the selection instead of throwing: with base 1 and 5 rows, 0
                ' or 6 clear it.
                If Value - Base >= 0 AndAlso Value - Base < dgvLista.RowCount Then
                    SelecionarLinha(Value)
                Else
                    LimparSelecaoLinhas()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Selects row iLinha, or rows iLinha to iLinhaFinal, and makes iLinha the current row.
        ''' </summary>
        Public Sub SelecionarLinha(ByVal iLinha As Integer, Optional ByVal iLinhaFinal As Integer = -1)
            dgvLista.ClearSelection()
            ' The default -1 is below any real row, so only iLinha is selected.
            If iLinhaFinal < iLinha Then iLinhaFinal = iLinha
            Dim oLinha As DataGridViewRow = dgvLista.Rows(iLinha - Base)
            ' The current cell moves to the row's first visible cell; a row with none leaves the
            ' current cell where it was.
            For Each oCelula As DataGridViewCell In oLinha.Cells
                If oCelula.Visible Then
                    dgvLista.CurrentCell = oCelula
                    Exit For
                End If
            Next
            ' Every row in the range must exist, else the grid access throws.
            For i As Integer = iLinha To iLinhaFinal
                dgvLista.Rows(i - Base).Selected = True
            Next
        End Sub

        Public Sub LimparSelecaoLinhas()
            dgvLista.ClearSelection()
        End Sub

        ''' <summary>
        ''' Fills aIndices with the numbers of the selected rows, in row order; True when any is.
        ''' With CheckBoxes the rows chosen are the ticked ones.
        ''' </summary>
        Public Function RetornaIndicesSelecionados(ByRef aIndices() As Integer) As Boolean
            Dim oIndices As New List(Of Integer)
            For Each oLinha As DataGridViewRow In dgvLista.Rows
                ' A tick cell still holding Nothing counts as unticked; e.g. ticked grid rows 0
                ' and 2 with base 1 give {1, 3}.
                If If(mbCheckBoxes, CBool(If(oLinha.Cells(0).Value, False)), oLinha.Selected) Then oIndices.Add(oLinha.Index + Base)
            Next
            ' The caller's array is replaced, empty when nothing is chosen.
            aIndices = oIndices.ToArray
            Return aIndices.Length > 0
        End Function

        Private Sub dgvLista_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvLista.SelectionChanged
            Try
                If NaoSelecionar AndAlso dgvLista.SelectedRows.Count > 0 Then
                    ' ClearSelection raises this event again, which then finds no row and goes on
                    ' to HabilitaItensMenuLista.
                    dgvLista.ClearSelection()
                    Exit Sub
                End If
                ' The screen enables its items on every change; SelectionChanged carries a selected row.
                RaiseEvent HabilitaItensMenuLista(Me, EventArgs.Empty)
                ' LinhaSelecionada is already in the list's base, so that is what the screen
                ' receives.
                If LinhaSelecionada >= 0 Then
                    RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(LinhaSelecionada))
                End If
            Catch ex As Exception
                ' Errors are reported through FunGen.TrataErro instead of leaving the grid's
                ' event.
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub dgvLista_Sorted(ByVal sender As Object, ByVal e As EventArgs) Handles dgvLista.Sorted
            ' Rebuilt from each row's Tag, set by AdicionaLinha; rows without an object give
            ' Nothing, as before the sort.
            moItensED.Clear()
            For Each oLinha As DataGridViewRow In dgvLista.Rows
                moItensED.Add(oLinha.Tag)
            Next
        End Sub

        Private Sub dgvLista_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvLista.CellDoubleClick
            Try
                ' A double click on a header (row -1) does nothing.
                If e.RowIndex < 0 Then Exit Sub
                ' A screen that handles DoubleClick decides itself; otherwise the menu item marked
                ' as the double-click default runs.
                If DoubleClickEvent IsNot Nothing Then
                    RaiseEvent DoubleClick(Me, EventArgs.Empty)
                Else
                    moTrataMenu.ProcessaDblClick()
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub dgvLista_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvLista.CellValueChanged
            ' Only tick column 0 raises the event; other check box columns raise nothing here.
            If mbCheckBoxes AndAlso e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
                RaiseEvent ItemCheckBoxChanged(Me, New ItemCheckBoxChangedEventArgs With {.iIndex = e.RowIndex + Base})
            End If
        End Sub

        Private Sub dgvLista_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvLista.CurrentCellDirtyStateChanged
            ' A check box click is committed at once, so ItemCheckBoxChanged follows the click.
            If dgvLista.IsCurrentCellDirty AndAlso TypeOf dgvLista.CurrentCell Is DataGridViewCheckBoxCell Then
                dgvLista.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Private Sub dgvLista_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvLista.CellContentClick
            ' Mono's check box cell takes the click without marking itself dirty: its tick is committed here.
            If mbCheckBoxes AndAlso e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then dgvLista.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Private Sub dgvLista_UserDeletingRow(ByVal sender As Object, ByVal e As DataGridViewRowCancelEventArgs) Handles dgvLista.UserDeletingRow
            ' The screen sees the row in the list's base and may refuse it through bCancela.
            Dim oArgs As New AntesDeRemoverItemEventArgs With {.iIndex = e.Row.Index + Base}
            RaiseEvent AntesDeRemoverItem(Me, oArgs)
            e.Cancel = oArgs.bCancela
            ' The object is removed while the row still has its index, keeping ItemED in step with
            ' the grid.
            If Not e.Cancel Then moItensED.RemoveAt(e.Row.Index)
        End Sub

        Private Sub dgvLista_UserDeletedRow(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs) Handles dgvLista.UserDeletedRow
            ' The counter is redrawn only after the grid has removed the row.
            AtualizaContador()
        End Sub

        ''' <summary>
        ''' Search used by prDataGridPesquisa: looks for sTexto in the column sColuna (or in every
        ''' column for "Todas as colunas"), starting at grid row iLinhaInicial. It selects the first
        ''' match and sets iLinhaInicial past it, or, with bAgrupar, selects every match.
        ''' </summary>
        Friend Function PesquisarItem(ByVal sTexto As String, ByVal sColuna As String, ByVal bPalavraInteira As Boolean, _
                                      ByVal bDifMaiusMinus As Boolean, ByVal bConsiderarAcentuacao As Boolean, _
                                      ByVal bAgrupar As Boolean, ByRef iLinhaInicial As Integer) As Boolean
            Dim bAchou As Boolean = False
            ' Search text and cells pass through the same rule, so case and accents are treated
            ' alike on both sides.
            sTexto = TextoComparavel(sTexto, bDifMaiusMinus, bConsiderarAcentuacao)
            ' iLinhaInicial is a grid index from 0, not in the list's base.
            For iLinha As Integer = iLinhaInicial To dgvLista.RowCount - 1
                For Each oCelula As DataGridViewCell In dgvLista.Rows(iLinha).Cells
                    ' Hidden cells are skipped, so hidden columns never match.
                    If (sColuna = "Todas as colunas" OrElse oCelula.OwningColumn.Name = sColuna) AndAlso oCelula.Visible Then
                        ' An empty cell compares as "".
                        Dim sValor As String = TextoComparavel(CStr(If(oCelula.Value, "")), bDifMaiusMinus, bConsiderarAcentuacao)
                        ' Whole words split on spaces only: "SILVA," holds no word "SILVA".
                        If If(bPalavraInteira, Array.IndexOf(sValor.Split(" "c), sTexto) >= 0, sValor.Contains(sTexto)) Then
                            ' The old selection is cleared only at the first match; with no match
                            ' it is left untouched.
                            If Not bAchou Then dgvLista.ClearSelection()
                            bAchou = True
                            dgvLista.Rows(iLinha).Selected = True
                            ' Scrolls so the matching row is the first one shown.
                            dgvLista.FirstDisplayedScrollingRowIndex = iLinha
                            If Not bAgrupar Then
                                ' The next call goes on after this row: a match in row 4 sets 5.
                                ' With bAgrupar iLinhaInicial is not changed.
                                iLinhaInicial = iLinha + 1
                                Return True
                            End If
                            ' One match per row is enough; the search moves to the next row.
                            Exit For
                        End If
                    End If
                Next
            Next
            Return bAchou
        End Function

        Private Function TextoComparavel(ByVal sTexto As String, ByVal bDifMaiusMinus As Boolean, ByVal bConsiderarAcentuacao As Boolean) As String
            ' Without case sensitivity both sides are upper-cased with the current culture.
            If Not bDifMaiusMinus Then sTexto = sTexto.ToUpper
            If Not bConsiderarAcentuacao Then
                ' FormD splits accented letters into base letter and mark, and the marks are
                ' dropped: "São" becomes "Sao", "ç" becomes "c".
                sTexto = New String(sTexto.Normalize(System.Text.NormalizationForm.FormD).Where(Function(c) Globalization.CharUnicodeInfo.GetUnicodeCategory(c) <> Globalization.UnicodeCategory.NonSpacingMark).ToArray)
            End If
            Return sTexto
        End Function
#End Region

#Region " Barra de critérios "
        ''' <summary>
        ''' Controls that a screen's designer adds to this control are criteria: they go to the
        ''' criteria bar.
        ''' </summary>
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ' Adding to pnlCriterios takes the control out of this one; pnlCriterios raises its
            ' own ControlAdded, not this one, so nothing repeats.
            If mbConstruido Then pnlCriterios.Controls.Add(e.Control)
        End Sub

        ''' <summary>
        ''' Clears the text fields and combos of the criteria bar.
        ''' </summary>
        Public Sub LimpaCriterios()
            ' Only the criteria bar is cleared, not the list.
            LimpaControles(pnlCriterios)
        End Sub

        Private Sub LimpaControles(ByVal oPai As Control)
            For Each oControle As Control In oPai.Controls
                ' Checked before TextBoxBase so the project's text controls are cleared through
                ' their Text.
                If TypeOf oControle Is IprBaseText Then
                    oControle.Text = ""
                ElseIf TypeOf oControle Is TextBoxBase Then
                    oControle.Text = ""
                ElseIf TypeOf oControle Is ComboBox Then
                    ' A combo's choice is cleared by index -1.
                    CType(oControle, ComboBox).SelectedIndex = -1
                Else
                    ' Anything else is searched as a container, so panels and tab pages are
                    ' walked; controls that are none of these stay unchanged.
                    LimpaControles(oControle)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Runs the Localizar button: BotaoLocalizarValida, then, unless it set bCancelaEnvio,
        ''' BotaoLocalizarEnvia; then the criteria bar collapses, unless the user's preference keeps it open.
        ''' </summary>
        Public Sub ExecutaBotaoLocalizar()
            Dim oArgs As New BotaoLocalizarValidaEventArgs
            ' The screen may refuse the search through bCancelaEnvio.
            RaiseEvent BotaoLocalizarValida(Me, oArgs)
            If oArgs.bCancelaEnvio Then Exit Sub
            RaiseEvent BotaoLocalizarEnvia(Me, EventArgs.Empty)
            ' Collapses only when open, with a main window present and its preference not set;
            ' without a main window it never collapses.
            If Not mbRecolhido AndAlso FunGen.getMDI IsNot Nothing AndAlso Not FunGen.getMDI.objPref.getConfig.NaoAutoOcultarPainelCriterios Then btnRecolher_Click(btnRecolher, EventArgs.Empty)
        End Sub

        Private Sub btnLocalizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLocalizar.Click
            Try
                ' Errors are reported through FunGen.TrataErro.
                ExecutaBotaoLocalizar()
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub btnLimpar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLimpar.Click
            Try
                Dim oArgs As New BotaoLimparClickEventArgs
                ' The screen may skip the automatic clearing through bCancelaLimpezaAutomatica.
                RaiseEvent BotaoLimparClick(Me, oArgs)
                If oArgs.bCancelaLimpezaAutomatica Then Exit Sub
                LimpaCriterios()
                ' ListClear also empties InfoStatus and raises ListCleared.
                ListClear()
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Collapses the criteria bar to a strip showing BarraCriteriosInfoMsg over the criteria, or opens it
        ''' again. The criteria keep their own Visible, which the screens read when they search.
        ''' </summary>
        Private Sub btnRecolher_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecolher.Click
            Try
                ' Toggled first; the label, height and caption all follow the new state.
                mbRecolhido = Not mbRecolhido
                lblInfoMsg.Visible = mbRecolhido
                ' Collapsed height is the Recolher button plus both margins plus 4: 23 + 6 + 4 =
                ' 33 with a margin of 3. The resize relays the buttons through ArrumaBotoes.
                pnlCriterios.Height = If(mbRecolhido, btnRecolher.Height + 2 * miMargemVertical + 4, miAlturaCriterios)
                ' The caption names the action the next click will take.
                btnRecolher.Text = If(mbRecolhido, "Expandir", "Recolher")
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub
#End Region

#Region " Botões laterais, rodapé e menu "
        ''' <summary>
        ''' Called by CTrataMenu for each item that generates a button: the button takes the item's
        ''' Nome, caption and height, and follows the item's changes.
        ''' </summary>
        Friend Sub NovoBotao(ByVal oItemMenu As ItemMenu)
            Dim oBotao As New Button
            ' The Name is the item's Nome, which RemoveBotao looks up and ProcessaItemMenu
            ' receives.
            oBotao.Name = oItemMenu.Nome
            oBotao.Tag = oItemMenu
            ' The back reference lets AtualizarTituloBotao find the button from its item.
            oItemMenu.oBotao = oBotao
            AddHandler oBotao.Click, AddressOf BotaoItem_Click
            ' Changes to the item refresh its button through ItemDoBotaoModificado.
            AddHandler oItemMenu.PropriedadeModificada, AddressOf ItemDoBotaoModificado
            ' Added to pnlBotoes, not to this control, so OnControlAdded does not move it to the
            ' criteria bar.
            pnlBotoes.Controls.Add(oBotao)
            moBotoesItens.Add(oBotao)
            ' Sets caption, height, state and tooltip, then places it with ArrumaBotoes.
            AtualizarTituloBotao(oItemMenu)
        End Sub

        Friend Sub AtualizarTituloBotao(ByVal oItemMenu As ItemMenu)
            Dim oBotao As Button = oItemMenu.oBotao
            If oBotao Is Nothing Then Exit Sub
            ' Only "<br>" and "<BR>" become line breaks: "Novo<br>item" shows two lines, while
            ' "<Br>" stays as text.
            oBotao.Text = oItemMenu.TituloBotao.Replace("<br>", vbCrLf).Replace("<BR>", vbCrLf)
            oBotao.Height = oItemMenu.AlturaBotao
            ' Enabled needs both the item's own Enabled and its permission.
            oBotao.Enabled = oItemMenu.Enabled And oItemMenu.PossuiPermissao
            ' The item decides its visibility given the list's read-only state.
            oBotao.Visible = oItemMenu.Disponivel(mbReadOnly)
            ttpDica.SetToolTip(oBotao, oItemMenu.ToolTip)
            ' Every button refresh relays all side buttons, since heights and visibility may have
            ' changed.
            ArrumaBotoes()
        End Sub

        Private Sub ItemDoBotaoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs)
            AtualizarTituloBotao(CType(sender, ItemMenu))
        End Sub

        Private Sub moTrataMenu_RemoveBotao(ByRef sToolName As String) Handles moTrataMenu.RemoveBotao
            ' Copied because a lambda cannot use a ByRef parameter.
            Dim sNome As String = sToolName
            ' Matched by exact Name; a name with no button does nothing.
            Dim oBotao As Button = moBotoesItens.Find(Function(b) b.Name = sNome)
            If oBotao Is Nothing Then Exit Sub
            ' The handler is detached and the back reference cleared, so the item no longer
            ' updates a disposed button.
            RemoveHandler CType(oBotao.Tag, ItemMenu).PropriedadeModificada, AddressOf ItemDoBotaoModificado
            CType(oBotao.Tag, ItemMenu).oBotao = Nothing
            moBotoesItens.Remove(oBotao)
            pnlBotoes.Controls.Remove(oBotao)
            oBotao.Dispose()
        End Sub

        Private Sub moTrataMenu_RefreshBotoesLaterais() Handles moTrataMenu.RefreshBotoesLaterais
            ' CTrataMenu asks for a relayout, e.g. after item visibility changes.
            ArrumaBotoes()
        End Sub

        ''' <summary>
        ''' A button whose item has sub-items opens them as a menu under it; any other raises the
        ''' item's click.
        ''' </summary>
        Private Sub BotaoItem_Click(ByVal sender As Object, ByVal e As EventArgs)
            Try
                Dim oBotao As Button = CType(sender, Button)
                ' The item's sub-items open as a menu under the button (y = button height); ""
                ' means it has none and the item runs.
                Dim sNome As String = moTrataMenu.SetaSubMenuBotao(mnuBotao, oBotao, 0, oBotao.Height)
                If sNome = "" Then ProcessaItemMenu(oBotao.Name)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub mnuBotao_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles mnuBotao.Closed
            Try
                ' Lets CTrataMenu undo what SetaSubMenuBotao set up, given the name of the button
                ' that opened the menu.
                If mnuBotao.SourceControl IsNot Nothing Then moTrataMenu.ResetaSubMenuBotao(mnuBotao, mnuBotao.SourceControl.Name)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub BotaoRodape_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImprimirRodape.Click, btnMaisRodape.Click
            Try
                ' NomeEquivalente maps the footer button to its menu item, so footer, menu and
                ' side buttons share one path.
                ProcessaItemMenu(moTrataMenu.NomeEquivalente(CType(sender, Control).Name))
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub moTrataMenu_ItemMenuClicado(ByVal sToolName As String) Handles moTrataMenu.ItemMenuClicado
            ' Context menu clicks come through CTrataMenu to the same path.
            ProcessaItemMenu(sToolName)
        End Sub

        Private Sub moTrataMenu_HabilitaItensMenuLista() Handles moTrataMenu.HabilitaItensMenuLista
            ' CTrataMenu's request is passed to the screen.
            RaiseEvent HabilitaItensMenuLista(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' The screen enables its items each time the context menu is about to open.
        ''' </summary>
        Private Sub dgvLista_ContextMenuStripChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvLista.ContextMenuStripChanged
            If dgvLista.ContextMenuStrip IsNot Nothing Then
                ' Removing first keeps one handler when the same menu is set again.
                RemoveHandler dgvLista.ContextMenuStrip.Opening, AddressOf MenuContexto_Opening
                AddHandler dgvLista.ContextMenuStrip.Opening, AddressOf MenuContexto_Opening
            End If
        End Sub

        Private Sub MenuContexto_Opening(ByVal sender As Object, ByVal e As CancelEventArgs)
            Try
                ' Raised before the menu shows, so the screen can enable its items for the current
                ' selection.
                RaiseEvent HabilitaItensMenuLista(Me, EventArgs.Empty)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' A menu item, item button or footer button was clicked: the list's own items do their
        ''' work, and every click is passed to the screen as ItemMenuClicado.
        ''' </summary>
        Private Sub ProcessaItemMenu(ByVal sNome As String)
            Try
                ' Only these names act inside the list; every other name just reaches the screen
                ' below.
                Select Case sNome
                    Case "mnuPRLObjMais"
                        RaiseEvent BotaoMaisClick(Me, EventArgs.Empty)
                    Case "mnuPRLObjImprimir"
                        Imprimir(False)
                    Case "mnuPRLObjVisualizarImpressaoSelecao"
                        Imprimir(True)
                    Case "mnuPRLObjCopiarTexto", "mnuPRLObjCopiarPlanilha"
                        ' "Copiar texto" copies without headers, "Copiar planilha" always with
                        ' them.
                        dgvLista.ClipboardCopyMode = If(sNome = "mnuPRLObjCopiarTexto", DataGridViewClipboardCopyMode.EnableWithoutHeaderText, DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText)
                        ' With no cell selected nothing is copied and the clipboard keeps what it
                        ' had.
                        If dgvLista.GetCellCount(DataGridViewElementStates.Selected) > 0 Then Clipboard.SetDataObject(dgvLista.GetClipboardContent)
                    Case "mnuPRLObjSelParteLinha"
                        ' Flips between whole-row and cell selection; in cell selection
                        ' LinhaSelecionada finds no row.
                        dgvLista.SelectionMode = If(dgvLista.SelectionMode = DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
                    Case "mnuPRLObjColAutoSize"
                        AjustaTamanhoColunas()
                    Case "mnuPRLObjProcuraLista"
                        Dim frmPesquisa As New prDataGridPesquisa(Me, dgvLista.Columns)
                        ' Shown non-modal and owned by the form, so the search form stays over it.
                        frmPesquisa.Show(ParentForm)
                    Case "mnuPRLObjLocalizar"
                        ExecutaBotaoLocalizar()
                    Case "mnuPRLObjTotalizacao"
                        ' Flips the value each click.
                        TotalizacaoAtiva = Not TotalizacaoAtiva
                End Select
                ' Every click reaches the screen, also for items the list handled above; an
                ' exception in those actions skips this.
                RaiseEvent ItemMenuClicado(Me, New ItemMenuClicadoEventArgs(sNome))
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Prints the list through PrintControls, with the screen's title and the criteria text,
        ''' unless an AntesDeImprimirLista handler sets CancelaImpressao. Preview follows the
        ''' user's preference (always previewed outside the main window).
        ''' </summary>
        Private Sub Imprimir(ByVal bSomenteSelecionados As Boolean)
            ' Reset first, so a cancel from an earlier print does not carry over.
            CancelaImpressao = False
            RaiseEvent AntesDeImprimirLista(Me, EventArgs.Empty)
            If CancelaImpressao Then Exit Sub
            ' Without a main window the print is always previewed.
            Dim bPreview As Boolean = FunGen.getMDI Is Nothing OrElse FunGen.getMDI.objPref.getConfig.ImpPreview
            ' The title is the form's caption, or empty outside a form.
            Dim sTitulo As String = If(ParentForm Is Nothing, "", ParentForm.Text)
            ' The criteria text, orientation, selection choice and counter text go to
            ' PrintControls.
            Call New PrintControls().ImprimirDataGridView(dgvLista, sTitulo, msInfoMsg, bPreview, OrientacaoImpressao, bSomenteSelecionados, True, lblContador.Text)
            ' Not raised when the print was cancelled, because of the Exit Sub above.
            RaiseEvent DepoisDeImprimirLista(Me, EventArgs.Empty)
        End Sub

        Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
            Try
                Dim oArgs As New BotaoOkClickEventArgs
                RaiseEvent BotaoOkClick(Me, oArgs)
                ' OK closes with DialogResult.OK unless the screen kept the form open.
                If Not oArgs.bCancelaUnloadAutomatico Then FechaForm(DialogResult.OK)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
            Try
                Dim oArgs As New BotaoCancelarClickEventArgs
                RaiseEvent BotaoCancelarClick(Me, oArgs)
                ' Cancelar closes with DialogResult.Cancel unless the screen kept the form open.
                If Not oArgs.bCancelaUnloadAutomatico Then FechaForm(DialogResult.Cancel)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFechar.Click
            Try
                Dim oArgs As New BotaoFecharClickEventArgs
                RaiseEvent BotaoFecharClick(Me, oArgs)
                ' Fechar also closes with DialogResult.Cancel.
                If Not oArgs.bCancelaUnloadAutomatico Then FechaForm(DialogResult.Cancel)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub btnAjuda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAjuda.Click
            Try
                ' Ajuda shows FunGen's permission information for the parent form.
                FunGen.MostraInfoPermissoes(ParentForm)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub FechaForm(ByVal iResultado As DialogResult)
            ' FindForm returns the top form, so the whole window closes; outside a form nothing
            ' happens.
            Dim frm As Form = FindForm()
            If frm Is Nothing Then Exit Sub
            frm.DialogResult = iResultado
            ' Setting DialogResult already ends a modal form; only a non-modal one needs Close.
            If Not frm.Modal Then frm.Close()
        End Sub

        Private Sub AtualizaContador()
            ' Counts every grid row, so rows from ItemValue count too.
            Dim n As Integer = dgvLista.RowCount
            ' E.g. 1 gives "1 item listado" and 0 gives "0 itens listados".
            lblContador.Text = n & " " & If(n = 1, msContadorSingular, msContadorPlural)
        End Sub

        ''' <summary>
        ''' Places the side buttons from the top: Localizar, Limpar and Recolher, then the item
        ''' buttons (level with the grid when BotoesAlinharAoTopoDoGrid), and from the bottom OK
        ''' and Cancelar in a dialog, else Fechar and Ajuda.
        ''' </summary>
        Private Sub ArrumaBotoes()
            ' Skipped until the constructor ends, since property setters call it before the
            ' controls are ready.
            If Not mbConstruido Then Exit Sub
            ' The enum's numeric value is the width in pixels.
            Dim iLargura As Integer = CInt(miLargura)
            pnlBotoes.Width = iLargura + 2 * miMargemLateral
            Dim y As Integer = miMargemVertical
            For Each oBotao As Button In New Button() {btnLocalizar, btnLimpar, btnRecolher}
                ' Shown only while the bar is active and not hidden through the Tag; hidden
                ' buttons take no space.
                oBotao.Visible = mbCriteriosAtiva AndAlso oBotao.Tag Is Nothing
                If oBotao.Visible Then
                    oBotao.SetBounds(miMargemLateral, y, iLargura, 23)
                    ' Fixed height of 23: with a margin of 3 and all three shown, y goes 3, 29, 55
                    ' and ends at 81.
                    y += 23 + miMargemVertical
                End If
            Next
            ' With the bar 80 high, y becomes max(81, 83) = 83; collapsed to 33 it stays 81.
            If mbAlinharAoTopo AndAlso mbCriteriosAtiva Then y = Math.Max(y, pnlCriterios.Height + miMargemVertical)
            For Each oBotao As Button In moBotoesItens
                ' Invisible item buttons are skipped and leave no gap.
                If oBotao.Visible Then
                    oBotao.SetBounds(miMargemLateral, y, iLargura, oBotao.Height)
                    y += oBotao.Height + miMargemVertical
                End If
            Next
            btnOk.Visible = mbDialogo
            btnCancelar.Visible = mbDialogo
            btnFechar.Visible = Not mbDialogo AndAlso mbFecharAjuda
            btnAjuda.Visible = Not mbDialogo AndAlso mbFecharAjuda
            ' The bottom group stacks upward from the panel's bottom edge.
            y = pnlBotoes.Height - miMargemVertical
            ' The first placed sits lowest: Ajuda under Fechar, Cancelar under OK. With height 400
            ' and margin 3, Ajuda is at 374, Fechar at 348.
            For Each oBotao As Button In New Button() {btnAjuda, btnFechar, btnCancelar, btnOk}
                If oBotao.Visible Then
                    y -= 23
                    oBotao.SetBounds(miMargemLateral, y, iLargura, 23)
                    ' Anchored to the bottom, they stay there on resize without a relayout.
                    oBotao.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
                    y -= miMargemVertical
                End If
            Next
        End Sub
#End Region

#Region " Permissões "
        ''' <summary>
        ''' The list's permissions are those of its menu items, which Ajuda › Autorizações lists. A
        ''' permission refused to the whole list makes it read-only.
        ''' </summary>
        Public Sub SetaPermissao(ByVal permissoes As NorteNix.Servidor.Permissoes.Permissao) Implements IprControleComPermissao.SetaPermissao
            ' Only a refusal sets read-only; Nothing or an authorized permission leaves it as it
            ' is.
            If permissoes IsNot Nothing AndAlso Not permissoes.Autorizado() Then Me.ReadOnly = True
        End Sub

        Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
            ' The text comes from CTrataMenu's items.
            Return moTrataMenu.InfoPermissao()
        End Function
#End Region

#Region " Ciclo de vida "
        ''' <summary>
        ''' The list takes the size it is given, so a screen that sizes itself to its contents
        ''' (AutoSize) keeps the size it was designed with.
        ''' </summary>
        Public Overrides Function GetPreferredSize(ByVal proposedSize As Size) As Size
            ' Ignores proposedSize and always answers the current size.
            Return Size
        End Function

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            Try
                ' At design time or outside a form, no default button and no menus are set up.
                If FunGen.DesignMode() OrElse ParentForm Is Nothing Then Exit Sub
                ' Enter on the form then runs Localizar.
                If mbLocalizarDefault AndAlso btnLocalizar.Visible Then ParentForm.AcceptButton = btnLocalizar
                ArrumaBotoes()
                ' The menus are set up once the form loads, after the buttons are placed.
                moTrataMenu.InicializarMenus()
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Protected Overrides Sub OnHandleDestroyed(ByVal e As EventArgs)
            Try
                ' An error in Finalizar is reported, and the base is still called after it.
                moTrataMenu.Finalizar()
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
            MyBase.OnHandleDestroyed(e)
        End Sub
#End Region

    End Class
End Namespace
