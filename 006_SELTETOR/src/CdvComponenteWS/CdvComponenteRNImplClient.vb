Option Strict Off
Option Explicit On

Namespace CdvComponenteWS
    ''' <summary>
    ''' Client proxy for the CdvComponenteRNImpl contract. ClientBase supplies the channel, and each
    ''' contract method is implemented explicitly under a long prefixed name that only forwards to
    ''' that channel. For each operation, a same-named public method wraps plain arguments into the
    ''' request message and unwraps the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvComponenteRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvComponenteWS.CdvComponenteRNImpl)
        Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl
        ''' <summary>
        ''' Builds the client from a binding and endpoint address supplied by the caller, so no
        ''' named endpoint from configuration is needed. ClientBase opens the channel on its first
        ''' use.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' Passes the request message unchanged to the underlying channel, which serializes it,
        ''' sends it and blocks until the reply arrives. A SOAP fault or transport error surfaces as
        ''' an exception from this call and is not caught here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteWS_CdvComponenteRNImpl_altera(ByVal request As SELTETOR.CdvComponenteWS.alteraRequest) As SELTETOR.CdvComponenteWS.alteraResponse1 Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        ''' <summary>
        ''' Convenience form of altera: takes a componenteED and returns the componenteED from the
        ''' reply.
        ''' </summary>
        Public Function altera(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED) As SELTETOR.CdvComponenteWS.componenteED
            Dim inValue As SELTETOR.CdvComponenteWS.alteraRequest = New SELTETOR.CdvComponenteWS.alteraRequest()
            inValue.arg0 = arg0
            ' The cast is needed because, on the class itself, the name altera refers only to this
            ' convenience method. Through the interface, it resolves to the explicit
            ' implementation, which forwards to the channel.
            Dim retVal As SELTETOR.CdvComponenteWS.alteraResponse1 = CType(Me,SELTETOR.CdvComponenteWS.CdvComponenteRNImpl).altera(inValue)
            ' Only the reply's return field is handed back; the wrapper object is dropped.
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Forwards the consulta request message straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteWS_CdvComponenteRNImpl_consulta(ByVal request As SELTETOR.CdvComponenteWS.consultaRequest) As SELTETOR.CdvComponenteWS.consultaResponse1 Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        ''' <summary>
        ''' Wraps arg0 in a consultaRequest, calls through the interface, and returns the
        ''' componenteED from the reply.
        ''' </summary>
        Public Function consulta(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED) As SELTETOR.CdvComponenteWS.componenteED
            Dim inValue As SELTETOR.CdvComponenteWS.consultaRequest = New SELTETOR.CdvComponenteWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvComponenteWS.consultaResponse1 = CType(Me,SELTETOR.CdvComponenteWS.CdvComponenteRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Forwards the request to the channel with no changes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteWS_CdvComponenteRNImpl_consultaHierarquicaComponenteReduzido(ByVal request As SELTETOR.CdvComponenteWS.consultaHierarquicaComponenteReduzidoRequest) As SELTETOR.CdvComponenteWS.consultaHierarquicaComponenteReduzidoResponse1 Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl.consultaHierarquicaComponenteReduzido
            Return MyBase.Channel.consultaHierarquicaComponenteReduzido(request)
        End Function
        ''' <summary>
        ''' Returns componenteHierarquicoReduzED, which is the type of the reply's return field.
        ''' </summary>
        Public Function consultaHierarquicaComponenteReduzido(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED) As SELTETOR.CdvComponenteWS.componenteHierarquicoReduzED
            Dim inValue As SELTETOR.CdvComponenteWS.consultaHierarquicaComponenteReduzidoRequest = New SELTETOR.CdvComponenteWS.consultaHierarquicaComponenteReduzidoRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvComponenteWS.consultaHierarquicaComponenteReduzidoResponse1 = CType(Me,SELTETOR.CdvComponenteWS.CdvComponenteRNImpl).consultaHierarquicaComponenteReduzido(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Forwards the consultaHierarquicaDesc message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteWS_CdvComponenteRNImpl_consultaHierarquicaDesc(ByVal request As SELTETOR.CdvComponenteWS.consultaHierarquicaDescRequest) As SELTETOR.CdvComponenteWS.consultaHierarquicaDescResponse1 Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl.consultaHierarquicaDesc
            Return MyBase.Channel.consultaHierarquicaDesc(request)
        End Function
        ''' <summary>
        ''' Sends arg0 as the only part of the request and returns the componenteED from the reply.
        ''' </summary>
        Public Function consultaHierarquicaDesc(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED) As SELTETOR.CdvComponenteWS.componenteED
            Dim inValue As SELTETOR.CdvComponenteWS.consultaHierarquicaDescRequest = New SELTETOR.CdvComponenteWS.consultaHierarquicaDescRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvComponenteWS.consultaHierarquicaDescResponse1 = CType(Me,SELTETOR.CdvComponenteWS.CdvComponenteRNImpl).consultaHierarquicaDesc(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Forwards the incluirComponenteAdicional message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteWS_CdvComponenteRNImpl_incluirComponenteAdicional(ByVal request As SELTETOR.CdvComponenteWS.incluirComponenteAdicionalRequest) As SELTETOR.CdvComponenteWS.incluirComponenteAdicionalResponse1 Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl.incluirComponenteAdicional
            Return MyBase.Channel.incluirComponenteAdicional(request)
        End Function
        ''' <summary>
        ''' A Sub rather than a Function: the reply is received and then dropped, so the caller
        ''' learns of failure only through an exception thrown by the call.
        ''' </summary>
        Public Sub incluirComponenteAdicional(ByVal arg0 As SELTETOR.CdvComponenteWS.pecaED, ByVal arg1 As SELTETOR.CdvComponenteWS.tipoVeiculoED())
            Dim inValue As SELTETOR.CdvComponenteWS.incluirComponenteAdicionalRequest = New SELTETOR.CdvComponenteWS.incluirComponenteAdicionalRequest()
            inValue.arg0 = arg0
            ' arg1, the array of tipoVeiculoED entries, becomes the request's second part
            ' alongside the pecaED.
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvComponenteWS.incluirComponenteAdicionalResponse1 = CType(Me,SELTETOR.CdvComponenteWS.CdvComponenteRNImpl).incluirComponenteAdicional(inValue)
        End Sub
        ''' <summary>
        ''' Forwards the listaHierarquicaComponentes message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteWS_CdvComponenteRNImpl_listaHierarquicaComponentes(ByVal request As SELTETOR.CdvComponenteWS.listaHierarquicaComponentesRequest) As SELTETOR.CdvComponenteWS.listaHierarquicaComponentesResponse1 Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl.listaHierarquicaComponentes
            Return MyBase.Channel.listaHierarquicaComponentes(request)
        End Function
        ''' <summary>
        ''' Returns the reply's single componenteHierarquicoReduzED.
        ''' </summary>
        Public Function listaHierarquicaComponentes(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED) As SELTETOR.CdvComponenteWS.componenteHierarquicoReduzED
            Dim inValue As SELTETOR.CdvComponenteWS.listaHierarquicaComponentesRequest = New SELTETOR.CdvComponenteWS.listaHierarquicaComponentesRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvComponenteWS.listaHierarquicaComponentesResponse1 = CType(Me,SELTETOR.CdvComponenteWS.CdvComponenteRNImpl).listaHierarquicaComponentes(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Forwards the listaHierarquicaDescReduzida message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteWS_CdvComponenteRNImpl_listaHierarquicaDescReduzida(ByVal request As SELTETOR.CdvComponenteWS.listaHierarquicaDescReduzidaRequest) As SELTETOR.CdvComponenteWS.listaHierarquicaDescReduzidaResponse Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl.listaHierarquicaDescReduzida
            Return MyBase.Channel.listaHierarquicaDescReduzida(request)
        End Function
        ''' <summary>
        ''' The only convenience method in this class with an array result: the reply's return field
        ''' is handed back as is.
        ''' </summary>
        Public Function listaHierarquicaDescReduzida(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED) As SELTETOR.CdvComponenteWS.componenteHierarquicoReduzED()
            Dim inValue As SELTETOR.CdvComponenteWS.listaHierarquicaDescReduzidaRequest = New SELTETOR.CdvComponenteWS.listaHierarquicaDescReduzidaRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvComponenteWS.listaHierarquicaDescReduzidaResponse = CType(Me,SELTETOR.CdvComponenteWS.CdvComponenteRNImpl).listaHierarquicaDescReduzida(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Forwards the listaHierarquicaSucataVeicular message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteWS_CdvComponenteRNImpl_listaHierarquicaSucataVeicular(ByVal request As SELTETOR.CdvComponenteWS.listaHierarquicaSucataVeicularRequest) As SELTETOR.CdvComponenteWS.listaHierarquicaSucataVeicularResponse1 Implements SELTETOR.CdvComponenteWS.CdvComponenteRNImpl.listaHierarquicaSucataVeicular
            Return MyBase.Channel.listaHierarquicaSucataVeicular(request)
        End Function
        ''' <summary>
        ''' Wraps arg0, calls through the interface as the other methods do, and returns one
        ''' componenteHierarquicoReduzED.
        ''' </summary>
        Public Function listaHierarquicaSucataVeicular(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED) As SELTETOR.CdvComponenteWS.componenteHierarquicoReduzED
            Dim inValue As SELTETOR.CdvComponenteWS.listaHierarquicaSucataVeicularRequest = New SELTETOR.CdvComponenteWS.listaHierarquicaSucataVeicularRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvComponenteWS.listaHierarquicaSucataVeicularResponse1 = CType(Me,SELTETOR.CdvComponenteWS.CdvComponenteRNImpl).listaHierarquicaSucataVeicular(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
