Option Strict Off
Option Explicit On


Namespace CdvMarcaModeloRenavamSoapWS
    
    ''' <summary>
    ''' The endpoint contract value in configuration must be
    ''' "CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap". Any other value leaves the contract
    ''' without an endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap", [Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Interface MarcaModeloRenavamSoap
        
        ''' <summary>
        ''' appED is registered as a known type on each operation. That lets an instance of it
        ''' travel where a base type is declared. An operation without the registration could not
        ''' read such an instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function geraRelatorioValidacao(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.geraRelatorioValidacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaModeloRenavamSoapWS.geraRelatorioValidacaoResponse
        
        ''' <summary>
        ''' The request and response types carry their full namespace because each shares its name
        ''' with an operation, and inside this interface a bare name such as validarUsoModelo would
        ''' bind to the function instead of the message class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function validarUsoModelo(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.validarUsoModelo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaModeloRenavamSoapWS.validarUsoModeloResponse
        
        ''' <summary>
        ''' With Action set to an empty string, lista sends no SOAPAction value that sets it apart
        ''' from the other four operations. The request's body element is what identifies the call,
        ''' so the lista message class must keep the element name the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function lista(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaModeloRenavamSoapWS.listaResponse
        
        ''' <summary>
        ''' ReplyAction "*" makes the proxy accept the reply whatever action header it carries.
        ''' consultaResponse is therefore matched to this call by the pending request alone, with no
        ''' action check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consulta(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaModeloRenavamSoapWS.consultaResponse
        
        ''' <summary>
        ''' Like the others, this is a blocking request-reply call. The caller waits until the reply
        ''' is read into associaMarcaModeloResponse. A SOAP fault or a transport failure comes back
        ''' as an exception instead of a response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function associaMarcaModelo(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.associaMarcaModelo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SELTETOR.CdvMarcaModeloRenavamSoapWS.associaMarcaModeloResponse
        
    End Interface
    
End Namespace
