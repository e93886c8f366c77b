' Declares a WCF service contract with twenty request-reply operations against a remote SOAP
' service. Each method takes one request object of its own class, named after the method, and
' returns the matching Response class from the same namespace. The interface holds no state, and
' it fixes no order between calls, so any link between operations lies only in the data the caller
' puts into each request. Every operation carries the same attribute set: XmlSerializer
' formatting, an empty request action, a wildcard reply action, appED as a known type and a reply
' part named return. A new operation therefore needs the same set to travel the same way on the
' wire.
Option Strict On
Option Explicit On

Imports System

Namespace CdvPessoaSoapWS
    
    ''' <summary>
    ''' ConfigurationName must match the contract name used in endpoint configuration, or no client
    ''' endpoint can be found for this interface. The Namespace argument puts every message of the
    ''' contract in the one XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.cdv.example/", ConfigurationName:="CdvPessoaSoapWS.PessoaSoap")>  _
    Public Interface PessoaSoap
        
        ''' <summary>
        ''' XmlSerializerFormatAttribute hands serialization to XmlSerializer, so the public members
        ''' and XML attributes of the request and response classes decide the element names and
        ''' order on the wire. Changing those classes changes the message even if this line stays
        ''' the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaTipoLiberacao(ByVal request As CdvPessoaSoapWS.listaTipoLiberacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.listaTipoLiberacaoResponse
        
        ''' <summary>
        ''' possuiLiberacaoRestricaoPlaca and possuiLiberacaoRestricaoPlacaPeca further down are two
        ''' distinct operations with distinct message classes. Swapping one for the other sends a
        ''' different request body, not a variant of the same call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function possuiLiberacaoRestricaoPlaca(ByVal request As CdvPessoaSoapWS.possuiLiberacaoRestricaoPlaca) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaResponse
        
        ''' <summary>
        ''' MessageParameterAttribute on the return value names the reply part return. The same name
        ''' is used on every operation of this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraDataLimiteLegado(ByVal request As CdvPessoaSoapWS.alteraDataLimiteLegado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.alteraDataLimiteLegadoResponse
        
        ''' <summary>
        ''' The method is synchronous, and the contract declares no asynchronous counterpart, so the
        ''' calling thread blocks for the whole round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function geraExtratoSupervisaoTecnica(ByVal request As CdvPessoaSoapWS.geraExtratoSupervisaoTecnica) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.geraExtratoSupervisaoTecnicaResponse
        
        ''' <summary>
        ''' When the service answers with a SOAP fault, the WCF call throws FaultException instead
        ''' of returning a response object. Transport failures surface as CommunicationException or
        ''' TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaLiberacaoCredenciado(ByVal request As CdvPessoaSoapWS.consultaLiberacaoCredenciado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.consultaLiberacaoCredenciadoResponse
        
        ''' <summary>
        ''' listaFornecedoresCredenciado, listaFornecedoresNaoCredenciados and listaFornecedores are
        ''' three separate operations, each with its own request and response classes. A change to
        ''' one class's shape leaves the other two untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaFornecedoresCredenciado(ByVal request As CdvPessoaSoapWS.listaFornecedoresCredenciado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.listaFornecedoresCredenciadoResponse
        
        ''' <summary>
        ''' alteraExigenciaPlaca, alteraExigenciaRT and alteraExigenciaCertidao each have separate
        ''' message classes. The contract ties them together in no way, so the caller decides
        ''' whether and in what order to send them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraExigenciaPlaca(ByVal request As CdvPessoaSoapWS.alteraExigenciaPlaca) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.alteraExigenciaPlacaResponse
        
        ''' <summary>
        ''' Qualifying lista with CdvPessoaSoapWS keeps it apart from the same-named lista classes
        ''' in CdvPecaSoapWS and CdvTipoVeiculoSoapWS. The same holds for altera, consulta and
        ''' inclui.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As CdvPessoaSoapWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.listaResponse
        
        ''' <summary>
        ''' altera and alteraCredenciado take different request classes and map to different
        ''' operations, even though both names begin alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As CdvPessoaSoapWS.altera) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.alteraResponse
        
        ''' <summary>
        ''' incluiLiberacaoManual, inativaLiberacaoManual and listaLiberacaoManualCredenciado are
        ''' independent calls. Nothing in the contract makes one depend on another, so any required
        ''' sequence must be kept by the calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluiLiberacaoManual(ByVal request As CdvPessoaSoapWS.incluiLiberacaoManual) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.incluiLiberacaoManualResponse
        
        ''' <summary>
        ''' Like every operation here, this is request-reply rather than one-way, so the caller
        ''' receives either a response object or an exception and never returns without an answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraExigenciaRT(ByVal request As CdvPessoaSoapWS.alteraExigenciaRT) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.alteraExigenciaRTResponse
        
        ''' <summary>
        ''' The attribute set matches the other operations; the operation differs only in its
        ''' message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inativaLiberacaoManual(ByVal request As CdvPessoaSoapWS.inativaLiberacaoManual) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.inativaLiberacaoManualResponse
        
        ''' <summary>
        ''' consulta resolves to CdvPessoaSoapWS.consulta and consultaResponse, not to the consulta
        ''' classes of the other contract namespaces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As CdvPessoaSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.consultaResponse
        
        ''' <summary>
        ''' pesquisaCredenciado and pesquisaFornecedor further down use separate request classes, so
        ''' a search value set on one has no effect on the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function pesquisaCredenciado(ByVal request As CdvPessoaSoapWS.pesquisaCredenciado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.pesquisaCredenciadoResponse
        
        ''' <summary>
        ''' listarPatios uses the same pattern as the other operations. Its request class
        ''' listarPatios and response class listarPatiosResponse follow the method name exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listarPatios(ByVal request As CdvPessoaSoapWS.listarPatios) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.listarPatiosResponse
        
        ''' <summary>
        ''' This operation is distinct from possuiLiberacaoRestricaoPlaca above. Each has its own
        ''' request and response classes, and a caller holding one response class cannot reuse it
        ''' for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function possuiLiberacaoRestricaoPlacaPeca(ByVal request As CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaPeca) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaPecaResponse
        
        ''' <summary>
        ''' The alteraCredenciado message classes are separate from those of altera, so fields added
        ''' to one do not appear in the other's request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraCredenciado(ByVal request As CdvPessoaSoapWS.alteraCredenciado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.alteraCredenciadoResponse
        
        ''' <summary>
        ''' inclui binds to CdvPessoaSoapWS.inclui, which is separate from the inclui classes of
        ''' CdvPecaSoapWS despite the shared name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As CdvPessoaSoapWS.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.incluiResponse
        
        ''' <summary>
        ''' This operation is one of three supplier-listing calls with distinct message classes,
        ''' alongside listaFornecedoresCredenciado and listaFornecedores.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaFornecedoresNaoCredenciados(ByVal request As CdvPessoaSoapWS.listaFornecedoresNaoCredenciados) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.listaFornecedoresNaoCredenciadosResponse
        
        ''' <summary>
        ''' ServiceKnownTypeAttribute is repeated per operation rather than once on the interface,
        ''' so each operation registers appED on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaObjetoLiberacao(ByVal request As CdvPessoaSoapWS.listaObjetoLiberacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.listaObjetoLiberacaoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraExigenciaCertidao(ByVal request As CdvPessoaSoapWS.alteraExigenciaCertidao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.alteraExigenciaCertidaoResponse
        
        ''' <summary>
        ''' ativa and inativa are two separate operations with mirror-named message classes. The
        ''' contract does not stop a caller from sending either one at any time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ativa(ByVal request As CdvPessoaSoapWS.ativa) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.ativaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inativa(ByVal request As CdvPessoaSoapWS.inativa) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.inativaResponse
        
        ''' <summary>
        ''' listaFornecedores takes its own request class, distinct from the Credenciado and
        ''' NaoCredenciados variants.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaFornecedores(ByVal request As CdvPessoaSoapWS.listaFornecedores) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.listaFornecedoresResponse
        
        ''' <summary>
        ''' inativaTipoPermissao uses its own message classes and shares none with the liberacao
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inativaTipoPermissao(ByVal request As CdvPessoaSoapWS.inativaTipoPermissao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.inativaTipoPermissaoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function pesquisaFornecedor(ByVal request As CdvPessoaSoapWS.pesquisaFornecedor) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.pesquisaFornecedorResponse
        
        ''' <summary>
        ''' The response class is listaLiberacaoManualCredenciadoResponse, so reading its contents
        ''' depends on that class and not on the list responses of the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaLiberacaoManualCredenciado(ByVal request As CdvPessoaSoapWS.listaLiberacaoManualCredenciado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.listaLiberacaoManualCredenciadoResponse
        
        ''' <summary>
        ''' incluiTipoLiberacao and listaTipoLiberacao at the top of the interface are independent
        ''' operations with separate message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluiTipoLiberacao(ByVal request As CdvPessoaSoapWS.incluiTipoLiberacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvPessoaSoapWS.incluiTipoLiberacaoResponse
    End Interface
End Namespace
