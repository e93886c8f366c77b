Option Strict Off
Option Explicit On

Namespace CdvEstoqueWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", ConfigurationName:="CdvEstoqueWS.CdvEstoqueRNImpl")>  _
    Public Interface CdvEstoqueRNImpl
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiEstoqueEntrada(ByVal request As excluiEstoqueEntradaRequest) As excluiEstoqueEntradaResponse1
    End Interface
End Namespace
