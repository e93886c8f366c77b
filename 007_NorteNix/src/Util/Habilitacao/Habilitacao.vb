' TiposDeCategoria numbers implicitly from 0, so inserting a member shifts later values.
' TipoDocumento counts up from CNHAntiga = 1, which gives InfoPessoais = 8.
Namespace Util.Habilitacao
Public Enum TiposDeCategoria
    DuasRodas
    QuatroRodas
    Ambos
    Unificados
    DuasRodasA2
    DuasRodasA3
    Vazio
    UnificadosA2
    UnificadosA3
    Combinacao2R
    Combinacao4R
End Enum

Public Enum Sexo
    Masculino = 1
    Feminino = 2
    Ambos = 3
End Enum

Public Enum TipoDocumento
    CNHAntiga = 1
    CNHNova
    IdentCivil
    IdentMilitar
    Passaporte
    CartProfissional
    CPF
    InfoPessoais
End Enum
End Namespace
