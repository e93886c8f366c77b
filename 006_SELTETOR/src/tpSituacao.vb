' Record status codes: base states 1 to 4 plus 5 and 6, with many alias names sharing the first
' three values.
Imports System.ComponentModel

Public Enum tpSituacao

    <Description("T")> Todos = 1
    <Description("A")> Ativos = 2
    ''' <summary>
    ''' Implicit increments make Inativos 3 and Excluidos 4.
    ''' </summary>
    <Description("I")> Inativos
    <Description("E")> Excluidos
    ''' <summary>
    ''' Each alias repeats its target's letter, so any name .NET resolves gives the same
    ''' Description.
    ''' </summary>
    <Description("T")> TODAS = Todos
    <Description("T")> tsBoth = Todos
    <Description("T")> NaoDefinido = Todos
    <Description("A")> Ativo = Ativos
    <Description("A")> tpAtivo = Ativos
    <Description("A")> Ativado = Ativos
    <Description("A")> Sel_Ativo = Ativos
    <Description("A")> _Vigente = Ativos
    <Description("I")> Inativo = Inativos
    <Description("I")> Inativo_INFRAERO = Inativos
    <Description("C")> Cadastrada = 5
    <Description("O")> Obsoleto = 6
    ' Only picks frmNotaFiscalEntradaLista's selection-mode constructor (004).
    ListaSelecao = 7

End Enum
