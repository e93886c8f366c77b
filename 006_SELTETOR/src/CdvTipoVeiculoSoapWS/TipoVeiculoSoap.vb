' Declares a WCF service contract with eleven request-reply operations on a remote SOAP service.
' Each method sends one request object of the class named after it and blocks until the matching
' Response class or an exception comes back. Every operation carries XmlSerializer formatting, an
' empty request action, a wildcard reply action, appED as a known type and a reply part named
' return. The interface keeps no state between calls, so the caller supplies all the data each
' operation needs.
Option Strict On
Option Explicit On

Imports System

Namespace CdvTipoVeiculoSoapWS
    
    ''' <summary>
    ''' ConfigurationName is what client endpoint configuration must name as its contract, and
    ''' Namespace fixes the XML namespace of every message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.cdv.example/", ConfigurationName:="CdvTipoVeiculoSoapWS.TipoVeiculoSoap")>  _
    Public Interface TipoVeiculoSoap
        
        ''' <summary>
        ''' listaTipoVeiculoComponentesAdicionaisSalvos and listaTipoVeiculoComponentesAdicionais
        ''' further down are separate operations with separate request and response classes. Calling
        ''' one never returns the other's response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaTipoVeiculoComponentesAdicionaisSalvos(ByVal request As CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisSalvos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisSalvosResponse
        
        ''' <summary>
        ''' consultaFavorito is distinct from consulta further down, and each has its own message
        ''' classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaFavorito(ByVal request As CdvTipoVeiculoSoapWS.consultaFavorito) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.consultaFavoritoResponse
        
        ''' <summary>
        ''' listaNaoFavoritos and listaFavoritos further down are two operations with separate
        ''' message classes, and the contract sets no rule linking their results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaNaoFavoritos(ByVal request As CdvTipoVeiculoSoapWS.listaNaoFavoritos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.listaNaoFavoritosResponse
        
        ''' <summary>
        ''' listaTipoVeiculoComponentizado and listaTipoVeiculoNaoComponentizado use separate
        ''' request classes, so a filter set on one request has no effect on the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaTipoVeiculoComponentizado(ByVal request As CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentizado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentizadoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaTipoVeiculoNaoComponentizado(ByVal request As CdvTipoVeiculoSoapWS.listaTipoVeiculoNaoComponentizado) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.listaTipoVeiculoNaoComponentizadoResponse
        
        ''' <summary>
        ''' consulta binds to CdvTipoVeiculoSoapWS.consulta, not to the same-named classes in the
        ''' Peca or Pessoa contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As CdvTipoVeiculoSoapWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.consultaResponse
        
        ''' <summary>
        ''' incluiFavoritos has its own request class. The contract does not require listaFavoritos
        ''' or listaNaoFavoritos to be called before or after it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluiFavoritos(ByVal request As CdvTipoVeiculoSoapWS.incluiFavoritos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.incluiFavoritosResponse
        
        ''' <summary>
        ''' testaExcluiComponenteAdicional is a separate request-reply operation. Its result comes
        ''' back as its own Response class like every other call here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function testaExcluiComponenteAdicional(ByVal request As CdvTipoVeiculoSoapWS.testaExcluiComponenteAdicional) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.testaExcluiComponenteAdicionalResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaFavoritos(ByVal request As CdvTipoVeiculoSoapWS.listaFavoritos) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.listaFavoritosResponse
        
        ''' <summary>
        ''' lista resolves to CdvTipoVeiculoSoapWS.lista and listaResponse, keeping it apart from
        ''' the lista operations in the other contract namespaces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As CdvTipoVeiculoSoapWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.listaResponse
        
        ''' <summary>
        ''' The attribute set matches the other operations, so this call serializes and accepts
        ''' replies in the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaTipoVeiculoComponentesAdicionais(ByVal request As CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionais) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisResponse
    End Interface
End Namespace
