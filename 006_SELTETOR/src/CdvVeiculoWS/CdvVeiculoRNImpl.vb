' Declares a WCF service contract through which a client reaches thirteen request/reply operations
' of a remote SOAP service. Each method takes one request wrapper object and returns one response
' wrapper object, and a channel or client built on the interface turns each call into one SOAP
' exchange. Every operation serializes its messages with XmlSerializer and registers the same 25
' known types, so members typed as a base type can carry any of those classes on the wire. The
' interface holds no state and declares no order between its operations, so any call can be made
' first and each call stands alone.
Namespace CdvVeiculoWS
    
    ''' <summary>
    ''' The Namespace value becomes the XML namespace of the contract and its messages, so changing
    ''' it changes what goes on the wire, and the remote side would no longer match the elements it
    ''' receives. ConfigurationName is the key that a client endpoint's contract setting in
    ''' configuration must equal, so renaming the interface alone is harmless but renaming this
    ''' string breaks the lookup of that endpoint. The GeneratedCode attribute only records a tool
    ''' name and version as metadata and has no effect when the program runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://veiculo.cdv.teltalix.com/", ConfigurationName:="CdvVeiculoWS.CdvVeiculoRNImpl")>  _
    Public Interface CdvVeiculoRNImpl
        
        ''' <summary>
        ''' Action "" sends every request with an empty SOAP action, and all thirteen operations
        ''' declare that same value, so nothing in the action header tells them apart; only the
        ''' request body identifies which operation is meant. ReplyAction "*" lets the client accept
        ''' the reply whatever action it carries instead of checking it against a fixed value. The
        ''' XmlSerializerFormat attribute makes the request and response classes go through
        ''' XmlSerializer rather than the data contract serializer, so their public read/write
        ''' members and XML attributes decide the element names. The 25 ServiceKnownType entries
        ''' list the classes that may appear where a declared member type is more general.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function altera(ByVal request As alteraRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
        ''' <summary>
        ''' The known types listed here are the same 25 types as on altera, only in a different
        ''' order, and the order of these attributes has no effect on serialization. Attributes on a
        ''' method apply to that operation, so a class added to the list of only one method is known
        ''' only when that method's messages are handled. To keep the operations consistent, a new
        ''' class that can appear in polymorphic members has to be added to all thirteen lists. The
        ''' reply is consultaSimplesResponse1, a wrapper distinct from the consultaSimplesResponse
        ''' class that appears among the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' The method returns consultaResponse1, and the trailing 1 keeps that reply wrapper
        ''' separate from the consultaResponse class that is registered as a known type. Code
        ''' reading the result therefore starts from the wrapper and reaches the inner data through
        ''' its members. Passing a consultaRequest built for another operation does not compile,
        ''' because each method accepts only its own request wrapper type. This gives type safety
        ''' per operation even though all operations share the same empty action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' Unlike most methods here, this return value carries no MessageParameter attribute, so
        ''' this declaration does not name the reply part "return" the way altera, consulta and
        ''' others do. Any change to add or remove that attribute changes the element name the
        ''' client expects in the reply, and it has to match what the remote side sends. The
        ''' known-type list includes excluiListaResponse but no class named excluiLista, which
        ''' matters only if such a class ever appears in a polymorphic member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function excluiLista(ByVal request As excluiListaRequest) As excluiListaResponse1
        
        ''' <summary>
        ''' Like excluiLista, the return of this method has no MessageParameter name, while inclui,
        ''' the other write-style operation declared right after it, has one. Each call blocks until
        ''' a reply arrives, until a fault arrives, or until the binding's send timeout expires. A
        ''' SOAP fault from the remote side surfaces as a FaultException, and transport problems
        ''' surface as a CommunicationException or TimeoutException. After such an exception the
        ''' channel may be left faulted, and a faulted channel has to be aborted and replaced before
        ''' further calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        Function exclui(ByVal request As excluiRequest) As excluiResponse1
        
        ''' <summary>
        ''' The known-type list starts with conta and then follows roughly the alphabetical grouping
        ''' of the others, but the set is the same 25 classes as on every other method. The return
        ''' attribute names the reply part "return", matching altera, consulta and most other
        ''' operations. The result type incluiResponse1 wraps the reply, and it is distinct from the
        ''' incluiResponse class registered among the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' This method returns listaResponse without the trailing 1 that most reply wrappers carry,
        ''' and listaResponse is not among the 25 known types, while lista itself is. The reply type
        ''' is therefore known to the serializer through the method signature rather than through
        ''' the known-type list. A class derived from listaResponse would only serialize if it were
        ''' added to the lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' The reply wrapper here is contaResponse1, and the contaResponse class used in the
        ''' known-type lists is a separate type. The request goes out with the same empty action as
        ''' every other operation, so a caller cannot tell from the action header which of the
        ''' thirteen operations a captured message belongs to. Only the body of the request
        ''' identifies the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function conta(ByVal request As contaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaResponse1
        
        ''' <summary>
        ''' This method follows the same pattern as consulta: one request wrapper in, one reply
        ''' wrapper out, with the reply part named "return". consultaVeiculo and
        ''' consultaVeiculoResponse are both registered as known types, so those classes can also
        ''' travel inside members of other operations' messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function consultaVeiculo(ByVal request As consultaVeiculoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaVeiculoResponse1
        
        ''' <summary>
        ''' Here incluiResponse comes last in the known-type list rather than beside inclui, but
        ''' membership is identical to the other methods. The list could be sorted or regrouped
        ''' without changing behavior, as long as no entry is lost. The reply comes back as
        ''' validaPlacaResponse1, wrapping the data of the validaPlacaResponse class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function validaPlaca(ByVal request As validaPlacaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> validaPlacaResponse1
        
        ''' <summary>
        ''' The known types are listed in an unordered sequence here, yet a check entry by entry
        ''' shows the same 25 classes as the other operations. When editing any list, compare it by
        ''' membership and not line by line. The reply is consultaAnoPorMarcaResponse1, which is
        ''' distinct from the consultaAnoPorMarcaResponse class among the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function consultaAnoPorMarca(ByVal request As consultaAnoPorMarcaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaAnoPorMarcaResponse1
        
        ''' <summary>
        ''' The reply part is named "return" and wrapped in salvarResponse1, following the same
        ''' request/reply shape as inclui and altera. Because the interface keeps no state, two
        ''' salvar calls in a row are two independent SOAP exchanges. This contract does not combine
        ''' them into one unit of work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca))>  _
        Function salvar(ByVal request As salvarRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> salvarResponse1
        
        ''' <summary>
        ''' Like lista, this method returns a wrapper without the trailing 1,
        ''' listaCoresVeiculoResponse, and that class is not in any known-type list, although
        ''' listaCoresVeiculo is. The method and the known type share the name listaCoresVeiculo,
        ''' and inside the GetType attributes the name refers to the class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(salvarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlaca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaPlacaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta))>  _
        Function listaCoresVeiculo(ByVal request As listaCoresVeiculoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaCoresVeiculoResponse
    End Interface
End Namespace
