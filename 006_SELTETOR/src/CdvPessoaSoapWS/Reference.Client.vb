' Client-side WCF proxy for the PessoaSoap service contract, plus two wrapped SOAP response
' message types. PessoaSoapClient offers each operation in two forms. One is a message-level
' method that implements the contract member and hands its request object to the ClientBase
' channel. The other is a public convenience method that copies plain arguments into a new request
' message, calls the message-level method through the interface, and returns the response's
' [return] member. All calls are synchronous and go through the one channel that each client
' instance owns, so the client's open, fault and close state affects every operation alike.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace CdvPessoaSoapWS
    
    ''' <summary>
    ''' Wrapped response message: the SOAP body holds an element named by WrapperName in the wrapper
    ''' namespace, and this class maps its content. EditorBrowsable Advanced hides it from ordinary
    ''' member lists, because callers normally receive only the unwrapped array from
    ''' PessoaSoapClient.pesquisaFornecedor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFornecedorResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFornecedorResponse
        
        ''' <summary>
        ''' Order 0 makes this the first and only body member. With XmlElement on an array, each
        ''' pessoaED is read as its own repeated unqualified return element, with no enclosing array
        ''' element. The brackets escape the Return keyword so the field keeps the wire name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED()
        
        ''' <summary>
        ''' Leaves [return] as Nothing until it is assigned, either by deserialization or by the
        ''' caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference itself, so later changes to that array are visible
        ''' through this message.
        ''' </summary>
        Public Sub New(ByVal [return] As pessoaED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapped-response shape as pesquisaFornecedorResponse, but for
    ''' listaLiberacaoManualCredenciado. Its single member is an array of liberacaoManualVO instead
    ''' of pessoaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaLiberacaoManualCredenciadoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaLiberacaoManualCredenciadoResponse
        
        ''' <summary>
        ''' Each liberacaoManualVO arrives as a separate unqualified return element inside the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As liberacaoManualVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As with the other response type, the passed array is referenced, not duplicated.
        ''' </summary>
        Public Sub New(ByVal [return] As liberacaoManualVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The base ClientBase(Of PessoaSoap) owns the channel, its endpoint and its open/close
    ''' lifecycle. This class implements PessoaSoap so each contract call is forwarded to that
    ''' channel. The base Close or Abort releases the channel when the caller is done. A channel
    ''' that has faulted stops accepting calls for every operation below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PessoaSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvPessoaSoapWS.PessoaSoap)
        Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap
        
        ''' <summary>
        ''' Uses the one client endpoint configured for the PessoaSoap contract in the application
        ''' config. ClientBase throws if no such endpoint exists or if several match.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint element whose name attribute equals
        ''' endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named endpoint but sends to remoteAddress instead
        ''' of the configured address. The string is parsed as a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress object can also carry identity and
        ''' headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code from the given binding and address, with no config
        ''' lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level form of listaTipoLiberacao. It implements the contract member under a
        ''' distinct name and passes the request unchanged to MyBase.Channel. The channel serializes
        ''' the request, sends it and blocks until the reply arrives. Transport errors and SOAP
        ''' faults surface here as exceptions from the channel, and the convenience method below
        ''' does not catch them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_listaTipoLiberacao(ByVal request As SELTETOR.CdvPessoaSoapWS.listaTipoLiberacao) As SELTETOR.CdvPessoaSoapWS.listaTipoLiberacaoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.listaTipoLiberacao
            Return MyBase.Channel.listaTipoLiberacao(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: wraps one tipoLiberacaoED into a listaTipoLiberacao request and
        ''' returns the tipoLiberacaoED array read from the response.
        ''' </summary>
        Public Function listaTipoLiberacao(ByVal tipoLiberacaoED As SELTETOR.CdvPessoaSoapWS.tipoLiberacaoED) As SELTETOR.CdvPessoaSoapWS.tipoLiberacaoED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.listaTipoLiberacao = New SELTETOR.CdvPessoaSoapWS.listaTipoLiberacao()
            inValue.tipoLiberacaoED = tipoLiberacaoED
            ' Casting Me to PessoaSoap dispatches through the interface to the implementation
            ' above, not to this public method. That way every operation reaches the channel along
            ' one code path.
            Dim retVal As SELTETOR.CdvPessoaSoapWS.listaTipoLiberacaoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).listaTipoLiberacao(inValue)
            ' Hands back the response's array exactly as received; the proxy adds no checks on it.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Here the message-level method keeps the operation's own name. It is told apart from the
        ''' public overload below only by its single request-message parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function possuiLiberacaoRestricaoPlaca(ByVal request As SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlaca) As SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.possuiLiberacaoRestricaoPlaca
            Return MyBase.Channel.possuiLiberacaoRestricaoPlaca(request)
        End Function
        
        ''' <summary>
        ''' Both strings are copied into the request without validation, and the single Boolean from
        ''' the response is returned.
        ''' </summary>
        Public Function possuiLiberacaoRestricaoPlaca(ByVal codCredenciado As String, ByVal txtPlaca As String) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlaca = New SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlaca()
            inValue.codCredenciado = codCredenciado
            inValue.txtPlaca = txtPlaca
            Dim retVal As SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).possuiLiberacaoRestricaoPlaca(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Another same-named overload; passing an alteraDataLimiteLegado request object selects
        ''' this one rather than the array-and-date form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function alteraDataLimiteLegado(ByVal request As SELTETOR.CdvPessoaSoapWS.alteraDataLimiteLegado) As SELTETOR.CdvPessoaSoapWS.alteraDataLimiteLegadoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.alteraDataLimiteLegado
            Return MyBase.Channel.alteraDataLimiteLegado(request)
        End Function
        
        ''' <summary>
        ''' The whole pessoaED array travels in one message and yields one Boolean, not one result
        ''' per element. Date is a value type, so a date is always sent, even when the caller leaves
        ''' it at its default value.
        ''' </summary>
        Public Function alteraDataLimiteLegado(ByVal listaPessoas() As SELTETOR.CdvPessoaSoapWS.pessoaED, ByVal dataLimiteLegado As Date) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.alteraDataLimiteLegado = New SELTETOR.CdvPessoaSoapWS.alteraDataLimiteLegado()
            inValue.listaPessoas = listaPessoas
            inValue.dataLimiteLegado = dataLimiteLegado
            Dim retVal As SELTETOR.CdvPessoaSoapWS.alteraDataLimiteLegadoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).alteraDataLimiteLegado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the geraExtratoSupervisaoTecnica request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_geraExtratoSupervisaoTecnica(ByVal request As SELTETOR.CdvPessoaSoapWS.geraExtratoSupervisaoTecnica) As SELTETOR.CdvPessoaSoapWS.geraExtratoSupervisaoTecnicaResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.geraExtratoSupervisaoTecnica
            Return MyBase.Channel.geraExtratoSupervisaoTecnica(request)
        End Function
        
        ''' <summary>
        ''' The single input goes into the request member named arg0. The result is one
        ''' extratoSupervisaoTecnicaVO, not an array.
        ''' </summary>
        Public Function geraExtratoSupervisaoTecnica(ByVal arg0 As SELTETOR.CdvPessoaSoapWS.extratoSupervisaoTecnicaPesqVO) As SELTETOR.CdvPessoaSoapWS.extratoSupervisaoTecnicaVO
            Dim inValue As SELTETOR.CdvPessoaSoapWS.geraExtratoSupervisaoTecnica = New SELTETOR.CdvPessoaSoapWS.geraExtratoSupervisaoTecnica()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvPessoaSoapWS.geraExtratoSupervisaoTecnicaResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).geraExtratoSupervisaoTecnica(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the consultaLiberacaoCredenciado request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_consultaLiberacaoCredenciado(ByVal request As SELTETOR.CdvPessoaSoapWS.consultaLiberacaoCredenciado) As SELTETOR.CdvPessoaSoapWS.consultaLiberacaoCredenciadoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.consultaLiberacaoCredenciado
            Return MyBase.Channel.consultaLiberacaoCredenciado(request)
        End Function
        
        ''' <summary>
        ''' codCredenciado is a Long here, while listarPatios, listaLiberacaoManualCredenciado and
        ''' the possuiLiberacaoRestricaoPlaca methods take it as a String. A caller holding one type
        ''' must convert before calling the other. The response yields a single liberacaoManualVO.
        ''' </summary>
        Public Function consultaLiberacaoCredenciado(ByVal codCredenciado As Long) As SELTETOR.CdvPessoaSoapWS.liberacaoManualVO
            Dim inValue As SELTETOR.CdvPessoaSoapWS.consultaLiberacaoCredenciado = New SELTETOR.CdvPessoaSoapWS.consultaLiberacaoCredenciado()
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvPessoaSoapWS.consultaLiberacaoCredenciadoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).consultaLiberacaoCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards listaFornecedoresCredenciado to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_listaFornecedoresCredenciado(ByVal request As SELTETOR.CdvPessoaSoapWS.listaFornecedoresCredenciado) As SELTETOR.CdvPessoaSoapWS.listaFornecedoresCredenciadoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.listaFornecedoresCredenciado
            Return MyBase.Channel.listaFornecedoresCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Takes one pessoaED and returns an array of pessoaED. lista, pesquisaCredenciado,
        ''' listaFornecedores, listaFornecedoresNaoCredenciados and pesquisaFornecedor share this
        ''' one-in, many-out shape.
        ''' </summary>
        Public Function listaFornecedoresCredenciado(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.listaFornecedoresCredenciado = New SELTETOR.CdvPessoaSoapWS.listaFornecedoresCredenciado()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.listaFornecedoresCredenciadoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).listaFornecedoresCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Same-named overload taking the alteraExigenciaPlaca request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function alteraExigenciaPlaca(ByVal request As SELTETOR.CdvPessoaSoapWS.alteraExigenciaPlaca) As SELTETOR.CdvPessoaSoapWS.alteraExigenciaPlacaResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.alteraExigenciaPlaca
            Return MyBase.Channel.alteraExigenciaPlaca(request)
        End Function
        
        ''' <summary>
        ''' Same shape as alteraDataLimiteLegado, but its request members are listaCredenciados and
        ''' dataExigePlaca.
        ''' </summary>
        Public Function alteraExigenciaPlaca(ByVal listaCredenciados() As SELTETOR.CdvPessoaSoapWS.pessoaED, ByVal dataExigePlaca As Date) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.alteraExigenciaPlaca = New SELTETOR.CdvPessoaSoapWS.alteraExigenciaPlaca()
            inValue.listaCredenciados = listaCredenciados
            inValue.dataExigePlaca = dataExigePlaca
            Dim retVal As SELTETOR.CdvPessoaSoapWS.alteraExigenciaPlacaResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).alteraExigenciaPlaca(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the lista request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_lista(ByVal request As SELTETOR.CdvPessoaSoapWS.lista) As SELTETOR.CdvPessoaSoapWS.listaResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Wraps the pessoaED into a lista request and returns the pessoaED array from
        ''' listaResponse.
        ''' </summary>
        Public Function lista(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.lista = New SELTETOR.CdvPessoaSoapWS.lista()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.listaResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the altera request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_altera(ByVal request As SELTETOR.CdvPessoaSoapWS.altera) As SELTETOR.CdvPessoaSoapWS.alteraResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Returns the single pessoaED read from the response. That is a different object from the
        ''' argument, so the caller must use the return value to see any values the service sent
        ''' back.
        ''' </summary>
        Public Function altera(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED
            Dim inValue As SELTETOR.CdvPessoaSoapWS.altera = New SELTETOR.CdvPessoaSoapWS.altera()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.alteraResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).altera(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards incluiLiberacaoManual to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_incluiLiberacaoManual(ByVal request As SELTETOR.CdvPessoaSoapWS.incluiLiberacaoManual) As SELTETOR.CdvPessoaSoapWS.incluiLiberacaoManualResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.incluiLiberacaoManual
            Return MyBase.Channel.incluiLiberacaoManual(request)
        End Function
        
        ''' <summary>
        ''' Takes a liberacaoManualED, the same input type as inativaLiberacaoManual, and returns
        ''' the response's Boolean.
        ''' </summary>
        Public Function incluiLiberacaoManual(ByVal liberacaoManualED As SELTETOR.CdvPessoaSoapWS.liberacaoManualED) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.incluiLiberacaoManual = New SELTETOR.CdvPessoaSoapWS.incluiLiberacaoManual()
            inValue.liberacaoManualED = liberacaoManualED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.incluiLiberacaoManualResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).incluiLiberacaoManual(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Same-named overload taking the alteraExigenciaRT request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function alteraExigenciaRT(ByVal request As SELTETOR.CdvPessoaSoapWS.alteraExigenciaRT) As SELTETOR.CdvPessoaSoapWS.alteraExigenciaRTResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.alteraExigenciaRT
            Return MyBase.Channel.alteraExigenciaRT(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other bulk changes, the second value is a String status rather than a Date,
        ''' so it can be omitted or empty.
        ''' </summary>
        Public Function alteraExigenciaRT(ByVal listaCredenciados() As SELTETOR.CdvPessoaSoapWS.pessoaED, ByVal status As String) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.alteraExigenciaRT = New SELTETOR.CdvPessoaSoapWS.alteraExigenciaRT()
            inValue.listaCredenciados = listaCredenciados
            inValue.status = status
            Dim retVal As SELTETOR.CdvPessoaSoapWS.alteraExigenciaRTResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).alteraExigenciaRT(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards inativaLiberacaoManual to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_inativaLiberacaoManual(ByVal request As SELTETOR.CdvPessoaSoapWS.inativaLiberacaoManual) As SELTETOR.CdvPessoaSoapWS.inativaLiberacaoManualResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.inativaLiberacaoManual
            Return MyBase.Channel.inativaLiberacaoManual(request)
        End Function
        
        ''' <summary>
        ''' Same input type as incluiLiberacaoManual; only the request message type and the
        ''' operation invoked differ.
        ''' </summary>
        Public Function inativaLiberacaoManual(ByVal liberacaoManualED As SELTETOR.CdvPessoaSoapWS.liberacaoManualED) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.inativaLiberacaoManual = New SELTETOR.CdvPessoaSoapWS.inativaLiberacaoManual()
            inValue.liberacaoManualED = liberacaoManualED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.inativaLiberacaoManualResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).inativaLiberacaoManual(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the consulta request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_consulta(ByVal request As SELTETOR.CdvPessoaSoapWS.consulta) As SELTETOR.CdvPessoaSoapWS.consultaResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' One pessoaED in, one pessoaED out, like altera and inclui, but through the consulta
        ''' operation.
        ''' </summary>
        Public Function consulta(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED
            Dim inValue As SELTETOR.CdvPessoaSoapWS.consulta = New SELTETOR.CdvPessoaSoapWS.consulta()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.consultaResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards pesquisaCredenciado to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_pesquisaCredenciado(ByVal request As SELTETOR.CdvPessoaSoapWS.pesquisaCredenciado) As SELTETOR.CdvPessoaSoapWS.pesquisaCredenciadoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.pesquisaCredenciado
            Return MyBase.Channel.pesquisaCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Returns the pessoaED array carried by pesquisaCredenciadoResponse.
        ''' </summary>
        Public Function pesquisaCredenciado(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.pesquisaCredenciado = New SELTETOR.CdvPessoaSoapWS.pesquisaCredenciado()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.pesquisaCredenciadoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).pesquisaCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards listarPatios to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_listarPatios(ByVal request As SELTETOR.CdvPessoaSoapWS.listarPatios) As SELTETOR.CdvPessoaSoapWS.listarPatiosResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.listarPatios
            Return MyBase.Channel.listarPatios(request)
        End Function
        
        ''' <summary>
        ''' Takes codCredenciado as a String and returns an array of credenciadoPatioVO.
        ''' </summary>
        Public Function listarPatios(ByVal codCredenciado As String) As SELTETOR.CdvPessoaSoapWS.credenciadoPatioVO()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.listarPatios = New SELTETOR.CdvPessoaSoapWS.listarPatios()
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvPessoaSoapWS.listarPatiosResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).listarPatios(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Same-named overload taking the possuiLiberacaoRestricaoPlacaPeca request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function possuiLiberacaoRestricaoPlacaPeca(ByVal request As SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaPeca) As SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaPecaResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.possuiLiberacaoRestricaoPlacaPeca
            Return MyBase.Channel.possuiLiberacaoRestricaoPlacaPeca(request)
        End Function
        
        ''' <summary>
        ''' Extends the two-string check of possuiLiberacaoRestricaoPlaca with a Long nroIntPeca.
        ''' The Long is a value type, so it is always present in the request.
        ''' </summary>
        Public Function possuiLiberacaoRestricaoPlacaPeca(ByVal codCredenciado As String, ByVal txtPlaca As String, ByVal nroIntPeca As Long) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaPeca = New SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaPeca()
            inValue.codCredenciado = codCredenciado
            inValue.txtPlaca = txtPlaca
            inValue.nroIntPeca = nroIntPeca
            Dim retVal As SELTETOR.CdvPessoaSoapWS.possuiLiberacaoRestricaoPlacaPecaResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).possuiLiberacaoRestricaoPlacaPeca(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards alteraCredenciado to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_alteraCredenciado(ByVal request As SELTETOR.CdvPessoaSoapWS.alteraCredenciado) As SELTETOR.CdvPessoaSoapWS.alteraCredenciadoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.alteraCredenciado
            Return MyBase.Channel.alteraCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Single pessoaED in and out, like altera, but through the alteraCredenciado operation.
        ''' </summary>
        Public Function alteraCredenciado(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED
            Dim inValue As SELTETOR.CdvPessoaSoapWS.alteraCredenciado = New SELTETOR.CdvPessoaSoapWS.alteraCredenciado()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.alteraCredenciadoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).alteraCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the inclui request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_inclui(ByVal request As SELTETOR.CdvPessoaSoapWS.inclui) As SELTETOR.CdvPessoaSoapWS.incluiResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' The pessoaED returned comes from the response message, so any values the service fills
        ''' in are only on the returned instance, not on the argument.
        ''' </summary>
        Public Function inclui(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED
            Dim inValue As SELTETOR.CdvPessoaSoapWS.inclui = New SELTETOR.CdvPessoaSoapWS.inclui()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.incluiResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards listaFornecedoresNaoCredenciados to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_listaFornecedoresNaoCredenciados(ByVal request As SELTETOR.CdvPessoaSoapWS.listaFornecedoresNaoCredenciados) As SELTETOR.CdvPessoaSoapWS.listaFornecedoresNaoCredenciadosResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.listaFornecedoresNaoCredenciados
            Return MyBase.Channel.listaFornecedoresNaoCredenciados(request)
        End Function
        
        ''' <summary>
        ''' Wraps the pessoaED and returns the array from listaFornecedoresNaoCredenciadosResponse.
        ''' </summary>
        Public Function listaFornecedoresNaoCredenciados(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.listaFornecedoresNaoCredenciados = New SELTETOR.CdvPessoaSoapWS.listaFornecedoresNaoCredenciados()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.listaFornecedoresNaoCredenciadosResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).listaFornecedoresNaoCredenciados(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards listaObjetoLiberacao to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_listaObjetoLiberacao(ByVal request As SELTETOR.CdvPessoaSoapWS.listaObjetoLiberacao) As SELTETOR.CdvPessoaSoapWS.listaObjetoLiberacaoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.listaObjetoLiberacao
            Return MyBase.Channel.listaObjetoLiberacao(request)
        End Function
        
        ''' <summary>
        ''' Takes one objetoLiberacaoED and returns an array of the same type.
        ''' </summary>
        Public Function listaObjetoLiberacao(ByVal objetoLiberacaoED As SELTETOR.CdvPessoaSoapWS.objetoLiberacaoED) As SELTETOR.CdvPessoaSoapWS.objetoLiberacaoED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.listaObjetoLiberacao = New SELTETOR.CdvPessoaSoapWS.listaObjetoLiberacao()
            inValue.objetoLiberacaoED = objetoLiberacaoED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.listaObjetoLiberacaoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).listaObjetoLiberacao(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Same-named overload taking the alteraExigenciaCertidao request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function alteraExigenciaCertidao(ByVal request As SELTETOR.CdvPessoaSoapWS.alteraExigenciaCertidao) As SELTETOR.CdvPessoaSoapWS.alteraExigenciaCertidaoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.alteraExigenciaCertidao
            Return MyBase.Channel.alteraExigenciaCertidao(request)
        End Function
        
        ''' <summary>
        ''' Array-plus-Date shape shared with alteraDataLimiteLegado, with request members
        ''' listaPessoas and dataExigeCertidao.
        ''' </summary>
        Public Function alteraExigenciaCertidao(ByVal listaPessoas() As SELTETOR.CdvPessoaSoapWS.pessoaED, ByVal dataExigeCertidao As Date) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.alteraExigenciaCertidao = New SELTETOR.CdvPessoaSoapWS.alteraExigenciaCertidao()
            inValue.listaPessoas = listaPessoas
            inValue.dataExigeCertidao = dataExigeCertidao
            Dim retVal As SELTETOR.CdvPessoaSoapWS.alteraExigenciaCertidaoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).alteraExigenciaCertidao(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the ativa request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_ativa(ByVal request As SELTETOR.CdvPessoaSoapWS.ativa) As SELTETOR.CdvPessoaSoapWS.ativaResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.ativa
            Return MyBase.Channel.ativa(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole pessoaED array in one message and returns the pessoaED array from the
        ''' response, which need not match the input in length or order.
        ''' </summary>
        Public Function ativa(ByVal listPessoaED() As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.ativa = New SELTETOR.CdvPessoaSoapWS.ativa()
            inValue.listPessoaED = listPessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.ativaResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).ativa(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the inativa request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_inativa(ByVal request As SELTETOR.CdvPessoaSoapWS.inativa) As SELTETOR.CdvPessoaSoapWS.inativaResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.inativa
            Return MyBase.Channel.inativa(request)
        End Function
        
        ''' <summary>
        ''' Same array-in, array-out shape as ativa, but through the inativa operation.
        ''' </summary>
        Public Function inativa(ByVal listPessoaED() As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.inativa = New SELTETOR.CdvPessoaSoapWS.inativa()
            inValue.listPessoaED = listPessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.inativaResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).inativa(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards listaFornecedores to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_listaFornecedores(ByVal request As SELTETOR.CdvPessoaSoapWS.listaFornecedores) As SELTETOR.CdvPessoaSoapWS.listaFornecedoresResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.listaFornecedores
            Return MyBase.Channel.listaFornecedores(request)
        End Function
        
        ''' <summary>
        ''' Wraps the pessoaED and returns the array from listaFornecedoresResponse.
        ''' </summary>
        Public Function listaFornecedores(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.listaFornecedores = New SELTETOR.CdvPessoaSoapWS.listaFornecedores()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.listaFornecedoresResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).listaFornecedores(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards inativaTipoPermissao to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_inativaTipoPermissao(ByVal request As SELTETOR.CdvPessoaSoapWS.inativaTipoPermissao) As SELTETOR.CdvPessoaSoapWS.inativaTipoPermissaoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.inativaTipoPermissao
            Return MyBase.Channel.inativaTipoPermissao(request)
        End Function
        
        ''' <summary>
        ''' Takes the same tipoLiberacaoED type used by listaTipoLiberacao and incluiTipoLiberacao,
        ''' and returns a Boolean.
        ''' </summary>
        Public Function inativaTipoPermissao(ByVal tipoLiberacaoED As SELTETOR.CdvPessoaSoapWS.tipoLiberacaoED) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.inativaTipoPermissao = New SELTETOR.CdvPessoaSoapWS.inativaTipoPermissao()
            inValue.tipoLiberacaoED = tipoLiberacaoED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.inativaTipoPermissaoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).inativaTipoPermissao(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards pesquisaFornecedor to the channel. The response is deserialized into the
        ''' pesquisaFornecedorResponse class at the top of this file.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_pesquisaFornecedor(ByVal request As SELTETOR.CdvPessoaSoapWS.pesquisaFornecedor) As SELTETOR.CdvPessoaSoapWS.pesquisaFornecedorResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.pesquisaFornecedor
            Return MyBase.Channel.pesquisaFornecedor(request)
        End Function
        
        ''' <summary>
        ''' Returns the array held in pesquisaFornecedorResponse.[return].
        ''' </summary>
        Public Function pesquisaFornecedor(ByVal pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED) As SELTETOR.CdvPessoaSoapWS.pessoaED()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.pesquisaFornecedor = New SELTETOR.CdvPessoaSoapWS.pesquisaFornecedor()
            inValue.pessoaED = pessoaED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.pesquisaFornecedorResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).pesquisaFornecedor(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards listaLiberacaoManualCredenciado to the channel. Its response type is the second
        ''' message class at the top of this file.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_listaLiberacaoManualCredenciado(ByVal request As SELTETOR.CdvPessoaSoapWS.listaLiberacaoManualCredenciado) As SELTETOR.CdvPessoaSoapWS.listaLiberacaoManualCredenciadoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.listaLiberacaoManualCredenciado
            Return MyBase.Channel.listaLiberacaoManualCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Here codCredenciado is a String, whereas consultaLiberacaoCredenciado takes a Long. The
        ''' result is an array of liberacaoManualVO, where that method returns just one.
        ''' </summary>
        Public Function listaLiberacaoManualCredenciado(ByVal codCredenciado As String) As SELTETOR.CdvPessoaSoapWS.liberacaoManualVO()
            Dim inValue As SELTETOR.CdvPessoaSoapWS.listaLiberacaoManualCredenciado = New SELTETOR.CdvPessoaSoapWS.listaLiberacaoManualCredenciado()
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvPessoaSoapWS.listaLiberacaoManualCredenciadoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).listaLiberacaoManualCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards incluiTipoLiberacao to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvPessoaSoapWS_PessoaSoap_incluiTipoLiberacao(ByVal request As SELTETOR.CdvPessoaSoapWS.incluiTipoLiberacao) As SELTETOR.CdvPessoaSoapWS.incluiTipoLiberacaoResponse Implements SELTETOR.CdvPessoaSoapWS.PessoaSoap.incluiTipoLiberacao
            Return MyBase.Channel.incluiTipoLiberacao(request)
        End Function
        
        ''' <summary>
        ''' Wraps the tipoLiberacaoED into an incluiTipoLiberacao request.
        ''' </summary>
        Public Function incluiTipoLiberacao(ByVal tipoLiberacaoED As SELTETOR.CdvPessoaSoapWS.tipoLiberacaoED) As Boolean
            Dim inValue As SELTETOR.CdvPessoaSoapWS.incluiTipoLiberacao = New SELTETOR.CdvPessoaSoapWS.incluiTipoLiberacao()
            inValue.tipoLiberacaoED = tipoLiberacaoED
            Dim retVal As SELTETOR.CdvPessoaSoapWS.incluiTipoLiberacaoResponse = CType(Me,SELTETOR.CdvPessoaSoapWS.PessoaSoap).incluiTipoLiberacao(inValue)
            ' Returns the response's Boolean directly.
            Return retVal.[return]
        End Function
    End Class
End Namespace
