' Three street search kinds whose explicit values 0 to 2 keep integer conversions stable.
Namespace Util.Enderecos
Public Enum TiposPesquisaLogradouro
    Local = 0
    Estadual = 1
    DNE = 2
End Enum
End Namespace
