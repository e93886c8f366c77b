Option Strict Off
Option Explicit On

Namespace CdvPessoaWS
    ''' <summary>
    ''' Client proxy for the CdvPessoaRNImpl service contract. Every contract operation has an
    ''' interface member that hands its request message unchanged to the channel kept by ClientBase.
    ''' Some operations also have a public overload that packs loose arguments into that request
    ''' message and unpacks the reply. Both forms end in the same channel call, so faults, timeouts
    ''' and results are the same whichever one a caller uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvPessoaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvPessoaWS.CdvPessoaRNImpl)
        Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl
        ''' <summary>
        ''' This is the only constructor, so each instance needs an explicit binding and endpoint
        ''' address; this class reads nothing from configuration. ClientBase builds its channel
        ''' factory from these two values and opens the channel implicitly on the first call if Open
        ''' was not called first.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        ''' <summary>
        ''' Interface side of altera. The request goes straight to MyBase.Channel, so any
        ''' CommunicationException, TimeoutException or FaultException from the service call reaches
        ''' the caller unchanged. The EditorBrowsable Advanced mark keeps these message-level
        ''' members out of default IntelliSense lists, which points callers toward the pessoaED
        ''' overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_altera(ByVal request As SELTETOR.CdvPessoaWS.alteraRequest) As SELTETOR.CdvPessoaWS.alteraResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        ''' <summary>
        ''' Takes one pessoaED and returns the pessoaED read from the reply message. arg0 is only
        ''' serialized into the request, so any change the service makes is seen on the returned
        ''' object and never on arg0.
        ''' </summary>
        Public Function altera(ByVal arg0 As SELTETOR.CdvPessoaWS.pessoaED) As SELTETOR.CdvPessoaWS.pessoaED
            ' A new request object is built on every call, so calls on the same proxy share no
            ' request state.
            Dim inValue As SELTETOR.CdvPessoaWS.alteraRequest = New SELTETOR.CdvPessoaWS.alteraRequest()
            inValue.arg0 = arg0
            ' The cast to the contract interface makes the call resolve to the Implements member
            ' above (CdvPessoaWS_CdvPessoaRNImpl_altera), not to this public altera, whose
            ' parameter is a pessoaED. That member then passes the message to the channel.
            Dim retVal As SELTETOR.CdvPessoaWS.alteraResponse1 = CType(Me,SELTETOR.CdvPessoaWS.CdvPessoaRNImpl).altera(inValue)
            ' The brackets escape the keyword so the response field named return can be read. That
            ' field is the only part of the reply the caller gets back.
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Same forwarding as altera. The pessoaED overload below wraps this member in the same
        ''' way.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_consultaSimples(ByVal request As SELTETOR.CdvPessoaWS.consultaSimplesRequest) As SELTETOR.CdvPessoaWS.consultaSimplesResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        ''' <summary>
        ''' Same build, call and unwrap steps as altera, applied to consultaSimples. Both the
        ''' argument and the result are a single pessoaED.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As SELTETOR.CdvPessoaWS.pessoaED) As SELTETOR.CdvPessoaWS.pessoaED
            Dim inValue As SELTETOR.CdvPessoaWS.consultaSimplesRequest = New SELTETOR.CdvPessoaWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvPessoaWS.consultaSimplesResponse1 = CType(Me,SELTETOR.CdvPessoaWS.CdvPessoaRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Message-level consulta. It is reached either directly with a consultaRequest or through
        ''' the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_consulta(ByVal request As SELTETOR.CdvPessoaWS.consultaRequest) As SELTETOR.CdvPessoaWS.consultaResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        ''' <summary>
        ''' Wraps consulta the same way: one pessoaED goes into arg0 and the reply's pessoaED comes
        ''' back.
        ''' </summary>
        Public Function consulta(ByVal arg0 As SELTETOR.CdvPessoaWS.pessoaED) As SELTETOR.CdvPessoaWS.pessoaED
            Dim inValue As SELTETOR.CdvPessoaWS.consultaRequest = New SELTETOR.CdvPessoaWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvPessoaWS.consultaResponse1 = CType(Me,SELTETOR.CdvPessoaWS.CdvPessoaRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' excluiLista has only this message-level form, with no overload. Callers must build an
        ''' excluiListaRequest themselves and read what they need from excluiListaResponse1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_excluiLista(ByVal request As SELTETOR.CdvPessoaWS.excluiListaRequest) As SELTETOR.CdvPessoaWS.excluiListaResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        ''' <summary>
        ''' exclui is also message-level only. No pessoaED overload exists, so the request object is
        ''' the caller's to build.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_exclui(ByVal request As SELTETOR.CdvPessoaWS.excluiRequest) As SELTETOR.CdvPessoaWS.excluiResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        ''' <summary>
        ''' Message-level inclui. The overload below is the usual entry point with a plain pessoaED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_inclui(ByVal request As SELTETOR.CdvPessoaWS.incluiRequest) As SELTETOR.CdvPessoaWS.incluiResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        ''' <summary>
        ''' Returns the pessoaED from the inclui reply. As with altera, the argument object is not
        ''' updated, so callers must use the return value.
        ''' </summary>
        Public Function inclui(ByVal arg0 As SELTETOR.CdvPessoaWS.pessoaED) As SELTETOR.CdvPessoaWS.pessoaED
            Dim inValue As SELTETOR.CdvPessoaWS.incluiRequest = New SELTETOR.CdvPessoaWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvPessoaWS.incluiResponse1 = CType(Me,SELTETOR.CdvPessoaWS.CdvPessoaRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' The reply type here is listaResponse without the 1 suffix that altera and inclui use.
        ''' Code calling this member must use the exact type named in its signature.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_lista(ByVal request As SELTETOR.CdvPessoaWS.listaRequest) As SELTETOR.CdvPessoaWS.listaResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        ''' <summary>
        ''' Takes two arguments and returns an array. arg1 is copied into the request's arg1 field
        ''' next to arg0, and both travel in one message.
        ''' </summary>
        Public Function lista(ByVal arg0 As SELTETOR.CdvPessoaWS.pessoaED, ByVal arg1 As SELTETOR.CdvPessoaWS.propriedadesLista) As SELTETOR.CdvPessoaWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaWS.listaRequest = New SELTETOR.CdvPessoaWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvPessoaWS.listaResponse = CType(Me,SELTETOR.CdvPessoaWS.CdvPessoaRNImpl).lista(inValue)
            ' The array is returned exactly as it came out of the reply. This method does no
            ' Nothing or length check before handing it back.
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' conta is message-level only. The count or result must be read from the contaResponse1
        ''' object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_conta(ByVal request As SELTETOR.CdvPessoaWS.contaRequest) As SELTETOR.CdvPessoaWS.contaResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        ''' <summary>
        ''' ativa and inativa are message-level only, and their response types also lack the 1
        ''' suffix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_ativa(ByVal request As SELTETOR.CdvPessoaWS.ativaRequest) As SELTETOR.CdvPessoaWS.ativaResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.ativa
            Return MyBase.Channel.ativa(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_inativa(ByVal request As SELTETOR.CdvPessoaWS.inativaRequest) As SELTETOR.CdvPessoaWS.inativaResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.inativa
            Return MyBase.Channel.inativa(request)
        End Function
        ''' <summary>
        ''' Message-level pesquisaCredenciado. The overload below has the same two-argument shape as
        ''' lista.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_pesquisaCredenciado(ByVal request As SELTETOR.CdvPessoaWS.pesquisaCredenciadoRequest) As SELTETOR.CdvPessoaWS.pesquisaCredenciadoResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.pesquisaCredenciado
            Return MyBase.Channel.pesquisaCredenciado(request)
        End Function
        ''' <summary>
        ''' Builds a pesquisaCredenciadoRequest from arg0 and arg1 and returns the reply's pessoaED
        ''' array, following the same steps as lista.
        ''' </summary>
        Public Function pesquisaCredenciado(ByVal arg0 As SELTETOR.CdvPessoaWS.pessoaED, ByVal arg1 As SELTETOR.CdvPessoaWS.propriedadesLista) As SELTETOR.CdvPessoaWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaWS.pesquisaCredenciadoRequest = New SELTETOR.CdvPessoaWS.pesquisaCredenciadoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvPessoaWS.pesquisaCredenciadoResponse = CType(Me,SELTETOR.CdvPessoaWS.CdvPessoaRNImpl).pesquisaCredenciado(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' This operation and the two after it have no convenience overload, so each needs a
        ''' hand-built request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_pesquisaFornecedorLista(ByVal request As SELTETOR.CdvPessoaWS.pesquisaFornecedorListaRequest) As SELTETOR.CdvPessoaWS.pesquisaFornecedorListaResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.pesquisaFornecedorLista
            Return MyBase.Channel.pesquisaFornecedorLista(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_listaFornecedoresPesquisa(ByVal request As SELTETOR.CdvPessoaWS.listaFornecedoresPesquisaRequest) As SELTETOR.CdvPessoaWS.listaFornecedoresPesquisaResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.listaFornecedoresPesquisa
            Return MyBase.Channel.listaFornecedoresPesquisa(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_pesquisaCompleto(ByVal request As SELTETOR.CdvPessoaWS.pesquisaCompletoRequest) As SELTETOR.CdvPessoaWS.pesquisaCompletoResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.pesquisaCompleto
            Return MyBase.Channel.pesquisaCompleto(request)
        End Function
        ''' <summary>
        ''' consultaCNPJCadastrado, consultaCliente and consultaCDV forward only message objects.
        ''' None of them has a pessoaED overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_consultaCNPJCadastrado(ByVal request As SELTETOR.CdvPessoaWS.consultaCNPJCadastradoRequest) As SELTETOR.CdvPessoaWS.consultaCNPJCadastradoResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.consultaCNPJCadastrado
            Return MyBase.Channel.consultaCNPJCadastrado(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_consultaCliente(ByVal request As SELTETOR.CdvPessoaWS.consultaClienteRequest) As SELTETOR.CdvPessoaWS.consultaClienteResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.consultaCliente
            Return MyBase.Channel.consultaCliente(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_consultaCDV(ByVal request As SELTETOR.CdvPessoaWS.consultaCDVRequest) As SELTETOR.CdvPessoaWS.consultaCDVResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.consultaCDV
            Return MyBase.Channel.consultaCDV(request)
        End Function
        ''' <summary>
        ''' The three count operations that follow (contaCDV, contaCDVAtivo, contaCliente) forward
        ''' unchanged as well. Results must be read from their response objects.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_contaCDV(ByVal request As SELTETOR.CdvPessoaWS.contaCDVRequest) As SELTETOR.CdvPessoaWS.contaCDVResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.contaCDV
            Return MyBase.Channel.contaCDV(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_contaCDVAtivo(ByVal request As SELTETOR.CdvPessoaWS.contaCDVAtivoRequest) As SELTETOR.CdvPessoaWS.contaCDVAtivoResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.contaCDVAtivo
            Return MyBase.Channel.contaCDVAtivo(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_contaCliente(ByVal request As SELTETOR.CdvPessoaWS.contaClienteRequest) As SELTETOR.CdvPessoaWS.contaClienteResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.contaCliente
            Return MyBase.Channel.contaCliente(request)
        End Function
        ''' <summary>
        ''' incluiRemetenteNF is message-level only. It does not go through the inclui overload,
        ''' even though the names are alike.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_incluiRemetenteNF(ByVal request As SELTETOR.CdvPessoaWS.incluiRemetenteNFRequest) As SELTETOR.CdvPessoaWS.incluiRemetenteNFResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.incluiRemetenteNF
            Return MyBase.Channel.incluiRemetenteNF(request)
        End Function
        ''' <summary>
        ''' listaFornecedorCredenciado has only this form, while listaFornecedorNaoCredenciado below
        ''' also gets an array-returning overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_listaFornecedorCredenciado(ByVal request As SELTETOR.CdvPessoaWS.listaFornecedorCredenciadoRequest) As SELTETOR.CdvPessoaWS.listaFornecedorCredenciadoResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.listaFornecedorCredenciado
            Return MyBase.Channel.listaFornecedorCredenciado(request)
        End Function
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_listaFornecedorNaoCredenciado(ByVal request As SELTETOR.CdvPessoaWS.listaFornecedorNaoCredenciadoRequest) As SELTETOR.CdvPessoaWS.listaFornecedorNaoCredenciadoResponse Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.listaFornecedorNaoCredenciado
            Return MyBase.Channel.listaFornecedorNaoCredenciado(request)
        End Function
        ''' <summary>
        ''' Same steps as lista. arg0 and arg1 go into the request, and the reply's pessoaED array
        ''' is returned.
        ''' </summary>
        Public Function listaFornecedorNaoCredenciado(ByVal arg0 As SELTETOR.CdvPessoaWS.pessoaED, ByVal arg1 As SELTETOR.CdvPessoaWS.propriedadesLista) As SELTETOR.CdvPessoaWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaWS.listaFornecedorNaoCredenciadoRequest = New SELTETOR.CdvPessoaWS.listaFornecedorNaoCredenciadoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvPessoaWS.listaFornecedorNaoCredenciadoResponse = CType(Me,SELTETOR.CdvPessoaWS.CdvPessoaRNImpl).listaFornecedorNaoCredenciado(inValue)
            Return retVal.[return]
        End Function
        ''' <summary>
        ''' Message-level alteraCredenciado. Its response type is alteraCredenciadoResponse1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPessoaWS_CdvPessoaRNImpl_alteraCredenciado(ByVal request As SELTETOR.CdvPessoaWS.alteraCredenciadoRequest) As SELTETOR.CdvPessoaWS.alteraCredenciadoResponse1 Implements SELTETOR.CdvPessoaWS.CdvPessoaRNImpl.alteraCredenciado
            Return MyBase.Channel.alteraCredenciado(request)
        End Function
        ''' <summary>
        ''' A Sub, unlike the other overloads, so the caller gets no value back from
        ''' alteraCredenciado.
        ''' </summary>
        Public Sub alteraCredenciado(ByVal arg0 As SELTETOR.CdvPessoaWS.pessoaED)
            Dim inValue As SELTETOR.CdvPessoaWS.alteraCredenciadoRequest = New SELTETOR.CdvPessoaWS.alteraCredenciadoRequest()
            inValue.arg0 = arg0
            ' The call still waits for the reply, and a fault from the service still surfaces as
            ' an exception here. Nothing from the reply is passed on to the caller.
            Dim retVal As SELTETOR.CdvPessoaWS.alteraCredenciadoResponse1 = CType(Me,SELTETOR.CdvPessoaWS.CdvPessoaRNImpl).alteraCredenciado(inValue)
        End Sub
    End Class
End Namespace
