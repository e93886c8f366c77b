' Declares a WCF service contract with five request-reply operations, each taking one request
' object and returning the matching Response class from CdvSubgrupoSoapWS. Every operation uses
' XmlSerializer, an empty request action, a wildcard reply action and appED as a known type. The
' reply part is named return on four of the five operations; excluiSubgrupo is the one without it.
Option Strict On
Option Explicit On

Imports System

Namespace CdvSubgrupoSoapWS
    
    ''' <summary>
    ''' Endpoint configuration finds this contract through ConfigurationName, so that value and the
    ''' configuration must change together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.cdv.example/", ConfigurationName:="CdvSubgrupoSoapWS.SubgrupoSoap")>  _
    Public Interface SubgrupoSoap
        
        ''' <summary>
        ''' The return value of excluiSubgrupo carries no MessageParameterAttribute, so its reply
        ''' part keeps WCF's default name instead of return as on the other four operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiSubgrupo(ByVal request As CdvSubgrupoSoapWS.excluiSubgrupo) As CdvSubgrupoSoapWS.excluiSubgrupoResponse
        
        ''' <summary>
        ''' A SOAP fault from the service is thrown on the caller as FaultException, and a transport
        ''' failure as CommunicationException or TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSubgrupo(ByVal request As CdvSubgrupoSoapWS.consultaSubgrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvSubgrupoSoapWS.consultaSubgrupoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluiSubgrupo(ByVal request As CdvSubgrupoSoapWS.incluiSubgrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvSubgrupoSoapWS.incluiSubgrupoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaSubgrupo(ByVal request As CdvSubgrupoSoapWS.listaSubgrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvSubgrupoSoapWS.listaSubgrupoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraSubgrupo(ByVal request As CdvSubgrupoSoapWS.alteraSubgrupo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvSubgrupoSoapWS.alteraSubgrupoResponse
    End Interface
End Namespace
