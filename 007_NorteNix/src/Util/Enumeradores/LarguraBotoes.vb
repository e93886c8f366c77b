Namespace Util.Enumeradores
''' <summary>
''' Each value is the size itself, not an index, so casting a member to Integer gives a number from
''' 75 to 150.
''' </summary>
Public Enum LarguraBotoes
    Pequeno = 75
    VB6 = 88
    Medio = 100
    Grande = 125
    Extra = 150
End Enum
End Namespace
