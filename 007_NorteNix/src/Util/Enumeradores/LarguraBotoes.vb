' Button widths as integer values 75, 88, 100, 125 and 150, and every other member is an alias of
' one of these. Because many names share 75, Enum.ToString on that value may return any of those
' names.
Namespace Util.Enumeradores
Public Enum LarguraBotoes
    Pequeno = 75
    VB6 = 88
    Medio = 100
    Grande = 125
    Extra = 150
    Normal75 = Pequeno
    Normal = Pequeno
    Padrao = Pequeno
    P = Pequeno
    ' Names 003_MIVOVIA's designers use for the same members.
    Botao75 = Pequeno
    Largura75 = Pequeno
    l75 = Pequeno
    p75 = Pequeno
    Up75 = Pequeno
    _75 = Pequeno
    PequenoTamanho = Pequeno
    [Default] = Pequeno
    PadraoVisual = Pequeno
    BotoesNormais = Pequeno
    cbwP100 = Medio
    Cent = Medio
    Media = Medio
    rgMedio = Medio
    Maior = Grande
    Largo = Grande
    Expandido = Extra
    peq = Pequeno
    Cinco = Pequeno
    Largura01 = Pequeno
    ' Names 005_PRACDVRPT's designers use.
    Padrao2 = Pequeno
End Enum
End Namespace
