Option Strict On
Option Explicit On

Namespace CdvPessoaWS
    
    ''' <summary>
    ''' Service contract for the supplier and customer registry service. Every operation here is a
    ''' blocking request-reply call. The caller's thread waits until a reply, a SOAP fault or a
    ''' timeout arrives. A fault from the service reaches the caller as a FaultException. After a
    ''' communication failure the channel is left Faulted and must be aborted rather than reused.
    ''' The XML namespace set here decides the namespace of the messages on the wire, so it has to
    ''' stay exactly as the service expects. ConfigurationName is fixed to
    ''' "CdvPessoaWS.CdvPessoaRNImpl" and must match the contract attribute of the client endpoint
    ''' in the application's configuration. Renaming the interface or its VB namespace leaves that
    ''' name unchanged, but editing ConfigurationName breaks the endpoint lookup. The order of
    ''' operations in the interface has no effect on the contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://pessoa.cdv.teltalix.com/", ConfigurationName:="CdvPessoaWS.CdvPessoaRNImpl")>  _
    Public Interface CdvPessoaRNImpl
        
        ''' <summary>
        ''' Action is empty, so each request goes out with an empty SOAP action, and ReplyAction "*"
        ''' lets a reply with any action through unchecked. XmlSerializerFormat makes XmlSerializer,
        ''' not DataContractSerializer, map the request and reply wrappers, so the XML attributes on
        ''' those classes shape the message. The ServiceKnownType entries tell that serializer which
        ''' types may appear in place of a declared type; a type left off this list cannot be read
        ''' or written where it turns up that way. The "return" name on the result must match the
        ''' reply part name in the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function altera(ByVal request As alteraRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
        ''' <summary>
        ''' Same attribute block as altera, so any change to the known types must be repeated here.
        ''' The name consultaSimples is the operation name sent to the service and must not be
        ''' renamed. The request is the consultaSimplesRequest wrapper. The reply is
        ''' consultaSimplesResponse1, a separate class from the consultaSimplesResponse listed as a
        ''' known type. The result keeps the part name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. The method name consulta is what the service matches, so
        ''' it stays as is. The reply type consultaResponse1 is distinct from consultaResponse in
        ''' the known-type list. The result carries the part name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. Unlike most operations in this contract, excluiLista has
        ''' no "return" part name on its result. The reply is the excluiListaResponse1 wrapper, not
        ''' the excluiListaResponse class from the known-type list. The list holds
        ''' excluiListaResponse but no excluiLista type, so only the reply side of this call is
        ''' among the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function excluiLista(ByVal request As excluiListaRequest) As excluiListaResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. Like excluiLista and alteraCredenciado, exclui declares
        ''' no "return" part name for its result. The reply is excluiResponse1, kept apart from
        ''' excluiResponse in the known-type list. The method name is the operation name on the
        ''' wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function exclui(ByVal request As excluiRequest) As excluiResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. The reply type incluiResponse1 differs from the
        ''' incluiResponse class among the known types. The result is named "return". Because this
        ''' call goes through XmlSerializer, members of the request that have no value set may be
        ''' left out of the message or sent empty, depending on how the request type is declared.
        ''' What the service does with such a message is decided on its side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. This reply type, listaResponse, has no "1" suffix, and
        ''' no listaResponse class sits in the known-type list, although lista does. The result is
        ''' named "return". A list reply comes back only after the whole message has been received
        ''' and deserialized. A large result is bounded by the binding's size limits, not by
        ''' anything in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' Same attribute block as altera. The reply is contaResponse1, separate from the
        ''' contaResponse class in the known-type list. The result is named "return". Renaming the
        ''' method changes the operation the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function conta(ByVal request As contaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. Neither ativa nor ativaResponse appears in the
        ''' known-type list. Adding either one there means adding it to every operation's list the
        ''' same way. The result is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function ativa(ByVal request As ativaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ativaResponse
        
        ''' <summary>
        ''' Same attribute block as altera. As with ativa, neither inativa nor inativaResponse is
        ''' among the known types. The reply type has no "1" suffix. The result is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function inativa(ByVal request As inativaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inativaResponse
        
        ''' <summary>
        ''' Same attribute block as altera. The name pesquisaCredenciado is used both for this
        ''' method and for a body type in the known-type list. Inside this interface,
        ''' GetType(pesquisaCredenciado) refers to the type, while the method stays the operation
        ''' sent on the wire. The reply is pesquisaCredenciadoResponse, which is not among the known
        ''' types. The result is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function pesquisaCredenciado(ByVal request As pesquisaCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaCredenciadoResponse
        
        ''' <summary>
        ''' Same attribute block as altera. The method shares its name with the
        ''' pesquisaFornecedorLista known type, as pesquisaCredenciado does. The reply
        ''' pesquisaFornecedorListaResponse has no "1" suffix and no entry in the known-type list.
        ''' The result is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function pesquisaFornecedorLista(ByVal request As pesquisaFornecedorListaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaFornecedorListaResponse
        
        ''' <summary>
        ''' Same attribute block as altera. listaFornecedoresPesquisa is both this operation's name
        ''' and a known type. Only the type in the GetType entries and only the method in the
        ''' contract take part in the wire format. The reply listaFornecedoresPesquisaResponse is
        ''' not among the known types. The result is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function listaFornecedoresPesquisa(ByVal request As listaFornecedoresPesquisaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaFornecedoresPesquisaResponse
        
        ''' <summary>
        ''' Same attribute block as altera. pesquisaCompleto is listed as a known type, and the
        ''' reply pesquisaCompletoResponse is not. The result is named "return". Renaming the method
        ''' changes the operation the service is asked to run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function pesquisaCompleto(ByVal request As pesquisaCompletoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaCompletoResponse
        
        ''' <summary>
        ''' Same attribute block as altera. The reply is consultaCNPJCadastradoResponse1. It must be
        ''' kept apart from consultaCNPJCadastradoResponse, which is the class in the known-type
        ''' list. The result is named "return". The request wrapper carries whatever the caller puts
        ''' in it, and any check on the value sent is made by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function consultaCNPJCadastrado(ByVal request As consultaCNPJCadastradoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaCNPJCadastradoResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. The reply type consultaClienteResponse1 differs from
        ''' consultaClienteResponse among the known types. The result is named "return". The method
        ''' name is the operation name on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function consultaCliente(ByVal request As consultaClienteRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaClienteResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. The reply is consultaCDVResponse1, not the
        ''' consultaCDVResponse known type. The result is named "return". Both consultaCDV and
        ''' consultaCDVResponse are in the known-type list, so both body types of this call are
        ''' covered there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function consultaCDV(ByVal request As consultaCDVRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaCDVResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. The reply is contaCDVResponse1, separate from
        ''' contaCDVResponse in the known-type list. The result is named "return". This operation
        ''' and contaCDVAtivo are separate calls with separate request and reply types, and they
        ''' cannot share a request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function contaCDV(ByVal request As contaCDVRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaCDVResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. The reply is contaCDVAtivoResponse1, not the
        ''' contaCDVAtivoResponse known type. The result is named "return". The request type
        ''' contaCDVAtivoRequest belongs to this call only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function contaCDVAtivo(ByVal request As contaCDVAtivoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaCDVAtivoResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. The reply type contaClienteResponse1 differs from
        ''' contaClienteResponse in the known-type list. The result is named "return". The method
        ''' name is what the service matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function contaCliente(ByVal request As contaClienteRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaClienteResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. The reply is incluiRemetenteNFResponse1, kept apart from
        ''' the incluiRemetenteNFResponse known type. The result is named "return". Both body types
        ''' of this call appear in the known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function incluiRemetenteNF(ByVal request As incluiRemetenteNFRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiRemetenteNFResponse1
        
        ''' <summary>
        ''' Same attribute block as altera. listaFornecedorCredenciado is both this method and a
        ''' known type. The reply listaFornecedorCredenciadoResponse has no "1" suffix and is not
        ''' among the known types. The result is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function listaFornecedorCredenciado(ByVal request As listaFornecedorCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaFornecedorCredenciadoResponse
        
        ''' <summary>
        ''' Same attribute block as altera. This operation pairs with listaFornecedorCredenciado and
        ''' follows the same pattern. Its name is also a known type. Its reply
        ''' listaFornecedorNaoCredenciadoResponse is not in the known-type list. The result is named
        ''' "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function listaFornecedorNaoCredenciado(ByVal request As listaFornecedorNaoCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaFornecedorNaoCredenciadoResponse
        
        ''' <summary>
        ''' Same attribute block as altera. Along with exclui and excluiLista, alteraCredenciado has
        ''' no "return" part name on its result. The reply is alteraCredenciadoResponse1, which is a
        ''' different class from alteraCredenciadoResponse in the known-type list. Both
        ''' alteraCredenciado and alteraCredenciadoResponse appear there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNPJCadastradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFornecedorLista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedoresPesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNF)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiRemetenteNFResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCompleto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDV)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCDVResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaClienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFornecedorNaoCredenciado))>  _
        Function alteraCredenciado(ByVal request As alteraCredenciadoRequest) As alteraCredenciadoResponse1
        
    End Interface
    
End Namespace
