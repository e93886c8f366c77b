' Lets callers invoke each remote operation of the subgroup service with plain arguments instead
' of building request and response message objects themselves. Every operation appears twice. A
' hidden method implements the contract interface and hands the request message straight to the
' inherited channel. A public method of the same base name builds that request, sends it back
' through the interface, and unwraps the reply. Connection state lives in the inherited
' ClientBase, which opens the channel on first use, so one instance serves many calls until it is
' closed or faults.
Namespace CdvSubgrupoWS
    
    ''' <summary>
    ''' The endpoint address, binding and contract come from whichever constructor is used. The
    ''' operation methods keep no state of their own; all per-call data travels in the request
    ''' objects they create.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvSubgrupoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl)
        Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl
        
        ''' <summary>
        ''' Takes the client endpoint for this contract from the application configuration, which
        ''' must then hold exactly one matching endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the named endpoint element from configuration, for when several endpoints exist
        ''' for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration entry but sends to this
        ''' address string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, with the address already built as an EndpointAddress
        ''' object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract operation under a prefixed name and is hidden from IntelliSense.
        ''' It passes the request message through unchanged and returns the raw response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoWS_CdvSubgrupoRNImpl_alteraSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.alteraSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse1 Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl.alteraSubgrupo
            ' The call blocks until the reply arrives. Service faults and transport errors surface
            ' here as exceptions rather than as return values.
            Return MyBase.Channel.alteraSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in the request message and discards the empty response, so success is
        ''' signalled only by the absence of an exception.
        ''' </summary>
        Public Sub alteraSubgrupo(ByVal arg0 As SELTETOR.CdvSubgrupoWS.subgrupoED)
            Dim inValue As SELTETOR.CdvSubgrupoWS.alteraSubgrupoRequest = New SELTETOR.CdvSubgrupoWS.alteraSubgrupoRequest()
            inValue.arg0 = arg0
            ' The cast is required because the interface member is implemented under another name.
            ' Calling alteraSubgrupo on Me would bind to this public Sub, so going through the
            ' interface is what reaches the channel-forwarding method above.
            Dim retVal As SELTETOR.CdvSubgrupoWS.alteraSubgrupoResponse1 = CType(Me,SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl).alteraSubgrupo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoWS_CdvSubgrupoRNImpl_consultaSimplesSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse1 Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl.consultaSimplesSubgrupo
            Return MyBase.Channel.consultaSimplesSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 in the request and returns the subgrupoED carried back in the response.
        ''' </summary>
        Public Function consultaSimplesSubgrupo(ByVal arg0 As SELTETOR.CdvSubgrupoWS.subgrupoED) As SELTETOR.CdvSubgrupoWS.subgrupoED
            Dim inValue As SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoRequest = New SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvSubgrupoWS.consultaSimplesSubgrupoResponse1 = CType(Me,SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl).consultaSimplesSubgrupo(inValue)
            ' The brackets let the keyword Return serve as the member name of the response object.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoWS_CdvSubgrupoRNImpl_consultaSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.consultaSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse1 Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl.consultaSubgrupo
            Return MyBase.Channel.consultaSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Same build, send and unwrap sequence as consultaSimplesSubgrupo, aimed at the
        ''' consultaSubgrupo operation.
        ''' </summary>
        Public Function consultaSubgrupo(ByVal arg0 As SELTETOR.CdvSubgrupoWS.subgrupoED) As SELTETOR.CdvSubgrupoWS.subgrupoED
            Dim inValue As SELTETOR.CdvSubgrupoWS.consultaSubgrupoRequest = New SELTETOR.CdvSubgrupoWS.consultaSubgrupoRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvSubgrupoWS.consultaSubgrupoResponse1 = CType(Me,SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl).consultaSubgrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoWS_CdvSubgrupoRNImpl_excluiSubgrupoLista(ByVal request As SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaRequest) As SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse1 Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl.excluiSubgrupoLista
            Return MyBase.Channel.excluiSubgrupoLista(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole array in a single request. Nothing here checks it, so an empty array or
        ''' Nothing goes to the service as it is.
        ''' </summary>
        Public Sub excluiSubgrupoLista(ByVal arg0 As SELTETOR.CdvSubgrupoWS.subgrupoED())
            Dim inValue As SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaRequest = New SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvSubgrupoWS.excluiSubgrupoListaResponse1 = CType(Me,SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl).excluiSubgrupoLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoWS_CdvSubgrupoRNImpl_excluiSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.excluiSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse1 Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl.excluiSubgrupo
            Return MyBase.Channel.excluiSubgrupo(request)
        End Function
        
        Public Sub excluiSubgrupo(ByVal arg0 As SELTETOR.CdvSubgrupoWS.subgrupoED)
            Dim inValue As SELTETOR.CdvSubgrupoWS.excluiSubgrupoRequest = New SELTETOR.CdvSubgrupoWS.excluiSubgrupoRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvSubgrupoWS.excluiSubgrupoResponse1 = CType(Me,SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl).excluiSubgrupo(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this interface method keeps its plain name and stays
        ''' public, and its response type has no numeric suffix. It is told apart from the wrapper
        ''' below only by its parameter types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.listaSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.listaSubgrupoResponse Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl.listaSubgrupo
            Return MyBase.Channel.listaSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Both arguments travel in the same request message, and the array held by the response is
        ''' returned.
        ''' </summary>
        Public Function listaSubgrupo(ByVal arg0 As SELTETOR.CdvSubgrupoWS.subgrupoED, ByVal arg1 As SELTETOR.CdvSubgrupoWS.propriedadesLista) As SELTETOR.CdvSubgrupoWS.subgrupoED()
            Dim inValue As SELTETOR.CdvSubgrupoWS.listaSubgrupoRequest = New SELTETOR.CdvSubgrupoWS.listaSubgrupoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvSubgrupoWS.listaSubgrupoResponse = CType(Me,SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl).listaSubgrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoWS_CdvSubgrupoRNImpl_contaSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.contaSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse1 Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl.contaSubgrupo
            Return MyBase.Channel.contaSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Returns the Long value carried in the response.
        ''' </summary>
        Public Function contaSubgrupo(ByVal arg0 As SELTETOR.CdvSubgrupoWS.subgrupoED) As Long
            Dim inValue As SELTETOR.CdvSubgrupoWS.contaSubgrupoRequest = New SELTETOR.CdvSubgrupoWS.contaSubgrupoRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvSubgrupoWS.contaSubgrupoResponse1 = CType(Me,SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl).contaSubgrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoWS_CdvSubgrupoRNImpl_incluiSubgrupo(ByVal request As SELTETOR.CdvSubgrupoWS.incluiSubgrupoRequest) As SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse1 Implements SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl.incluiSubgrupo
            Return MyBase.Channel.incluiSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' The reply is deserialized into a new object, so anything the service sets is visible
        ''' only on the returned value, not on arg0.
        ''' </summary>
        Public Function incluiSubgrupo(ByVal arg0 As SELTETOR.CdvSubgrupoWS.subgrupoED) As SELTETOR.CdvSubgrupoWS.subgrupoED
            Dim inValue As SELTETOR.CdvSubgrupoWS.incluiSubgrupoRequest = New SELTETOR.CdvSubgrupoWS.incluiSubgrupoRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvSubgrupoWS.incluiSubgrupoResponse1 = CType(Me,SELTETOR.CdvSubgrupoWS.CdvSubgrupoRNImpl).incluiSubgrupo(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
