Option Strict Off
Option Explicit On

Namespace CdvEstoqueWS
    ''' <summary>
    ''' Contract that CdvEstoqueRNImplClient implements. ConfigurationName is the name a client
    ''' endpoint in configuration must give as its contract, and Namespace sets the XML namespace of
    ''' the contract's messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", ConfigurationName:="CdvEstoqueWS.CdvEstoqueRNImpl")>  _
    Public Interface CdvEstoqueRNImpl
        ''' <summary>
        ''' Action is empty and ReplyAction is "*", so the request goes out with an empty action and
        ''' any reply action is accepted. XmlSerializerFormat makes XmlSerializer attributes, not
        ''' the data contract serializer, control how the message types are read and written. The
        ''' three operations below use the same settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiEstoqueEntrada(ByVal request As excluiEstoqueEntradaRequest) As excluiEstoqueEntradaResponse1
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimplesEstoqueEntrada(ByVal request As consultaSimplesEstoqueEntradaRequest) As consultaSimplesEstoqueEntradaResponse1
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPadraoEstoqueEntradaReduzida(ByVal request As listaPadraoEstoqueEntradaReduzidaRequest) As listaPadraoEstoqueEntradaReduzidaResponse
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function salvarInservivel(ByVal request As salvarInservivelRequest) As salvarInservivelResponse1
    End Interface
End Namespace
