Imports System
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports System.ComponentModel
Imports SELTETOR.VeiVeiculoSoapWS
Imports SELTETOR.CdvComponenteSoapWS

''' <summary>
''' No Description here, so only the number 0 or 1 tells NFe and NFCe apart.
''' </summary>
Public Enum TipoNotaEnum
    NFe = 0
    NFCe = 1
End Enum

Public Enum tpIndDesmontada
    <Description("N")> _
    Montada = 0

    <Description("S")> _
    Desmontada = 1

    <Description("T")> _
    Todos = 2
    <Description("S")> Desmontado = Desmontada
End Enum

''' <summary>
''' No member is 4, so casting 4 yields an unnamed value. Sucata and Sucata_Veicular_Moto are the
''' ConjChassi value 5.
''' </summary>
Public Enum tpAbaEstoqueEntradaPorSucata
    <Description("Conj. Chassi/Monobloco")> ConjChassiMonobloco = 0
    <Description("Motor")> Motor = 1
    <Description("Demais Conjuntos")> DemaisConjuntos = 2
    <Description("Demais Componentes")> DemaisComponentes = 3
    <Description("Conj. Chassi")> ConjChassi = 5
    <Description("Conj. Chassi/Monobloco")> Chassi = ConjChassiMonobloco
    <Description("Conj. Chassi/Monobloco")> ChassiMonobloco = ConjChassiMonobloco
    <Description("Conj. Chassi")> Sucata = ConjChassi
    <Description("Conj. Chassi")> Sucata_Veicular_Moto = ConjChassi
End Enum
''' <summary>
''' Todas is 0 and "T", so a zeroed value means all labels, not one status.
''' </summary>
Public Enum tpCodSitEtiqueta
    <Description("T")> _
                Todas = 0
    <Description("S")> _
                Emitida = 1
    <Description("N")> _
        NaoEmitida = 2
    <Description("T")> TODOS = Todas
    <Description("N")> tpPendente = NaoEmitida
    <Description("N")> Impressao = NaoEmitida

End Enum
Public Enum tpCodEstoque
    <Description("Codigo Estoque")> _
        CodEstoque = 1
    <Description("Intervalo Estoque")> _
        IntervaloEstoque = 2
    <Description("Codigo Estoque")> Sequencial = CodEstoque
    <Description("Codigo Estoque")> tpSequencial = CodEstoque
    <Description("Intervalo Estoque")> SequencialCdv = IntervaloEstoque
    <Description("Intervalo Estoque")> tpSeqDe = IntervaloEstoque
End Enum
Public Enum tpAvaliacaoEstoque
    AvaliacaoRT = 1
    Recondicionar = 2
    Validacao = AvaliacaoRT
End Enum
Public Enum tpDesmonteEstoque
    DesmonteCompleto = 0
    DesmonteDiversos = 1
    DesmonteFilhos = 2
End Enum
''' <summary>
''' Estoque and NaoAcoplado are the value 0, so they compare equal to Desacoplada.
''' </summary>
Public Enum tpIndAcoplada
    <Description("N")> _
    Desacoplada = 0

    <Description("S")> _
    Acoplada = 1

    <Description("T")> _
    Todos = 2
    <Description("N")> NaoAcoplado = Desacoplada
    <Description("N")> Estoque = Desacoplada
    <Description("S")> Derivado = Acoplada
End Enum
''' <summary>
''' ND is 0, the default ValorTotalPorIndicador uses for this argument.
''' </summary>
Public Enum tpCodSitPecaEstoque
    <Description("Não Definido")> _
        ND = 0

    <Description("Aceito")> _
    Aceito = 1

    <Description("Não Aceito")> _
    NaoAceito = 2

    <Description("Inservível")> _
    Inservivel = 3
    <Description("Aceito")> tpLiberado = Aceito
    <Description("Não Aceito")> NaoAceita = NaoAceito
    <Description("Não Aceito")> tpReprovado = NaoAceito
End Enum
''' <summary>
''' Codigos de vidro com restrição de nova venda.
''' </summary>
''' <remarks></remarks>
Public Enum codVidroRestricao
    ''' <summary>
    ''' Members are compared by number, so these exact values must be kept.
    ''' </summary>
    paraBrisa = 319
    vidro = 473
    vidroTraseiro = 474
End Enum
