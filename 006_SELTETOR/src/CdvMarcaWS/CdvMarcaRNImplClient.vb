Option Strict Off
Option Explicit On

Namespace CdvMarcaWS
    ''' <summary>
    ''' Client proxy for the CdvMarcaRNImpl service contract, built on ClientBase. Each contract
    ''' operation is implemented by a method named CdvMarcaWS_CdvMarcaRNImpl_ followed by the
    ''' operation name, and that method passes its request object unchanged to the channel
    ''' ClientBase supplies. Only altera, consultaSimples and inclui also get public overloads that
    ''' take and return a bare marcaED. Every other operation is reached with its own request and
    ''' response types, either through those long-named methods or through a CdvMarcaRNImpl
    ''' reference to this client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvMarcaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvMarcaWS.CdvMarcaRNImpl)
        Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl
        ''' <summary>
        ''' This is the only constructor the class declares, so every instance must be given a
        ''' binding and an endpoint address explicitly. ClientBase uses both to build the channel
        ''' that each method below calls through MyBase.Channel.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' Advanced hides this member from IntelliSense unless advanced members are shown. The
        ''' request is not checked or copied here, and any fault or communication exception from the
        ''' channel call reaches the caller as thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_altera(ByVal request As SELTETOR.CdvMarcaWS.alteraRequest) As SELTETOR.CdvMarcaWS.alteraResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        ''' <summary>
        ''' This is the convenience form of altera. It places arg0 in a new alteraRequest, sends
        ''' that through the contract member, and returns whatever the reply's return member holds,
        ''' which may be Nothing. A Nothing arg0 is not rejected here; it is sent as the request's
        ''' arg0.
        ''' </summary>
        Public Function altera(ByVal arg0 As SELTETOR.CdvMarcaWS.marcaED) As SELTETOR.CdvMarcaWS.marcaED
            Dim inValue As SELTETOR.CdvMarcaWS.alteraRequest = New SELTETOR.CdvMarcaWS.alteraRequest()
            inValue.arg0 = arg0
            ' The cast routes the call to the contract member altera, which this class implements
            ' as CdvMarcaWS_CdvMarcaRNImpl_altera. On the class itself, the name altera refers
            ' only to this marcaED overload, so without the cast the call would not reach the
            ' channel.
            Dim retVal As SELTETOR.CdvMarcaWS.alteraResponse1 = CType(Me,SELTETOR.CdvMarcaWS.CdvMarcaRNImpl).altera(inValue)
            ' The brackets are needed because Return is a Visual Basic keyword. The member is the
            ' marcaED that came back in alteraResponse1.
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_consultaSimples(ByVal request As SELTETOR.CdvMarcaWS.consultaSimplesRequest) As SELTETOR.CdvMarcaWS.consultaSimplesResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        ''' <summary>
        ''' This follows the same wrap, call and unwrap steps as altera, using
        ''' consultaSimplesRequest and consultaSimplesResponse1.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As SELTETOR.CdvMarcaWS.marcaED) As SELTETOR.CdvMarcaWS.marcaED
            Dim inValue As SELTETOR.CdvMarcaWS.consultaSimplesRequest = New SELTETOR.CdvMarcaWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            ' As in altera, the interface cast is what reaches the channel-backed implementation
            ' instead of this overload.
            Dim retVal As SELTETOR.CdvMarcaWS.consultaSimplesResponse1 = CType(Me,SELTETOR.CdvMarcaWS.CdvMarcaRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' consulta has no marcaED overload in this class, so callers build a consultaRequest and
        ''' read the consultaResponse1 themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_consulta(ByVal request As SELTETOR.CdvMarcaWS.consultaRequest) As SELTETOR.CdvMarcaWS.consultaResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_exclui(ByVal request As SELTETOR.CdvMarcaWS.excluiRequest) As SELTETOR.CdvMarcaWS.excluiResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_inclui(ByVal request As SELTETOR.CdvMarcaWS.incluiRequest) As SELTETOR.CdvMarcaWS.incluiResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        ''' <summary>
        ''' This is the third and last unwrapping overload, with the same steps as altera for
        ''' incluiRequest and incluiResponse1. The marcaED it returns is the one in the reply, not
        ''' arg0.
        ''' </summary>
        Public Function inclui(ByVal arg0 As SELTETOR.CdvMarcaWS.marcaED) As SELTETOR.CdvMarcaWS.marcaED
            Dim inValue As SELTETOR.CdvMarcaWS.incluiRequest = New SELTETOR.CdvMarcaWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvMarcaWS.incluiResponse1 = CType(Me,SELTETOR.CdvMarcaWS.CdvMarcaRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' The response type here has no trailing 1, unlike altera's, so code that handles several
        ''' operations cannot assume one naming pattern for response types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_lista(ByVal request As SELTETOR.CdvMarcaWS.listaRequest) As SELTETOR.CdvMarcaWS.listaResponse Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_conta(ByVal request As SELTETOR.CdvMarcaWS.contaRequest) As SELTETOR.CdvMarcaWS.contaResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_marcaExistente(ByVal request As SELTETOR.CdvMarcaWS.marcaExistenteRequest) As SELTETOR.CdvMarcaWS.marcaExistenteResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.marcaExistente
            Return MyBase.Channel.marcaExistente(request)
        End Function
        ''' <summary>
        ''' The favorito operations from here on are pass-throughs too. Each takes its own request
        ''' type and hands back the channel's reply unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_alteraFavorito(ByVal request As SELTETOR.CdvMarcaWS.alteraFavoritoRequest) As SELTETOR.CdvMarcaWS.alteraFavoritoResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.alteraFavorito
            Return MyBase.Channel.alteraFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_consultaSimplesFavorito(ByVal request As SELTETOR.CdvMarcaWS.consultaSimplesFavoritoRequest) As SELTETOR.CdvMarcaWS.consultaSimplesFavoritoResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.consultaSimplesFavorito
            Return MyBase.Channel.consultaSimplesFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_excluiLista(ByVal request As SELTETOR.CdvMarcaWS.excluiListaRequest) As SELTETOR.CdvMarcaWS.excluiListaResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_excluiFavorito(ByVal request As SELTETOR.CdvMarcaWS.excluiFavoritoRequest) As SELTETOR.CdvMarcaWS.excluiFavoritoResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.excluiFavorito
            Return MyBase.Channel.excluiFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_incluiFavorito(ByVal request As SELTETOR.CdvMarcaWS.incluiFavoritoRequest) As SELTETOR.CdvMarcaWS.incluiFavoritoResponse Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.incluiFavorito
            Return MyBase.Channel.incluiFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_listaFavorito(ByVal request As SELTETOR.CdvMarcaWS.listaFavoritoRequest) As SELTETOR.CdvMarcaWS.listaFavoritoResponse Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.listaFavorito
            Return MyBase.Channel.listaFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_contaFavorito(ByVal request As SELTETOR.CdvMarcaWS.contaFavoritoRequest) As SELTETOR.CdvMarcaWS.contaFavoritoResponse1 Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.contaFavorito
            Return MyBase.Channel.contaFavorito(request)
        End Function
        ''' <summary>
        ''' ativaFavorito and inativaFavorito are separate contract operations, each with its own
        ''' request and response types. They share nothing in this class beyond the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_ativaFavorito(ByVal request As SELTETOR.CdvMarcaWS.ativaFavoritoRequest) As SELTETOR.CdvMarcaWS.ativaFavoritoResponse Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.ativaFavorito
            Return MyBase.Channel.ativaFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_inativaFavorito(ByVal request As SELTETOR.CdvMarcaWS.inativaFavoritoRequest) As SELTETOR.CdvMarcaWS.inativaFavoritoResponse Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.inativaFavorito
            Return MyBase.Channel.inativaFavorito(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_listaNaoFavoritos(ByVal request As SELTETOR.CdvMarcaWS.listaNaoFavoritosRequest) As SELTETOR.CdvMarcaWS.listaNaoFavoritosResponse Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.listaNaoFavoritos
            Return MyBase.Channel.listaNaoFavoritos(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_listaReduzidaNaoFavoritos(ByVal request As SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritosRequest) As SELTETOR.CdvMarcaWS.listaReduzidaNaoFavoritosResponse Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.listaReduzidaNaoFavoritos
            Return MyBase.Channel.listaReduzidaNaoFavoritos(request)
        End Function
        ''' <summary>
        ''' This is the last pass-through. Like every method above, it neither opens nor closes
        ''' anything itself: ClientBase supplies Channel, and closing or disposing this client
        ''' releases it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaWS_CdvMarcaRNImpl_listaReduzida(ByVal request As SELTETOR.CdvMarcaWS.listaReduzidaRequest) As SELTETOR.CdvMarcaWS.listaReduzidaResponse Implements SELTETOR.CdvMarcaWS.CdvMarcaRNImpl.listaReduzida
            Return MyBase.Channel.listaReduzida(request)
        End Function
    End Class
End Namespace
