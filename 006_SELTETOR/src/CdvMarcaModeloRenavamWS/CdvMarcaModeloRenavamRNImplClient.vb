Option Strict Off
Option Explicit On

Namespace CdvMarcaModeloRenavamWS
    ''' <summary>
    ''' Calls a remote service over WCF for marca/modelo RENAVAM records by implementing each
    ''' operation of the CdvMarcaModeloRenavamRNImpl contract with a method that passes its request
    ''' message to the ClientBase channel unchanged and returns the service's response message. Four
    ''' operations, consulta, lista, associaMarcaModelo and validarUsoModelo, also get public
    ''' wrappers. Each wrapper packs plain arguments into the request message, calls back into the
    ''' contract through an interface cast, and unpacks the response's return value. The other
    ''' operations are reached only by building the request message and calling through the contract
    ''' interface. Every method goes through the one channel that ClientBase owns, so its state,
    ''' whether open, faulted or closed, affects all of them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvMarcaModeloRenavamRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl)
        Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl
        ''' <summary>
        ''' The caller must supply both the binding and the address here, because the base class
        ''' builds its channel factory from them and creates the channel itself on first use of
        ''' Channel.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_altera(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.alteraRequest) As SELTETOR.CdvMarcaModeloRenavamWS.alteraResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.altera
            ' The forwarding methods are marked EditorBrowsable Advanced, so ordinary IntelliSense
            ' lists hide them. There is no error handling, so any communication, timeout or fault
            ' exception raised by the channel reaches the caller unchanged.
            Return MyBase.Channel.altera(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_consultaSimples(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.consultaSimplesRequest) As SELTETOR.CdvMarcaModeloRenavamWS.consultaSimplesResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_consulta(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.consultaRequest) As SELTETOR.CdvMarcaModeloRenavamWS.consultaResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        Public Function consulta(ByVal arg0 As SELTETOR.CdvMarcaModeloRenavamWS.marcaModeloRenavamED) As SELTETOR.CdvMarcaModeloRenavamWS.marcaModeloRenavamED
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamWS.consultaRequest = New SELTETOR.CdvMarcaModeloRenavamWS.consultaRequest()
            inValue.arg0 = arg0
            ' The cast sends the call through the contract's consulta, which maps to the
            ' message-level forwarding method above; without it, the name would resolve against
            ' this class's own consulta, which takes the unwrapped entity instead of a request
            ' message.
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamWS.consultaResponse1 = CType(Me,SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl).consulta(inValue)
            ' Only the response's return member is handed back, and the brackets escape return
            ' because it is a keyword.
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_excluiLista(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.excluiListaRequest) As SELTETOR.CdvMarcaModeloRenavamWS.excluiListaResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_exclui(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.excluiRequest) As SELTETOR.CdvMarcaModeloRenavamWS.excluiResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_inclui(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.incluiRequest) As SELTETOR.CdvMarcaModeloRenavamWS.incluiResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.inclui
            ' inclui, like exclui and excluiLista, has no wrapper, so the caller receives the
            ' whole response message and must read its contents itself.
            Return MyBase.Channel.inclui(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_lista(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.listaRequest) As SELTETOR.CdvMarcaModeloRenavamWS.listaResponse Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        ''' <summary>
        ''' lista places arg0 and the propriedadesLista arg1 together in one listaRequest, so both
        ''' reach the service in a single call, and it returns the array carried in the response.
        ''' </summary>
        Public Function lista(ByVal arg0 As SELTETOR.CdvMarcaModeloRenavamWS.marcaModeloRenavamED, ByVal arg1 As SELTETOR.CdvMarcaModeloRenavamWS.propriedadesLista) As SELTETOR.CdvMarcaModeloRenavamWS.marcaModeloRenavamED()
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamWS.listaRequest = New SELTETOR.CdvMarcaModeloRenavamWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The contract declares lista's response type as listaResponse, without the 1 suffix
            ' the other operations use, so the local variable must match that name.
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamWS.listaResponse = CType(Me,SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_conta(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.contaRequest) As SELTETOR.CdvMarcaModeloRenavamWS.contaResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.conta
            ' conta is exposed only at the message level, so its result is read from the
            ' contaResponse1 that comes back.
            Return MyBase.Channel.conta(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_associaMarcaModelo(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.associaMarcaModeloRequest) As SELTETOR.CdvMarcaModeloRenavamWS.associaMarcaModeloResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.associaMarcaModelo
            Return MyBase.Channel.associaMarcaModelo(request)
        End Function
        ''' <summary>
        ''' associaMarcaModelo follows the same pack, cast and unpack steps as consulta, sending one
        ''' marcaModeloRenavamED and returning the one the service sends back.
        ''' </summary>
        Public Function associaMarcaModelo(ByVal arg0 As SELTETOR.CdvMarcaModeloRenavamWS.marcaModeloRenavamED) As SELTETOR.CdvMarcaModeloRenavamWS.marcaModeloRenavamED
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamWS.associaMarcaModeloRequest = New SELTETOR.CdvMarcaModeloRenavamWS.associaMarcaModeloRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamWS.associaMarcaModeloResponse1 = CType(Me,SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl).associaMarcaModelo(inValue)
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamWS_CdvMarcaModeloRenavamRNImpl_validarUsoModelo(ByVal request As SELTETOR.CdvMarcaModeloRenavamWS.validarUsoModeloRequest) As SELTETOR.CdvMarcaModeloRenavamWS.validarUsoModeloResponse1 Implements SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl.validarUsoModelo
            Return MyBase.Channel.validarUsoModelo(request)
        End Function
        ''' <summary>
        ''' validarUsoModelo takes a modeloED rather than a marcaModeloRenavamED and reduces the
        ''' service's reply to a Boolean.
        ''' </summary>
        Public Function validarUsoModelo(ByVal arg0 As SELTETOR.CdvMarcaModeloRenavamWS.modeloED) As Boolean
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamWS.validarUsoModeloRequest = New SELTETOR.CdvMarcaModeloRenavamWS.validarUsoModeloRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamWS.validarUsoModeloResponse1 = CType(Me,SELTETOR.CdvMarcaModeloRenavamWS.CdvMarcaModeloRenavamRNImpl).validarUsoModelo(inValue)
            ' The Boolean is read directly from the response's return member, so the service alone
            ' decides what True or False means.
            Return retVal.[return]
        End Function
    End Class
End Namespace
