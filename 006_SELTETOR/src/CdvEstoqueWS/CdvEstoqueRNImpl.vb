Option Strict Off
Option Explicit On

Namespace CdvEstoqueWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", ConfigurationName:="CdvEstoqueWS.CdvEstoqueRNImpl")>  _
    Public Interface CdvEstoqueRNImpl
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiEstoqueEntrada(ByVal request As excluiEstoqueEntradaRequest) As excluiEstoqueEntradaResponse1
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimplesEstoqueEntrada(ByVal request As consultaSimplesEstoqueEntradaRequest) As consultaSimplesEstoqueEntradaResponse1
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaEstoqueEntradaReduzida(ByVal request As listaEstoqueEntradaReduzidaRequest) As listaEstoqueEntradaReduzidaResponse
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPadraoEstoqueEntradaReduzida(ByVal request As listaPadraoEstoqueEntradaReduzidaRequest) As listaPadraoEstoqueEntradaReduzidaResponse
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function salvar(ByVal request As salvarRequest) As salvarResponse1
    End Interface
End Namespace
