' Declares a WCF service contract for a remote SOAP service, where each method sends one request
' message object and waits for the matching response object or a fault. All six operations carry
' the same attributes. So every message is serialized with XmlSerializer, goes out with an empty
' SOAP action, and is accepted back whatever reply action it carries. Option Strict and Option
' Explicit forbid implicit narrowing conversions, late binding and undeclared variables.
Option Strict On
Option Explicit On

Imports System

Namespace CdvPecaSoapWS
    
    ''' <summary>
    ''' ConfigurationName is the key that client endpoint configuration matches in its contract
    ''' setting, so renaming it without changing configuration leaves the channel with no endpoint.
    ''' Namespace sets the XML namespace of the contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.cdv.example/", ConfigurationName:="CdvPecaSoapWS.PecaSoap")>  _
    Public Interface PecaSoap
        
        ''' <summary>
        ''' An empty Action sends requests with an empty SOAP action header, and ReplyAction "*"
        ''' lets WCF accept a reply whatever action it has. ServiceKnownTypeAttribute registers
        ''' appED with the serializer, so instances of it can appear where a message declares a more
        ''' general type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraIndicadorReposicao(ByVal request As CdvPecaSoapWS.alteraIndicadorReposicao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPecaSoapWS.alteraIndicadorReposicaoResponse
        
        ''' <summary>
        ''' The request and response types are qualified with CdvPecaSoapWS, so inclui, consulta,
        ''' lista and altera bind to this namespace's classes and not to same-named ones in the
        ''' other contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As CdvPecaSoapWS.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPecaSoapWS.incluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaOriginarias(ByVal request As CdvPecaSoapWS.listaOriginarias) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPecaSoapWS.listaOriginariasResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As CdvPecaSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPecaSoapWS.consultaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As CdvPecaSoapWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPecaSoapWS.listaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As CdvPecaSoapWS.altera) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPecaSoapWS.alteraResponse
    End Interface
End Namespace
