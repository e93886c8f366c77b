Option Strict Off
Option Explicit On

Namespace CdvModeloWS
    ''' <summary>
    ''' Client proxy for CdvModeloRNImpl. Each interface member forwards a request message to the
    ''' channel held by ClientBase, and some operations also get a plain overload that takes and
    ''' returns the ED object directly. Operations without such an overload, such as exclui, lista
    ''' or conta, can only be called by casting the client to CdvModeloRNImpl and building the
    ''' request type by hand.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvModeloRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvModeloWS.CdvModeloRNImpl)
        Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl
        ''' <summary>
        ''' The caller supplies both binding and endpoint, so this constructor reads no endpoint
        ''' from configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' ClientBase keeps the binding and address to build its channel. The channel is
            ' created when Channel is first read and opened automatically on the first call.
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' Explicit implementation of CdvModeloRNImpl.altera. The long name keeps it apart from the
        ''' simpler altera overload below, and EditorBrowsable Advanced hides it from default
        ''' IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_altera(ByVal request As SELTETOR.CdvModeloWS.alteraRequest) As SELTETOR.CdvModeloWS.alteraResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.altera
            ' Hands the message unchanged to the channel. Faults and communication errors raised
            ' there propagate to the caller.
            Return MyBase.Channel.altera(request)
        End Function
        ''' <summary>
        ''' Convenience form of altera: it wraps arg0 in an alteraRequest, sends it, and unwraps the
        ''' single return value.
        ''' </summary>
        Public Function altera(ByVal arg0 As SELTETOR.CdvModeloWS.modeloED) As SELTETOR.CdvModeloWS.modeloED
            ' A fresh request is built on each call, so calls share no message object.
            Dim inValue As SELTETOR.CdvModeloWS.alteraRequest = New SELTETOR.CdvModeloWS.alteraRequest()
            ' The request's only body part.
            inValue.arg0 = arg0
            ' The cast to the interface reaches CdvModeloWS_CdvModeloRNImpl_altera, the method
            ' marked Implements, so the request takes the same path as a direct interface call.
            Dim retVal As SELTETOR.CdvModeloWS.alteraResponse1 = CType(Me,SELTETOR.CdvModeloWS.CdvModeloRNImpl).altera(inValue)
            ' Returned as is. It is Nothing when the reply held no return element.
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Explicit implementation of consultaSimples.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_consultaSimples(ByVal request As SELTETOR.CdvModeloWS.consultaSimplesRequest) As SELTETOR.CdvModeloWS.consultaSimplesResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.consultaSimples
            ' Forwards the request to the channel.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        ''' <summary>
        ''' Same wrap, send and unwrap steps as altera, applied to consultaSimplesRequest.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As SELTETOR.CdvModeloWS.modeloED) As SELTETOR.CdvModeloWS.modeloED
            Dim inValue As SELTETOR.CdvModeloWS.consultaSimplesRequest = New SELTETOR.CdvModeloWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            ' Dispatches through the interface to the explicit implementation above.
            Dim retVal As SELTETOR.CdvModeloWS.consultaSimplesResponse1 = CType(Me,SELTETOR.CdvModeloWS.CdvModeloRNImpl).consultaSimples(inValue)
            ' Unwraps the single modeloED from the reply.
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Explicit implementation of consulta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_consulta(ByVal request As SELTETOR.CdvModeloWS.consultaRequest) As SELTETOR.CdvModeloWS.consultaResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.consulta
            ' Forwards the request to the channel.
            Return MyBase.Channel.consulta(request)
        End Function
        ''' <summary>
        ''' Convenience form of consulta: one modeloED in, one modeloED out.
        ''' </summary>
        Public Function consulta(ByVal arg0 As SELTETOR.CdvModeloWS.modeloED) As SELTETOR.CdvModeloWS.modeloED
            Dim inValue As SELTETOR.CdvModeloWS.consultaRequest = New SELTETOR.CdvModeloWS.consultaRequest()
            inValue.arg0 = arg0
            ' The interface call lands in CdvModeloWS_CdvModeloRNImpl_consulta.
            Dim retVal As SELTETOR.CdvModeloWS.consultaResponse1 = CType(Me,SELTETOR.CdvModeloWS.CdvModeloRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' excluiLista has no plain overload. Callers cast to CdvModeloRNImpl and pass an
        ''' excluiListaRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_excluiLista(ByVal request As SELTETOR.CdvModeloWS.excluiListaRequest) As SELTETOR.CdvModeloWS.excluiListaResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.excluiLista
            ' Forwards the request to the channel.
            Return MyBase.Channel.excluiLista(request)
        End Function
        ''' <summary>
        ''' exclui is likewise reachable only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_exclui(ByVal request As SELTETOR.CdvModeloWS.excluiRequest) As SELTETOR.CdvModeloWS.excluiResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        ''' <summary>
        ''' Explicit implementation of inclui, paired with the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_inclui(ByVal request As SELTETOR.CdvModeloWS.incluiRequest) As SELTETOR.CdvModeloWS.incluiResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        ''' <summary>
        ''' Wraps arg0 in an incluiRequest and returns the modeloED the service answers with.
        ''' </summary>
        Public Function inclui(ByVal arg0 As SELTETOR.CdvModeloWS.modeloED) As SELTETOR.CdvModeloWS.modeloED
            Dim inValue As SELTETOR.CdvModeloWS.incluiRequest = New SELTETOR.CdvModeloWS.incluiRequest()
            inValue.arg0 = arg0
            ' Routed through the interface like the other overloads.
            Dim retVal As SELTETOR.CdvModeloWS.incluiResponse1 = CType(Me,SELTETOR.CdvModeloWS.CdvModeloRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' lista is interface-only, and its reply type is listaResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_lista(ByVal request As SELTETOR.CdvModeloWS.listaRequest) As SELTETOR.CdvModeloWS.listaResponse Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        ''' <summary>
        ''' conta is interface-only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_conta(ByVal request As SELTETOR.CdvModeloWS.contaRequest) As SELTETOR.CdvModeloWS.contaResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        ''' <summary>
        ''' alteraModeloAno is interface-only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_alteraModeloAno(ByVal request As SELTETOR.CdvModeloWS.alteraModeloAnoRequest) As SELTETOR.CdvModeloWS.alteraModeloAnoResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.alteraModeloAno
            Return MyBase.Channel.alteraModeloAno(request)
        End Function
        ''' <summary>
        ''' incluiModeloAno is interface-only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_incluiModeloAno(ByVal request As SELTETOR.CdvModeloWS.incluiModeloAnoRequest) As SELTETOR.CdvModeloWS.incluiModeloAnoResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.incluiModeloAno
            Return MyBase.Channel.incluiModeloAno(request)
        End Function
        ''' <summary>
        ''' listaModeloAno is interface-only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_listaModeloAno(ByVal request As SELTETOR.CdvModeloWS.listaModeloAnoRequest) As SELTETOR.CdvModeloWS.listaModeloAnoResponse Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.listaModeloAno
            Return MyBase.Channel.listaModeloAno(request)
        End Function
        ''' <summary>
        ''' validaModeloAno is interface-only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_validaModeloAno(ByVal request As SELTETOR.CdvModeloWS.validaModeloAnoRequest) As SELTETOR.CdvModeloWS.validaModeloAnoResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.validaModeloAno
            Return MyBase.Channel.validaModeloAno(request)
        End Function
        ''' <summary>
        ''' listaReduzida is interface-only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_listaReduzida(ByVal request As SELTETOR.CdvModeloWS.listaReduzidaRequest) As SELTETOR.CdvModeloWS.listaReduzidaResponse Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.listaReduzida
            Return MyBase.Channel.listaReduzida(request)
        End Function
        ''' <summary>
        ''' listaModeloGenerico is interface-only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_listaModeloGenerico(ByVal request As SELTETOR.CdvModeloWS.listaModeloGenericoRequest) As SELTETOR.CdvModeloWS.listaModeloGenericoResponse Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.listaModeloGenerico
            Return MyBase.Channel.listaModeloGenerico(request)
        End Function
        ''' <summary>
        ''' Explicit implementation of inlcuiModeloGenerico, paired with the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_inlcuiModeloGenerico(ByVal request As SELTETOR.CdvModeloWS.inlcuiModeloGenericoRequest) As SELTETOR.CdvModeloWS.inlcuiModeloGenericoResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.inlcuiModeloGenerico
            Return MyBase.Channel.inlcuiModeloGenerico(request)
        End Function
        ''' <summary>
        ''' Takes and returns a modeloGenericoED rather than a modeloED.
        ''' </summary>
        Public Function inlcuiModeloGenerico(ByVal arg0 As SELTETOR.CdvModeloWS.modeloGenericoED) As SELTETOR.CdvModeloWS.modeloGenericoED
            Dim inValue As SELTETOR.CdvModeloWS.inlcuiModeloGenericoRequest = New SELTETOR.CdvModeloWS.inlcuiModeloGenericoRequest()
            inValue.arg0 = arg0
            ' The interface cast reaches CdvModeloWS_CdvModeloRNImpl_inlcuiModeloGenerico.
            Dim retVal As SELTETOR.CdvModeloWS.inlcuiModeloGenericoResponse1 = CType(Me,SELTETOR.CdvModeloWS.CdvModeloRNImpl).inlcuiModeloGenerico(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Explicit implementation of consultaModeloGenerico.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_consultaModeloGenerico(ByVal request As SELTETOR.CdvModeloWS.consultaModeloGenericoRequest) As SELTETOR.CdvModeloWS.consultaModeloGenericoResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.consultaModeloGenerico
            Return MyBase.Channel.consultaModeloGenerico(request)
        End Function
        ''' <summary>
        ''' Convenience form of consultaModeloGenerico using the same wrap, send and unwrap steps.
        ''' </summary>
        Public Function consultaModeloGenerico(ByVal arg0 As SELTETOR.CdvModeloWS.modeloGenericoED) As SELTETOR.CdvModeloWS.modeloGenericoED
            Dim inValue As SELTETOR.CdvModeloWS.consultaModeloGenericoRequest = New SELTETOR.CdvModeloWS.consultaModeloGenericoRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvModeloWS.consultaModeloGenericoResponse1 = CType(Me,SELTETOR.CdvModeloWS.CdvModeloRNImpl).consultaModeloGenerico(inValue)
            ' Nothing when the reply lacks a return element.
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Explicit implementation of alteraModeloGenerico.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloWS_CdvModeloRNImpl_alteraModeloGenerico(ByVal request As SELTETOR.CdvModeloWS.alteraModeloGenericoRequest) As SELTETOR.CdvModeloWS.alteraModeloGenericoResponse1 Implements SELTETOR.CdvModeloWS.CdvModeloRNImpl.alteraModeloGenerico
            Return MyBase.Channel.alteraModeloGenerico(request)
        End Function
        ''' <summary>
        ''' Convenience form of alteraModeloGenerico.
        ''' </summary>
        Public Function alteraModeloGenerico(ByVal arg0 As SELTETOR.CdvModeloWS.modeloGenericoED) As SELTETOR.CdvModeloWS.modeloGenericoED
            Dim inValue As SELTETOR.CdvModeloWS.alteraModeloGenericoRequest = New SELTETOR.CdvModeloWS.alteraModeloGenericoRequest()
            inValue.arg0 = arg0
            ' Sent through the interface to the explicit implementation above.
            Dim retVal As SELTETOR.CdvModeloWS.alteraModeloGenericoResponse1 = CType(Me,SELTETOR.CdvModeloWS.CdvModeloRNImpl).alteraModeloGenerico(inValue)
            ' Returns the modeloGenericoED from the reply without copying or checking it.
            Return retVal.[return]
        End Function
    End Class
End Namespace
