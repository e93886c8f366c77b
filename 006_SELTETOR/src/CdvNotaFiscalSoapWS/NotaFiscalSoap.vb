' Declares the client-side WCF contract for the remote NotaFiscal SOAP service, the largest of
' these contracts. Each operation is one synchronous round trip: it XML-serializes a request
' wrapper named after the method and reads back a wrapper named after it plus Response, both from
' this namespace. Eleven operations declare no return-parameter name, while the rest name their
' reply part return. The contract declares no SessionMode or transaction-flow attributes, so
' related calls such as the item operations are separate requests whose ordering is left to the
' caller and the service.
Option Strict Off
Option Explicit On


Namespace CdvNotaFiscalSoapWS
    
    ''' <summary>
    ''' ConfigurationName links this contract to its configured endpoint, and the XML namespace must
    ''' match the service's element namespace. The JanelaIncidente, Log and Marca contracts use the
    ''' same XML namespace but each has its own ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CdvNotaFiscalSoapWS.NotaFiscalSoap", [Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Interface NotaFiscalSoap
        
        ''' <summary>
        ''' excluiNotaCompra is one of the operations whose return value has no MessageParameter
        ''' name, so the response wrapper type alone defines what comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function excluiNotaCompra(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaCompra) As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaCompraResponse
        
        ''' <summary>
        ''' Action is empty on every operation here, so the service cannot route by SOAPAction and
        ''' relies on the body's root element. The wrapper's element name must therefore match what
        ''' the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaPlacaChassisNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaChassisNotaFiscal) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaPlacaChassisNotaFiscalResponse
        
        ''' <summary>
        ''' excluiNotaRetorno follows the same unnamed-return form as excluiNotaCompra. A SOAP fault
        ''' from the service surfaces on the client as a FaultException, not inside the response
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function excluiNotaRetorno(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaRetorno) As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaRetornoResponse
        
        ''' <summary>
        ''' ReplyAction "*" leaves the reply's action unconstrained, so only the body has to
        ''' deserialize into listarAvaliadoresResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listarAvaliadores(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listarAvaliadores) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listarAvaliadoresResponse
        
        ''' <summary>
        ''' OperationContract sets no Name, so the method name is the operation name in the contract
        ''' description, and renaming consultaNotaFiscalItem renames the operation too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaFiscalItem) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.consultaNotaFiscalItemResponse
        
        ''' <summary>
        ''' appED is declared as a known type on each operation separately. An operation added
        ''' without it cannot carry an appED in place of a declared base type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function exigirDocumentoOrigem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.exigirDocumentoOrigem) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.exigirDocumentoOrigemResponse
        
        ''' <summary>
        ''' associarDocumento omits the named return part, as do the exclui operations, finalizar,
        ''' finalizaNotaRetorno, excluirDocumento, avaliarEstrangeiro, avaliarNotaFiscal and
        ''' avaliarSucata.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function associarDocumento(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.associarDocumento) As SELTETOR.CdvNotaFiscalSoapWS.associarDocumentoResponse
        
        ''' <summary>
        ''' Under XmlSerializerFormat the request wrapper is passed whole, and its public members,
        ''' not separate method parameters, form the message body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaXmlNFe(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFe) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFeResponse
        
        ''' <summary>
        ''' consultaXmlNFCe has the same shape as consultaXmlNFe but its own request and response
        ''' types, so the two cannot be swapped at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaXmlNFCe(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFCe) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFCeResponse
        
        ''' <summary>
        ''' finalizaNotaRetorno returns a wrapper without a named return part. A network failure or
        ''' timeout raises CommunicationException or TimeoutException instead of producing a
        ''' response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function finalizaNotaRetorno(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.finalizaNotaRetorno) As SELTETOR.CdvNotaFiscalSoapWS.finalizaNotaRetornoResponse
        
        ''' <summary>
        ''' Every method here is synchronous, so each call blocks the calling thread until the reply
        ''' or a fault arrives. A caller on a UI thread waits for the full round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function quantidadeAnexos(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.quantidadeAnexos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.quantidadeAnexosResponse
        
        ''' <summary>
        ''' listaDocumentos returns everything through one response wrapper. The contract defines no
        ''' paging or stream type, so the whole reply must be received and deserialized before the
        ''' method returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaDocumentos(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaDocumentos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaDocumentosResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaPlacaControladoPendente(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaControladoPendente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaPlacaControladoPendenteResponse
        
        ''' <summary>
        ''' gerarRelatorioApoioComponente and gerarRelatorioApoioSucata both name their reply part
        ''' return. Their result arrives inside the response wrapper, not as a separate stream.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function gerarRelatorioApoioComponente(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioComponente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioComponenteResponse
        
        ''' <summary>
        ''' The wrapper types are resolved through the SELTETOR root namespace, so moving this
        ''' interface under another root namespace means updating every qualified type name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaRelatorioSucatasEstrangeiras(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaRelatorioSucatasEstrangeiras) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaRelatorioSucatasEstrangeirasResponse
        
        ''' <summary>
        ''' pesquisaNotaFiscal sends all its inputs inside the one request wrapper. Adding an input
        ''' means changing that type, which must still serialize to the element the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function pesquisaNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.pesquisaNotaFiscal) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.pesquisaNotaFiscalResponse
        
        ''' <summary>
        ''' finalizar declares no named return part, yet the call still waits for and deserializes
        ''' finalizarResponse before returning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function finalizar(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.finalizar) As SELTETOR.CdvNotaFiscalSoapWS.finalizarResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function avaliarEstrangeiro(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.avaliarEstrangeiro) As SELTETOR.CdvNotaFiscalSoapWS.avaliarEstrangeiroResponse
        
        ''' <summary>
        ''' consultaAvaliacao and bloqueioAvaliacao name their reply part return, unlike the avaliar
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaAvaliacao(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaAvaliacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.consultaAvaliacaoResponse
        
        ''' <summary>
        ''' lista, altera, consulta and inclui reuse names that also appear in the Marca contract.
        ''' Only the SELTETOR.CdvNotaFiscalSoapWS qualification selects these wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function lista(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function altera(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.altera) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.alteraResponse
        
        ''' <summary>
        ''' excluiNotaSaida is the third exclui...Nota operation with an unnamed return, alongside
        ''' excluiNotaCompra and excluiNotaRetorno.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function excluiNotaSaida(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaSaida) As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaSaidaResponse
        
        ''' <summary>
        ''' XmlSerializerFormat applies per operation. An operation declared without it would use
        ''' the DataContractSerializer and read listaNotasAnexosReprovadosResponse differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaNotasAnexosReprovados(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaNotasAnexosReprovados) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaNotasAnexosReprovadosResponse
        
        ''' <summary>
        ''' adicionaDocumento names its reply part return, unlike associarDocumento and
        ''' excluirDocumento, which omit it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function adicionaDocumento(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.adicionaDocumento) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.adicionaDocumentoResponse
        
        ''' <summary>
        ''' listaNotaFiscalItem, consultaNotaFiscalItem, incluiNotaFiscalItem, alteraNotaFiscalItem,
        ''' salvarItemNotaFiscal and excluiItemNF are each a single request. The contract links none
        ''' of them, so a caller chaining them must handle a failure partway through on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaNotaFiscalItem) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaNotaFiscalItemResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consulta(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.consultaResponse
        
        ''' <summary>
        ''' The method name, request type and response type of consultaNotaEstoqueEntrada must stay
        ''' in step, because the operation's description is built from all three.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaNotaEstoqueEntrada(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaEstoqueEntrada) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.consultaNotaEstoqueEntradaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function avaliarNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.avaliarNotaFiscal) As SELTETOR.CdvNotaFiscalSoapWS.avaliarNotaFiscalResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function avaliarSucata(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.avaliarSucata) As SELTETOR.CdvNotaFiscalSoapWS.avaliarSucataResponse
        
        ''' <summary>
        ''' excluiItemNF sits beside incluiNotaFiscalItem and alteraNotaFiscalItem, but unlike them
        ''' it has no named return part.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function excluiItemNF(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluiItemNF) As SELTETOR.CdvNotaFiscalSoapWS.excluiItemNFResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function gerarRelatorioApoioSucata(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioSucata) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioSucataResponse
        
        ''' <summary>
        ''' listaCredenciadoControladoPendente and listaPlacaControladoPendente follow the same
        ''' naming pattern but are separate operations with separate wrapper types, so changing one
        ''' leaves the other untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaCredenciadoControladoPendente(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaCredenciadoControladoPendente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaCredenciadoControladoPendenteResponse
        
        ''' <summary>
        ''' verificaSeCnpjConsultadoExiste and verificaChaveNFeVinculada both name their reply part
        ''' return, so each check's outcome comes back inside its response wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function verificaSeCnpjConsultadoExiste(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.verificaSeCnpjConsultadoExiste) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.verificaSeCnpjConsultadoExisteResponse
        
        ''' <summary>
        ''' A timeout on a call such as inclui does not tell the caller whether the service applied
        ''' the request, so retrying it may repeat the change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function inclui(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.incluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function bloqueioAvaliacao(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.bloqueioAvaliacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.bloqueioAvaliacaoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function alteraNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.alteraNotaFiscalItem) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.alteraNotaFiscalItemResponse
        
        ''' <summary>
        ''' listaNFPendenteEstrangeiro uses NF where listaNotaFiscalItem spells out NotaFiscal. Both
        ''' are operation names in the contract and must be kept as they stand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaNFPendenteEstrangeiro(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaNFPendenteEstrangeiro) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaNFPendenteEstrangeiroResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function incluiNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.incluiNotaFiscalItem) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.incluiNotaFiscalItemResponse
        
        ''' <summary>
        ''' listaUltimaNotaCredenciados returns through a single response wrapper. Nothing in the
        ''' contract limits its size, so the binding's received-message size quota governs large
        ''' replies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function listaUltimaNotaCredenciados(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaUltimaNotaCredenciados) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.listaUltimaNotaCredenciadosResponse
        
        ''' <summary>
        ''' salvarItemNotaFiscal is separate from incluiNotaFiscalItem and alteraNotaFiscalItem and
        ''' has its own wrapper types, so changing one request's shape leaves the others unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function salvarItemNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.salvarItemNotaFiscal) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.salvarItemNotaFiscalResponse
        
        ''' <summary>
        ''' excluirDocumento omits the named return part, while adicionaDocumento and abrirDocumento
        ''' name theirs return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function excluirDocumento(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluirDocumento) As SELTETOR.CdvNotaFiscalSoapWS.excluirDocumentoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function verificaChaveNFeVinculada(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.verificaChaveNFeVinculada) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.verificaChaveNFeVinculadaResponse
        
        ''' <summary>
        ''' abrirDocumento, like every operation here, runs over whatever binding the configured
        ''' endpoint supplies. Its timeouts and size limits come from that binding, not from this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function abrirDocumento(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.abrirDocumento) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvNotaFiscalSoapWS.abrirDocumentoResponse
        
    End Interface
    
End Namespace
