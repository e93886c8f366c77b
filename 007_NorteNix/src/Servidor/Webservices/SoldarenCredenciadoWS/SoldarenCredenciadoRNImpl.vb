' Declares the WCF service contract for exchanging SOAP messages with a web service through eight
' request-reply operations, each taking one request object and returning one response object. A
' proxy or channel built on this interface turns each call into a message. ConfigurationName links
' the interface to an endpoint entry in the application's configuration. All eight operations use
' XmlSerializer formatting and list the same twelve known types, so they differ only in name and
' in their request and response types. Calls share no state and need no particular order. Option
' Strict On rules out late binding in this file, unlike the loosely typed files beside it.
Option Strict On
Option Explicit On


Namespace Servidor.Webservices.SoldarenCredenciadoWS
    
    ''' <summary>
    ''' Namespace sets the XML namespace that describes the contract and its operations, so changing
    ''' it changes the message elements the other side must expect. ConfigurationName is the
    ''' contract name that an endpoint element in configuration must give. If one is renamed without
    ''' the other, the endpoint cannot be found when a client is created from configuration.
    ''' GeneratedCodeAttribute only tags the type for tools.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://credenciado.servicos.example/", ConfigurationName:="SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl")>  _
    Public Interface SoldarenCredenciadoRNImpl
        
        ''' <summary>
        ''' No operation sets IsOneWay, so each call is request-reply: the caller blocks until the
        ''' reply arrives, and a SOAP fault or transport failure comes back as an exception rather
        ''' than as a Nothing result. The return type consultaSimplesResponse1 is a different type
        ''' name from the known type consultaSimplesResponse listed above. The same split holds for
        ''' consulta, conta and validaCredenciado.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadoEProfissionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' XmlSerializerFormatAttribute makes WCF use XmlSerializer rather than
        ''' DataContractSerializer. Request and response types are therefore mapped through their
        ''' public read-write members and XML attributes, need a public parameterless constructor,
        ''' and have any DataContract markings ignored. The attribute sits on each operation rather
        ''' than on the interface, so a new operation without it would use the data contract
        ''' serializer instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadoEProfissionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciadoResponse))>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' ServiceKnownTypeAttribute adds each listed type to the set the serializer accepts for
        ''' this operation where a member is declared as a base type or Object. Known types listed
        ''' on an operation apply to that operation only. Every operation here carries the same
        ''' twelve, each in a different order, and the order has no effect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadoEProfissionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta))>  _
        Function conta(ByVal request As contaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaResponse1
        
        ''' <summary>
        ''' Unlike the result types of the first three operations and validaCredenciado, this one
        ''' has no numeric suffix. The response types of lista, listaCredenciadoEProfissionais,
        ''' validaCredenciadoAtividades and listaTipoCredenciado appear nowhere among the known
        ''' types. Each operation takes a single request object, so all of its input travels inside
        ''' that object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadoEProfissionais))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' No Name is set on OperationContractAttribute, so WCF takes each operation name from the
        ''' method name. Renaming a method therefore changes the operation in the contract
        ''' description, not just the VB identifier. This method shares its name with a known type,
        ''' as six other operations do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadoEProfissionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta))>  _
        Function listaCredenciadoEProfissionais(ByVal request As listaCredenciadoEProfissionaisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaCredenciadoEProfissionaisResponse
        
        ''' <summary>
        ''' The bracketed [consultaSimples] in this list is an escaped identifier and names the same
        ''' type as the plain consultaSimples used elsewhere, so this operation's known-type set
        ''' matches the others. The result type validaCredenciadoResponse1 differs from the known
        ''' type validaCredenciadoResponse, which also appears in this list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([consultaSimples])),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadoEProfissionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse))>  _
        Function validaCredenciado(ByVal request As validaCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> validaCredenciadoResponse1
        
        ''' <summary>
        ''' This is the only operation whose name matches none of the twelve known types. As with
        ''' every operation, its request and response types reach the serializer through the method
        ''' signature, not through the known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadoEProfissionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoCredenciado))>  _
        Function validaCredenciadoAtividades(ByVal request As validaCredenciadoAtividadesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> validaCredenciadoAtividadesResponse
        
        ''' <summary>
        ''' ReplyAction "*", which all eight operations share, tells WCF not to tie the reply to a
        ''' specific action value. The bracketed [consulta] here is the same type as the unbracketed
        ''' consulta in the other lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType([consulta])),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(conta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadoEProfissionais)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCredenciadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function listaTipoCredenciado(ByVal request As listaTipoCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTipoCredenciadoResponse
    End Interface
    
End Namespace
