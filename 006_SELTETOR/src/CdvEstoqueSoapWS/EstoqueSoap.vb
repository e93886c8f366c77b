Namespace CdvEstoqueSoapWS
''' <summary>
''' The generated-code attribute marks this file as built from the service description. Regenerating
''' the service reference rewrites it, so hand edits to this contract are lost.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.cdv.teltalix.com/", ConfigurationName:="CdvEstoqueSoapWS.EstoqueSoap")>  _
Public Interface EstoqueSoap
    
    ''' <summary>
    ''' Every operation below repeats this attribute set. They all share one Action, so the service
    ''' selects the operation from the body's wrapper element rather than the SOAPAction header, and
    ''' ReplyAction "*" accepts a reply with any action. The XmlSerializer attributes on the wrapper
    ''' types define the wire shape, and the known type admits appED where a base type is declared.
    ''' Calls are synchronous: each one blocks the caller until the reply arrives or the binding's
    ''' send timeout expires. Operations without a fault contract surface service faults as a plain
    ''' FaultException with no typed detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaEstoqueInventario(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueInventario) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaEstoqueInventarioResponse
    
    ''' <summary>
    ''' listaPendentesConfirmacao sends its request object as the whole body and returns the reply
    ''' read into listaPendentesConfirmacaoResponse. With no Name on the attribute, the method name
    ''' is the operation name, so renaming it breaks the match with the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaPendentesConfirmacao(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaPendentesConfirmacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaPendentesConfirmacaoResponse
    
    ''' <summary>
    ''' desmontaEstoque and montaEstoque further down are separate operations with their own wrapper
    ''' pairs, so a member added to one request type does not travel with the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function desmontaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.desmontaEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.desmontaEstoqueResponse
    
    ''' <summary>
    ''' The four operations whose names start with alteraEstoque each take a distinct request type.
    ''' A caller must build the wrapper that belongs to the operation it calls, because the types
    ''' are not interchangeable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function alteraEstoqueRT(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRT) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRTResponse
    
    ''' <summary>
    ''' salvarPorComponenteEstoquePassivo, salvarPorComponente and salvar are three distinct
    ''' operations. Which one is called depends on the request type built, since each signature
    ''' accepts only its own wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function salvarPorComponenteEstoquePassivo(ByVal request As SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteEstoquePassivo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteEstoquePassivoResponse
    
    ''' <summary>
    ''' Dropping XmlSerializerFormat from this operation alone would hand its wrappers to the
    ''' DataContractSerializer. That serializer ignores their XmlSerializer attributes, so the
    ''' elements sent and expected would change.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function alteraObservacoesInventario(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraObservacoesInventario) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.alteraObservacoesInventarioResponse
    
    ''' <summary>
    ''' Like most operations in this contract, excluiEstoqueEntrada declares no fault contract. Its
    ''' FaultException derives from CommunicationException, so a CommunicationException handler
    ''' placed first would also take the fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function excluiEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueSoapWS.excluiEstoqueEntrada) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.excluiEstoqueEntradaResponse
    
    ''' <summary>
    ''' consultaHierarquicaCompletaEstoque is one of three consultaHierarquica operations in this
    ''' contract. Because they share the empty Action, their request wrappers must serialize to
    ''' distinct element names.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consultaHierarquicaCompletaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaCompletaEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaCompletaEstoqueResponse
    
    ''' <summary>
    ''' listaEstoqueRelatorio keeps the "return" name and declares no fault, unlike the two
    ''' geraRelatorio operations. A handler written for their typed fault never fires here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaEstoqueRelatorio(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueRelatorio) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaEstoqueRelatorioResponse
    
    ''' <summary>
    ''' Unlike most operations here, no "return" part name is set on the result, so the response
    ''' wrapper type alone defines how the reply is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function excluirEstoqueLista(ByVal request As SELTETOR.CdvEstoqueSoapWS.excluirEstoqueLista) As SELTETOR.CdvEstoqueSoapWS.excluirEstoqueListaResponse
    
    ''' <summary>
    ''' Declares a typed fault. A service failure carrying this detail arrives as a FaultException
    ''' typed with the declared exception type, so it can be caught apart from communication errors
    ''' and untyped faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TeltalixUtilException), Action:="", Name:="TeltalixUtilException"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function geraRelatorioGeral(ByVal request As SELTETOR.CdvEstoqueSoapWS.geraRelatorioGeral) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.geraRelatorioGeralResponse
    
    ''' <summary>
    ''' Like excluirEstoqueLista, this sets no "return" part name on the result, unlike
    ''' inativarEstoque.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function inativarEstoqueLista(ByVal request As SELTETOR.CdvEstoqueSoapWS.inativarEstoqueLista) As SELTETOR.CdvEstoqueSoapWS.inativarEstoqueListaResponse
    
    ''' <summary>
    ''' consulta and altera also exist on the Componente contract. The fully qualified wrapper types
    ''' keep the two sets apart, so do not shorten them to unqualified names while both namespaces
    ''' are imported.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consulta(ByVal request As SELTETOR.CdvEstoqueSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.consultaResponse
    
    ''' <summary>
    ''' gerarRelatorioItensEstoqueDesmontar declares no fault contract either. A service error from
    ''' it arrives as a plain FaultException, even though the geraRelatorio operations declare typed
    ''' faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function gerarRelatorioItensEstoqueDesmontar(ByVal request As SELTETOR.CdvEstoqueSoapWS.gerarRelatorioItensEstoqueDesmontar) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.gerarRelatorioItensEstoqueDesmontarResponse
    
    ''' <summary>
    ''' baixarEstoque and baixaItensEstoque further down are separate operations with separate
    ''' wrappers, so a request built for one cannot be passed to the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function baixarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.baixarEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.baixarEstoqueResponse
    
    ''' <summary>
    ''' Member order in this interface has no effect on dispatch or on message format, so operations
    ''' can be moved without changing the wire contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaEstoqueMovimentacao(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueMovimentacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaEstoqueMovimentacaoResponse
    
    ''' <summary>
    ''' The request object is serialized but not updated from the reply. Anything the service
    ''' returns for listaEstoqueNovo is read only from listaEstoqueNovoResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaEstoqueNovo(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNovo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaEstoqueNovoResponse
    
    ''' <summary>
    ''' A slow reply to consultaEstoqueEntrada surfaces as a TimeoutException, and a broken
    ''' connection as a CommunicationException. Neither is a fault, so fault handlers alone do not
    ''' cover every failure of this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consultaEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueSoapWS.consultaEstoqueEntrada) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.consultaEstoqueEntradaResponse
    
    ''' <summary>
    ''' conta is distinct from contaEstoque, contaEstoqueEntrada, contaEstoqueReserva,
    ''' contaEtiquetaPendente and contaFilhosAcoplados. Each has its own wrapper pair, so their
    ''' results are not assignable to one another.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function conta(ByVal request As SELTETOR.CdvEstoqueSoapWS.conta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.contaResponse
    
    ''' <summary>
    ''' The XmlSerializer ignores reply elements that inativarEstoqueResponse does not map and
    ''' leaves unfilled members at their defaults. A mismatch with the service's reply therefore
    ''' shows up as Nothing or zero values, not as an exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function inativarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.inativarEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.inativarEstoqueResponse
    
    ''' <summary>
    ''' Each call blocks its thread until the reply is read or the send timeout expires, and this
    ''' interface has no asynchronous variant of salvar. A caller that must not wait needs to move
    ''' the call off its thread.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function salvar(ByVal request As SELTETOR.CdvEstoqueSoapWS.salvar) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.salvarResponse
    
    ''' <summary>
    ''' This is another operation whose result has no "return" part name; its response type alone
    ''' defines the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function atualizaRegistroUltimaRevisao(ByVal request As SELTETOR.CdvEstoqueSoapWS.atualizaRegistroUltimaRevisao) As SELTETOR.CdvEstoqueSoapWS.atualizaRegistroUltimaRevisaoResponse
    
    ''' <summary>
    ''' contaEtiquetaPendente returns its result through contaEtiquetaPendenteResponse. The
    ''' operation has no fault contract, so an error on the service side cannot be caught by its
    ''' detail type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function contaEtiquetaPendente(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaEtiquetaPendente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.contaEtiquetaPendenteResponse
    
    ''' <summary>
    ''' preparaDesmonte and desmontaEstoque are distinct operations with separate wrappers. Nothing
    ''' in this contract links the two calls: the proxy sends each one independently and keeps no
    ''' state between them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function preparaDesmonte(ByVal request As SELTETOR.CdvEstoqueSoapWS.preparaDesmonte) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.preparaDesmonteResponse
    
    ''' <summary>
    ''' The interface keeps no state, so repeated calls to contaFilhosAcoplados are independent.
    ''' Each one sends a fresh message built from the request object passed in.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function contaFilhosAcoplados(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaFilhosAcoplados) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.contaFilhosAcopladosResponse
    
    ''' <summary>
    ''' listaEstoqueEntradaReduzida and listaPadraoEstoqueEntradaReduzida are separate operations,
    ''' and a request built for one cannot be passed to the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaEstoqueEntradaReduzida(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueEntradaReduzida) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaEstoqueEntradaReduzidaResponse
    
    ''' <summary>
    ''' alteraEstoqueEntrada is one of four operations here whose names end in EstoqueEntrada, with
    ''' excluiEstoqueEntrada, consultaEstoqueEntrada and contaEstoqueEntrada. Each sends a different
    ''' wrapper, so a member needed by all of them has to be added to each wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function alteraEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueEntrada) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.alteraEstoqueEntradaResponse
    
    ''' <summary>
    ''' alteraEstoque and altera are different operations in this contract with different request
    ''' types. The shorter name is not an alias for this one.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function alteraEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.alteraEstoqueResponse
    
    ''' <summary>
    ''' listaReservados and contaEstoqueReserva use separate wrapper pairs, so values set on one
    ''' request object are not carried into the other call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaReservados(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaReservados) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaReservadosResponse
    
    ''' <summary>
    ''' alteraEstoqueRecond returns alteraEstoqueRecondResponse with the "return" part name.
    ''' Dropping XmlSerializerFormat here would change serialization for this operation only,
    ''' leaving it out of step with its neighbours.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function alteraEstoqueRecond(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRecond) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRecondResponse
    
    ''' <summary>
    ''' baixaItensEstoque and baixarEstoque each need their own request type, and the proxy does not
    ''' map one onto the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function baixaItensEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.baixaItensEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.baixaItensEstoqueResponse
    
    ''' <summary>
    ''' isAceitoComDerivadosNaoAceito returns a response object, not a Boolean, so the caller reads
    ''' the result from isAceitoComDerivadosNaoAceitoResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function isAceitoComDerivadosNaoAceito(ByVal request As SELTETOR.CdvEstoqueSoapWS.isAceitoComDerivadosNaoAceito) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.isAceitoComDerivadosNaoAceitoResponse
    
    ''' <summary>
    ''' contaEstoque also hands back a response object rather than a number. With the XmlSerializer,
    ''' a numeric member missing from the reply reads as 0, the same as a real zero.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function contaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.contaEstoqueResponse
    
    ''' <summary>
    ''' montaEstoque and desmontaEstoque are independent calls. The interface keeps nothing between
    ''' calls, so each message is built only from the request object passed to that call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function montaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.montaEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.montaEstoqueResponse
    
    ''' <summary>
    ''' transferirEstoque declares no fault, while importaNotaTransferida just below declares an
    ''' ExceptionFault detail. Only the latter can be caught by detail type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function transferirEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.transferirEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.transferirEstoqueResponse
    
    ''' <summary>
    ''' The fault detail here is declared as ExceptionFault under the name "Exception", unlike the
    ''' two report operations. A handler written for their fault type will not catch this fault,
    ''' because the generic fault exception types differ.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ExceptionFault), Action:="", Name:="Exception"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function importaNotaTransferida(ByVal request As SELTETOR.CdvEstoqueSoapWS.importaNotaTransferida) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.importaNotaTransferidaResponse
    
    ''' <summary>
    ''' A reply whose elements do not match contaEstoqueReservaResponse's mappings is read without
    ''' error, but the unmatched members are left at their defaults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function contaEstoqueReserva(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaEstoqueReserva) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.contaEstoqueReservaResponse
    
    ''' <summary>
    ''' lista is a separate operation from listaEstoque near the end. Its request type is
    ''' SELTETOR.CdvEstoqueSoapWS.lista, and the full path keeps it from resolving to some other
    ''' lista type in an imported namespace.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function lista(ByVal request As SELTETOR.CdvEstoqueSoapWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaResponse
    
    ''' <summary>
    ''' buscaMaxGrupo belongs to this Estoque contract, not to the Grupo contract, so it is called
    ''' through a channel built for EstoqueSoap.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function buscaMaxGrupo(ByVal request As SELTETOR.CdvEstoqueSoapWS.buscaMaxGrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.buscaMaxGrupoResponse
    
    ''' <summary>
    ''' salvarPorComponente sends salvarPorComponente and receives salvarPorComponenteResponse. The
    ''' EstoquePassivo variant above uses a different pair, so a request object for one cannot be
    ''' passed to the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function salvarPorComponente(ByVal request As SELTETOR.CdvEstoqueSoapWS.salvarPorComponente) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteResponse
    
    ''' <summary>
    ''' A call through a channel built for EstoqueSoap reaches this altera. The Componente altera is
    ''' reached only through its own contract's channel, because the two interfaces are configured
    ''' separately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function altera(ByVal request As SELTETOR.CdvEstoqueSoapWS.altera) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.alteraResponse
    
    ''' <summary>
    ''' listaEstoqueNotaFiscal and importaNotaTransferida differ in fault handling. This one
    ''' declares none, so a service error arrives without the ExceptionFault detail the other can
    ''' carry.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaEstoqueNotaFiscal(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNotaFiscal) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaEstoqueNotaFiscalResponse
    
    ''' <summary>
    ''' This declares the same typed fault as geraRelatorioGeral, so one handler can serve both
    ''' report operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TeltalixUtilException), Action:="", Name:="TeltalixUtilException"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function geraRelatorioRevisao(ByVal request As SELTETOR.CdvEstoqueSoapWS.geraRelatorioRevisao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.geraRelatorioRevisaoResponse
    
    ''' <summary>
    ''' IsOneWay is not set on listaPadraoEstoqueEntradaReduzida, so the call is request-reply and
    ''' the caller always waits for the response message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaPadraoEstoqueEntradaReduzida(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaPadraoEstoqueEntradaReduzida) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaPadraoEstoqueEntradaReduzidaResponse
    
    ''' <summary>
    ''' No "return" part name is set on this result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function retornarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.retornarEstoque) As SELTETOR.CdvEstoqueSoapWS.retornarEstoqueResponse
    
    ''' <summary>
    ''' consultaHierarquicaEstoqueDesc and consultaHierarquicaEstoque further down are separate
    ''' operations. The Desc form sends a different request type, so values set for one are not seen
    ''' by the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consultaHierarquicaEstoqueDesc(ByVal request As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueDesc) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueDescResponse
    
    ''' <summary>
    ''' contaEstoqueEntrada, like every operation here, must be called through an open channel for
    ''' this contract. Calling it on a closed or faulted channel raises an exception before any
    ''' message is sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function contaEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaEstoqueEntrada) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.contaEstoqueEntradaResponse
    
    ''' <summary>
    ''' No "return" part name is set on this result either, unlike ativarEstoque.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function reativarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.reativarEstoque) As SELTETOR.CdvEstoqueSoapWS.reativarEstoqueResponse
    
    ''' <summary>
    ''' buscaUltimaObs and alteraObservacoesInventario are separate operations with separate
    ''' wrappers. Nothing in the contract ties a read by one to a write by the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function buscaUltimaObs(ByVal request As SELTETOR.CdvEstoqueSoapWS.buscaUltimaObs) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.buscaUltimaObsResponse
    
    ''' <summary>
    ''' consultaHierarquicaEstoque returns consultaHierarquicaEstoqueResponse under the "return"
    ''' name. Its request wrapper is distinct from those of the Completa and Desc variants, so each
    ''' of the three needs its own request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function consultaHierarquicaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueResponse
    
    ''' <summary>
    ''' listaEstoque is separate from lista and from the other operations whose names start with
    ''' listaEstoque. Each response type holds only what its own reply maps, so results from two of
    ''' them cannot be merged by assignment.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function listaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.listaEstoqueResponse
    
    ''' <summary>
    ''' ativarEstoque closes the contract. A new operation added after it needs the same three
    ''' attributes, plus a typed fault only where the service declares one, as the two report
    ''' operations and importaNotaTransferida have.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
    Function ativarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.ativarEstoque) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvEstoqueSoapWS.ativarEstoqueResponse
    
End Interface
End Namespace
