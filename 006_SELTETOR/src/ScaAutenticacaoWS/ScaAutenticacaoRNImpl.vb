' Declares the client-side WCF service contract for the ScaAutenticacaoRNImpl SOAP service: ten
' synchronous operations, each taking one request object and returning one response object. A
' caller invokes a method on a proxy or channel built from this interface. WCF writes the request
' into the SOAP body with XmlSerializer, sends it, and reads the reply back into the declared
' return type. The interface holds no state and enforces no order between calls, so any sequencing
' between logon, validaTicket, logoff and the rest is up to the service. Option Strict Off allows
' implicit narrowing conversions and late binding in this file, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace ScaAutenticacaoWS
    
    ''' <summary>
    ''' GeneratedCode marks the interface as output of the WCF service-reference tool, so
    ''' regenerating the reference replaces any hand edits. The ServiceContract Namespace is the XML
    ''' namespace that qualifies the operations' messages, and it must equal the one the service
    ''' uses, or the request elements will not match what the service expects. ConfigurationName is
    ''' the name that a client endpoint's contract setting in configuration must give. Because it is
    ''' fixed here, renaming the .NET interface does not break that link, but changing this string
    ''' does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", ConfigurationName:="ScaAutenticacaoWS.ScaAutenticacaoRNImpl")>  _
    Public Interface ScaAutenticacaoRNImpl
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF use XmlSerializer instead of DataContractSerializer, so
        ''' element names and ordering come from the System.Xml.Serialization attributes on
        ''' logonRequest, logonResponse1 and the types they contain. The eighteen ServiceKnownType
        ''' entries register types named after the operations, such as logon and logonResponse,
        ''' which are distinct from the logonRequest and logonResponse1 types in the signature. The
        ''' same eighteen appear on every operation in this interface, so a type added for one
        ''' operation should be added to all ten lists. MessageParameter names the result part
        ''' return.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse))>  _
        Function logon(ByVal request As logonRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> logonResponse1
        
        ''' <summary>
        ''' Action is the empty string, so the outgoing request carries an empty SOAP action, and
        ''' the service has to tell this operation apart from the others by the body it receives
        ''' rather than by the action. ReplyAction is the wildcard *, the same as on every operation
        ''' here. consultaPerfilAbnoteCapRequest goes out and consultaPerfilAbnoteCapResponse1 comes
        ''' back.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse))>  _
        Function consultaPerfilAbnoteCap(ByVal request As consultaPerfilAbnoteCapRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPerfilAbnoteCapResponse1
        
        ''' <summary>
        ''' logoff is one of two operations here, with trocaSenha, whose result has no
        ''' MessageParameter attribute, so the name return is not applied to its result part as it
        ''' is for the other eight. The attribute set is otherwise the same as logon's, including
        ''' the empty Action and the full known-type list.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse))>  _
        Function logoff(ByVal request As logoffRequest) As logoffResponse1
        
        ''' <summary>
        ''' Each method is synchronous: the calling thread blocks until the reply arrives and is
        ''' deserialized, and no asynchronous Begin/End or Task variant is declared. A SOAP fault, a
        ''' broken connection or a timeout comes back as a WCF exception such as FaultException,
        ''' CommunicationException or TimeoutException, not as a return value. Callers of
        ''' validaTicket must therefore handle those exceptions as well as whatever the response
        ''' object reports.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse))>  _
        Function validaTicket(ByVal request As validaTicketRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> validaTicketResponse1
        
        ''' <summary>
        ''' verificaPermissao follows the same message pattern as logon: its own Request type goes
        ''' out and its own Response1 type comes back under the name return. Nothing in the contract
        ''' carries data from one call to the next, so any value a later call needs has to be placed
        ''' into its request object by the caller.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse))>  _
        Function verificaPermissao(ByVal request As verificaPermissaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> verificaPermissaoResponse1
        
        ''' <summary>
        ''' This is the last of six operations that put XmlSerializerFormat first; the four after it
        ''' put it last. The method name also serves as the operation name in the contract
        ''' description, since OperationContract sets no Name, so renaming listaPermissoes changes
        ''' the operation the client describes.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse))>  _
        Function listaPermissoes(ByVal request As listaPermissoesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPermissoesResponse1
        
        ''' <summary>
        ''' XmlSerializerFormat sits at the end of the attribute list here, but attribute order has
        ''' no effect, so this operation is formatted exactly like the first six. Unlike most
        ''' operations, its result type listaPermissaoOperadorResponse carries no 1 suffix. The
        ''' known-type lists name listaPermissaoOperador but no listaPermissaoOperadorResponse type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPermissaoOperador(ByVal request As listaPermissaoOperadorRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPermissaoOperadorResponse
        
        ''' <summary>
        ''' trocaSenha, like logoff, returns its Response1 type without the return name. Its request
        ''' is serialized from trocaSenhaRequest at the moment of the call, so every value the
        ''' service needs must be set on that object first. Later changes to the object do not alter
        ''' a message already sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function trocaSenha(ByVal request As trocaSenhaRequest) As trocaSenhaResponse1
        
        ''' <summary>
        ''' validaAcessoSemTicket has its own request and response types and no parameter tied to
        ''' validaTicket or logon, so the contract lets it be called on its own; whether the service
        ''' requires an earlier call is not expressed here. Its declared result
        ''' validaAcessoSemTicketResponse1 is named return, as for logon.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function validaAcessoSemTicket(ByVal request As validaAcessoSemTicketRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> validaAcessoSemTicketResponse1
        
        ''' <summary>
        ''' listaMenuOperador is the last of the ten operations and, like listaPermissaoOperador,
        ''' returns a type without the 1 suffix; its known-type entry is listaMenuOperador only. A
        ''' new operation added here needs the same Action, ReplyAction and XmlSerializerFormat
        ''' settings as these so that its messages take the same shape as the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logon)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logonResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenha)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(trocaSenhaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaPermissaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCap)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPerfilAbnoteCapResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMenuOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissaoOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(logoffResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaAcessoSemTicketResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPermissoesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaMenuOperador(ByVal request As listaMenuOperadorRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaMenuOperadorResponse
        
    End Interface
    
End Namespace
