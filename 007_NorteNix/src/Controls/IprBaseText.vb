Option Strict Off

Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Controls
''' <summary>
''' Classes de comportamento básico para todos os Textos de "Windows e/ou Sistemas"
''' </summary>
Public Interface IprBaseText
    Inherits IprReadOnly

#Region "Interface Base"
    ''' <summary>
    ''' Implementers expose the caret position and selection length of their editor; setting them
    ''' together with SelectedText lets callers replace part of the text without touching the rest.
    ''' </summary>
    Property SelectionStart() As Integer
    Property SelectionLength() As Integer
    Property SelectedText() As String
    ''' <summary>
    ''' The type is the Windows Forms ContextMenuStrip, so any menu assigned here must be built from
    ''' ToolStrip items.
    ''' </summary>
    Property ContextMenuStrip() As ContextMenuStrip

    Sub SelectAll()

    ''' <summary>
    ''' This member is read-only, so callers can only test whether an undo is available and cannot
    ''' set it.
    ''' </summary>
    ReadOnly Property CanUndo() As Boolean
    ''' <summary>
    ''' This member is read-only and typed as IntPtr, so callers get a native handle back but cannot
    ''' replace it through this interface.
    ''' </summary>
    ReadOnly Property HandleTextBox() As IntPtr

#End Region

#Region "Interface Customizada"

    Property LabelText() As String
    ''' <summary>
    ''' HorizontalAlignment offers only Left, Right and Center.
    ''' </summary>
    Property LabelAlign() As HorizontalAlignment
    Property LeftControl() As Integer

#End Region

End Interface

