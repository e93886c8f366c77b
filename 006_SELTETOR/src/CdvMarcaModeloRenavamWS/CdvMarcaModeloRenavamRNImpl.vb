' Declares the WCF contract a client uses to call a remote SOAP service that exposes ten
' operations. Each method takes one request wrapper object and returns one response wrapper. A
' caller fills the request, invokes the method on a channel built from this interface, and reads
' the returned wrapper; the file itself holds no state between calls. Every operation serializes
' through XmlSerializer and registers the same nineteen known types, so the message shapes stay
' uniform from call to call. Option Strict Off permits implicit narrowing conversions and late
' binding anywhere in this file, while Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CdvMarcaModeloRenavamWS
    
    ''' <summary>
    ''' The Namespace argument becomes the XML namespace of the contract's messages on the wire, so
    ''' any change here changes every element the client sends. ConfigurationName is the exact
    ''' string a client endpoint's contract attribute in the application configuration must equal.
    ''' If the interface, its namespace or that string is renamed without updating the
    ''' configuration, WCF cannot match the endpoint to this contract when the channel is created.
    ''' The interface is Public, so other assemblies referencing this one can open channels against
    ''' it too.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://marcamodelorenavam.cdv.teltalix.com/", ConfigurationName:="CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface CdvMarcaModeloRenavamRNImpl
        
        ''' <summary>
        ''' Action is empty, so no distinct SOAP action separates this operation from the others;
        ''' only the message body tells them apart on the wire. ReplyAction "*" makes the client
        ''' accept a reply whatever action value it carries. XmlSerializerFormat means the
        ''' XmlSerializer attributes on alteraRequest and alteraResponse1 control the XML, not
        ''' DataContract rules. The nineteen ServiceKnownType entries let the serializer emit or
        ''' read those types wherever a member is declared with a more general type. A type that is
        ''' used polymorphically but not listed fails during serialization rather than at compile
        ''' time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function altera(ByVal request As CdvMarcaModeloRenavamWS.alteraRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvMarcaModeloRenavamWS.alteraResponse1
        
        ''' <summary>
        ''' The attributes match those of altera entry for entry, and the known-type list is
        ''' repeated in full. This matters because ServiceKnownType applies only to the operation it
        ''' decorates. If a new wire type is added to the service, it must be listed here and on the
        ''' other nine operations. Otherwise only the operations that list it can carry it. The call
        ''' is synchronous and blocks until consultaSimplesResponse1 is read or the binding's send
        ''' or receive timeout expires, in which case a TimeoutException surfaces to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function consultaSimples(ByVal request As CdvMarcaModeloRenavamWS.consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvMarcaModeloRenavamWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' The method takes a consultaRequest and returns a consultaResponse1 through the same
        ''' XmlSerializer path as the other operations. The consulta and consultaResponse types in
        ''' the known-type list are separate types from these wrappers, so a change to one does not
        ''' change the other. If the service answers with a SOAP fault, WCF raises it on the client
        ''' as a FaultException instead of returning a response object. A transport failure arrives
        ''' as a CommunicationException, after which the channel that made the call is left faulted
        ''' and cannot be reused.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function consulta(ByVal request As CdvMarcaModeloRenavamWS.consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvMarcaModeloRenavamWS.consultaResponse1
        
        ''' <summary>
        ''' Unlike most operations here, the return value has no MessageParameterAttribute. Adding
        ''' or removing that attribute changes only how WCF names the return part, while the
        ''' response type stays excluiListaResponse1. The known-type list still includes
        ''' excluiListaResponse, which is a different type from the returned excluiListaResponse1,
        ''' so the two must not be confused when editing serialization attributes. As with every
        ''' operation here, the single request object is the whole message, and the client sends
        ''' nothing else alongside it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function excluiLista(ByVal request As CdvMarcaModeloRenavamWS.excluiListaRequest) As CdvMarcaModeloRenavamWS.excluiListaResponse1
        
        ''' <summary>
        ''' This operation, like excluiLista, returns its wrapper without a
        ''' MessageParameterAttribute. The remaining decoration matches the other operations: empty
        ''' Action, ReplyAction "*", XmlSerializer formatting and the shared nineteen known types.
        ''' Because Action is empty here as well, this operation and the other nine send the same
        ''' SOAP action value. Renaming the method or its request type therefore changes the body
        ''' the service receives, which is the only thing that distinguishes this call from the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function exclui(ByVal request As CdvMarcaModeloRenavamWS.excluiRequest) As CdvMarcaModeloRenavamWS.excluiResponse1
        
        ''' <summary>
        ''' The method sends an incluiRequest and expects an incluiResponse1 whose return part is
        ''' named "return" by the MessageParameterAttribute. Option Strict Off does not relax
        ''' anything at this boundary, because WCF builds the message from the declared parameter
        ''' and return types. Passing a value of another type requires a conversion the compiler
        ''' accepts under Strict Off and that then runs before the call. If that conversion fails,
        ''' the error is raised before any message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function inclui(ByVal request As CdvMarcaModeloRenavamWS.incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvMarcaModeloRenavamWS.incluiResponse1
        
        ''' <summary>
        ''' This is the only operation whose return type has no trailing 1 (listaResponse rather
        ''' than listaResponse1). Do not assume every response wrapper follows the Request/Response1
        ''' naming when adding or locating types. The lista entry in the known-type list names a
        ''' type distinct from both listaRequest and listaResponse. Editing that type affects
        ''' serialization of all ten operations, not just this one. The reply is read with
        ''' ReplyAction "*", so a reply carrying any action value is accepted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function lista(ByVal request As CdvMarcaModeloRenavamWS.listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvMarcaModeloRenavamWS.listaResponse
        
        ''' <summary>
        ''' The method takes a contaRequest and yields a contaResponse1, decorated like the other
        ''' operations that name their return part "return". Since the known types conta and
        ''' contaResponse sit in every operation's list, either can appear inside any message, not
        ''' only inside this call's wrappers. The serializer uses that list to recognise an incoming
        ''' element's declared runtime type. That element's XML type name must therefore match one
        ''' of the listed types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function conta(ByVal request As CdvMarcaModeloRenavamWS.contaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvMarcaModeloRenavamWS.contaResponse1
        
        ''' <summary>
        ''' The method sends an associaMarcaModeloRequest and returns an
        ''' associaMarcaModeloResponse1. The known types associaMarcaModelo and
        ''' associaMarcaModeloResponse are listed here as on every other operation. Because
        ''' XmlSerializerFormat is applied per operation, removing it from this one alone would
        ''' switch only this call to the data contract serializer. The wrappers' XmlSerializer
        ''' attributes would then be ignored and this call's XML would no longer match the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function associaMarcaModelo(ByVal request As CdvMarcaModeloRenavamWS.associaMarcaModeloRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvMarcaModeloRenavamWS.associaMarcaModeloResponse1
        
        ''' <summary>
        ''' The last operation follows the same pattern: one validarUsoModeloRequest in, one
        ''' validarUsoModeloResponse1 out, with the return part named "return". Its known-type list
        ''' is identical to the other nine, so removing an entry here affects only messages for this
        ''' call. When adding an eleventh operation, copy this full attribute block, including
        ''' XmlSerializerFormat and every ServiceKnownType line. That keeps its wire format
        ''' consistent with the existing operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.associaMarcaModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModelo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.validarUsoModeloResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CdvMarcaModeloRenavamWS.lista))>  _
        Function validarUsoModelo(ByVal request As CdvMarcaModeloRenavamWS.validarUsoModeloRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvMarcaModeloRenavamWS.validarUsoModeloResponse1
        
    End Interface
    
End Namespace
