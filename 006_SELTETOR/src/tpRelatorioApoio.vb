''' <summary>
''' Three report choices, numbered 1 to 3, the last covering both.
''' </summary>
Public Enum tpRelatorioApoio

    PorSucata = 1
    PorComponente = 2
    Ambos = 3

End Enum
