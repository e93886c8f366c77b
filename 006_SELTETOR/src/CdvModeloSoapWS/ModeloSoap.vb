Option Strict Off
Option Explicit On


Namespace CdvModeloSoapWS
    
    ''' <summary>
    ''' The endpoint contract value in configuration must be "CdvModeloSoapWS.ModeloSoap". The XML
    ''' namespace must match the service's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CdvModeloSoapWS.ModeloSoap", [Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Interface ModeloSoap
        
        ''' <summary>
        ''' XmlSerializer formats these messages, not the data contract serializer. Members the
        ''' serializer cannot reach, such as non-public ones, are not sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function inclui(ByVal request As SELTETOR.CdvModeloSoapWS.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.incluiResponse
        
        ''' <summary>
        ''' listaReduzida and lista are separate operations with separate response classes. Code
        ''' written against one response cannot read the other without mapping it. The full
        ''' namespace is needed because the message class listaReduzida has the same name as this
        ''' function.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaReduzida(ByVal request As SELTETOR.CdvModeloSoapWS.listaReduzida) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.listaReduzidaResponse
        
        ''' <summary>
        ''' The ModeloAno operations use their own request and response classes. Those classes are
        ''' separate from inclui and lista in this namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function incluiModeloAno(ByVal request As SELTETOR.CdvModeloSoapWS.incluiModeloAno) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.incluiModeloAnoResponse
        
        ''' <summary>
        ''' As on every operation here, Action is empty, so no SOAPAction tells listaModeloAno apart
        ''' from lista or listaModeloGenerico. Only the body element of the request identifies the
        ''' call, so that element name must stay as the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaModeloAno(ByVal request As SELTETOR.CdvModeloSoapWS.listaModeloAno) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.listaModeloAnoResponse
        
        ''' <summary>
        ''' Classes named consulta and consultaResponse exist in this namespace and in
        ''' CdvMarcaModeloRenavamSoapWS. The SELTETOR.CdvModeloSoapWS qualification picks this
        ''' contract's pair, so the two sets of message classes cannot be passed to each other's
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consulta(ByVal request As SELTETOR.CdvModeloSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.consultaResponse
        
        ''' <summary>
        ''' consultaModeloGenerico, listaModeloGenerico and alteraModeloGenerico are distinct
        ''' operations from consulta, lista and altera. Each has its own message types, so their
        ''' results cannot be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaModeloGenerico(ByVal request As SELTETOR.CdvModeloSoapWS.consultaModeloGenerico) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.consultaModeloGenericoResponse
        
        ''' <summary>
        ''' ReplyAction "*" means the proxy accepts the reply under any action header.
        ''' listaModeloGenericoResponse is tied to this call only by the pending request, not by an
        ''' action check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaModeloGenerico(ByVal request As SELTETOR.CdvModeloSoapWS.listaModeloGenerico) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.listaModeloGenericoResponse
        
        ''' <summary>
        ''' alteraModeloGenerico blocks until the reply is read or the call fails. A SOAP fault or a
        ''' channel error reaches the caller as an exception, and no alteraModeloGenericoResponse is
        ''' returned in that case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function alteraModeloGenerico(ByVal request As SELTETOR.CdvModeloSoapWS.alteraModeloGenerico) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.alteraModeloGenericoResponse
        
        ''' <summary>
        ''' lista in this namespace has a same-named counterpart in CdvMarcaModeloRenavamSoapWS.
        ''' Both declare the same XML namespace but sit under different configuration names, so each
        ''' needs its own endpoint entry to be reached.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function lista(ByVal request As SELTETOR.CdvModeloSoapWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.listaResponse
        
        ''' <summary>
        ''' Every operation in this contract carries the same three attributes. An operation added
        ''' without XmlSerializerFormat would fall back to the data contract serializer and produce
        ''' differently shaped XML. One added without the appED known type could not read an appED
        ''' instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function altera(ByVal request As SELTETOR.CdvModeloSoapWS.altera) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.alteraResponse
        
        ''' <summary>
        ''' inlcuiModeloGenerico takes and returns its own message classes, separate from those of
        ''' inclui. A caller moving between the two must build a different request object and read a
        ''' different response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function inlcuiModeloGenerico(ByVal request As SELTETOR.CdvModeloSoapWS.inlcuiModeloGenerico) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvModeloSoapWS.inlcuiModeloGenericoResponse
        
    End Interface
    
End Namespace
