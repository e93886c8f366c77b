Option Strict Off
Option Explicit On

Namespace CdvVeiculoWS
    ''' <summary>
    ''' Client proxy for the CdvVeiculoRNImpl contract. Each contract operation is implemented
    ''' explicitly and only hands its request message to the channel that ClientBase holds, then
    ''' returns the reply message unchanged. DebuggerStepThrough makes the debugger step over these
    ''' members, so breakpoints belong in the calling code or in the message types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvVeiculoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl)
        Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl
        ''' <summary>
        ''' This is the only constructor, so callers must supply both the binding and the endpoint
        ''' address. Nothing in this class reads endpoint settings from configuration. ClientBase
        ''' builds its channel factory from exactly these two values.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' Each explicit implementation has a prefixed name so it cannot clash with friendlier
        ''' overloads such as lista below. EditorBrowsable Advanced hides these members from
        ''' ordinary IntelliSense lists, but they stay reachable through a variable typed as the
        ''' contract interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_altera(ByVal request As SELTETOR.CdvVeiculoWS.alteraRequest) As SELTETOR.CdvVeiculoWS.alteraResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.altera
            ' MyBase.Channel is the channel that ClientBase creates and opens on first use. The
            ' call blocks until the reply arrives, and transport or service faults surface here as
            ' exceptions.
            Return MyBase.Channel.altera(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_consultaSimples(ByVal request As SELTETOR.CdvVeiculoWS.consultaSimplesRequest) As SELTETOR.CdvVeiculoWS.consultaSimplesResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.consultaSimples
            ' This uses the same pass-through pattern as altera. The client does no validation or
            ' mapping, so the request object must already be filled the way the service expects.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_consulta(ByVal request As SELTETOR.CdvVeiculoWS.consultaRequest) As SELTETOR.CdvVeiculoWS.consultaResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_excluiLista(ByVal request As SELTETOR.CdvVeiculoWS.excluiListaRequest) As SELTETOR.CdvVeiculoWS.excluiListaResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_exclui(ByVal request As SELTETOR.CdvVeiculoWS.excluiRequest) As SELTETOR.CdvVeiculoWS.excluiResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_inclui(ByVal request As SELTETOR.CdvVeiculoWS.incluiRequest) As SELTETOR.CdvVeiculoWS.incluiResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_lista(ByVal request As SELTETOR.CdvVeiculoWS.listaRequest) As SELTETOR.CdvVeiculoWS.listaResponse Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        ''' <summary>
        ''' Convenience overload that packs the two arguments into a listaRequest, sends it through
        ''' the contract method and unwraps the array from the reply. Either argument may be
        ''' Nothing; it is placed in the request as given.
        ''' </summary>
        Public Function lista(ByVal arg0 As SELTETOR.CdvVeiculoWS.veiculoED, ByVal arg1 As SELTETOR.CdvVeiculoWS.propriedadesLista) As SELTETOR.CdvVeiculoWS.veiculoED()
            Dim inValue As SELTETOR.CdvVeiculoWS.listaRequest = New SELTETOR.CdvVeiculoWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast to the contract interface reaches the explicit implementation above. That
            ' implementation has a different public name, and no lista overload on this class
            ' accepts a listaRequest.
            Dim retVal As SELTETOR.CdvVeiculoWS.listaResponse = CType(Me,SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl).lista(inValue)
            ' [return] is bracketed because return is a VB keyword. The array is handed back
            ' exactly as the reply holds it, so an empty array or Nothing reaches the caller
            ' unchanged.
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_conta(ByVal request As SELTETOR.CdvVeiculoWS.contaRequest) As SELTETOR.CdvVeiculoWS.contaResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_consultaVeiculo(ByVal request As SELTETOR.CdvVeiculoWS.consultaVeiculoRequest) As SELTETOR.CdvVeiculoWS.consultaVeiculoResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.consultaVeiculo
            Return MyBase.Channel.consultaVeiculo(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_validaPlaca(ByVal request As SELTETOR.CdvVeiculoWS.validaPlacaRequest) As SELTETOR.CdvVeiculoWS.validaPlacaResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.validaPlaca
            ' Like every other forwarder here, validaPlaca performs no checks of its own in this
            ' class. Whatever it returns comes from the reply message.
            Return MyBase.Channel.validaPlaca(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_consultaAnoPorMarca(ByVal request As SELTETOR.CdvVeiculoWS.consultaAnoPorMarcaRequest) As SELTETOR.CdvVeiculoWS.consultaAnoPorMarcaResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.consultaAnoPorMarca
            Return MyBase.Channel.consultaAnoPorMarca(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_salvar(ByVal request As SELTETOR.CdvVeiculoWS.salvarRequest) As SELTETOR.CdvVeiculoWS.salvarResponse1 Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.salvar
            Return MyBase.Channel.salvar(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoWS_CdvVeiculoRNImpl_listaCoresVeiculo(ByVal request As SELTETOR.CdvVeiculoWS.listaCoresVeiculoRequest) As SELTETOR.CdvVeiculoWS.listaCoresVeiculoResponse Implements SELTETOR.CdvVeiculoWS.CdvVeiculoRNImpl.listaCoresVeiculo
            Return MyBase.Channel.listaCoresVeiculo(request)
        End Function
    End Class
End Namespace
