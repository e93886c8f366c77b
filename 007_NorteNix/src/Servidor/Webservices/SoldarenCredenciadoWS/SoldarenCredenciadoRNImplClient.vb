' A WCF client proxy for the credenciado service contract SoldarenCredenciadoRNImpl. Each remote
' operation appears twice. A message-level method takes the generated request wrapper and hands it
' unchanged to the channel that ClientBase owns. A convenience method copies plain arguments into
' a new request wrapper, calls the message-level method through the contract interface, and
' returns the wrapper's return member. No state is kept between calls other than the inherited
' channel and endpoint.
Namespace Servidor.Webservices.SoldarenCredenciadoWS
    
    ''' <summary>
    ''' Every call runs on the single channel held by the ClientBase base class, so an instance
    ''' should be closed (or aborted after a fault) by its owner once no more calls are needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SoldarenCredenciadoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl)
        Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the binding and address from the application
        ''' configuration entry for this contract, so that configuration must exist before the first
        ''' call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configuration endpoint element by its name, which matters when several
        ''' endpoints are configured for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration endpoint but replaces its address with
        ''' the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, so no configuration file entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The explicit interface implementation for consultaSimples; it is the single place where
        ''' the request message leaves for the server, and the convenience wrapper below reaches it
        ''' by casting to the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoldarenCredenciadoWS_SoldarenCredenciadoRNImpl_consultaSimples(ByVal request As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaSimplesRequest) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaSimplesResponse1 Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Wraps one credenciadoArq3ED in a consultaSimplesRequest, sends it, and returns the
        ''' credenciadoArq3ED carried in the response's return member; if that member is Nothing the
        ''' caller receives Nothing.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoArq3ED) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoArq3ED
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaSimplesRequest = New NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            ' The cast to the contract interface is needed because the message-level method is
            ' exposed under a different public name, so the call must go through the interface
            ' member it implements.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaSimplesResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoldarenCredenciadoWS_SoldarenCredenciadoRNImpl_consulta(ByVal request As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaRequest) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaResponse1 Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Takes a credenciadoPesqArq3ED search object and returns a single credenciadoArq3ED,
        ''' using the same wrap, send and unwrap sequence as consultaSimples.
        ''' </summary>
        Public Function consulta(ByVal arg0 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoPesqArq3ED) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoArq3ED
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaRequest = New NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.consultaResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoldarenCredenciadoWS_SoldarenCredenciadoRNImpl_conta(ByVal request As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.contaRequest) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.contaResponse1 Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        
        ''' <summary>
        ''' Sends the same kind of search object as consulta but returns the Long carried in
        ''' contaResponse1 instead of a record.
        ''' </summary>
        Public Function conta(ByVal arg0 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoPesqArq3ED) As Long
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.contaRequest = New NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.contaRequest()
            inValue.arg0 = arg0
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.contaResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl).conta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This message-level method keeps the public name lista, so callers see two overloads of
        ''' lista that differ only in their parameters: this one takes a ready-made listaRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaRequest) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaResponse Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Both search criteria (arg0) and listing options (arg1) are copied into the request, and
        ''' the response's array is returned as is. An empty result comes back as whatever array or
        ''' Nothing the response holds.
        ''' </summary>
        Public Function lista(ByVal arg0 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoPesqArq3ED, ByVal arg1 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.propriedadesLista) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoArq3ED()
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaRequest = New NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaResponse = CType(Me,NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaCredenciadoEProfissionais(ByVal request As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaCredenciadoEProfissionaisRequest) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaCredenciadoEProfissionaisResponse Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl.listaCredenciadoEProfissionais
            Return MyBase.Channel.listaCredenciadoEProfissionais(request)
        End Function
        
        ''' <summary>
        ''' Follows the same two-argument pattern as lista and returns the same element type, but
        ''' sends a listaCredenciadoEProfissionaisRequest, so the server sees a distinct operation.
        ''' </summary>
        Public Function listaCredenciadoEProfissionais(ByVal arg0 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoPesqArq3ED, ByVal arg1 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.propriedadesLista) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoArq3ED()
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaCredenciadoEProfissionaisRequest = New NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaCredenciadoEProfissionaisRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaCredenciadoEProfissionaisResponse = CType(Me,NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl).listaCredenciadoEProfissionais(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoldarenCredenciadoWS_SoldarenCredenciadoRNImpl_validaCredenciado(ByVal request As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoRequest) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoResponse1 Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl.validaCredenciado
            Return MyBase.Channel.validaCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Wraps a validaCredenciadoED in a validaCredenciadoRequest and returns the
        ''' credenciadoArq3ED carried in the response.
        ''' </summary>
        Public Function validaCredenciado(ByVal arg0 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoED) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoArq3ED
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoRequest = New NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoRequest()
            inValue.arg0 = arg0
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl).validaCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoldarenCredenciadoWS_SoldarenCredenciadoRNImpl_validaCredenciadoAtividades(ByVal request As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoAtividadesRequest) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoAtividadesResponse Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl.validaCredenciadoAtividades
            Return MyBase.Channel.validaCredenciadoAtividades(request)
        End Function
        
        ''' <summary>
        ''' Takes the same validaCredenciadoED input type as validaCredenciado but uses its own
        ''' request and response wrappers, so the two calls reach different server operations.
        ''' </summary>
        Public Function validaCredenciadoAtividades(ByVal arg0 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoED) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.credenciadoArq3ED
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoAtividadesRequest = New NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoAtividadesRequest()
            inValue.arg0 = arg0
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.validaCredenciadoAtividadesResponse = CType(Me,NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl).validaCredenciadoAtividades(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoldarenCredenciadoWS_SoldarenCredenciadoRNImpl_listaTipoCredenciado(ByVal request As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaTipoCredenciadoRequest) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaTipoCredenciadoResponse Implements NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl.listaTipoCredenciado
            Return MyBase.Channel.listaTipoCredenciado(request)
        End Function
        
        ''' <summary>
        ''' The same tipoCredenciadoED type serves both as the filter sent in arg0 and as the
        ''' element type of the returned array.
        ''' </summary>
        Public Function listaTipoCredenciado(ByVal arg0 As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.tipoCredenciadoED) As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.tipoCredenciadoED()
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaTipoCredenciadoRequest = New NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaTipoCredenciadoRequest()
            inValue.arg0 = arg0
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.listaTipoCredenciadoResponse = CType(Me,NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImpl).listaTipoCredenciado(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
