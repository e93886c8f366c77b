' Declares the SOAP contract through which the program calls a remote service: eight operations,
' each taking a single request wrapper object and returning a single response wrapper object.
' Every operation uses XmlSerializer instead of the data contract serializer and registers the
' same fifteen known types, so all of them share one picture of the wire format. The interface
' holds no state and needs no particular call order. A WCF client proxy or channel factory built
' on it turns each method call into one request/reply exchange. Option Strict Off here allows
' implicit narrowing conversions and late binding, while Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace CdvSubgrupoWS
    
    ''' <summary>
    ''' Namespace sets the XML namespace of the contract's operations and message elements, so it
    ''' has to match the namespace the remote endpoint uses for the exchanged elements to line up.
    ''' ConfigurationName is the string a client endpoint in the application configuration file
    ''' names in its contract setting to find this interface. Renaming the interface while keeping
    ''' this string has no effect on configuration, but changing the string without updating the
    ''' config leaves that endpoint unable to resolve its contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://grupo.cdv.teltalix.com/", ConfigurationName:="CdvSubgrupoWS.CdvSubgrupoRNImpl")>  _
    Public Interface CdvSubgrupoRNImpl
        
        ''' <summary>
        ''' Action is empty, so the request carries an empty SOAP action and nothing in the action
        ''' header tells one operation from another; the body element alone identifies it.
        ''' ReplyAction "*" lets the client accept the reply whatever action it carries.
        ''' XmlSerializerFormat means the System.Xml.Serialization attributes on the request and
        ''' response classes decide element names, namespaces and order. This is the only list that
        ''' puts excluiSubgrupoListaResponse first, but it holds the same fifteen types as the other
        ''' seven, so the order carries no meaning. alteraSubgrupo returns alteraSubgrupoResponse1
        ''' and, unlike five of the operations, puts no "return" name on its result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.listaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.alteraSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse1
        
        ''' <summary>
        ''' The known-type list makes the serializer for this operation able to handle each
        ''' registered class, including baseOrgED, wherever a declared type allows a derived one.
        ''' The eight lists are kept identical, so a type added to only one of them would be known
        ''' to that operation alone. MessageParameter gives the returned part the name "return". The
        ''' method returns consultaSimplesSubgrupoResponse1, a different class from
        ''' consultaSimplesSubgrupoResponse, which appears only in the known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.listaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimplesSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse1
        
        ''' <summary>
        ''' Same action, reply-action and serializer settings as the operations above, so the
        ''' request is told apart only by its body. The result is typed as consultaSubgrupoResponse1
        ''' and named "return", while consultaSubgrupoResponse is the registered known type.
        ''' Changing the shape of either class changes the XML the serializer expects for this
        ''' operation, because XmlSerializer reads and writes only what those classes' attributes
        ''' describe.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.listaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.consultaSubgrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse1
        
        ''' <summary>
        ''' excluiSubgrupoLista takes excluiSubgrupoListaRequest and returns
        ''' excluiSubgrupoListaResponse1. Like alteraSubgrupo and excluiSubgrupo, it sets no
        ''' "return" name on its result. excluiSubgrupoListaResponse is in the shared known-type
        ''' list, and no class named plain excluiSubgrupoLista appears in any list. Fifteen types
        ''' across eight operations gives 120 ServiceKnownType entries in all; editing one list
        ''' without the others makes the operations disagree about which classes they can serialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.listaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiSubgrupoLista(ByVal request As SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaRequest) As SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse1
        
        ''' <summary>
        ''' Request and response travel as excluiSubgrupoRequest and excluiSubgrupoResponse1, each
        ''' wrapped as one message. The empty Action means a server that dispatches on the action
        ''' header alone cannot tell this call from excluiSubgrupoLista, so the distinct root
        ''' elements of their request bodies are what separate them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.listaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.excluiSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse1
        
        ''' <summary>
        ''' listaSubgrupo is the only operation whose return type has no "1" suffix: it returns
        ''' listaSubgrupoResponse directly. That class is not among the known types, while
        ''' listaSubgrupo is. The result is named "return". Because the same class name would be the
        ''' natural choice for an added known type, a maintainer adding listaSubgrupoResponse to the
        ''' lists should check that it still serializes the same way as the declared return type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.listaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.listaSubgrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvSubgrupoWS.listaSubgrupoResponse
        
        ''' <summary>
        ''' contaSubgrupo follows the common pattern: a contaSubgrupoRequest in and a
        ''' contaSubgrupoResponse1 named "return" out, with contaSubgrupo and contaSubgrupoResponse
        ''' registered as known types. Any value the reply carries comes back through the properties
        ''' of the response class, so a mismatch between those XML attributes and the server's
        ''' elements yields default or empty values rather than the server's data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.listaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function contaSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.contaSubgrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse1
        
        ''' <summary>
        ''' Each method on this interface is a synchronous request/reply call. A proxy call blocks
        ''' until the reply is deserialized, and otherwise raises the usual WCF exceptions: a
        ''' FaultException when the service returns a SOAP fault, a TimeoutException when the
        ''' configured send timeout expires, or a CommunicationException when the channel fails.
        ''' After a timeout or communication failure, the channel ends up faulted and has to be
        ''' replaced rather than reused. incluiSubgrupo returns incluiSubgrupoResponse1 with its
        ''' result named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.baseOrgED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.listaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluiSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.incluiSubgrupoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse1
        
    End Interface
    
End Namespace
