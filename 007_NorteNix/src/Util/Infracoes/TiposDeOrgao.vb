' Two kinds at 0 and 1, with NaoDefinido = -1 marking none.
Namespace Util.Infracoes
Public Enum TiposDeOrgao
    OAT = 0
    OTR = 1
    NaoDefinido = -1
End Enum
End Namespace
