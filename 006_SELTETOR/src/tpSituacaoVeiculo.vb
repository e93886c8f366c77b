' Vehicle status codes with display text; Baixado is 3 implicitly, and no member is 1.
Imports System.ComponentModel

Public Enum tpSituacaoVeiculo

    <Description("Não Definida")> ND = 0
    <Description("Em Circulação")> Circulacao = 2
    <Description("Baixado")> Baixado
    <Description("Estrangeiro em Pesquisa")> EstrangeiroEmPesquisa = 4

End Enum
