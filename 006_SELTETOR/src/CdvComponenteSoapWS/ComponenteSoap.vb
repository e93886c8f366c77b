Namespace CdvComponenteSoapWS
''' <summary>
''' The generated-code attribute marks this file as built from the service description. Regenerating
''' the service reference rewrites it, so contract changes made here by hand do not survive.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.cdv.teltalix.com/", ConfigurationName:="CdvComponenteSoapWS.ComponenteSoap")>  _
Public Interface ComponenteSoap
    
    ''' <summary>
    ''' Every operation in this interface repeats this attribute set. They all share one Action, so
    ''' the service picks the operation from the body's wrapper element, not the SOAPAction header.
    ''' ReplyAction "*" lets the client accept a reply with any action. XmlSerializerFormat makes
    ''' the XmlSerializer attributes on the wrapper types define the wire shape. The known type lets
    ''' appED be read and written where a member is typed as one of its base types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaExcludente(ByVal request As SELTETOR.CdvComponenteSoapWS.listaExcludente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.listaExcludenteResponse
    
    ''' <summary>
    ''' alteraExigenciaRT sends its request object as the message body and returns the reply read
    ''' into alteraExigenciaRTResponse. The attribute sets no Name, so the operation takes the
    ''' method's name. Renaming this method therefore changes the contract the service has to match.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function alteraExigenciaRT(ByVal request As SELTETOR.CdvComponenteSoapWS.alteraExigenciaRT) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.alteraExigenciaRTResponse
    
    ''' <summary>
    ''' No fault contract is declared here, so a fault from the service arrives as an untyped
    ''' FaultException. FaultException derives from CommunicationException, so a
    ''' CommunicationException handler placed first also catches faults. Put the FaultException
    ''' handler before it when the two need different handling.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function alteraRespeitaBloqueio(ByVal request As SELTETOR.CdvComponenteSoapWS.alteraRespeitaBloqueio) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.alteraRespeitaBloqueioResponse
    
    ''' <summary>
    ''' consulta also exists on the Estoque contract. Keep the full qualification so the two
    ''' consulta wrapper types cannot be confused when both namespaces are imported.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consulta(ByVal request As SELTETOR.CdvComponenteSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.consultaResponse
    
    ''' <summary>
    ''' The request and response types share this method's name. The full
    ''' SELTETOR.CdvComponenteSoapWS path makes each name resolve unambiguously to the wrapper type
    ''' in this namespace.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function gerarRelatorioComponentesObrigatoriosDesmonte(ByVal request As SELTETOR.CdvComponenteSoapWS.gerarRelatorioComponentesObrigatoriosDesmonte) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.gerarRelatorioComponentesObrigatoriosDesmonteResponse
    
    ''' <summary>
    ''' incluiComponenteAdicional and incluiComponente below are separate operations with separate
    ''' wrapper pairs, so a member added to one request type is not sent by the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function incluiComponenteAdicional(ByVal request As SELTETOR.CdvComponenteSoapWS.incluiComponenteAdicional) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.incluiComponenteAdicionalResponse
    
    ''' <summary>
    ''' The XmlSerializer ignores reply elements that the response type does not map and leaves
    ''' unfilled members at their defaults. A mismatch between this response type and the service
    ''' therefore shows up as Nothing or zero values, not as an exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaHierarquicaDescReduzida(ByVal request As SELTETOR.CdvComponenteSoapWS.listaHierarquicaDescReduzida) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.listaHierarquicaDescReduzidaResponse
    
    ''' <summary>
    ''' Each call blocks its thread until the reply is read or the binding's send timeout expires,
    ''' and this interface offers no asynchronous form. A timeout surfaces as a TimeoutException,
    ''' not as a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaReduzida(ByVal request As SELTETOR.CdvComponenteSoapWS.listaReduzida) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.listaReduzidaResponse
    
    ''' <summary>
    ''' This operation and consultaHierarquicaComponenteReduzido share the empty Action. Their two
    ''' request wrappers must serialize to different element names for the service to tell the calls
    ''' apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consultaHierarquicaDesc(ByVal request As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaDesc) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.consultaHierarquicaDescResponse
    
    ''' <summary>
    ''' Member order in this interface plays no part in dispatch or message format, so operations
    ''' can be regrouped without changing what goes over the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consultaHierarquicaComponenteReduzido(ByVal request As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaComponenteReduzido) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.consultaHierarquicaComponenteReduzidoResponse
    
    ''' <summary>
    ''' Dropping XmlSerializerFormat from this operation alone would switch it to the
    ''' DataContractSerializer. That serializer does not read the XmlSerializer attributes on its
    ''' wrappers, so the elements it sends and expects would change.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaHierarquicaComponentes(ByVal request As SELTETOR.CdvComponenteSoapWS.listaHierarquicaComponentes) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.listaHierarquicaComponentesResponse
    
    ''' <summary>
    ''' The call serializes the incluiComponente object without writing the reply back into it. Any
    ''' value the service assigns comes back only through incluiComponenteResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function incluiComponente(ByVal request As SELTETOR.CdvComponenteSoapWS.incluiComponente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.incluiComponenteResponse
    
    ''' <summary>
    ''' Channels for this contract are matched to a configured endpoint through the
    ''' ConfigurationName set on the interface. Renaming that value requires the same change in the
    ''' endpoint's contract setting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaComponenteCredenciado(ByVal request As SELTETOR.CdvComponenteSoapWS.listaComponenteCredenciado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.listaComponenteCredenciadoResponse
    
    ''' <summary>
    ''' incluiExcludentes and listaExcludente at the top are distinct operations, each with its own
    ''' wrapper pair, so a change to one request shape leaves the other untouched.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function incluiExcludentes(ByVal request As SELTETOR.CdvComponenteSoapWS.incluiExcludentes) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.incluiExcludentesResponse
    
    ''' <summary>
    ''' altera likewise has a same-named counterpart on the Estoque contract with its own request
    ''' and response types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function altera(ByVal request As SELTETOR.CdvComponenteSoapWS.altera) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.alteraResponse
    
    ''' <summary>
    ''' A new operation added after this last one needs the same three attributes. Without
    ''' XmlSerializerFormat or the known type, it would serialize differently from every other
    ''' operation here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaHierarquicaSucataVeicular(ByVal request As SELTETOR.CdvComponenteSoapWS.listaHierarquicaSucataVeicular) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvComponenteSoapWS.listaHierarquicaSucataVeicularResponse
    
End Interface
End Namespace
