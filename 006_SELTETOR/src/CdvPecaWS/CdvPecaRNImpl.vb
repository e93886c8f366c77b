Option Strict Off
Option Explicit On

Namespace CdvPecaWS
    ''' <summary>
    ''' Contract for the three operations that the client class forwards. ConfigurationName is the
    ''' contract name an endpoint entry in configuration has to use, and Namespace qualifies the
    ''' contract's XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://peca.cdv.teltalix.com/", ConfigurationName:="CdvPecaWS.CdvPecaRNImpl")>  _
    Public Interface CdvPecaRNImpl
        ''' <summary>
        ''' XmlSerializerFormat makes the XmlElement attributes on the request and response classes
        ''' decide the wire shape, and the returned part is named return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As alteraRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        ''' <summary>
        ''' lista takes one request object holding two arguments and gets back a response that holds
        ''' an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
    End Interface
End Namespace
