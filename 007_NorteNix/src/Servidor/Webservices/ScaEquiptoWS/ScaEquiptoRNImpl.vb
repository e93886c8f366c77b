' Declares a SOAP client contract with six request-reply operations: inclui, altera, desativa,
' reativa, consultaSimples and lista. Each operation takes one request wrapper class and returns
' one response wrapper class whose name ends in 1. All messages go through XmlSerializer instead
' of the default data contract serializer. A proxy or channel created for this interface supplies
' the implementation, so these attributes alone fix the wire format. Every operation lists the
' same twelve known types, which are a plain class and a Response class for each of the six
' operation names.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace Servidor.Webservices.ScaEquiptoWS
    
    ''' <summary>
    ''' ConfigurationName is the contract name that a client endpoint in the application
    ''' configuration must quote for a proxy on this interface to find it; with no matching entry,
    ''' creating the proxy or channel factory fails. Namespace sets the XML namespace of the
    ''' messages and must equal the one the service expects, or the service will not recognise the
    ''' body elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ScaEquiptoWS.ScaEquiptoRNImpl", [Namespace]:="http://equipto.servicos.example/")>  _
    Public Interface ScaEquiptoRNImpl
        
        ''' <summary>
        ''' Action is empty, so the request carries an empty SOAP action and the service has to pick
        ''' the operation from the body element. ReplyAction "*" lets the channel accept the reply
        ''' whatever action it carries. XmlSerializerFormat with no arguments gives document style
        ''' with literal encoding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativaResponse))>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1

        ''' <summary>
        ''' The known-type list here is identical to those on the other five operations.
        ''' ServiceKnownType adds each class to the serializers built for this contract, so a class
        ''' that can appear inside a message but is listed nowhere may fail to serialize or
        ''' deserialize at run time rather than at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativaResponse))>  _
        Function altera(ByVal request As alteraRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
        ''' <summary>
        ''' desativa returns desativaResponse1, while desativaResponse is a separate listed known
        ''' type, and code reading the result works with the 1-suffixed class. The same pairing
        ''' holds for inclui, altera, reativa, consultaSimples and lista.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativaResponse))>  _
        Function desativa(ByVal request As desativaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> desativaResponse1

        ''' <summary>
        ''' The call is synchronous: it blocks until the reply arrives or the binding's send timeout
        ''' expires, which raises a TimeoutException. A SOAP fault from the service surfaces as a
        ''' FaultException, not as a return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativaResponse))>  _
        Function reativa(ByVal request As reativaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> reativaResponse1

        ''' <summary>
        ''' After a communication exception, the channel behind this contract enters the faulted
        ''' state and cannot carry another call. Callers of consultaSimples, or of any other
        ''' operation here, must create a new proxy or channel before retrying.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativaResponse))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1

        ''' <summary>
        ''' listaRequest and listaResponse1 here belong to this namespace. The same-named types
        ''' under SoldarenProfissionalWS are different classes, and the two must not be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reativaResponse))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse1
        
    End Interface
    
End Namespace
