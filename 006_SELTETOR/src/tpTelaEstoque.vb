''' <summary>
''' Screen that registers a stock entry (estoqueEntradaED.tpTelaCadastro). 3 is the purchase
''' invoice screen, the value RelAvaliacaoED sends for an invoice that is not linked.
''' </summary>
Public Enum tpTelaEstoque
    NotaFiscalEntrada = 3
End Enum
