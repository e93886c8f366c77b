' Seven vehicle domain kinds with explicit values 0 through 6.
Namespace Util.Veiculos
Public Enum VeiDominios
    Categoria = 0
    Carroceria = 1
    Combustivel = 2
    Cor = 3
    Especie = 4
    Procedencia = 5
    Tipo = 6
End Enum
End Namespace
