Imports System.ComponentModel
Imports SELTETOR.VeiVeiculoSoapWS

Public Enum tpAtividadeCredenciado

    <Description("Desmanche")> _
   Desmanche = 1

    <Description("Comércio")> _
    Comercio = 2

    <Description("Reciclador")> _
    Reciclador = 3

End Enum

Public Enum tpCredenciado

    <Description("CDV")> _
    CDV = 24

End Enum

''' <summary>
''' Same values as tpNotaFiscal: this enum holds display text, and that one holds the one-letter
''' code. Keep the two in step.
''' </summary>
Public Enum tpNotaFiscal_text

    <Description("Entrada")> _
       Entrada = 1

    <Description("Saída")> _
    Saida = 2

End Enum

Public Enum tpNotaFiscal

    <Description("E")> _
    Entrada = 1

    <Description("S")> _
    Saida = 2

End Enum

''' <summary>
''' Pairs value for value with tpNotaFiscalOperacao, which holds the one-letter codes.
''' </summary>
Public Enum tpNotaFiscalOperacao_text

    <Description("Compra")> _
     Compra = 1

    <Description("Venda")> _
    Venda = 2

    <Description("Transferência")> _
    Transferencia = 3

    <Description("Envio Conserto")> _
    EnvioConserto = 4

    <Description("Recusa")> _
    Recusa = 5

    <Description("Devolução")> _
    Devolucao = 6

    <Description("Retorno Conserto")> _
    RetornoConserto = 7

End Enum

Public Enum tpNotaFiscalOperacao

    <Description("C")> _
     Compra = 1

    <Description("V")> _
    Venda = 2

    <Description("T")> _
    Transferencia = 3

    ''' <summary>
    ''' "E" here is EnvioConserto. In tpNotaFiscal the same letter means Entrada.
    ''' </summary>
    <Description("E")> _
    EnvioConserto = 4

    ''' <summary>
    ''' Recusa uses "U" because "R" belongs to RetornoConserto.
    ''' </summary>
    <Description("U")> _
    Recusa = 5

    <Description("D")> _
    Devolucao = 6

    <Description("R")> _
    RetornoConserto = 7

End Enum
Public Enum tpAlteracaoCredenciado

    <Description("Data Bloqueio")> _
        DtBloqueio = 1

    <Description("Exige Placa")> _
    ExigePlaca = 2

    <Description("Exige Certidão")> _
    ExigeCertidao = 3

End Enum

Public Enum tpDataBloqueio

    <Description("N")> _
    porNota = 0

    <Description("C")> _
    porCadastro = 1

    ''' <summary>
    ''' porCadastro and porResolucao242 share the code "C", so a code cannot be mapped back to a
    ''' single value.
    ''' </summary>
    <Description("C")> _
    porResolucao242 = 2

End Enum

Public Enum tpIndSimNao


    <Description("N")> _
    Nao = 0

    <Description("S")> _
    Sim = 1

    <Description("T")> _
    Todos = 2

End Enum

''' <summary>
''' The order differs from tpIndSimNao: "S" is 2 here but 1 there, so the values are not
''' interchangeable.
''' </summary>
Public Enum tpIntegrado

    <Description("N")> _
   Nao = 0

    <Description("A")> _
    Andamento = 1

    <Description("S")> _
    Sim = 2

End Enum

Public Enum tpAcaoTela

    <Description("Inclusao")> _
    Inclusao = 1

    <Description("Edicao")> _
    Edicao = 2

    <Description("Detalhes")> _
    Detalhes = 3

End Enum

Public Enum tpEntradaNotaFiscal

    <Description("C")> _
     Compra = 1

    <Description("R")> _
    Retorno = 2

End Enum

Public Enum tpLiberacaoManual

    <Description("Entrada > 30")> _
    entrada30 = 1

    <Description("Venda Credenciado")> _
    vendaCredenciado = 2

    <Description("Entrada Duplicado+1")> _
    entradaDuplicado = 3

    <Description("Entrada Restrição")> _
    entradaRestricao = 4

    <Description("Bloqueio Venda NFe")> _
    bloqueioVendaNfe = 5

    <Description("Liberação Motor - Renajud")> _
    liberaMotorRenajud = 6

    <Description("Sem limite por placa")> _
    semLimitePorPlaca = 7

End Enum

Public Enum tpEntradaEstoque

    <Description("Inservível")> _
    Inservivel = 0

    <Description("Sucata")> _
    Sucata = 1

    <Description("Componente")> _
    Componente = 2

End Enum

''' <summary>
''' ND is 0, so a variable that was never set reads as Não Definido.
''' </summary>
Public Enum tpColunasEstoqueInicial

    <Description("Não Definido")> _
    ND = 0

    <Description("Simples")> _
    Simples = 1

    <Description("Extendida")> _
    Extendida = 2

End Enum
