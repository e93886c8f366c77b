' Declares the WCF service contract through which a client calls a remote SOAP service that offers
' sixteen request-reply operations. The implementation comes from a ChannelFactory or ClientBase
' built over this interface. Each method call serializes its single request object with
' XmlSerializer, sends it, waits for the reply and returns that reply deserialized as the matching
' response object. The operations keep no shared state on this side. The contract declares no
' session and marks no operation as initiating or terminating, so WCF imposes no order on the
' calls. Every operation declares its own known types rather than inheriting them from the
' interface.
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CdvTipoVeiculoWS
    
    ''' <summary>
    ''' These attributes apply to the contract as a whole. ConfigurationName is the string that
    ''' endpoint entries in the application's configuration must give as their contract. Because it
    ''' is set explicitly, renaming the VB interface leaves it unchanged, but editing this value
    ''' breaks that lookup until the configuration is changed to match. Namespace is the contract
    ''' namespace, which WCF uses for every name it derives from the contract, so it has to stay
    ''' equal to the namespace the service publishes. GeneratedCodeAttribute marks the declarations
    ''' as tool-produced, and code-analysis tools can use that to treat them as generated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://tipoveiculo.cdv.servico.example/", ConfigurationName:="CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl")>  _
    Public Interface CdvTipoVeiculoRNImpl
        
        ''' <summary>
        ''' consultaSimples sends a consultaSimplesRequest and returns a consultaSimplesResponse1.
        ''' Each ServiceKnownTypeAttribute names an extra type that the XmlSerializer built for this
        ''' operation must be prepared to read and write. This lets an instance of that type travel
        ''' where a message member is declared with a more general type. The set is checked for each
        ''' operation: this one lists twenty-five types, and every other operation lists the same
        ''' twenty-five. Attribute order has no effect, so the shuffled order between operations
        ''' means nothing. A type added to this list becomes known to this operation only.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' consulta takes a consultaRequest and returns a consultaResponse1. The trailing 1 makes
        ''' the return type a different type from consultaResponse, which appears here only as a
        ''' known type, so code that reads the result must be written against consultaResponse1.
        ''' XmlSerializerFormatAttribute is applied to this operation alone rather than to the
        ''' interface. Removing it here would move only consulta to the DataContractSerializer. That
        ''' serializer does not honour System.Xml.Serialization attributes, so it would read and
        ''' write this operation's messages differently from the other fifteen.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito))>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' lista takes a listaRequest and returns listaResponse, one of the return types without a
        ''' trailing 1. listaResponse is not among the known types, while a type named lista is.
        ''' Inside GetType, VB resolves the name as a type, so GetType(lista) refers to that type
        ''' and not to this method. The same holds for the other known types that share a name with
        ''' an operation of this interface, such as conta, consulta, alteraFavorito and
        ''' listaFavorito.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' conta takes a contaRequest and returns a contaResponse1. OperationContractAttribute sets
        ''' no Name, so the operation's name in the contract is the method name itself, and renaming
        ''' this VB method renames the operation that WCF describes to the service. Because Action
        ''' is empty, the request carries no action that identifies the call. The service can only
        ''' recognise which operation was called from the message body, so anything that changes the
        ''' body's outer element changes what the service sees.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito))>  _
        Function conta(ByVal request As contaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaResponse1
        
        ''' <summary>
        ''' alteraFavorito takes an alteraFavoritoRequest and returns an alteraFavoritoResponse1.
        ''' Action is an empty string, so the request goes out with an empty SOAP action instead of
        ''' the default WCF would build from the contract namespace, the contract name and the
        ''' operation name. ReplyAction set to an asterisk means WCF fixes no particular action
        ''' value for the reply. All sixteen operations use this same pair of values, so the
        ''' operations cannot be told apart by action.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function alteraFavorito(ByVal request As alteraFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraFavoritoResponse1
        
        ''' <summary>
        ''' consultaSimplesFavorito takes a consultaSimplesFavoritoRequest and returns a
        ''' consultaSimplesFavoritoResponse1. Its request and response types are separate from those
        ''' of consultaSimples, so a request built for one operation cannot be passed to the other
        ''' without a compile error. MessageParameterAttribute names the returned value return in
        ''' WCF's description of the reply, overriding the name WCF would otherwise derive from the
        ''' operation name. Thirteen of the sixteen operations name their return value this way.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos))>  _
        Function consultaSimplesFavorito(ByVal request As consultaSimplesFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesFavoritoResponse1
        
        ''' <summary>
        ''' excluiLista takes an excluiListaRequest and returns an excluiListaResponse1. It is one
        ''' of the three operations whose return value carries no MessageParameterAttribute. The
        ''' known types include excluiListaResponse but not excluiListaResponse1, so the type this
        ''' method returns and that known type must be kept apart. As with every operation here,
        ''' IsOneWay keeps its default of false, so the call waits for the service's reply even when
        ''' the caller has no use for the result.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse))>  _
        Function excluiLista(ByVal request As excluiListaRequest) As excluiListaResponse1
        
        ''' <summary>
        ''' excluiFavorito takes an excluiFavoritoRequest and returns an excluiFavoritoResponse1,
        ''' again without a named return value. The call is synchronous and blocks the calling
        ''' thread until the reply arrives. A SOAP fault from the service, or a failure of the
        ''' transport, reaches the caller as an exception thrown from this method by the WCF channel
        ''' rather than as a value inside the response. Typical exceptions are FaultException,
        ''' CommunicationException and TimeoutException.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse))>  _
        Function excluiFavorito(ByVal request As excluiFavoritoRequest) As excluiFavoritoResponse1
        
        ''' <summary>
        ''' incluiFavorito takes an incluiFavoritoRequest and returns incluiFavoritoResponse, with
        ''' no trailing 1. Neither name appears in its known-type list. The serializer for an
        ''' operation is still built from the request and response types the operation declares, so
        ''' those declared types are handled without being listed. Only types that can appear in
        ''' place of a more general declared member need a ServiceKnownTypeAttribute.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos))>  _
        Function incluiFavorito(ByVal request As incluiFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiFavoritoResponse
        
        ''' <summary>
        ''' listaFavorito takes a listaFavoritoRequest and returns listaFavoritoResponse. Its
        ''' known-type list names a type listaFavorito but not listaFavoritoResponse. Because the
        ''' lists are declared per operation and not shared, a new type that may appear inside these
        ''' messages in place of a declared member type must be added here. It must also be added to
        ''' each other operation whose messages can carry it, or those operations will not recognise
        ''' it.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse))>  _
        Function listaFavorito(ByVal request As listaFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaFavoritoResponse
        
        ''' <summary>
        ''' contaFavorito takes a contaFavoritoRequest and returns a contaFavoritoResponse1, which
        ''' is a different type from the known type contaFavoritoResponse.
        ''' XmlSerializerFormatAttribute is used here, as everywhere in this contract, with its
        ''' defaults of document style and literal use. The message body is therefore the plain
        ''' XmlSerializer output for the message types, with no SOAP encoding rules applied.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito))>  _
        Function contaFavorito(ByVal request As contaFavoritoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaFavoritoResponse1
        
        ''' <summary>
        ''' listaNaoFavoritos takes a listaNaoFavoritosRequest and returns
        ''' listaNaoFavoritosResponse, one of the return types without a trailing 1. The name
        ''' listaNaoFavoritos itself appears only as a known type. The contract declares no
        ''' Begin/End or Task-returning form of this or any other operation. A caller that must not
        ''' block, such as a user-interface thread, has to run the call on another thread.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos))>  _
        Function listaNaoFavoritos(ByVal request As listaNaoFavoritosRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaNaoFavoritosResponse
        
        ''' <summary>
        ''' inativaTodos takes an inativaTodosRequest and returns an inativaTodosResponse1. Like
        ''' excluiLista and excluiFavorito, it has no MessageParameterAttribute on its return value,
        ''' so WCF's default naming applies. That default appends Result to the operation name,
        ''' which gives inativaTodosResult here, in place of the name return used by the other
        ''' thirteen operations.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function inativaTodos(ByVal request As inativaTodosRequest) As inativaTodosResponse1
        
        ''' <summary>
        ''' listaTipoVeiculoComponentesAdicionais takes a
        ''' listaTipoVeiculoComponentesAdicionaisRequest and returns
        ''' listaTipoVeiculoComponentesAdicionaisResponse, with no trailing 1. The known types
        ''' include a type with the operation's own name, and also the type
        ''' listaTipoVeiculoComponentesAdicionaisSalvos, which is named after the next operation.
        ''' Its request and response types are separate from that operation's, so results from the
        ''' two calls are handled as different types.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse))>  _
        Function listaTipoVeiculoComponentesAdicionais(ByVal request As listaTipoVeiculoComponentesAdicionaisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTipoVeiculoComponentesAdicionaisResponse
        
        ''' <summary>
        ''' listaTipoVeiculoComponentesAdicionaisSalvos takes a
        ''' listaTipoVeiculoComponentesAdicionaisSalvosRequest and returns
        ''' listaTipoVeiculoComponentesAdicionaisSalvosResponse. Its attribute block has the same
        ''' shape as every other one here: one OperationContractAttribute, one
        ''' XmlSerializerFormatAttribute and twenty-five ServiceKnownTypeAttribute entries. Keeping
        ''' that shape is what makes this operation serialize its messages the same way as its
        ''' siblings.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito))>  _
        Function listaTipoVeiculoComponentesAdicionaisSalvos(ByVal request As listaTipoVeiculoComponentesAdicionaisSalvosRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTipoVeiculoComponentesAdicionaisSalvosResponse
        
        ''' <summary>
        ''' testaExcluiComponenteAdicional takes a testaExcluiComponenteAdicionalRequest and returns
        ''' a testaExcluiComponenteAdicionalResponse1, a different type from the known type
        ''' testaExcluiComponenteAdicionalResponse. A method added to this interface without
        ''' OperationContractAttribute is not part of the service contract. To behave like the
        ''' existing operations, a new method also needs XmlSerializerFormatAttribute, the same
        ''' Action and ReplyAction values, and whichever known types its messages can carry.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaNaoFavoritos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionaisSalvos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaExcluiComponenteAdicionalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiFavoritoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inativaTodosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFavorito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoVeiculoComponentesAdicionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavorito)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraFavoritoResponse))>  _
        Function testaExcluiComponenteAdicional(ByVal request As testaExcluiComponenteAdicionalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> testaExcluiComponenteAdicionalResponse1
        
    End Interface
End Namespace
