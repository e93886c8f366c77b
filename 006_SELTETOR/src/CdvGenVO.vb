' Enumerations for credenciado activity, nota fiscal type and operation, screen mode, manual
' release and stock entry. Most members carry a Description attribute that holds either a display
' label or a one-letter stored code. Pairs such as tpNotaFiscal_text and tpNotaFiscal give the
' same number a label in one enum and a letter in the other, so casting a value between them by
' number keeps its meaning. Each alias shares its primary member's value and repeats its
' Description, so a value yields the same text whichever name Enum.ToString picks among
' duplicates.
Imports System.ComponentModel
Imports SELTETOR.VeiVeiculoSoapWS

''' <summary>
''' Numbers 1 to 3 line up with Desmanche, Comercio and Reciclagem in codAtividadeGep.
''' </summary>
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
''' Labels for the same 1 and 2 that tpNotaFiscal maps to the letters E and S.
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

    ''' <summary>
    ''' Simples is the value 2, so it compares equal to Saida and is written as S; once stored, a
    ''' simples note cannot be told apart from a Saida.
    ''' </summary>
    <Description("S")> Simples = Saida
End Enum

''' <summary>
''' Numbers 1 to 8 and 11 to 18 match tpNotaFiscalOperacao, so casting an operation here finds its
''' label, e.g. Devolucao 6 gives "Devolução". 9 and 10 have no member here, and 19 to 25 exist only
''' in this enum.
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

    <Description("Envio Conserto")> Envio_Conserto = EnvioConserto
    <Description("Transferência")> Transferência = Transferencia
    <Description("Remessa Depósito")> Remessa_Deposito = 8
    <Description("Uso Produto")> UsoProduto = 11
    <Description("Refaturamento")> Refaturamento = 12
    <Description("Retorno Estoque")> RetornoEstoque = 13
    <Description("Componente Retornado Reforma Carroceria")> ComponeteRetornadoReformaCarroceira = 14
    <Description("Componente Utilizado na Reforma Carroceria")> ComponenteulizadoNaReformaCarroceria = 15
    <Description("Venda à Ordem")> VendaOrdem = 16
    <Description("Componente Venda Diversos")> ComponentVendaDiversos = 17
    <Description("Componente Enviado Reforma Carroceria")> ComponenteEnviadoReformaCarroceria = 18
    ' Labels of FrmDocOrigemLista and FrmItensNotaFiscalVinculada.
    <Description("Entrada")> Entrada = 19
    <Description("Saída")> Saida = 20
    <Description("Retorno")> Retorno = 21
    <Description("Estrangeira")> Estrangeira = 22
    <Description("CDV")> CDV = 23
    <Description("Urbem")> Urbem = 24
    <Description("Disponibilizada")> Disponibilizada = 25
End Enum