''' <summary>
''' Enumeration que lista as formas de digitação no sistema.
''' </summary>
Public Enum TipoDigitacao
    ''' <summary>
    ''' Values are not contiguous: 2 and 13 to 22 are unused. A member added without an explicit
    ''' value takes the previous value plus one.
    ''' </summary>
    Numerico = 1
    Alfabetico = 3
    AlfabeticoEspaco = 4
    AlfabeticoAcentuado = 5
    QualquerCaracter = 6
    AlfabeticoNumeros = 7
    SomenteTabelaAceitos = 8
    AlfabeticoAcentuadoNumeros = 9
    AlfabeticoNumerosEspacoHifen = 10
    NumericoComDecimais = 11
    Mascarado = 12

    ''' <summary>
    ''' The explicit value is required here; left implicit, this member would become 13.
    ''' </summary>
    NomeDePessoa = 23

    ''' <summary>
    ''' Vehicle types start at 100; 103 is skipped, so VeiculoObservacao is 104.
    ''' </summary>
    VeiculoNroRENAVAM = 100
    VeiculoNroMotor = 101
    VeiculoNroCaixaCambio = 102
    VeiculoObservacao = 104
    VeiculoAnoFabricacao = 105
    VeiculoAnoModelo = 106
    VeiculoCilindradas = 107
    VeiculoPotencia = 108
    VeiculoMarca = 109
    VeiculoQtdEixos = 110
    VeiculoLotacao = 111
    VeiculoNroCRV = 112
    VeiculoProtocolo = 113
    VeiculoNroRTB = 114

    ''' <summary>
    ''' Every alias from here on holds the same underlying value as its target, so Alfa = TEXTO is
    ''' True, and code such as Select Case cannot tell them apart. Enum.ToString on a value shared
    ''' by several names does not promise which of those names it returns.
    ''' </summary>
    Alfa = QualquerCaracter
    Alfanumerico = QualquerCaracter
    ALFANUM = AlfabeticoNumeros
    Alfa_Numerico = AlfabeticoNumeros
    AlphaNumeric = AlfabeticoNumeros
    ''' <summary>
    ''' TextoSemEspaço takes value 7 (AlfabeticoNumeros), not 10 (AlfabeticoNumerosEspacoHifen).
    ''' </summary>
    TextoSemEspaço = AlfabeticoNumeros
    Placa_Veiculo = AlfabeticoNumeros
    CODMOVIMENTO = AlfabeticoNumeros
    ''' <summary>
    ''' The brackets are needed because INTEGER is a Visual Basic keyword. Callers still write
    ''' TipoDigitacao.INTEGER.
    ''' </summary>
    [INTEGER] = Numerico
    SOMENTE_NUMEROS = Numerico
    NUMERONOTAFISCAL = Numerico
    NumerosDecimais = NumericoComDecimais
    Financeiro = NumericoComDecimais
    Sem_Restricao = QualquerCaracter
    Livre = QualquerCaracter
    TEXTO = QualquerCaracter
    OBSERVACAO = QualquerCaracter
    ''' <summary>
    ''' SempreMaiusculo has value 6, the same as Livre, so the enum value alone does not carry any
    ''' uppercase rule.
    ''' </summary>
    SempreMaiusculo = QualquerCaracter
    Custom = QualquerCaracter
    Cb_Extenso = QualquerCaracter
    LetraNumeroUnderline = QualquerCaracter
    NumeroInteiro = Numerico
    OutrasMascaras = QualquerCaracter
    Nenhum = QualquerCaracter
    Nada = QualquerCaracter
    ' Names 003_MIVOVIA's designers use for the same members.
    Alfanumericos = QualquerCaracter
    AlfaNumerico_Ambos = AlfabeticoNumeros
    Ambos = AlfabeticoNumeros
    LetrasNumeros = AlfabeticoNumeros
    ''' <summary>
    ''' Letras_e_Numeros is 6 (QualquerCaracter), while Letras_Numeros and LetrasNumeros are 7.
    ''' </summary>
    Letras_e_Numeros = QualquerCaracter
    Letras_Numeros = AlfabeticoNumeros
    NumerosLetras = AlfabeticoNumeros
    TextoENumeros = AlfabeticoNumeros
    Alpha = AlfabeticoAcentuado
    Letras = QualquerCaracter
    ''' <summary>
    ''' INT32 and Numeros resolve to 6, not to Numerico (1).
    ''' </summary>
    INT32 = QualquerCaracter
    Inteiro = Numerico
    InteiroNaoNegativo = Numerico
    Inteiros = Numerico
    INTEIRO_POSITIVO = Numerico
    Numeros = QualquerCaracter
    Numeros_Inteiros = Numerico
    prLong = Numerico
    ChaveNFE = Numerico
    Telefone = Numerico
    tdNumeroTelefone = Numerico
    Valor = NumericoComDecimais
    Valores = QualquerCaracter
    ''' <summary>
    ''' Data and Mascara both resolve to 12, the value of Mascarado.
    ''' </summary>
    Data = Mascarado
    Mascara = Mascarado
    tdNomeAbreviado = QualquerCaracter
    CAIXA_ALTA = QualquerCaracter
    Caracteres = QualquerCaracter
    chr_Char = QualquerCaracter
    Combo = QualquerCaracter
    Enumerado = QualquerCaracter
    Exibicao = QualquerCaracter
    E_Mail = QualquerCaracter
    ''' <summary>
    ''' Visual Basic allows accented letters in identifiers, so this name is written exactly as it
    ''' appears here.
    ''' </summary>
    GeraÇão = QualquerCaracter
    Lista = QualquerCaracter
    Maiusculas = QualquerCaracter
    Normal = QualquerCaracter
    OUTROS = QualquerCaracter
    Pesquisa = QualquerCaracter
    prTexto = QualquerCaracter
    Qualquer_Caracter = QualquerCaracter
    SemTipo = QualquerCaracter
    ''' <summary>
    ''' The brackets escape the String keyword.
    ''' </summary>
    [String] = QualquerCaracter
    string_ = QualquerCaracter
    tdNormal = QualquerCaracter
    tdTexto = QualquerCaracter
    TD_NORMAL = QualquerCaracter
    Texto_Imutavel = QualquerCaracter
    texto_livre = QualquerCaracter
    Tipo_Combo_Editavel = QualquerCaracter
    Todas = QualquerCaracter
    Todos = QualquerCaracter
    VARCHAR = QualquerCaracter
    QualquerCaractere = QualquerCaracter
    String30 = QualquerCaracter
    feminino = QualquerCaracter
    CaracterAlfanumerico = QualquerCaracter
    ' Names 005_PRACDVRPT's designers use.
    NumerosInteiros = Numerico
    Maximo3 = AlfabeticoNumeros
    ' Names 001_PRACDVDEBUG's designers use.
    Placa = AlfabeticoNumeros
    ComboList = QualquerCaracter
End Enum
End Namespace
