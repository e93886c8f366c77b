' Describes the client side of a SOAP vehicle service for WCF. It has eight synchronous
' operations, and each one sends one request wrapper and blocks until one reply wrapper or a fault
' comes back. A channel or proxy built on this interface finds its endpoint through the
' configuration name given on the contract. Both wrappers are written and read by XmlSerializer in
' the service's XML namespace. No operation is marked as initiating or terminating, so the
' contract imposes no call order, and each call stands alone. No asynchronous variants are
' declared, so a caller that must not block has to move the call off its own thread.
Namespace CdvVeiculoSoapWS
    
    ''' <summary>
    ''' Namespace has to equal the XML namespace the service uses for its messages, or the
    ''' XmlSerializer writes and expects elements the service does not match. ConfigurationName is
    ''' the key an endpoint element in the application configuration uses to name this contract, so
    ''' it must stay in step with that file and not with the interface's .NET name. Two contracts in
    ''' this document share the interface name VeiculoSoap and are told apart only by their .NET
    ''' namespaces, contract namespaces and configuration names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.cdv.teltalix.com/", ConfigurationName:="CdvVeiculoSoapWS.VeiculoSoap")>  _
    Public Interface VeiculoSoap
        
        ''' <summary>
        ''' Action is empty and ReplyAction is a wildcard on every operation here. The SOAPAction
        ''' header therefore carries nothing to tell operations apart, so only the body element
        ''' differs, and any reply action is accepted unchecked. The same known-type list is
        ''' repeated on all seven operations. It names wrapper types of operations this interface
        ''' does not declare, plus SQLException, Exception, appED and teltalixED. A type added to the
        ''' service's messages has to go into every list, since each operation only knows the types
        ''' in its own list. No fault contract is declared, so service faults reach the caller as an
        ''' untyped FaultException, never as SQLException or Exception detail. The request is
        ''' inclui1 and the reply incluiResponse1; inclui and incluiResponse are separate known
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCaracteristicas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SQLException)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExceptionFault)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculoCertidao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' Sends listaVeiculoCertidao1 and returns listaVeiculoCertidaoResponse. The reply type has
        ''' no numeric suffix, unlike the inclui pair, so wrapper names cannot be derived from one
        ''' pattern and must be read off each signature. The known-type list carries only the bare
        ''' listaVeiculoCertidao type, which is a separate class from the request wrapper. The
        ''' request and reply types need no entry, because WCF learns them from the signature
        ''' itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCaracteristicas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SQLException)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExceptionFault)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculoCertidao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaVeiculoCertidao(ByVal request As listaVeiculoCertidao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaVeiculoCertidaoResponse
        
        ''' <summary>
        ''' Takes the same attribute set as every other operation here, so the empty SOAPAction and
        ''' wildcard reply rules apply too. Callers build a consulta1 and read a consultaResponse1.
        ''' The consulta and consultaResponse entries in the known-type list are other classes, and
        ''' passing one of them here does not compile, because the parameter is typed consulta1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCaracteristicas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SQLException)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExceptionFault)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculoCertidao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' Takes lista1 and returns listaResponse. The known-type list registers lista but not
        ''' listaResponse, and the reply still deserializes because it is the declared return type.
        ''' Because XmlSerializerFormat is applied, lista1 and listaResponse must remain public
        ''' types with a public parameterless constructor, as XmlSerializer requires. A member
        ''' renamed in them also renames its XML element, unless an explicit XML attribute pins the
        ''' name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCaracteristicas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SQLException)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExceptionFault)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculoCertidao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' The request is listaCoresVeiculo1 and the reply listaCoresVeiculoResponse. Because the
        ''' reply action is the wildcard, the incoming action is never compared with this operation.
        ''' Only deserializing the body into listaCoresVeiculoResponse ties the reply to this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCaracteristicas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SQLException)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExceptionFault)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculoCertidao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaCoresVeiculo(ByVal request As listaCoresVeiculo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaCoresVeiculoResponse
        
        ''' <summary>
        ''' Uses the suffix-2 pair, consultaAnoPorMarca2 for the request and
        ''' consultaAnoPorMarcaResponse2 for the reply. The known-type list holds the unsuffixed and
        ''' suffix-1 versions of both, so four similar names are registered and two more appear in
        ''' the signature, six in all. Editing one of the other five changes a message other than
        ''' this operation's. existeAnoPorMarca and existeAnoPorMarcaResponse, also in the list,
        ''' belong to no operation declared in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCaracteristicas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SQLException)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExceptionFault)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculoCertidao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaAnoPorMarca(ByVal request As consultaAnoPorMarca2) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaAnoPorMarcaResponse2
        
        ''' <summary>
        ''' The request is altera1 and the reply alteraResponse1, while altera and alteraResponse
        ''' sit in the known-type list as distinct classes. IsOneWay is not set, so even this
        ''' operation blocks until a reply arrives or the binding's timeout throws a
        ''' TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCaracteristicas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SQLException)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExceptionFault)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculoCertidao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
        ''' <summary>
        ''' The trailing 2 belongs to the operation name and the 1 is the wrapper suffix.
        ''' consultaRenavam21 therefore reads as consultaRenavam2 plus 1, not as a number 21, and
        ''' consultaRenavam2Response1 is the reply. consultaRenavam2 and consultaRenavam2Response in
        ''' the known-type list are the unsuffixed classes. Passing one of them here does not
        ''' compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCaracteristicas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SQLException)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExceptionFault)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRenavam2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCoresVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaVeiculoCertidao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaRenavam2(ByVal request As consultaRenavam21) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaRenavam2Response1
    End Interface
    
End Namespace