''' <summary>
''' Only members 1 to 7 carry a letter code, and the aliases repeat them, so Entrada, EntradaVeiculo
''' and Compra are all 1 and all "C".
''' </summary>
Public Enum tpNotaFiscalOperacao

    <Description("C")> _
     Compra = 1

    <Description("V")> _
    Venda = 2

    <Description("T")> _
    Transferencia = 3

    <Description("E")> _
    EnvioConserto = 4

    ''' <summary>
    ''' U keeps Recusa apart from RetornoConserto, whose code is R.
    ''' </summary>
    <Description("U")> _
    Recusa = 5

    <Description("D")> _
    Devolucao = 6

    <Description("R")> _
    RetornoConserto = 7

    <Description("C")> Entrada = Compra
    <Description("C")> EntradaVeiculo = Compra
    <Description("V")> Saida = Venda
    <Description("E")> Envio_Conserto = EnvioConserto
    <Description("R")> Retorno = RetornoConserto
    <Description("R")> NotaFiscalRetornoDeConserto = RetornoConserto
    ' Operations the screens name that this enum has no code for: they match no stored code.
    Remessa_Deposito = 8
    NotaFiscalRetornoDeConsignado = 9
    NotaFiscalRetornoDeGarantia = 10
    UsoProduto = 11
    Refaturamento = 12
    RetornoEstoque = 13
    ComponeteRetornadoReformaCarroceira = 14
    ComponenteulizadoNaReformaCarroceria = 15
    VendaOrdem = 16
    ComponentVendaDiversos = 17
    ComponenteEnviadoReformaCarroceria = 18
End Enum
Public Enum tpAlteracaoCredenciado

    <Description("Data Bloqueio")> _
        DtBloqueio = 1

    <Description("Exige Placa")> _
    ExigePlaca = 2

    <Description("Exige Certidão")> _
    ExigeCertidao = 3

    <Description("Data Bloqueio")> AlteraDataBloqueio = DtBloqueio
    <Description("Exige Placa")> AlteraDataPlaca = ExigePlaca
    <Description("Exige Certidão")> AlteraDataCertidao = ExigeCertidao
End Enum

''' <summary>
''' Starts at 0. porCadastro (1) and porResolucao242 (2) both carry "C", so a stored "C" alone
''' cannot choose between them.
''' </summary>
Public Enum tpDataBloqueio

    <Description("N")> _
    porNota = 0

    <Description("C")> _
    porCadastro = 1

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

    <Description("N")> Não = Nao
End Enum

''' <summary>
''' Ordered N = 0, A = 1, S = 2, so Andamento sits between not integrated and integrated; Manual and
''' Nao_Integrado are both 0.
''' </summary>
Public Enum tpIntegrado

    <Description("N")> _
   Nao = 0

    <Description("A")> _
    Andamento = 1

    <Description("S")> _
    Sim = 2

    <Description("N")> Manual = Nao
    <Description("N")> Nao_Integrado = Nao
End Enum

''' <summary>
''' Every alias resolves to 1, 2 or 3, so a Select Case on Inclusao, Edicao or Detalhes also matches
''' each alias of that mode.
''' </summary>
Public Enum tpAcaoTela

    <Description("Inclusao")> _
    Inclusao = 1

    <Description("Edicao")> _
    Edicao = 2

    <Description("Detalhes")> _
    Detalhes = 3

    ' Names the screens of 001-005 use for the same three modes.
    <Description("Inclusao")> Inclui = Inclusao
    <Description("Inclusao")> Incluir = Inclusao
    <Description("Inclusao")> Novo = Inclusao
    <Description("Inclusao")> Adicionar = Inclusao
    <Description("Inclusao")> tpInclusao = Inclusao
    <Description("Inclusao")> modInclusao = Inclusao
    <Description("Edicao")> Altera = Edicao
    <Description("Edicao")> Alterar = Edicao
    <Description("Edicao")> Alteracao = Edicao
    <Description("Edicao")> Alteração = Edicao
    <Description("Edicao")> Edita = Edicao
    <Description("Edicao")> Editar = Edicao
    <Description("Edicao")> cdvEditar = Edicao
    <Description("Edicao")> Atualizar = Edicao
    <Description("Edicao")> tpEdicao = Edicao
    <Description("Edicao")> tpAlterar = Edicao
    <Description("Edicao")> modEdicao = Edicao
    <Description("Detalhes")> Consulta = Detalhes
    <Description("Detalhes")> Consultar = Detalhes
    <Description("Detalhes")> tpConsultar = Detalhes
    <Description("Detalhes")> modConsulta = Detalhes
    <Description("Detalhes")> Detalhar = Detalhes
    <Description("Detalhes")> Detalhe = Detalhes
    <Description("Detalhes")> Exibir = Detalhes
    <Description("Detalhes")> Visualizar = Detalhes
    <Description("Detalhes")> Pesquisa = Detalhes
    ' 002 FrmPeca opens read-only under Excluir when its list passes Detalhes.
    <Description("Detalhes")> Excluir = Detalhes
    ' FrmNotaFiscalSaida's details view, which its list opens with Consultar.
    <Description("Detalhes")> Replica = Detalhes
End Enum

''' <summary>
''' Retorno here is 2 with "R", while tpNotaFiscalOperacao.Retorno is 7 with "R": the letters agree
''' but the numbers do not, so converting between them by number maps 2 to Venda.
''' </summary>
Public Enum tpEntradaNotaFiscal

    <Description("C")> _
     Compra = 1

    <Description("R")> _
    Retorno = 2

    <Description("C")> NOTAFISCALCOMPRA = Compra
    <Description("R")> Recebimento = Retorno
End Enum

''' <summary>
''' Descriptions here are display labels, not stored letters.
''' </summary>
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

''' <summary>
''' Inservivel is 0, so a zeroed field reads as Inservivel; ICdvTVGRow.TipoEntradaEstoque returns
''' this type.
''' </summary>
Public Enum tpEntradaEstoque

    <Description("Inservível")> _
    Inservivel = 0

    <Description("Sucata")> _
    Sucata = 1

    <Description("Componente")> _
    Componente = 2

End Enum

''' <summary>
''' ND is 0, so an unset value reads as Não Definido.
''' </summary>
Public Enum tpColunasEstoqueInicial

    <Description("Não Definido")> _
    ND = 0

    <Description("Simples")> _
    Simples = 1

    <Description("Extendida")> _
    Extendida = 2

End Enum

''' <summary>
''' GEP activities of a credenciado, as the codes CdvPropriedades.AtividadesGep holds.
''' </summary>
Public Enum enAtividadeGep
    BaixaADelegarRFV = 1
End Enum
