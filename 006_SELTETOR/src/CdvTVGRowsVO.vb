' Types for a tree-style grid of nota fiscal items: column positions, cell, column and combo
' styles, tree icons, per-cell state and the row contract. ICdvTVGRow ties each row to a parent
' row, a list of child rows and a componenteHierarquicoVO, and keeps one ValorCelula per cell.
' Rows also carry per-column error text and a focus call, and ValorTotalPorIndicador returns a
' total chosen by acoplada indicator, piece situation and a stock flag.
Imports System.ComponentModel
Imports SELTETOR.CdvComponenteSoapWS

Public Enum TVGRowStyle
    <Description("CheckBox")> _
CheckBox = 0
    <Description("Text")> _
     Text = 1
End Enum

''' <summary>
''' Column positions 0 to 10. PrimeiroValor shares 1 with Opcao, so both name the same column. Only
''' Placa through Componente (2 to 7) share numbers with TVGColumnStyle; Quantidade is 8 here and 10
''' there.
''' </summary>
Public Enum TVGColunaItemNF
    Selecao = 0
    Opcao = 1
    Placa = 2
    TpVeiculo = 3
    Marca = 4
    Modelo = 5
    Ano = 6
    Componente = 7
    Quantidade = 8
    Generico = 9
    PrimeiroValor = 1
    DtInclusao = 10
End Enum
''' <summary>
''' State of one cell. A zeroed ValorCelula holds Desacoplada (0), ND (0), quantity 0, column 0 and
''' EstoqueSalvo False.
''' </summary>
Public Structure ValorCelula
    Dim IndAcoplada As tpIndAcoplada
    Dim CodSitPecaEstoque As tpCodSitPecaEstoque
    Dim QtdSelecionada As Integer
    Dim Coluna As Integer
    Dim EstoqueSalvo As Boolean
End Structure
''' <summary>
''' Label and numeric value of one radio option.
''' </summary>
Public Structure TVGRadioValues
    Dim Label As String
    Dim Value As Int32
End Structure

''' <summary>
''' Combined glyphs follow the positions 4 to 6: each Plus form is its position plus 3 (Top 4 gives
''' PlusTop 7) and each Minus form is its position plus 6 (Bottom 6 gives MinusBottom 12).
''' </summary>
Public Enum TVGIconType
    <Description("")> _
None = 0
    <Description("Plus")> _
    Plus = 1
    <Description("Minus")> _
    Minus = 2
    <Description("Flat")> _
    Flat = 3
    <Description("Top")> _
    Top = 4
    <Description("Branch")> _
    Branch = 5
    <Description("Bottom")> _
    Bottom = 6
    <Description("PlusTop")> _
    PlusTop = 7
    <Description("PlusBranch")> _
    PlusBranch = 8
    <Description("PlusBottom")> _
    PlusBottom = 9
    <Description("MinusTop")> _
    MinusTop = 10
    <Description("MinusBranch")> _
    MinusBranch = 11
    <Description("MinusBottom")> _
    MinusBottom = 12
End Enum
''' <summary>
''' No member is 0, so a zeroed TVGCellType names no cell type.
''' </summary>
Public Enum TVGCellType
    <Description("PlacaCell")> _
                            PlacaCell = 1
    <Description("ComboCell")> _
                            ComboCell = 2
    <Description("TreeViewCell")> _
                            TreeViewCell = 3
    <Description("CheckBoxCell")> _
                            CheckBoxCell = 4
    <Description("ValueBoxCell")> _
                            ValueBoxCell = 5
End Enum

Public Enum TVGColumnStyle
    <Description("ND")> _
    ND = 0
    <Description("Treeview")> _
    TreeView = 1
    <Description("Placa")> _
    Placa = 2
    <Description("Tipo de Veículo")> _
    TipoVeiculo = 3
    <Description("Marca")> _
    Marca = 4
    <Description("Modelo")> _
    Modelo = 5
    <Description("Ano")> _
    Ano = 6
    <Description("Componente")> _
    Componente = 7
    <Description("Line Selection")> _
    LineSelection = 8
    <Description("Selection - RadioButton")> _
    SelRadio = 9
    <Description("Quantidade")> _
    Quantidade = 10
    <Description("Combo")> _
    Combo = 11
    <Description("Label")> _
    Label = 12
    <Description("Data Inclusão")> _
    DtInclusao = 13
End Enum

''' <summary>
''' For TipoVeiculo through Componente these values are TVGColumnStyle minus 2, e.g. column style
''' Marca 4 gives combo Marca 2.
''' </summary>
Public Enum TVGComboStyle
    <Description("")> _
None = 0
    <Description("Tipo de Veículo")> _
    TipoVeiculo = 1
    <Description("Marca")> _
   Marca = 2
    <Description("Modelo")> _
    Modelo = 3
    <Description("Ano")> _
    Ano = 4
    <Description("Componente")> _
    Componente = 5
End Enum
Public Enum TVGTipoQuantidade
    <Description("CheckBox")> _
    CheckBox = 1
    <Description("TextBox")> _
    TextBox = 2
End Enum
''' <summary>
''' chkSucataComprada is the value 1 and so equals Sucata in any comparison.
''' </summary>
Public Enum TVGNFItensOpcao
    <Description("Sucata")> _
    Sucata = 1
    <Description("Componente")> _
    Componente = 2
    <Description("Código de barras")> _
    CodigoBarra = 3
    <Description("Importação")> _
    Importacao = 4
    <Description("Estrangeiro")> _
    Estrangeiro = 5
    <Description("Sucata")> chkSucataComprada = Sucata
End Enum

Public Interface ICdvTVGRow
    ReadOnly Property TipoEntradaEstoque() As tpEntradaEstoque
    ReadOnly Property LinhaPai() As ICdvTVGRow
    ReadOnly Property LinhasFilhas() As List(Of ICdvTVGRow)
    ReadOnly Property ComponenteED() As componenteHierarquicoVO
    ReadOnly Property Placa() As String
    ReadOnly Property Chassi() As String
    ReadOnly Property NroIntGrupoEstoque() As Int64
    ''' <summary>
    ''' Two totals are kept, the quantity currently selected and the quantity already saved, so
    ''' callers can compare them.
    ''' </summary>
    ReadOnly Property ValorTotalSelecionado() As Integer
    ReadOnly Property ValorTotalSalvo() As Integer
    ReadOnly Property Valores() As List(Of ValorCelula)
    ReadOnly Property DerivadaPrincipal() As Boolean
    ReadOnly Property ErroExiste() As Boolean
    ReadOnly Property ErroDescription() As String

    ''' <summary>
    ''' Errors are kept per column; leaving out the column uses 0, and ErroRemover with the same
    ''' column clears that entry.
    ''' </summary>
    Sub ErroAdicionar(ByVal sDescription As String, Optional ByVal iColunaErro As Int32 = 0)
    Sub ErroRemover(Optional ByVal iColunaErro As Int32 = 0)
    Sub ControleFocar(ByVal bFazerScroll As Boolean, Optional ByVal iColunaControle As Int32 = 0)
    ''' <summary>
    ''' With no arguments the total covers acoplada pieces of any situation (ND) and leaves stock
    ''' out.
    ''' </summary>
    Function ValorTotalPorIndicador(Optional ByVal IndAcoplada As tpIndAcoplada = tpIndAcoplada.Acoplada, _
                                Optional ByVal CodSitPecaEstoque As tpCodSitPecaEstoque = tpCodSitPecaEstoque.ND, _
                                Optional ByVal bLerEstoqueJunto As Boolean = False) As Integer
End Interface
