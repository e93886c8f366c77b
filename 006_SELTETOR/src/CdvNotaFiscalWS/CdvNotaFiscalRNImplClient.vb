Option Strict Off
Option Explicit On

Namespace CdvNotaFiscalWS
    ''' <summary>
    ''' Proxy over a WCF channel for the CdvNotaFiscalRNImpl contract. Each contract operation is
    ''' implemented by a CdvNotaFiscalWS_CdvNotaFiscalRNImpl_ method that passes its request object
    ''' to the channel unchanged. A few operations also get a public method with the operation's own
    ''' name: it takes the bare entity, wraps it in the request message and unwraps the reply.
    ''' Instances follow ClientBase's lifecycle: the channel opens on first use, and a faulted
    ''' instance cannot be reused and must be aborted and replaced.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvNotaFiscalRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl)
        Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl
        ''' <summary>
        ''' The single constructor takes the binding and the address explicitly, so this class reads
        ''' no endpoint from configuration. Both go straight to ClientBase, which builds its channel
        ''' factory from them.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' Implements the contract's altera member under a prefixed name. This lets the public
        ''' altera below take a plain notaFiscalED while the contract keeps its message-object
        ''' signature. EditorBrowsable Advanced hides this member from default IntelliSense
        ''' listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_altera(ByVal request As SELTETOR.CdvNotaFiscalWS.alteraRequest) As SELTETOR.CdvNotaFiscalWS.alteraResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.altera
            ' Channel is ClientBase's typed proxy. The call sends the request and blocks until a
            ' reply or a fault arrives. Communication errors and service faults surface here as
            ' exceptions.
            Return MyBase.Channel.altera(request)
        End Function
        ''' <summary>
        ''' Shortcut for altera: callers pass the entity and get the entity from the reply, without
        ''' touching the message classes.
        ''' </summary>
        Public Function altera(ByVal arg0 As SELTETOR.CdvNotaFiscalWS.notaFiscalED) As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            ' A new request object is made on every call, so separate calls never share a message
            ' instance.
            Dim inValue As SELTETOR.CdvNotaFiscalWS.alteraRequest = New SELTETOR.CdvNotaFiscalWS.alteraRequest()
            inValue.arg0 = arg0
            ' The cast to the contract interface routes the call to the prefixed implementation
            ' above, because the class does not expose the contract member altera under that name.
            Dim retVal As SELTETOR.CdvNotaFiscalWS.alteraResponse1 = CType(Me,SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl).altera(inValue)
            ' The reply's return field is handed back unchanged. If the reply had no return
            ' element, this is Nothing.
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' consultaSimples follows the same pattern: the prefixed method is the contract member,
        ''' and the unprefixed one below is the entity-level shortcut.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_consultaSimples(ByVal request As SELTETOR.CdvNotaFiscalWS.consultaSimplesRequest) As SELTETOR.CdvNotaFiscalWS.consultaSimplesResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        ''' <summary>
        ''' The argument goes out serialized and the reply is a separately deserialized object. The
        ''' arg0 passed in is therefore not updated; read any changes from the returned
        ''' notaFiscalED.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As SELTETOR.CdvNotaFiscalWS.notaFiscalED) As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Dim inValue As SELTETOR.CdvNotaFiscalWS.consultaSimplesRequest = New SELTETOR.CdvNotaFiscalWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvNotaFiscalWS.consultaSimplesResponse1 = CType(Me,SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' consulta has the same message shape as consultaSimples: one notaFiscalED in, one
        ''' notaFiscalED in the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_consulta(ByVal request As SELTETOR.CdvNotaFiscalWS.consultaRequest) As SELTETOR.CdvNotaFiscalWS.consultaResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        ''' <summary>
        ''' Shortcut for consulta. A service fault arrives as an exception from the call on the cast
        ''' interface, before retVal is assigned.
        ''' </summary>
        Public Function consulta(ByVal arg0 As SELTETOR.CdvNotaFiscalWS.notaFiscalED) As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Dim inValue As SELTETOR.CdvNotaFiscalWS.consultaRequest = New SELTETOR.CdvNotaFiscalWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvNotaFiscalWS.consultaResponse1 = CType(Me,SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' excluiLista has no shortcut, so callers build an excluiListaRequest holding a
        ''' notaFiscalED array. Its response type has no members, so returning without an exception
        ''' is the only sign of success.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_excluiLista(ByVal request As SELTETOR.CdvNotaFiscalWS.excluiListaRequest) As SELTETOR.CdvNotaFiscalWS.excluiListaResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        ''' <summary>
        ''' exclui is also reached only through its request object; excluiResponse1 carries nothing
        ''' back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_exclui(ByVal request As SELTETOR.CdvNotaFiscalWS.excluiRequest) As SELTETOR.CdvNotaFiscalWS.excluiResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        ''' <summary>
        ''' inclui sends one notaFiscalED and receives one in incluiResponse1; the shortcut below
        ''' unwraps it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_inclui(ByVal request As SELTETOR.CdvNotaFiscalWS.incluiRequest) As SELTETOR.CdvNotaFiscalWS.incluiResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        ''' <summary>
        ''' Take any values the service set during inclusion from the returned entity, not from
        ''' arg0, because the call does not modify arg0.
        ''' </summary>
        Public Function inclui(ByVal arg0 As SELTETOR.CdvNotaFiscalWS.notaFiscalED) As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Dim inValue As SELTETOR.CdvNotaFiscalWS.incluiRequest = New SELTETOR.CdvNotaFiscalWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvNotaFiscalWS.incluiResponse1 = CType(Me,SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' lista is the only shortcut here with two arguments. Its reply type, listaResponse, holds
        ''' an array rather than a single entity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_lista(ByVal request As SELTETOR.CdvNotaFiscalWS.listaRequest) As SELTETOR.CdvNotaFiscalWS.listaResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        ''' <summary>
        ''' Both arguments go into the request unchecked and are sent in the contract's Order, arg0
        ''' then arg1. An argument left as Nothing is simply not written as an element.
        ''' </summary>
        Public Function lista(ByVal arg0 As SELTETOR.CdvNotaFiscalWS.notaFiscalPesqED, ByVal arg1 As SELTETOR.CdvNotaFiscalWS.propriedadesLista) As SELTETOR.CdvNotaFiscalWS.notaFiscalED()
            Dim inValue As SELTETOR.CdvNotaFiscalWS.listaRequest = New SELTETOR.CdvNotaFiscalWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvNotaFiscalWS.listaResponse = CType(Me,SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl).lista(inValue)
            ' A reply with no return elements leaves this array Nothing rather than empty, so test
            ' for Nothing before looping over the result.
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' conta's reply holds a Long. There is no shortcut, so callers read
        ''' contaResponse1.[return] themselves; a missing element reads as 0.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_conta(ByVal request As SELTETOR.CdvNotaFiscalWS.contaRequest) As SELTETOR.CdvNotaFiscalWS.contaResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        ''' <summary>
        ''' consultaUnicidadeNF answers with a Boolean in consultaUnicidadeNFResponse1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_consultaUnicidadeNF(ByVal request As SELTETOR.CdvNotaFiscalWS.consultaUnicidadeNFRequest) As SELTETOR.CdvNotaFiscalWS.consultaUnicidadeNFResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.consultaUnicidadeNF
            Return MyBase.Channel.consultaUnicidadeNF(request)
        End Function
        ''' <summary>
        ''' pesquisaNotaFiscal takes an estoqueED, a notaFiscalPesqED and list properties, in that
        ''' body order, and returns a notaFiscalED array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_pesquisaNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalWS.pesquisaNotaFiscalRequest) As SELTETOR.CdvNotaFiscalWS.pesquisaNotaFiscalResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.pesquisaNotaFiscal
            Return MyBase.Channel.pesquisaNotaFiscal(request)
        End Function
        ''' <summary>
        ''' salvarNotaSaida sends an estoqueED array plus a Boolean and gets an empty reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_salvarNotaSaida(ByVal request As SELTETOR.CdvNotaFiscalWS.salvarNotaSaidaRequest) As SELTETOR.CdvNotaFiscalWS.salvarNotaSaidaResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.salvarNotaSaida
            Return MyBase.Channel.salvarNotaSaida(request)
        End Function
        ''' <summary>
        ''' excluirNotaSaida takes one notaFiscalED; its response has no members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_excluirNotaSaida(ByVal request As SELTETOR.CdvNotaFiscalWS.excluirNotaSaidaRequest) As SELTETOR.CdvNotaFiscalWS.excluirNotaSaidaResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.excluirNotaSaida
            Return MyBase.Channel.excluirNotaSaida(request)
        End Function
        ''' <summary>
        ''' inativa returns a notaFiscalED inside inativaResponse. There is no shortcut, so unwrap
        ''' [return] at the call site.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_inativa(ByVal request As SELTETOR.CdvNotaFiscalWS.inativaRequest) As SELTETOR.CdvNotaFiscalWS.inativaResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.inativa
            Return MyBase.Channel.inativa(request)
        End Function
        ''' <summary>
        ''' consultaNotaEstoqueEntrada sends one notaFiscalED and receives one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_consultaNotaEstoqueEntrada(ByVal request As SELTETOR.CdvNotaFiscalWS.consultaNotaEstoqueEntradaRequest) As SELTETOR.CdvNotaFiscalWS.consultaNotaEstoqueEntradaResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.consultaNotaEstoqueEntrada
            Return MyBase.Channel.consultaNotaEstoqueEntrada(request)
        End Function
        ''' <summary>
        ''' validaFinalizar returns its answer as a Boolean in validaFinalizarResponse1. It and
        ''' finalizar are separate calls, and nothing in this class links them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_validaFinalizar(ByVal request As SELTETOR.CdvNotaFiscalWS.validaFinalizarRequest) As SELTETOR.CdvNotaFiscalWS.validaFinalizarResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.validaFinalizar
            Return MyBase.Channel.validaFinalizar(request)
        End Function
        ''' <summary>
        ''' The finalizar contract member returns an empty response object, which is why its
        ''' shortcut below is a Sub.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_finalizar(ByVal request As SELTETOR.CdvNotaFiscalWS.finalizarRequest) As SELTETOR.CdvNotaFiscalWS.finalizarResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.finalizar
            Return MyBase.Channel.finalizar(request)
        End Function
        ''' <summary>
        ''' The shortcut drops the empty reply. Returning normally means the service replied without
        ''' a fault; any fault is thrown from the call on the cast interface.
        ''' </summary>
        Public Sub finalizar(ByVal arg0 As SELTETOR.CdvNotaFiscalWS.notaFiscalED)
            Dim inValue As SELTETOR.CdvNotaFiscalWS.finalizarRequest = New SELTETOR.CdvNotaFiscalWS.finalizarRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvNotaFiscalWS.finalizarResponse1 = CType(Me,SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl).finalizar(inValue)
        End Sub
        ''' <summary>
        ''' adicionarItensNotaFinalizadaComponente sends one notaFiscalED and gets an empty reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_adicionarItensNotaFinalizadaComponente(ByVal request As SELTETOR.CdvNotaFiscalWS.adicionarItensNotaFinalizadaComponenteRequest) As SELTETOR.CdvNotaFiscalWS.adicionarItensNotaFinalizadaComponenteResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.adicionarItensNotaFinalizadaComponente
            Return MyBase.Channel.adicionarItensNotaFinalizadaComponente(request)
        End Function
        ''' <summary>
        ''' validaAcionarItensNotaFinalizada answers with a Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_validaAcionarItensNotaFinalizada(ByVal request As SELTETOR.CdvNotaFiscalWS.validaAcionarItensNotaFinalizadaRequest) As SELTETOR.CdvNotaFiscalWS.validaAcionarItensNotaFinalizadaResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.validaAcionarItensNotaFinalizada
            Return MyBase.Channel.validaAcionarItensNotaFinalizada(request)
        End Function
        ''' <summary>
        ''' adicionarItensNotaFinalizadaSucata has the same shape as the Componente variant above:
        ''' one notaFiscalED in, empty reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_adicionarItensNotaFinalizadaSucata(ByVal request As SELTETOR.CdvNotaFiscalWS.adicionarItensNotaFinalizadaSucataRequest) As SELTETOR.CdvNotaFiscalWS.adicionarItensNotaFinalizadaSucataResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.adicionarItensNotaFinalizadaSucata
            Return MyBase.Channel.adicionarItensNotaFinalizadaSucata(request)
        End Function
        ''' <summary>
        ''' incluiNotaFiscalItem takes and returns a notaFiscalItemED rather than a notaFiscalED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_incluiNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalWS.incluiNotaFiscalItemRequest) As SELTETOR.CdvNotaFiscalWS.incluiNotaFiscalItemResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.incluiNotaFiscalItem
            Return MyBase.Channel.incluiNotaFiscalItem(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_excluiNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalWS.excluiNotaFiscalItemRequest) As SELTETOR.CdvNotaFiscalWS.excluiNotaFiscalItemResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.excluiNotaFiscalItem
            Return MyBase.Channel.excluiNotaFiscalItem(request)
        End Function
        ''' <summary>
        ''' listaNotaFiscalItem pairs a notaFiscalItemED with list properties and returns a
        ''' notaFiscalItemED array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_listaNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalWS.listaNotaFiscalItemRequest) As SELTETOR.CdvNotaFiscalWS.listaNotaFiscalItemResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.listaNotaFiscalItem
            Return MyBase.Channel.listaNotaFiscalItem(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_alteraNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalWS.alteraNotaFiscalItemRequest) As SELTETOR.CdvNotaFiscalWS.alteraNotaFiscalItemResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.alteraNotaFiscalItem
            Return MyBase.Channel.alteraNotaFiscalItem(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_consultaNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalWS.consultaNotaFiscalItemRequest) As SELTETOR.CdvNotaFiscalWS.consultaNotaFiscalItemResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.consultaNotaFiscalItem
            Return MyBase.Channel.consultaNotaFiscalItem(request)
        End Function
        ''' <summary>
        ''' listaPlacasItensNotaFiscal takes a whole notaFiscalED but returns a notaFiscalItemED
        ''' array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_listaPlacasItensNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalWS.listaPlacasItensNotaFiscalRequest) As SELTETOR.CdvNotaFiscalWS.listaPlacasItensNotaFiscalResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.listaPlacasItensNotaFiscal
            Return MyBase.Channel.listaPlacasItensNotaFiscal(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_verificaItensCadastradosNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalWS.verificaItensCadastradosNotaFiscalRequest) As SELTETOR.CdvNotaFiscalWS.verificaItensCadastradosNotaFiscalResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.verificaItensCadastradosNotaFiscal
            Return MyBase.Channel.verificaItensCadastradosNotaFiscal(request)
        End Function
        ''' <summary>
        ''' salvarItensNotaFiscal sends an array of notaFiscalItemED and receives an array of the
        ''' same type in salvarItensNotaFiscalResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_salvarItensNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalWS.salvarItensNotaFiscalRequest) As SELTETOR.CdvNotaFiscalWS.salvarItensNotaFiscalResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.salvarItensNotaFiscal
            Return MyBase.Channel.salvarItensNotaFiscal(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_excluirItemNF(ByVal request As SELTETOR.CdvNotaFiscalWS.excluirItemNFRequest) As SELTETOR.CdvNotaFiscalWS.excluirItemNFResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.excluirItemNF
            Return MyBase.Channel.excluirItemNF(request)
        End Function
        ''' <summary>
        ''' listaNotaFiscalItemReduzida returns notaFiscalItemReduzED elements, a type that adds no
        ''' members to baseOrgCdvED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_listaNotaFiscalItemReduzida(ByVal request As SELTETOR.CdvNotaFiscalWS.listaNotaFiscalItemReduzidaRequest) As SELTETOR.CdvNotaFiscalWS.listaNotaFiscalItemReduzidaResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.listaNotaFiscalItemReduzida
            Return MyBase.Channel.listaNotaFiscalItemReduzida(request)
        End Function
        ''' <summary>
        ''' Both gerarRelatorioApoio operations take one relatorioApoioED and return an array of
        ''' relatorioApoioED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_gerarRelatorioApoioSucata(ByVal request As SELTETOR.CdvNotaFiscalWS.gerarRelatorioApoioSucataRequest) As SELTETOR.CdvNotaFiscalWS.gerarRelatorioApoioSucataResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.gerarRelatorioApoioSucata
            Return MyBase.Channel.gerarRelatorioApoioSucata(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_gerarRelatorioApoioComponente(ByVal request As SELTETOR.CdvNotaFiscalWS.gerarRelatorioApoioComponenteRequest) As SELTETOR.CdvNotaFiscalWS.gerarRelatorioApoioComponenteResponse Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.gerarRelatorioApoioComponente
            Return MyBase.Channel.gerarRelatorioApoioComponente(request)
        End Function
        ''' <summary>
        ''' salvarNotaSaidaSimplificada sends an estoqueED array, a Boolean and a notaFiscalED, in
        ''' that order, and gets a notaFiscalED back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_salvarNotaSaidaSimplificada(ByVal request As SELTETOR.CdvNotaFiscalWS.salvarNotaSaidaSimplificadaRequest) As SELTETOR.CdvNotaFiscalWS.salvarNotaSaidaSimplificadaResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.salvarNotaSaidaSimplificada
            Return MyBase.Channel.salvarNotaSaidaSimplificada(request)
        End Function
        ''' <summary>
        ''' cancelaVendaGid and salvarNotaSaidaSimplificadaBaixa only pass their request objects to
        ''' the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_cancelaVendaGid(ByVal request As SELTETOR.CdvNotaFiscalWS.cancelaVendaGidRequest) As SELTETOR.CdvNotaFiscalWS.cancelaVendaGidResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.cancelaVendaGid
            Return MyBase.Channel.cancelaVendaGid(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_salvarNotaSaidaSimplificadaBaixa(ByVal request As SELTETOR.CdvNotaFiscalWS.salvarNotaSaidaSimplificadaBaixaRequest) As SELTETOR.CdvNotaFiscalWS.salvarNotaSaidaSimplificadaBaixaResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.salvarNotaSaidaSimplificadaBaixa
            Return MyBase.Channel.salvarNotaSaidaSimplificadaBaixa(request)
        End Function
        ''' <summary>
        ''' excluiNotaCompra can be called here or through the Sub below, which hides the empty
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvNotaFiscalWS_CdvNotaFiscalRNImpl_excluiNotaCompra(ByVal request As SELTETOR.CdvNotaFiscalWS.excluiNotaCompraRequest) As SELTETOR.CdvNotaFiscalWS.excluiNotaCompraResponse1 Implements SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl.excluiNotaCompra
            Return MyBase.Channel.excluiNotaCompra(request)
        End Function
        ''' <summary>
        ''' Builds the request from arg0 and drops the reply object, so only an exception signals
        ''' failure.
        ''' </summary>
        Public Sub excluiNotaCompra(ByVal arg0 As SELTETOR.CdvNotaFiscalWS.notaFiscalED)
            Dim inValue As SELTETOR.CdvNotaFiscalWS.excluiNotaCompraRequest = New SELTETOR.CdvNotaFiscalWS.excluiNotaCompraRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvNotaFiscalWS.excluiNotaCompraResponse1 = CType(Me,SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImpl).excluiNotaCompra(inValue)
        End Sub
    End Class
End Namespace
