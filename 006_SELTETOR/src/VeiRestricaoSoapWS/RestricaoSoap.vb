' Declares a one-operation WCF client contract whose lista call sends a lista object with an empty
' SOAP action and returns listaResponse.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace VeiRestricaoSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.vei.soldaren.teltalix.com/", ConfigurationName:="VeiRestricaoSoapWS.RestricaoSoap")>  _
    Public Interface RestricaoSoap
        
        ''' <summary>
        ''' The parameter type is lista itself rather than a Request type, and appED is the only
        ''' extra known type.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function lista(ByVal request As lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
    End Interface
    
End Namespace
