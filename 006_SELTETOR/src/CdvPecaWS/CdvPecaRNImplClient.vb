Option Strict Off
Option Explicit On

Namespace CdvPecaWS
    ''' <summary>
    ''' Client proxy for the contract. Each operation has an explicit implementation that passes the
    ''' message object to the channel, plus a public overload that takes bare arguments, wraps them,
    ''' calls through the contract and unwraps the return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvPecaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvPecaWS.CdvPecaRNImpl)
        Implements SELTETOR.CdvPecaWS.CdvPecaRNImpl
        ''' <summary>
        ''' This is the only constructor, and it takes an explicit binding and address, so an
        ''' instance built here does not look up its endpoint in configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' EditorBrowsable keeps this out of default IntelliSense. It sends the request on the
        ''' channel ClientBase opens and adds no handling of its own for faults or timeouts.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPecaWS_CdvPecaRNImpl_altera(ByVal request As SELTETOR.CdvPecaWS.alteraRequest) As SELTETOR.CdvPecaWS.alteraResponse1 Implements SELTETOR.CdvPecaWS.CdvPecaRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        Public Function altera(ByVal arg0 As SELTETOR.CdvPecaWS.pecaED) As SELTETOR.CdvPecaWS.pecaED
            Dim inValue As SELTETOR.CdvPecaWS.alteraRequest = New SELTETOR.CdvPecaWS.alteraRequest()
            inValue.arg0 = arg0
            ' The cast to the contract sends the call to the explicit implementation above. The
            ' public altera overload takes a pecaED, not an alteraRequest, so it could not take
            ' this message.
            Dim retVal As SELTETOR.CdvPecaWS.alteraResponse1 = CType(Me,SELTETOR.CdvPecaWS.CdvPecaRNImpl).altera(inValue)
            ' Only the return element goes back to the caller, and the response wrapper is
            ' dropped.
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPecaWS_CdvPecaRNImpl_consultaSimples(ByVal request As SELTETOR.CdvPecaWS.consultaSimplesRequest) As SELTETOR.CdvPecaWS.consultaSimplesResponse1 Implements SELTETOR.CdvPecaWS.CdvPecaRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        ''' <summary>
        ''' Same wrap, call and unwrap sequence as altera, but through the consultaSimples message
        ''' types.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As SELTETOR.CdvPecaWS.pecaED) As SELTETOR.CdvPecaWS.pecaED
            Dim inValue As SELTETOR.CdvPecaWS.consultaSimplesRequest = New SELTETOR.CdvPecaWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvPecaWS.consultaSimplesResponse1 = CType(Me,SELTETOR.CdvPecaWS.CdvPecaRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPecaWS_CdvPecaRNImpl_lista(ByVal request As SELTETOR.CdvPecaWS.listaRequest) As SELTETOR.CdvPecaWS.listaResponse Implements SELTETOR.CdvPecaWS.CdvPecaRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        ''' <summary>
        ''' arg0 and arg1 are copied into the request in that order, which matches the Order 0 and
        ''' Order 1 body members of listaRequest.
        ''' </summary>
        Public Function lista(ByVal arg0 As SELTETOR.CdvPecaWS.pecaED, ByVal arg1 As SELTETOR.CdvPecaWS.propriedadesLista) As SELTETOR.CdvPecaWS.pecaED()
            Dim inValue As SELTETOR.CdvPecaWS.listaRequest = New SELTETOR.CdvPecaWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvPecaWS.listaResponse = CType(Me,SELTETOR.CdvPecaWS.CdvPecaRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
