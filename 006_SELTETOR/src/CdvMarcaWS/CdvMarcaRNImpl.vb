' Declares the client-side SOAP contract for a single remote service. It has twenty synchronous
' operations, and each one takes one request object and returns one response object. A WCF channel
' or client built on this interface turns each call into an XML message and turns the reply back
' into an object. The interface keeps no state and needs no call order: every call stands alone
' and blocks until a reply or a failure arrives. Every operation sends an empty action, accepts a
' reply with any action, uses XmlSerializer and registers 29 known types. Option Strict Off allows
' implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace CdvMarcaWS
    
    ''' <summary>
    ''' ConfigurationName is the key that a client endpoint's contract setting in the application
    ''' configuration must match exactly. Renaming the interface leaves this string alone, but
    ''' changing the string breaks endpoint lookup unless the configuration changes with it. The
    ''' Namespace argument sets the XML namespace of the contract, and message element names are
    ''' qualified by it unless the serialized types say otherwise. It must equal what the remote
    ''' service expects, or requests carry elements the service does not recognise.
    ''' GeneratedCodeAttribute marks the interface as produced by System.ServiceModel tooling, so
    ''' analysers treat it as generated code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://marca.cdv.example/", ConfigurationName:="CdvMarcaWS.CdvMarcaRNImpl")>  _
    Public Interface CdvMarcaRNImpl
        
        ''' <summary>
        ''' Action:="" makes the outgoing request carry an empty action. ReplyAction:="*" makes the
        ''' client accept a reply whatever its action header says. XmlSerializerFormat makes WCF use
        ''' XmlSerializer instead of DataContractSerializer, so the System.Xml.Serialization
        ''' attributes on alteraRequest and alteraResponse1 set the wire shape. The known-type
        ''' entries let the serializer read or write those classes wherever a more general declared
        ''' type appears. alteraResponse in the list and alteraResponse1 as the return type are
        ''' separate types, and only the second is what this call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        Function altera(ByVal request As SELTETOR.CdvMarcaWS.alteraRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.alteraResponse1
        
        ''' <summary>
        ''' This operation registers the same 29 known types as altera, in a different order. The
        ''' order of ServiceKnownType entries has no meaning to the serializer, so reordering them
        ''' changes nothing on the wire. The call blocks the calling thread until the service
        ''' answers. A SOAP fault in the reply comes back as a FaultException, and transport or
        ''' time-out problems come back as CommunicationException or TimeoutException, not as a null
        ''' result. Callers that need to stay responsive have to run it on another thread, because
        ''' the contract declares no asynchronous pair for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        Function consultaSimples(ByVal request As SELTETOR.CdvMarcaWS.consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' Because consulta uses XmlSerializerFormat, consultaRequest and consultaResponse1, and
        ''' every known type they reach, must satisfy XmlSerializer: a public parameterless
        ''' constructor, and public read/write fields or properties for each value that travels. A
        ''' member without a public setter is silently left out of the XML. Renaming a member or its
        ''' XmlElement name changes the element the service sees, even when the service still
        ''' compiles against the old shape. The serializer for these types is built on first use, so
        ''' a type XmlSerializer cannot handle fails at that first call, not at start-up.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        Function consulta(ByVal request As SELTETOR.CdvMarcaWS.consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.consultaResponse1
        
        ''' <summary>
        ''' Unlike most operations here, exclui puts no MessageParameter name of "return" on its
        ''' result, so the returned part carries no explicit name in the contract description. That
        ''' leaves the reply's shape entirely to excluiResponse1's own XML attributes. The
        ''' known-type list includes both exclui and excluiResponse, and neither is the declared
        ''' parameter or return type. Code that builds the request must fill an excluiRequest, and
        ''' code that reads the outcome gets an excluiResponse1. Confusing the two families gives a
        ''' compile error, not a wire error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        Function exclui(ByVal request As SELTETOR.CdvMarcaWS.excluiRequest) As SELTETOR.CdvMarcaWS.excluiResponse1
        
        ''' <summary>
        ''' The return type follows one rule across the interface. When a type named after the
        ''' operation plus "Response" is already in the known-type list, the return type adds a
        ''' trailing 1. Here incluiResponse is in the list, so the declared result is
        ''' incluiResponse1. The request type is incluiRequest, while inclui itself appears only as
        ''' a known type. Changing which class the method returns changes how the reply body is
        ''' read, so it must stay in step with what the service actually sends back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        Function inclui(ByVal request As SELTETOR.CdvMarcaWS.incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.incluiResponse1
        
        ''' <summary>
        ''' lista shows the other side of the suffix rule. The list has the type lista but no
        ''' listaResponse, so the return type is plain listaResponse with no trailing 1. Its request
        ''' is listaRequest. As elsewhere, the reply's action is not checked. Any reply whose body
        ''' XmlSerializer can read as listaResponse is accepted. A body it cannot read raises an
        ''' exception from the channel and never yields a half-filled object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        Function lista(ByVal request As SELTETOR.CdvMarcaWS.listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.listaResponse
        
        ''' <summary>
        ''' The known-type list is what lets XmlSerializer accept an element whose xsi:type names
        ''' one of these classes where a more general type is declared. If the service sends such an
        ''' element and its class is missing from the list, deserializing that reply fails with an
        ''' exception. Adding entries costs only a larger generated serializer. Here contaResponse
        ''' is listed, so the call returns contaResponse1 and takes contaRequest, which matches the
        ''' suffix rule described at inclui.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        Function conta(ByVal request As SELTETOR.CdvMarcaWS.contaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.contaResponse1
        
        ''' <summary>
        ''' marcaExistente is in the known-type list as a type distinct from marcaExistenteRequest,
        ''' the object this method sends. marcaExistenteResponse is listed too, so the result is
        ''' marcaExistenteResponse1. Every operation shares the same empty Action. The outgoing
        ''' message therefore names the operation only through the root element of its body, which
        ''' comes from the request type's XML mapping. Changing that mapping can make the service
        ''' treat the message as a different operation or reject it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        Function marcaExistente(ByVal request As SELTETOR.CdvMarcaWS.marcaExistenteRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.marcaExistenteResponse1
        
        ''' <summary>
        ''' baseOrgED is the one known type that is not an operation name or an operation name
        ''' followed by "Response". It is listed for every operation, so XmlSerializer is prepared
        ''' for it in every request and reply. alteraFavorito follows the suffix rule:
        ''' alteraFavoritoResponse is listed, so the method returns alteraFavoritoResponse1 and
        ''' takes alteraFavoritoRequest. As with the other operations, nothing here validates the
        ''' request before it is serialized. Any range or required-field rules are enforced only by
        ''' the remote side, if at all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        Function alteraFavorito(ByVal request As SELTETOR.CdvMarcaWS.alteraFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.alteraFavoritoResponse1
        
        ''' <summary>
        ''' consultaSimplesFavorito takes consultaSimplesFavoritoRequest and returns
        ''' consultaSimplesFavoritoResponse1, because consultaSimplesFavoritoResponse is a known
        ''' type. Both consultaSimplesFavorito and consultaSimples are registered as separate known
        ''' types, and each has its own operation in this interface. They must not be swapped when a
        ''' request is built, since each request wrapper is declared for exactly one method. Passing
        ''' Nothing as the request is not rejected here; what goes on the wire then depends on the
        ''' channel and serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        Function consultaSimplesFavorito(ByVal request As SELTETOR.CdvMarcaWS.consultaSimplesFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse1
        
        ''' <summary>
        ''' excluiLista is one of three operations whose return carries no MessageParameter name of
        ''' "return". The other two are exclui and excluiFavorito. The known-type list has
        ''' excluiListaResponse but no type named excluiLista, so this operation is the only one
        ''' whose own name is missing from the list while its Response name is present. Following
        ''' the suffix rule, it returns excluiListaResponse1 and sends excluiListaRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        Function excluiLista(ByVal request As SELTETOR.CdvMarcaWS.excluiListaRequest) As SELTETOR.CdvMarcaWS.excluiListaResponse1
        
        ''' <summary>
        ''' excluiFavorito also leaves its result unnamed, and the XML shape of
        ''' excluiFavoritoResponse1 alone decides how the reply is read. excluiFavorito and
        ''' excluiFavoritoResponse are both known types, separate from the request and result
        ''' classes this method uses. As with every operation here, there is no one-way form: the
        ''' client always waits for a reply body. A service that answers with an empty body or a
        ''' different root element causes a deserialization failure, not a silent success.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        Function excluiFavorito(ByVal request As SELTETOR.CdvMarcaWS.excluiFavoritoRequest) As SELTETOR.CdvMarcaWS.excluiFavoritoResponse1
        
        ''' <summary>
        ''' Neither incluiFavorito nor incluiFavoritoResponse is in the known-type list. So the
        ''' suffix rule does not apply, and the method returns incluiFavoritoResponse as named. The
        ''' request goes out as incluiFavoritoRequest. The 29 types registered here are the same
        ''' ones the other operations carry. A new type added to the wire format for this call only
        ''' would still need its own ServiceKnownType entry if it can appear where a more general
        ''' type is declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        Function incluiFavorito(ByVal request As SELTETOR.CdvMarcaWS.incluiFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.incluiFavoritoResponse
        
        ''' <summary>
        ''' listaFavorito is a known type, but listaFavoritoResponse is not, so the result is
        ''' listaFavoritoResponse with no trailing 1, and the request is listaFavoritoRequest. The
        ''' known-type entries attached to one operation are added to the serializer set for the
        ''' whole contract description. Trimming this list alone therefore does not guarantee a type
        ''' is gone, because the other nineteen operations still register it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        Function listaFavorito(ByVal request As SELTETOR.CdvMarcaWS.listaFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.listaFavoritoResponse
        
        ''' <summary>
        ''' contaFavoritoResponse is in the known-type list, so this method returns
        ''' contaFavoritoResponse1 and takes contaFavoritoRequest. It follows the same pattern as
        ''' conta, which pairs contaRequest with contaResponse1. The two operations share no state
        ''' through this interface. Calling one never changes what the other returns on the client
        ''' side; any link between their results comes only from the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        Function contaFavorito(ByVal request As SELTETOR.CdvMarcaWS.contaFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.contaFavoritoResponse1
        
        ''' <summary>
        ''' No type named ativaFavorito or ativaFavoritoResponse appears in the known-type list. The
        ''' method therefore sends ativaFavoritoRequest and returns ativaFavoritoResponse as
        ''' declared. The operation has a request/reply shape like the rest, so the caller waits for
        ''' the response object even when that object carries little. If the channel faults during
        ''' the call, it cannot be reused. Callers holding a long-lived channel must replace it
        ''' after an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        Function ativaFavorito(ByVal request As SELTETOR.CdvMarcaWS.ativaFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.ativaFavoritoResponse
        
        ''' <summary>
        ''' inativaFavorito has the same signature shape as ativaFavorito, differing only in its
        ''' request and response types: inativaFavoritoRequest and inativaFavoritoResponse, with no
        ''' suffix because neither is a known type. Both carry the same empty Action. The service
        ''' can only tell these two calls apart by the root element name that each request type maps
        ''' to, so the two request types must keep distinct XML element names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        Function inativaFavorito(ByVal request As SELTETOR.CdvMarcaWS.inativaFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.inativaFavoritoResponse
        
        ''' <summary>
        ''' listaNaoFavoritos is a known type, but listaNaoFavoritosResponse is not, so the method
        ''' returns listaNaoFavoritosResponse unchanged and sends listaNaoFavoritosRequest. The name
        ''' of the returned part is "return", as on most operations. XmlSerializerFormat applies to
        ''' this method alone, so it would have to be set again on any operation added beside it to
        ''' keep the same wire format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        Function listaNaoFavoritos(ByVal request As SELTETOR.CdvMarcaWS.listaNaoFavoritosRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.listaNaoFavoritosResponse
        
        ''' <summary>
        ''' listaReduzidaNaoFavoritos is registered as a known type, but its Response form is not.
        ''' The result type is therefore listaReduzidaNaoFavoritosResponse, and the request is
        ''' listaReduzidaNaoFavoritosRequest. This operation and listaNaoFavoritos are separate
        ''' contract entries with their own request types. A caller that wants both results makes
        ''' two independent blocking calls, and the client side imposes no order between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        Function listaReduzidaNaoFavoritos(ByVal request As SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritosRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritosResponse
        
        ''' <summary>
        ''' listaReduzida is the last operation. It sends listaReduzidaRequest and returns
        ''' listaReduzidaResponse with no trailing 1, because listaReduzidaResponse is not a known
        ''' type even though listaReduzida is. An operation added to this interface would need the
        ''' same OperationContract, XmlSerializerFormat and known-type attributes to behave like its
        ''' neighbours. It would also need a matching request and response class whose XML mapping
        ''' the remote service accepts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaReduzida))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.contaFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistente))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.marcaExistenteResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.conta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.excluiListaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaSimplesFavorito))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.listaNaoFavoritos))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.alteraFavoritoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.baseOrgED))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consulta))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.consultaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvMarcaWS.lista))>  _
        Function listaReduzida(ByVal request As SELTETOR.CdvMarcaWS.listaReduzidaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaWS.listaReduzidaResponse
        
    End Interface

End Namespace
