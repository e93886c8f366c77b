' Three form option sets; none has a member at zero, the default value.
Namespace Util.Forms.SCA
Friend Enum TipoConsulta
    Codigo = 1
    Imei = 2
    TipoDescricao = 3
End Enum

Public Enum TipoSelecao
    Normal = 1
    Automatica = 2
End Enum

Friend Enum TipoTela
    Consulta = 1
    Selecao = 2
End Enum
End Namespace
