Option Strict Off
Option Explicit On

Namespace CdvComponenteWS
    ''' <summary>
    ''' Service contract in the componente namespace. ConfigurationName is the key WCF uses to match
    ''' this contract to an endpoint entry in application configuration, so that string must equal
    ''' the contract attribute of any configured endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://componente.cdv.teltalix.com/", ConfigurationName:="CdvComponenteWS.CdvComponenteRNImpl")>  _
    Public Interface CdvComponenteRNImpl
        ''' <summary>
        ''' An empty Action sends requests with an empty SOAP action, and ReplyAction "*" does not
        ''' tie the reply to one specific action. XmlSerializerFormat makes WCF read and write the
        ''' message types with XmlSerializer instead of DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As alteraRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        ''' <summary>
        ''' Same action and serializer settings as altera. MessageParameter names the result part
        ''' return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        ''' <summary>
        ''' Takes and returns message objects, which the client class unwraps into plain arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaHierarquicaComponenteReduzido(ByVal request As consultaHierarquicaComponenteReduzidoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaHierarquicaComponenteReduzidoResponse1
        ''' <summary>
        ''' Result part named return, as for consulta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaHierarquicaDesc(ByVal request As consultaHierarquicaDescRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaHierarquicaDescResponse1
        ''' <summary>
        ''' Unlike the other operations, no MessageParameter name is set on this result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluirComponenteAdicional(ByVal request As incluirComponenteAdicionalRequest) As incluirComponenteAdicionalResponse1
        ''' <summary>
        ''' Uses the same empty-action, XmlSerializer setup as the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaHierarquicaComponentes(ByVal request As listaHierarquicaComponentesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaHierarquicaComponentesResponse1
        ''' <summary>
        ''' The reply type here is listaHierarquicaDescReduzidaResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaHierarquicaDescReduzida(ByVal request As listaHierarquicaDescReduzidaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaHierarquicaDescReduzidaResponse
        ''' <summary>
        ''' Sends a listaHierarquicaSucataVeicularRequest and receives its response message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaHierarquicaSucataVeicular(ByVal request As listaHierarquicaSucataVeicularRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaHierarquicaSucataVeicularResponse1
    End Interface
End Namespace
