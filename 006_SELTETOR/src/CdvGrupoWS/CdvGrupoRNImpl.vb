' Describes the SOAP contract this program uses to call a remote service through WCF. The
' interface holds no state and no logic. WCF builds a proxy from it, and each call works the same
' way: it takes one request object, writes it out with XmlSerializer, sends it, and reads the
' reply into the matching response object. All operations share the same settings: an empty
' request action, a wildcard reply action and one known-type set. So the message body is the only
' thing that tells the calls apart on the wire. Nothing here requires the calls to happen in any
' order.
Namespace CdvGrupoWS
    
    ''' <summary>
    ''' The Namespace argument is the XML namespace that the messages of this contract belong to, so
    ''' it must match the remote service. ConfigurationName is the key WCF looks up in the endpoint
    ''' configuration. Renaming the VB interface or its namespace does not change that key, and
    ''' changing the key means changing the configuration that points to it. The GeneratedCode
    ''' marker says the interface is tool output, so edits made here by hand are lost whenever it is
    ''' produced again.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://grupo.cdv.teltalix.com/", ConfigurationName:="CdvGrupoWS.CdvGrupoRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface CdvGrupoRNImpl
        
        ''' <summary>
        ''' alterarGrupo sends an alterarGrupoRequest and blocks until it has an
        ''' alterarGrupoResponse1 back. A SOAP fault or a transport failure surfaces as an exception
        ''' from the call instead of a result. Action="" puts an empty SOAP action on the request.
        ''' ReplyAction="*" accepts a reply whatever its action header says. XmlSerializerFormat
        ''' makes WCF use XmlSerializer instead of the data contract serializer. Each
        ''' ServiceKnownType names a type the serializer must be able to recognize inside this
        ''' operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse))>  _
        Function alterarGrupo(ByVal request As alterarGrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alterarGrupoResponse1
        
        ''' <summary>
        ''' consultaSimples takes a consultaSimplesRequest and returns a consultaSimplesResponse1.
        ''' The known-type list also holds consultaSimples and consultaSimplesResponse, which are
        ''' separate types. Two types cannot share one name in a namespace, so the result type
        ''' carries the trailing 1 to stay apart from the known type consultaSimplesResponse.
        ''' MessageParameter(Name:="return") fixes the wire name of the returned part as "return".
        ''' Because of that, renaming the VB result type leaves the XML the service sends and
        ''' expects unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' consultaGrupo follows the same pattern: consultaGrupoRequest in, consultaGrupoResponse1
        ''' out, with consultaGrupo and consultaGrupoResponse in the known-type list. Checked entry
        ''' by entry, every operation in this interface lists the same 22 known types, each time in
        ''' a different order. Attribute order has no effect on which types the serializer knows. If
        ''' a message type is added, it must go into every list. An operation whose list lacks a
        ''' type that shows up in its messages cannot serialize that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta))>  _
        Function consultaGrupo(ByVal request As consultaGrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaGrupoResponse1
        
        ''' <summary>
        ''' excluiLista sends an excluiListaRequest and returns an excluiListaResponse1. Unlike most
        ''' operations here, it has no MessageParameter on its return, so the reply part keeps WCF's
        ''' default name instead of "return". excluiLista, exclui and incluiGrupo are the three
        ''' operations without that tag. The known-type list contains excluiListaResponse but no
        ''' type named excluiLista. So for this operation only the reply body type appears among the
        ''' known types, while for others such as conta both halves do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function excluiLista(ByVal request As excluiListaRequest) As excluiListaResponse1
        
        ''' <summary>
        ''' exclui takes an excluiRequest and returns an excluiResponse1. Like excluiLista and
        ''' incluiGrupo, it has no "return" name on the reply. The list holds both exclui and
        ''' excluiResponse. The same name, exclui, is used for this method and for a known type.
        ''' That is allowed because the method is an interface member and the type lives in the
        ''' namespace. References to exclui inside GetType always mean the type, never this
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse))>  _
        Function exclui(ByVal request As excluiRequest) As excluiResponse1
        
        ''' <summary>
        ''' incluiGrupo sends an incluiGrupoRequest and returns an incluiGrupoResponse1, again
        ''' without a "return" name on the reply. Worked example of the naming rule: the list
        ''' contains incluiGrupoResponse, so the result needs the suffix and becomes
        ''' incluiGrupoResponse1. Changing the return-name tag on one of the three untagged
        ''' operations would change the XML element expected in the reply. That would have to match
        ''' what the service actually sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse))>  _
        Function incluiGrupo(ByVal request As incluiGrupoRequest) As incluiGrupoResponse1
        
        ''' <summary>
        ''' listaGrupo takes a listaGrupoRequest and returns listaGrupoResponse, with no trailing 1.
        ''' Worked example: the known-type list has listaGrupo but no listaGrupoResponse, so nothing
        ''' clashes with the result type's name and no suffix is needed. The same holds for each
        ''' operation whose name starts with lista. Their request body type is in the list and their
        ''' response type is not. Every other operation has both halves listed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse))>  _
        Function listaGrupo(ByVal request As listaGrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaGrupoResponse
        
        ''' <summary>
        ''' conta sends a contaRequest and returns a contaResponse1 whose reply part is named
        ''' "return". Both conta and contaResponse are in the known-type list, so the result type
        ''' takes the trailing 1. As with every operation here, the call is synchronous. Code that
        ''' calls it from a user interface thread waits there until the service answers, or until
        ''' WCF gives up with an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo))>  _
        Function conta(ByVal request As contaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaResponse1
        
        ''' <summary>
        ''' listaComponentesDisponiveis takes a listaComponentesDisponiveisRequest and returns
        ''' listaComponentesDisponiveisResponse. The list includes listaComponentesDisponiveis but
        ''' no response type of the same name, so the result name has no suffix. This operation and
        ''' listaComponentesDisponiveisReduzida are separate contracts with separate request and
        ''' response types. A change to the messages of one does not carry over to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse))>  _
        Function listaComponentesDisponiveis(ByVal request As listaComponentesDisponiveisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaComponentesDisponiveisResponse
        
        ''' <summary>
        ''' listaComponentesDisponiveisReduzida sends a listaComponentesDisponiveisReduzidaRequest
        ''' and returns listaComponentesDisponiveisReduzidaResponse under the wire name "return".
        ''' Its known-type list carries listaComponentesDisponiveisReduzida and lacks a same-named
        ''' response type, which matches the unsuffixed result name. The list starts with
        ''' incluiGrupoResponse rather than the types of this operation. Only membership matters,
        ''' not position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED))>  _
        Function listaComponentesDisponiveisReduzida(ByVal request As listaComponentesDisponiveisReduzidaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaComponentesDisponiveisReduzidaResponse
        
        ''' <summary>
        ''' listaComponentesGrupo takes a listaComponentesGrupoRequest and returns
        ''' listaComponentesGrupoResponse. It has the same empty action and wildcard reply action as
        ''' its neighbours. With every operation sending an empty action, a service that chose its
        ''' handler by action alone could not tell this call from the others. The name of the body
        ''' element carried in the request is what separates them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo))>  _
        Function listaComponentesGrupo(ByVal request As listaComponentesGrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaComponentesGrupoResponse
        
        ''' <summary>
        ''' listaGrupoSubgrupo sends a listaGrupoSubgrupoRequest and returns
        ''' listaGrupoSubgrupoResponse, with the reply part named "return". listaGrupoSubgrupo
        ''' itself is in the known-type list of every operation, including ones unrelated to it such
        ''' as exclui. That is why removing a type from one list is not enough: it must be removed
        ''' from all of them, or the lists stop matching.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse))>  _
        Function listaGrupoSubgrupo(ByVal request As listaGrupoSubgrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaGrupoSubgrupoResponse
        
        ''' <summary>
        ''' buscaNroSequencialGrupo takes a buscaNroSequencialGrupoRequest and returns a
        ''' buscaNroSequencialGrupoResponse1. Both buscaNroSequencialGrupo and
        ''' buscaNroSequencialGrupoResponse are known types, hence the trailing 1 on the result.
        ''' XmlSerializer only reads and writes public fields and properties of these types. A value
        ''' kept in a private member of a request would not reach the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        Function buscaNroSequencialGrupo(ByVal request As buscaNroSequencialGrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> buscaNroSequencialGrupoResponse1
        
        ''' <summary>
        ''' listaComponentesGrupoReduzida sends a listaComponentesGrupoReduzidaRequest and returns
        ''' listaComponentesGrupoReduzidaResponse under the wire name "return". It is the last of
        ''' the 14 operations, and its known-type list holds the same 22 types as the others, with
        ''' listaComponentesGrupoReduzida first. Adding a new operation would mean giving it the
        ''' same action settings, serializer format and full known-type list so that it behaves like
        ''' the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupoReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupoSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alterarGrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaComponentesDisponiveisReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaNroSequencialGrupoResponse))>  _
        Function listaComponentesGrupoReduzida(ByVal request As listaComponentesGrupoReduzidaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaComponentesGrupoReduzidaResponse
        
    End Interface
    
End Namespace
