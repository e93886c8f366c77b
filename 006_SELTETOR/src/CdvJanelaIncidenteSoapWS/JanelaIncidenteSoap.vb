' Declares the client-side WCF contract for the remote JanelaIncidente SOAP service, through which
' a channel or ClientBase proxy sends each call and reads its reply. Every operation takes its own
' request wrapper and returns its own response wrapper, both from this namespace, so the wrappers
' rather than separate method parameters decide the message shape. Calls are synchronous and
' independent: the contract holds no shared state and enforces no order between operations.
Option Strict Off
Option Explicit On


Namespace CdvJanelaIncidenteSoapWS
    
    ''' <summary>
    ''' ConfigurationName must match the contract attribute of an endpoint in the application's
    ''' configuration, or the client cannot find its endpoint. The XML namespace must match the
    ''' service's own, or the service will not recognise the message elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap", [Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Interface JanelaIncidenteSoap
        
        ''' <summary>
        ''' An empty Action sends an empty SOAPAction, so the service has to dispatch on the body's
        ''' root element, and ReplyAction "*" leaves the reply's action unconstrained. appED is
        ''' registered so the XmlSerializer can handle it wherever a base type is declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function inclui(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvJanelaIncidenteSoapWS.incluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaJanelaIncidente(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.consultaJanelaIncidente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvJanelaIncidenteSoapWS.consultaJanelaIncidenteResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function verificaJanelaValidaDtEmissaoNF(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.verificaJanelaValidaDtEmissaoNF) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvJanelaIncidenteSoapWS.verificaJanelaValidaDtEmissaoNFResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaJanelas(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.listaJanelas) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvJanelaIncidenteSoapWS.listaJanelasResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function alteraJanelaIncidente(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.alteraJanelaIncidente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvJanelaIncidenteSoapWS.alteraJanelaIncidenteResponse
        
        ''' <summary>
        ''' Unlike the other operations in this contract, excluiJanelaIncidente gives its return
        ''' value no MessageParameter name of return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function excluiJanelaIncidente(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.excluiJanelaIncidente) As SELTETOR.CdvJanelaIncidenteSoapWS.excluiJanelaIncidenteResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaIncidente(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.consultaIncidente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvJanelaIncidenteSoapWS.consultaIncidenteResponse
        
    End Interface
    
End Namespace
