Option Strict Off

Namespace Controls.Listas
''' <summary>
''' Values are widths, not positions; PRListVB6 falls between Pequeno and Medio.
''' </summary>
Public Enum enLarguraBotoesLaterais
    Pequeno = 75 'Usado no PRListViewVB6
    PRListVB6 = 88
    Medio = 100
    Grande = 125
    Extra = 150
    ' Names used by designers of other parts for the default width, 75.
    Padrao = Pequeno
    Normal = Pequeno
    Largura_Padrao = Pequeno
    fiOriginal = Pequeno
    Muito_Pequeno = Pequeno
    Larga = Pequeno
    LarguraMediaDupla = Pequeno
    _75 = Pequeno
    ELarg75 = Pequeno
    l75 = Pequeno
    bl75px = Pequeno
    tamanho75 = Pequeno
End Enum
End Namespace
