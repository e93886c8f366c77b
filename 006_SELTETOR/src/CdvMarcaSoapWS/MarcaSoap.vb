' Declares the client-side WCF contract for the remote Marca SOAP service. It has ten synchronous
' operations, and each sends its own XML-serialized request wrapper and returns its own response
' wrapper, all typed from this namespace. The ...Favoritos calls (incluiFavoritos, ativaFavoritos,
' inativaFavoritos, listaFavoritos, listaReduzidaNaoFavoritos) are separate operations with no
' shared client state, so any pairing between them is left to callers and the service.
Option Strict Off
Option Explicit On


Namespace CdvMarcaSoapWS
    
    ''' <summary>
    ''' ConfigurationName ties this contract to its endpoint entry in configuration. Renaming the
    ''' interface does not change that link, but editing the attribute value does, and the endpoint
    ''' must then be updated to match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CdvMarcaSoapWS.MarcaSoap", [Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Interface MarcaSoap
        
        ''' <summary>
        ''' Removing XmlSerializerFormat would switch the operation to the DataContractSerializer
        ''' and change how the wrapper types are read and written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function inclui(ByVal request As SELTETOR.CdvMarcaSoapWS.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.incluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaReduzida(ByVal request As SELTETOR.CdvMarcaSoapWS.listaReduzida) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.listaReduzidaResponse
        
        ''' <summary>
        ''' ativaFavoritos and inativaFavoritos are independent calls, and the contract does not
        ''' stop a caller from sending either one twice or in any order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function inativaFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.inativaFavoritos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.inativaFavoritosResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaReduzidaNaoFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.listaReduzidaNaoFavoritos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.listaReduzidaNaoFavoritosResponse
        
        ''' <summary>
        ''' OperationContract sets no Name, so the method name becomes the operation name in the
        ''' contract description, and renaming consulta here renames the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consulta(ByVal request As SELTETOR.CdvMarcaSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.consultaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function incluiFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.incluiFavoritos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.incluiFavoritosResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function ativaFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.ativaFavoritos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.ativaFavoritosResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.listaFavoritos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.listaFavoritosResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function lista(ByVal request As SELTETOR.CdvMarcaSoapWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.listaResponse
        
        ''' <summary>
        ''' altera, like lista, consulta and inclui, reuses a name found in other contracts. Only
        ''' the SELTETOR.CdvMarcaSoapWS-qualified wrapper types keep these operations apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function altera(ByVal request As SELTETOR.CdvMarcaSoapWS.altera) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaSoapWS.alteraResponse
        
    End Interface
    
End Namespace
