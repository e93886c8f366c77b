' Plain data holders that FunSit fills from the Infracoes, OATs/OTRs/JARIs and Unidades tables;
' the first two classes default to zero, empty or NaoDefinido, and UnidadeED keeps its limits as
' strings.
Option Strict On
Option Explicit On

Namespace Util.Infracoes.ED
    Public Class InfracaoED
        Public Codigo As Integer = 0
        Public Abreviatura As String = ""
        Public AmparoLegal As String = ""
    End Class

    Public Class OrgaoED
        Public CodOrgao As Integer = 0
        Public TipoOrgao As TiposDeOrgao = TiposDeOrgao.NaoDefinido
        Public NomeOrgao As String = ""
        Public UF As String = ""
        Public CodMunicCep As Integer = 0
    End Class

    Public Class UnidadeED
        Public CodUnidade As Short
        Public Unidade As String
        Public DescUnidade As String
        Public TemDecimal As Byte
        Public LimiteInferior As String
        Public LimiteSuperior As String
    End Class
End Namespace
