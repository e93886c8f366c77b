Option Strict Off
Option Explicit On

Namespace CdvTipoVeiculoWS
    ''' <summary>
    ''' Proxy for the CdvTipoVeiculoRNImpl contract. ClientBase builds the channel from the binding
    ''' and address given to the constructor. Every interface member hands its request message
    ''' unchanged to that channel, so serialization, transport and faults are handled by the base
    ''' class and the channel rather than here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvTipoVeiculoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl)
        Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl
        ''' <summary>
        ''' This is the only constructor declared, so a caller must supply the binding and endpoint
        ''' address in code. Both are passed straight to the base constructor without checks.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' The interface members take and return whole request and response message objects. The
        ''' prefixed names and Advanced browsability set them apart from the plain-argument
        ''' functions further down. Calls made through a CdvTipoVeiculoRNImpl reference land here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_consultaSimples(ByVal request As SELTETOR.CdvTipoVeiculoWS.consultaSimplesRequest) As SELTETOR.CdvTipoVeiculoWS.consultaSimplesResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.consultaSimples
            ' Nothing is caught here, so a communication exception or a service fault raised by
            ' the channel reaches the caller directly.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_consulta(ByVal request As SELTETOR.CdvTipoVeiculoWS.consultaRequest) As SELTETOR.CdvTipoVeiculoWS.consultaResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_lista(ByVal request As SELTETOR.CdvTipoVeiculoWS.listaRequest) As SELTETOR.CdvTipoVeiculoWS.listaResponse Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_conta(ByVal request As SELTETOR.CdvTipoVeiculoWS.contaRequest) As SELTETOR.CdvTipoVeiculoWS.contaResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.conta
            ' Like the other interface members, conta forwards the caller's request object as it
            ' is. Any field the caller leaves unset is sent as unset.
            Return MyBase.Channel.conta(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_alteraFavorito(ByVal request As SELTETOR.CdvTipoVeiculoWS.alteraFavoritoRequest) As SELTETOR.CdvTipoVeiculoWS.alteraFavoritoResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.alteraFavorito
            Return MyBase.Channel.alteraFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_consultaSimplesFavorito(ByVal request As SELTETOR.CdvTipoVeiculoWS.consultaSimplesFavoritoRequest) As SELTETOR.CdvTipoVeiculoWS.consultaSimplesFavoritoResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.consultaSimplesFavorito
            Return MyBase.Channel.consultaSimplesFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_excluiLista(ByVal request As SELTETOR.CdvTipoVeiculoWS.excluiListaRequest) As SELTETOR.CdvTipoVeiculoWS.excluiListaResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.excluiLista
            ' excluiLista and excluiFavorito below forward in exactly the same way. The client
            ' holds no state of its own between calls besides the channel kept by ClientBase.
            Return MyBase.Channel.excluiLista(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_excluiFavorito(ByVal request As SELTETOR.CdvTipoVeiculoWS.excluiFavoritoRequest) As SELTETOR.CdvTipoVeiculoWS.excluiFavoritoResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.excluiFavorito
            Return MyBase.Channel.excluiFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_incluiFavorito(ByVal request As SELTETOR.CdvTipoVeiculoWS.incluiFavoritoRequest) As SELTETOR.CdvTipoVeiculoWS.incluiFavoritoResponse Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.incluiFavorito
            Return MyBase.Channel.incluiFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_listaFavorito(ByVal request As SELTETOR.CdvTipoVeiculoWS.listaFavoritoRequest) As SELTETOR.CdvTipoVeiculoWS.listaFavoritoResponse Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.listaFavorito
            Return MyBase.Channel.listaFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_contaFavorito(ByVal request As SELTETOR.CdvTipoVeiculoWS.contaFavoritoRequest) As SELTETOR.CdvTipoVeiculoWS.contaFavoritoResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.contaFavorito
            Return MyBase.Channel.contaFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_listaNaoFavoritos(ByVal request As SELTETOR.CdvTipoVeiculoWS.listaNaoFavoritosRequest) As SELTETOR.CdvTipoVeiculoWS.listaNaoFavoritosResponse Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.listaNaoFavoritos
            Return MyBase.Channel.listaNaoFavoritos(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_inativaTodos(ByVal request As SELTETOR.CdvTipoVeiculoWS.inativaTodosRequest) As SELTETOR.CdvTipoVeiculoWS.inativaTodosResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.inativaTodos
            ' inativaTodos is a plain pass-through like the rest. Its effect is decided entirely
            ' by the service.
            Return MyBase.Channel.inativaTodos(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_listaTipoVeiculoComponentesAdicionais(ByVal request As SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisRequest) As SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisResponse Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.listaTipoVeiculoComponentesAdicionais
            Return MyBase.Channel.listaTipoVeiculoComponentesAdicionais(request)
        End Function
        ''' <summary>
        ''' Convenience form: it copies arg0 and arg1 into a new request, sends the request through
        ''' the interface member above and unwraps return. Only this operation and the two after it
        ''' have such an unwrapped form; the others need request objects built by the caller.
        ''' </summary>
        Public Function listaTipoVeiculoComponentesAdicionais(ByVal arg0 As SELTETOR.CdvTipoVeiculoWS.pecaED, ByVal arg1 As String) As SELTETOR.CdvTipoVeiculoWS.tipoVeiculoED()
            Dim inValue As SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisRequest = New SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast is needed because the method that implements the interface has a different,
            ' prefixed name. Calling through the interface type dispatches to
            ' CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_listaTipoVeiculoComponentesAdicionais and from
            ' there to the channel.
            Dim retVal As SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisResponse = CType(Me,SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl).listaTipoVeiculoComponentesAdicionais(inValue)
            ' The array is handed back exactly as deserialized, including Nothing, with no copy or
            ' check. Callers must test it before looping.
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_listaTipoVeiculoComponentesAdicionaisSalvos(ByVal request As SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisSalvosRequest) As SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisSalvosResponse Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.listaTipoVeiculoComponentesAdicionaisSalvos
            Return MyBase.Channel.listaTipoVeiculoComponentesAdicionaisSalvos(request)
        End Function
        ''' <summary>
        ''' Same three steps as the function above, for the saved-components operation: fill arg0
        ''' and arg1, call through the interface, return the response's return array.
        ''' </summary>
        Public Function listaTipoVeiculoComponentesAdicionaisSalvos(ByVal arg0 As SELTETOR.CdvTipoVeiculoWS.pecaED, ByVal arg1 As String) As SELTETOR.CdvTipoVeiculoWS.tipoVeiculoED()
            Dim inValue As SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisSalvosRequest = New SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisSalvosRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Going through the interface rather than MyBase.Channel directly keeps a single path
            ' per operation, so any change made in the implementing member also applies to this
            ' form.
            Dim retVal As SELTETOR.CdvTipoVeiculoWS.listaTipoVeiculoComponentesAdicionaisSalvosResponse = CType(Me,SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl).listaTipoVeiculoComponentesAdicionaisSalvos(inValue)
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvTipoVeiculoWS_CdvTipoVeiculoRNImpl_testaExcluiComponenteAdicional(ByVal request As SELTETOR.CdvTipoVeiculoWS.testaExcluiComponenteAdicionalRequest) As SELTETOR.CdvTipoVeiculoWS.testaExcluiComponenteAdicionalResponse1 Implements SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl.testaExcluiComponenteAdicional
            Return MyBase.Channel.testaExcluiComponenteAdicional(request)
        End Function
        ''' <summary>
        ''' Wraps the single tipoVeiculoED into arg0 of a new request. Only the Boolean is returned;
        ''' the rest of the response object is discarded.
        ''' </summary>
        Public Function testaExcluiComponenteAdicional(ByVal arg0 As SELTETOR.CdvTipoVeiculoWS.tipoVeiculoED) As Boolean
            Dim inValue As SELTETOR.CdvTipoVeiculoWS.testaExcluiComponenteAdicionalRequest = New SELTETOR.CdvTipoVeiculoWS.testaExcluiComponenteAdicionalRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvTipoVeiculoWS.testaExcluiComponenteAdicionalResponse1 = CType(Me,SELTETOR.CdvTipoVeiculoWS.CdvTipoVeiculoRNImpl).testaExcluiComponenteAdicional(inValue)
            ' Whatever Boolean the deserialized response holds is returned unchanged.
            Return retVal.[return]
        End Function
    End Class
End Namespace
