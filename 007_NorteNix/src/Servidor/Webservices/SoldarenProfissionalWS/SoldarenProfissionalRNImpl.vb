' Declares a SOAP client contract with eight request-reply operations: lista,
' pesquisaProfissionalPorAtividade, contaListaProfis, listaProfis, listaProfis3, consultaProfis,
' consultaNomeProfis and listaProfisVinc. Every operation sends one request wrapper and receives
' one response wrapper through XmlSerializer, with an empty request action and a wildcard reply
' action, as the ScaEquiptoRNImpl contract does. The interface itself keeps no state between
' calls; what goes in and out is whatever the wrapper classes hold. The response wrapper names are
' not uniform: five end in 1 and three do not.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace Servidor.Webservices.SoldarenProfissionalWS
    
    ''' <summary>
    ''' ConfigurationName carries the SoldarenProfissionalWS prefix, so the endpoint entry in
    ''' configuration must quote the contract with that prefix, or creating the proxy or channel
    ''' factory throws. Because the interface is Public, code outside this assembly can build
    ''' channels on it too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SoldarenProfissionalWS.SoldarenProfissionalRNImpl", [Namespace]:="http://profissional.servicos.example/")>  _
    Public Interface SoldarenProfissionalRNImpl
        
        ''' <summary>
        ''' All eight operations list the same fifteen known types. procergsED and tipoProfissionalED
        ''' are not the element of any operation here; they are listed so XmlSerializer can handle
        ''' them inside messages. lista returns listaResponse, with no 1 suffix, and no type of that
        ''' name appears among the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(procergsED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' No pesquisaProfissionalPorAtividadeResponse appears in the known-type list, which
        ''' carries only the request-side pesquisaProfissionalPorAtividade class as its last entry.
        ''' A return type is part of the operation signature, so the serializer for this operation
        ''' covers its response wrapper without a known-type entry. Known types matter for classes
        ''' reached only through members typed more generally.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(procergsED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade))>  _
        Function pesquisaProfissionalPorAtividade(ByVal request As pesquisaProfissionalPorAtividadeRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaProfissionalPorAtividadeResponse

        ''' <summary>
        ''' contaListaProfis returns contaListaProfisResponse1, while contaListaProfisResponse is a
        ''' separate listed class, and callers read the result from the 1-suffixed wrapper.
        ''' listaProfis, consultaProfis, consultaNomeProfis and listaProfisVinc follow the same
        ''' pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(procergsED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade))>  _
        Function contaListaProfis(ByVal request As contaListaProfisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaListaProfisResponse1

        ''' <summary>
        ''' The empty Action means the service selects listaProfis from the body element, not from a
        ''' SOAP action header, and ReplyAction "*" accepts the reply whatever action it carries.
        ''' XmlSerializerFormat with no arguments selects document style with literal encoding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(procergsED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade))>  _
        Function listaProfis(ByVal request As listaProfisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProfisResponse1

        ''' <summary>
        ''' listaProfis3 returns listaProfis3Response without a 1 suffix, and only the listaProfis3
        ''' class, not a response class, is among the known types. The signature still names
        ''' listaProfis3Request and listaProfis3Response, so both wrappers reach the serializer
        ''' through the operation itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(procergsED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade))>  _
        Function listaProfis3(ByVal request As listaProfis3Request) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProfis3Response

        ''' <summary>
        ''' The call is synchronous: it blocks until the reply arrives or the binding's send timeout
        ''' expires, which raises a TimeoutException. A SOAP fault sent back by the service surfaces
        ''' as a FaultException rather than as a returned consultaProfisResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(procergsED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade))>  _
        Function consultaProfis(ByVal request As consultaProfisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaProfisResponse1

        ''' <summary>
        ''' After a communication exception, the channel behind this contract is faulted and refuses
        ''' further calls. A caller that retries consultaNomeProfis, or any other operation here,
        ''' has to create a new proxy or channel first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(procergsED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade))>  _
        Function consultaNomeProfis(ByVal request As consultaNomeProfisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaNomeProfisResponse1

        ''' <summary>
        ''' A class that can appear nested inside these messages but is missing from every
        ''' known-type list may only fail when a message containing it is serialized or read, not at
        ''' compile time. A new class of that kind therefore belongs in the lists like the existing
        ''' entries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(procergsED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade))>  _
        Function listaProfisVinc(ByVal request As listaProfisVincRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProfisVincResponse1

    End Interface
    
End Namespace
