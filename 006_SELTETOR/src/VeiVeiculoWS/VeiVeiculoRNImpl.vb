' Declares the WCF client contract for a SOAP service with six synchronous operations, each
' sending one Request object and receiving one Response1 object named return. A caller invokes a
' method on a proxy or channel that implements the interface. WCF writes the request into the SOAP
' body with XmlSerializer, sends it with an empty action, and reads the reply back into the
' declared type. The interface keeps no state and requires no order of calls. Option Strict Off
' allows implicit narrowing conversions and late binding here, while Option Explicit On still
' requires declarations.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace VeiVeiculoWS
    
    ''' <summary>
    ''' Client-side contract for the vehicle service, marked as tool-generated, so hand edits are
    ''' lost when the reference is regenerated. Its XML namespace differs from the authentication
    ''' contract's and must match this service's messages. ConfigurationName ties it to the client
    ''' endpoint in configuration. Every operation carries the same known-type list, including
    ''' teltalixED; keep the lists identical across operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/", ConfigurationName:="VeiVeiculoWS.VeiVeiculoRNImpl")>  _
    Public Interface VeiVeiculoRNImpl
        
        ''' <summary>
        ''' XmlSerializerFormat means the wire layout of consultaVeiculoRequest and
        ''' consultaVeiculoResponse1 comes from their System.Xml.Serialization attributes, not from
        ''' data-contract rules. The thirteen known types are six pairs named after the operations,
        ''' such as consultaVeiculo and consultaVeiculoResponse, plus teltalixED, the only entry not
        ''' named after an operation. All thirteen are registered with the serializer for this
        ''' operation.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function consultaVeiculo(ByVal request As consultaVeiculoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaVeiculoResponse1
        
        ''' <summary>
        ''' Action is empty, so the request goes out with an empty SOAP action, and the service must
        ''' pick listaPessoasPosseVeiculo from the body element rather than from the action.
        ''' ReplyAction is the wildcard *. All six operations use the same pair of values, so on the
        ''' wire they differ only by their message bodies.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function listaPessoasPosseVeiculo(ByVal request As listaPessoasPosseVeiculoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPessoasPosseVeiculoResponse1
        
        ''' <summary>
        ''' MessageParameter names the result part return on all six operations of this contract,
        ''' unlike two operations in the authentication contract. The method name becomes the
        ''' operation name in the contract description because OperationContract sets no Name, so
        ''' renaming consultaTotalVeiculosPorProprietario changes that name too.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function consultaTotalVeiculosPorProprietario(ByVal request As consultaTotalVeiculosPorProprietarioRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaTotalVeiculosPorProprietarioResponse1
        
        ''' <summary>
        ''' The call blocks until the reply is read or the call fails. Faults, lost connections and
        ''' timeouts reach the caller as WCF exceptions such as FaultException,
        ''' CommunicationException or TimeoutException, not as a Response1 value. pesquisaRestricoes
        ''' shares nothing with the lista operation of RestricaoSoap, which has its own namespace
        ''' and configuration name.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function pesquisaRestricoes(ByVal request As pesquisaRestricoesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaRestricoesResponse1
        
        ''' <summary>
        ''' consultaAnoPorMarca is declared before existeAnoPorMarca, while the known-type lists put
        ''' existeAnoPorMarca first. Neither order has any effect on how calls are made. Its request
        ''' and result types are distinct from the consultaAnoPorMarca and
        ''' consultaAnoPorMarcaResponse entries in the list.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function consultaAnoPorMarca(ByVal request As consultaAnoPorMarcaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaAnoPorMarcaResponse1
        
        ''' <summary>
        ''' existeAnoPorMarcaRequest goes out and existeAnoPorMarcaResponse1 comes back under the
        ''' name return. An operation added here should copy this attribute set, with
        ''' XmlSerializerFormat, the empty Action, the wildcard ReplyAction and MessageParameter
        ''' return on the result, so that it is sent and read in the same form as the other five.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPessoasPosseVeiculoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTotalVeiculosPorProprietarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaRestricoesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarca)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAnoPorMarcaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function existeAnoPorMarca(ByVal request As existeAnoPorMarcaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> existeAnoPorMarcaResponse1
        
    End Interface
    
End Namespace
