Option Strict Off
Option Explicit On

Namespace CdvEstoqueWS
    ''' <summary>
    ''' Typed ServiceModel proxy. Each operation has an interface member that sends a whole request
    ''' message over the ClientBase channel. It also has a public method that takes the plain
    ''' argument, builds that request and unwraps the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvEstoqueRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl)
        Implements SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl
        ''' <summary>
        ''' Binding and endpoint address come only from the caller, and ClientBase builds its
        ''' channel from them.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' Advanced editor state hides this from completion lists by default, so callers reach it
        ''' through the interface. It forwards the request unchanged to the channel, so transport
        ''' errors and SOAP faults surface here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvEstoqueWS_CdvEstoqueRNImpl_excluiEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaRequest) As SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaResponse1 Implements SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl.excluiEstoqueEntrada
            Return MyBase.Channel.excluiEstoqueEntrada(request)
        End Function
        ''' <summary>
        ''' Wraps arg0 as the request's arg0. No value from the reply reaches the caller of this
        ''' Sub: it either completes or throws.
        ''' </summary>
        Public Sub excluiEstoqueEntrada(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueEntradaED)
            Dim inValue As SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaRequest = New SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaRequest()
            inValue.arg0 = arg0
            ' The cast is needed because the interface member is implemented under another name.
            ' Calling excluiEstoqueEntrada on Me would resolve to this Sub, whose parameter type
            ' does not match the request.
            Dim retVal As SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaResponse1 = CType(Me,SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl).excluiEstoqueEntrada(inValue)
        End Sub
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvEstoqueWS_CdvEstoqueRNImpl_consultaSimplesEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueWS.consultaSimplesEstoqueEntradaRequest) As SELTETOR.CdvEstoqueWS.consultaSimplesEstoqueEntradaResponse1 Implements SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl.consultaSimplesEstoqueEntrada
            Return MyBase.Channel.consultaSimplesEstoqueEntrada(request)
        End Function
        ''' <summary>
        ''' Same wrap, call and unwrap path: arg0 goes into a fresh request, the call goes through
        ''' the interface member to the channel, and the reply's [return] member is handed back as
        ''' the result.
        ''' </summary>
        Public Function consultaSimplesEstoqueEntrada(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueEntradaED) As SELTETOR.CdvEstoqueWS.estoqueEntradaED
            Dim inValue As SELTETOR.CdvEstoqueWS.consultaSimplesEstoqueEntradaRequest = New SELTETOR.CdvEstoqueWS.consultaSimplesEstoqueEntradaRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueWS.consultaSimplesEstoqueEntradaResponse1 = CType(Me,SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl).consultaSimplesEstoqueEntrada(inValue)
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvEstoqueWS_CdvEstoqueRNImpl_listaPadraoEstoqueEntradaReduzida(ByVal request As SELTETOR.CdvEstoqueWS.listaPadraoEstoqueEntradaReduzidaRequest) As SELTETOR.CdvEstoqueWS.listaPadraoEstoqueEntradaReduzidaResponse Implements SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl.listaPadraoEstoqueEntradaReduzida
            Return MyBase.Channel.listaPadraoEstoqueEntradaReduzida(request)
        End Function
        ''' <summary>
        ''' Both arguments become members of the request. The result is the reply's [return] array,
        ''' passed back without checks.
        ''' </summary>
        Public Function listaPadraoEstoqueEntradaReduzida(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueEntradaED, ByVal arg1 As SELTETOR.CdvEstoqueWS.propriedadesLista) As SELTETOR.CdvEstoqueWS.estoqueEntradaReduzED()
            Dim inValue As SELTETOR.CdvEstoqueWS.listaPadraoEstoqueEntradaReduzidaRequest = New SELTETOR.CdvEstoqueWS.listaPadraoEstoqueEntradaReduzidaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvEstoqueWS.listaPadraoEstoqueEntradaReduzidaResponse = CType(Me,SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl).listaPadraoEstoqueEntradaReduzida(inValue)
            Return retVal.[return]
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvEstoqueWS_CdvEstoqueRNImpl_salvarInservivel(ByVal request As SELTETOR.CdvEstoqueWS.salvarInservivelRequest) As SELTETOR.CdvEstoqueWS.salvarInservivelResponse1 Implements SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl.salvarInservivel
            Return MyBase.Channel.salvarInservivel(request)
        End Function
        ''' <summary>
        ''' The reply's [return] value becomes this method's Boolean result.
        ''' </summary>
        Public Function salvarInservivel(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueEntradaED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueWS.salvarInservivelRequest = New SELTETOR.CdvEstoqueWS.salvarInservivelRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueWS.salvarInservivelResponse1 = CType(Me,SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl).salvarInservivel(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
