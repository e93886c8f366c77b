' Declares a SOAP client contract with two operations, listaCaixaEntrada and consultaAtividade.
' Each sends a request wrapper and receives a response wrapper through XmlSerializer, with an
' empty request action. The interface is Friend, so only this assembly can build channels on it.
' Its ConfigurationName has no namespace prefix, and the endpoint entry in configuration must
' match it exactly.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace Servidor.Webservices.WorkflowWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="GfcDocumentumRNImpl", [Namespace]:="http://documentumTest.servicos.example/")>  _
    Friend Interface GfcDocumentumRNImpl
        
        ''' <summary>
        ''' Both operations list the same three known types in a different order, which has no
        ''' effect. listaCaixaEntrada returns an unsuffixed wrapper and consultaAtividade a
        ''' 1-suffixed one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCaixaEntrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtividadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaCaixaEntrada(ByVal request As listaCaixaEntradaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaCaixaEntradaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCaixaEntrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtividadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtividade)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaAtividade(ByVal request As consultaAtividadeRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaAtividadeResponse1
        
    End Interface
    
End Namespace
