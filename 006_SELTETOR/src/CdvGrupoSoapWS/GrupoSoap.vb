Namespace CdvGrupoSoapWS
''' <summary>
''' The generated-code attribute marks this file as built from the service description, so
''' regenerating the reference rewrites it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.cdv.teltalix.com/", ConfigurationName:="CdvGrupoSoapWS.GrupoSoap")>  _
Public Interface GrupoSoap
    
    ''' <summary>
    ''' All operations here share one Action and accept any reply action, use XmlSerializer for the
    ''' wrapper types, and admit appED as a known type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function alteraGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.alteraGrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvGrupoSoapWS.alteraGrupoResponse
    
    ''' <summary>
    ''' listaComponentesDisponiveis sends its request object as the body and returns the reply read
    ''' into listaComponentesDisponiveisResponse. With no Name on the attribute, renaming the method
    ''' renames the operation the service must match.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaComponentesDisponiveis(ByVal request As SELTETOR.CdvGrupoSoapWS.listaComponentesDisponiveis) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvGrupoSoapWS.listaComponentesDisponiveisResponse
    
    ''' <summary>
    ''' No operation in this contract declares a fault contract. A service error from listaGrupo
    ''' arrives as an untyped FaultException, and timeouts or broken connections as TimeoutException
    ''' or CommunicationException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.listaGrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvGrupoSoapWS.listaGrupoResponse
    
    ''' <summary>
    ''' exclui is the only operation in this contract whose result has no "return" part name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function exclui(ByVal request As SELTETOR.CdvGrupoSoapWS.exclui) As SELTETOR.CdvGrupoSoapWS.excluiResponse
    
    ''' <summary>
    ''' incluiGrupo and alteraGrupo take different request types. The proxy does not update the
    ''' request object from the reply, so anything the service assigns comes back only in
    ''' incluiGrupoResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function incluiGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.incluiGrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvGrupoSoapWS.incluiGrupoResponse
    
    ''' <summary>
    ''' listaComponentesGrupo and listaComponentesDisponiveis above are separate operations with
    ''' separate wrappers. Their request wrappers must serialize to different element names for the
    ''' service to tell the two calls apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaComponentesGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.listaComponentesGrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvGrupoSoapWS.listaComponentesGrupoResponse
    
    ''' <summary>
    ''' consultaGrupo is the last operation here, and a new one needs the same three attributes.
    ''' Dropping XmlSerializerFormat would switch it to the DataContractSerializer, which ignores
    ''' its wrappers' XmlSerializer attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consultaGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.consultaGrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvGrupoSoapWS.consultaGrupoResponse
    
End Interface
End Namespace
