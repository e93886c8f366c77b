' Declares the client-side WCF contract for the remote Log SOAP service: four synchronous
' operations, each sending an XML-serialized request wrapper and receiving a matching response
' wrapper from the same namespace.
Option Strict Off
Option Explicit On


Namespace CdvLogSoapWS
    
    ''' <summary>
    ''' Uses the same XML namespace as the other contracts in this program but has its own
    ''' ConfigurationName, so its endpoint is configured separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CdvLogSoapWS.LogSoap", [Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Interface LogSoap
        
        ''' <summary>
        ''' inclui appears in several contracts, and the namespace-qualified wrapper types keep each
        ''' one bound to this service's messages, so a request type from another proxy will not
        ''' compile here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function inclui(ByVal request As SELTETOR.CdvLogSoapWS.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvLogSoapWS.incluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function hasMetodosObrigatorios(ByVal request As SELTETOR.CdvLogSoapWS.hasMetodosObrigatorios) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvLogSoapWS.hasMetodosObrigatoriosResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaLogs(ByVal request As SELTETOR.CdvLogSoapWS.listaLogs) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvLogSoapWS.listaLogsResponse
        
        ''' <summary>
        ''' appED must stay listed as a known type on each method, because ServiceKnownType on a
        ''' method applies only to the operation it decorates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function primeiraDataNotaEntrada(ByVal request As SELTETOR.CdvLogSoapWS.primeiraDataNotaEntrada) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvLogSoapWS.primeiraDataNotaEntradaResponse
        
    End Interface
    
End Namespace
