' Defines the client-side WCF service contract that a proxy or channel uses to call a remote
' service with seventeen request/response operations. No state is kept here. Each call goes from
' the caller to the channel built on this contract, then to the XmlSerializer, which writes the
' request wrapper into a message and reads the reply into the declared response wrapper. The
' operations are independent of each other, and the contract sets no order in which they must be
' called. Option Strict On forbids implicit narrowing conversions and late binding in the file.
Option Strict On
Option Explicit On


Namespace CdvModeloWS
    
    ''' <summary>
    ''' Namespace sets the XML namespace of the contract's messages, so changing it changes what
    ''' goes on the wire and must stay in step with the service. ConfigurationName is the key that
    ''' an endpoint's contract setting in the application configuration uses to find this interface.
    ''' Renaming the interface does not change that key, and changing the key without the
    ''' configuration leaves the endpoint unmatched. GeneratedCodeAttribute marks the type as
    ''' tool-generated for analyzers and code metrics.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://modelo.cdv.teltalix.com/", ConfigurationName:="CdvModeloWS.CdvModeloRNImpl")>  _
    Public Interface CdvModeloRNImpl
        
        ''' <summary>
        ''' altera takes an alteraRequest and returns an alteraResponse1. alteraResponse1 is the
        ''' wrapper handed back to the caller, and it is a different type from alteraResponse, which
        ''' appears in the known-type list. ReplyAction "*" keeps the client from matching the
        ''' reply's action against a fixed value. XmlSerializerFormat makes XmlSerializer handle the
        ''' messages, so each type involved needs a public parameterless constructor and public
        ''' readable and writable members. MessageParameter names the returned part "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse))>  _
        Function altera(ByVal request As CdvModeloWS.alteraRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.alteraResponse1
        
        ''' <summary>
        ''' consultaSimples takes a consultaSimplesRequest and returns a consultaSimplesResponse1.
        ''' Its thirty known types are the same ones altera lists, in a different order. Each
        ''' ServiceKnownType entry lets the serializer write and read that concrete type where a
        ''' member is declared with a broader type. Each function carries its own list. A new type
        ''' that must travel in these messages is therefore added to the list of every function
        ''' whose messages can contain it, not just one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function consultaSimples(ByVal request As CdvModeloWS.consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' consulta is a separate operation from consultaSimples, with its own consultaRequest and
        ''' consultaResponse1 wrappers. The caller chooses between them by the wrapper it builds.
        ''' Like every function here, it is synchronous and returns only when a reply arrives. A
        ''' fault returned by the service surfaces on the client as a FaultException. A broken
        ''' channel or an expired timeout surfaces as a CommunicationException or TimeoutException,
        ''' and code calling it has to handle those.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse))>  _
        Function consulta(ByVal request As CdvModeloWS.consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.consultaResponse1
        
        ''' <summary>
        ''' excluiLista takes an excluiListaRequest and returns an excluiListaResponse1. Its thirty
        ''' known types are the same set as altera's, in another order. That set includes
        ''' excluiListaResponse but no type named excluiLista. Unlike most functions here, its
        ''' return value carries no MessageParameter name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno))>  _
        Function excluiLista(ByVal request As CdvModeloWS.excluiListaRequest) As CdvModeloWS.excluiListaResponse1
        
        ''' <summary>
        ''' exclui takes an excluiRequest and returns an excluiResponse1. Like excluiLista, and
        ''' unlike the other fifteen functions, it has no MessageParameter on its return value. The
        ''' known-type list names both exclui and excluiResponse. The wrapper returned to the caller
        ''' is excluiResponse1, a separate type from either of those.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse))>  _
        Function exclui(ByVal request As CdvModeloWS.excluiRequest) As CdvModeloWS.excluiResponse1
        
        ''' <summary>
        ''' inclui takes an incluiRequest and returns an incluiResponse1, whose part is named
        ''' "return" by MessageParameter. inclui, incluiModeloAno and inlcuiModeloGenerico are three
        ''' unrelated operations in this contract. Each has its own request and response wrappers,
        ''' and nothing in the interface makes one call depend on another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse))>  _
        Function inclui(ByVal request As CdvModeloWS.incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.incluiResponse1
        
        ''' <summary>
        ''' lista returns listaResponse, with no numeric suffix. It is one of four functions (lista,
        ''' listaModeloAno, listaReduzida, listaModeloGenerico) whose response type lacks the suffix
        ''' the other functions use. None of those four response types appears among the known
        ''' types, although types named after the four operations do. The request wrapper is
        ''' listaRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        Function lista(ByVal request As CdvModeloWS.listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.listaResponse
        
        ''' <summary>
        ''' conta takes a contaRequest and returns a contaResponse1 whose part is named "return".
        ''' The known-type list holds both conta and contaResponse, and contaResponse is a different
        ''' type from the contaResponse1 wrapper the caller receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function conta(ByVal request As CdvModeloWS.contaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.contaResponse1
        
        ''' <summary>
        ''' alteraModeloAno takes an alteraModeloAnoRequest and returns an alteraModeloAnoResponse1.
        ''' It is separate from altera and alteraModeloGenerico: each of the three has its own
        ''' wrapper pair. A change to one function's request or response type leaves the other two
        ''' untouched unless the shared known types change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico))>  _
        Function alteraModeloAno(ByVal request As CdvModeloWS.alteraModeloAnoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.alteraModeloAnoResponse1
        
        ''' <summary>
        ''' incluiModeloAno takes an incluiModeloAnoRequest and returns an incluiModeloAnoResponse1
        ''' named "return". Its list of thirty known types names incluiModeloAno and
        ''' incluiModeloAnoResponse, which are distinct from the request and response wrappers in
        ''' the signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        Function incluiModeloAno(ByVal request As CdvModeloWS.incluiModeloAnoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.incluiModeloAnoResponse1
        
        ''' <summary>
        ''' listaModeloAno returns listaModeloAnoResponse, with no suffix, and that type is not in
        ''' any known-type list here. The known type listaModeloAno sits among the thirty entries,
        ''' next to the other operation-named types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        Function listaModeloAno(ByVal request As CdvModeloWS.listaModeloAnoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.listaModeloAnoResponse
        
        ''' <summary>
        ''' validaModeloAno takes a validaModeloAnoRequest and returns a validaModeloAnoResponse1.
        ''' As with the other functions, ReplyAction "*" and XmlSerializerFormat apply, and the
        ''' returned part is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED))>  _
        Function validaModeloAno(ByVal request As CdvModeloWS.validaModeloAnoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.validaModeloAnoResponse1
        
        ''' <summary>
        ''' listaReduzida takes a listaReduzidaRequest and returns a listaReduzidaResponse. That
        ''' response type follows the unsuffixed pattern of the other lista functions and is
        ''' likewise absent from the known-type entries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        Function listaReduzida(ByVal request As CdvModeloWS.listaReduzidaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.listaReduzidaResponse
        
        ''' <summary>
        ''' listaModeloGenerico takes a listaModeloGenericoRequest and returns a
        ''' listaModeloGenericoResponse, again without a suffix. The known type named
        ''' listaModeloGenerico is in its list, while the response type is not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        Function listaModeloGenerico(ByVal request As CdvModeloWS.listaModeloGenericoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.listaModeloGenericoResponse
        
        ''' <summary>
        ''' inlcuiModeloGenerico is spelled this way in the method, its request and response
        ''' wrappers, and its known types. No Name is set on OperationContract, so the contract's
        ''' operation name is taken from the method name as written. Renaming the method changes
        ''' that name, so the method name has to stay exactly as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse))>  _
        Function inlcuiModeloGenerico(ByVal request As CdvModeloWS.inlcuiModeloGenericoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.inlcuiModeloGenericoResponse1
        
        ''' <summary>
        ''' consultaModeloGenerico takes a consultaModeloGenericoRequest and returns a
        ''' consultaModeloGenericoResponse1 whose part is named "return". Its known types include
        ''' consultaModeloGenerico and consultaModeloGenericoResponse, which are separate types from
        ''' those wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        Function consultaModeloGenerico(ByVal request As CdvModeloWS.consultaModeloGenericoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.consultaModeloGenericoResponse1
        
        ''' <summary>
        ''' alteraModeloGenerico takes an alteraModeloGenericoRequest and returns an
        ''' alteraModeloGenericoResponse1. Its thirty known types are the same set altera lists, in
        ''' another order. The returned part is named "return" by MessageParameter, as on most
        ''' functions here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaReduzida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inlcuiModeloGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraModeloAnoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaModeloAno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function alteraModeloGenerico(ByVal request As CdvModeloWS.alteraModeloGenericoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvModeloWS.alteraModeloGenericoResponse1
    End Interface
    
End Namespace
