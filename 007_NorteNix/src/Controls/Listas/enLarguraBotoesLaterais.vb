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
End Enum
End Namespace
