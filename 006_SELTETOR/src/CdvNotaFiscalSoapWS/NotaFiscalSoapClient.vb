' Exposes the operations of a remote SOAP service for nota fiscal records, their items, attached
' documents, evaluations and reports as ordinary synchronous method calls. Each operation comes as
' a pair of members. One implements the NotaFiscalSoap contract and hands a request wrapper
' straight to the WCF channel. The other builds that wrapper from plain arguments, calls the first
' through the interface, and unwraps the response's [return] field, or discards the response for
' operations with no result. The only state the calls share is the channel and communication state
' that ClientBase holds, which the chosen constructor sets up from configuration or from an
' explicit binding and address.
Namespace CdvNotaFiscalSoapWS

    ''' <summary>
    ''' Typed client for the NotaFiscalSoap contract. DebuggerStepThrough makes the debugger step
    ''' over these members, so to inspect a call's data, break in the calling code instead. Every
    ''' call blocks the calling thread until a reply arrives or the binding's timeout expires.
    ''' Nothing here catches exceptions, so SOAP faults, communication errors and timeouts from the
    ''' channel reach the caller unchanged. Once a communication failure puts ClientBase into the
    ''' Faulted state, that instance cannot send further calls and a new client has to be built.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class NotaFiscalSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap)
        Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap

        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application's configuration file.
        ''' ClientBase throws if no such endpoint exists, or if more than one exists without a name
        ''' being given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the configured endpoint whose name attribute equals endpointConfigurationName,
        ''' which matters when the configuration holds several endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and behaviors from the named configured endpoint but sends to
        ''' remoteAddress instead of the configured address. The string is turned into an
        ''' EndpointAddress, so it must be an absolute URI or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, except that the address arrives as a ready EndpointAddress,
        ''' which can also carry identity and headers that a bare URI string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint entirely in code, without reading the configuration file. Timeouts,
        ''' security and message size limits therefore come only from the binding object passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Contract implementation of excluiNotaCompra. It passes the request wrapper unchanged to
        ''' the channel, which serializes it into a SOAP message, sends it, and deserializes the
        ''' reply into the response wrapper. The EditorBrowsable Advanced setting lets editors hide
        ''' this raw form, so callers see the argument-based method below. Every later operation in
        ''' the class follows this same pairing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_excluiNotaCompra(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaCompra) As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaCompraResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.excluiNotaCompra
            ' MyBase.Channel is the proxy ClientBase created for the contract. If the client was
            ' not opened explicitly, the first call through it opens the channel.
            Return MyBase.Channel.excluiNotaCompra(request)
        End Function

        ''' <summary>
        ''' Wraps notaFiscalED in a new excluiNotaCompra request and sends it. The operation's
        ''' response carries no value that this method passes on, so success means only that no
        ''' exception was raised.
        ''' </summary>
        Public Overloads Sub excluiNotaCompra(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaCompra = New SELTETOR.CdvNotaFiscalSoapWS.excluiNotaCompra()
            inValue.notaFiscalED = notaFiscalED
            ' The call goes through the NotaFiscalSoap interface, so it reaches the contract
            ' implementation above even though that function's own name differs from the operation
            ' name.
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaCompraResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).excluiNotaCompra(inValue)
        End Sub

        ''' <summary>
        ''' Contract implementation of listaPlacaChassisNotaFiscal, forwarding the request wrapper
        ''' to the channel as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_listaPlacaChassisNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaChassisNotaFiscal) As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaChassisNotaFiscalResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaPlacaChassisNotaFiscal
            Return MyBase.Channel.listaPlacaChassisNotaFiscal(request)
        End Function

        ''' <summary>
        ''' Sends only nroIntNotaFiscal and returns the notaFiscalItemPlacaChassiVO array found in
        ''' the response.
        ''' </summary>
        Public Function listaPlacaChassisNotaFiscal(ByVal nroIntNotaFiscal As Long) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemPlacaChassiVO()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaChassisNotaFiscal = New SELTETOR.CdvNotaFiscalSoapWS.listaPlacaChassisNotaFiscal()
            inValue.nroIntNotaFiscal = nroIntNotaFiscal
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaChassisNotaFiscalResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaPlacaChassisNotaFiscal(inValue)
            ' The square brackets escape the Visual Basic keyword Return so it can serve as the
            ' response field's name. The value is returned without any check, so a Nothing from
            ' deserialization reaches the caller unchanged.
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of excluiNotaRetorno, a straight hand-off to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_excluiNotaRetorno(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaRetorno) As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaRetornoResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.excluiNotaRetorno
            Return MyBase.Channel.excluiNotaRetorno(request)
        End Function

        ''' <summary>
        ''' Same shape as excluiNotaCompra but sent as the excluiNotaRetorno operation. Both take a
        ''' notaFiscalED and return nothing, so the compiler will not catch a call to the wrong one.
        ''' </summary>
        Public Overloads Sub excluiNotaRetorno(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaRetorno = New SELTETOR.CdvNotaFiscalSoapWS.excluiNotaRetorno()
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaRetornoResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).excluiNotaRetorno(inValue)
        End Sub

        ''' <summary>
        ''' This implementation shares its name with the parameterless public listarAvaliadores
        ''' below. Visual Basic tells the two apart by their parameter lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function listarAvaliadores(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listarAvaliadores) As SELTETOR.CdvNotaFiscalSoapWS.listarAvaliadoresResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listarAvaliadores
            Return MyBase.Channel.listarAvaliadores(request)
        End Function

        ''' <summary>
        ''' The operation takes no arguments, so an empty request wrapper is sent. The
        ''' organizacaoMatriculaVO array from the response is returned as received.
        ''' </summary>
        Public Function listarAvaliadores() As SELTETOR.CdvNotaFiscalSoapWS.organizacaoMatriculaVO()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listarAvaliadores = New SELTETOR.CdvNotaFiscalSoapWS.listarAvaliadores()
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listarAvaliadoresResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listarAvaliadores(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of consultaNotaFiscalItem, forwarding the wrapped item query to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_consultaNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaFiscalItem) As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaFiscalItemResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.consultaNotaFiscalItem
            Return MyBase.Channel.consultaNotaFiscalItem(request)
        End Function

        ''' <summary>
        ''' Sends a notaFiscalItemED as the query and returns the notaFiscalItemED that the service
        ''' replies with. This method does not write anything back into the argument, so callers
        ''' read the result only from the return value.
        ''' </summary>
        Public Function consultaNotaFiscalItem(ByVal notaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaFiscalItem = New SELTETOR.CdvNotaFiscalSoapWS.consultaNotaFiscalItem()
            inValue.notaFiscalItemED = notaFiscalItemED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaFiscalItemResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).consultaNotaFiscalItem(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of exigirDocumentoOrigem, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_exigirDocumentoOrigem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.exigirDocumentoOrigem) As SELTETOR.CdvNotaFiscalSoapWS.exigirDocumentoOrigemResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.exigirDocumentoOrigem
            Return MyBase.Channel.exigirDocumentoOrigem(request)
        End Function

        ''' <summary>
        ''' Sends nroIntNf and returns the service's Boolean answer. A transport or service error
        ''' surfaces as an exception, never as False.
        ''' </summary>
        Public Function exigirDocumentoOrigem(ByVal nroIntNf As Long) As Boolean
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.exigirDocumentoOrigem = New SELTETOR.CdvNotaFiscalSoapWS.exigirDocumentoOrigem()
            inValue.nroIntNf = nroIntNf
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.exigirDocumentoOrigemResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).exigirDocumentoOrigem(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the two-argument associarDocumento Sub below, told
        ''' apart by its single request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function associarDocumento(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.associarDocumento) As SELTETOR.CdvNotaFiscalSoapWS.associarDocumentoResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.associarDocumento
            Return MyBase.Channel.associarDocumento(request)
        End Function

        ''' <summary>
        ''' Sends nroIntVpd and nroIntNf together in one request. Both are Long, so swapping the
        ''' arguments still compiles; the order of the parameters decides which field each value
        ''' fills.
        ''' </summary>
        Public Sub associarDocumento(ByVal nroIntVpd As Long, ByVal nroIntNf As Long)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.associarDocumento = New SELTETOR.CdvNotaFiscalSoapWS.associarDocumento()
            inValue.nroIntVpd = nroIntVpd
            inValue.nroIntNf = nroIntNf
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.associarDocumentoResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).associarDocumento(inValue)
        End Sub

        ''' <summary>
        ''' Contract implementation of consultaXmlNFe, forwarding the wrapped key.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_consultaXmlNFe(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFe) As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFeResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.consultaXmlNFe
            Return MyBase.Channel.consultaXmlNFe(request)
        End Function

        ''' <summary>
        ''' Sends chave exactly as given, with no trimming or format check on the client side, and
        ''' returns the String from the response.
        ''' </summary>
        Public Function consultaXmlNFe(ByVal chave As String) As String
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFe = New SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFe()
            inValue.chave = chave
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFeResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).consultaXmlNFe(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of consultaXmlNFCe, forwarding the wrapped key.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_consultaXmlNFCe(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFCe) As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFCeResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.consultaXmlNFCe
            Return MyBase.Channel.consultaXmlNFCe(request)
        End Function

        ''' <summary>
        ''' Identical in shape to consultaXmlNFe, taking and returning a String, but it calls the
        ''' separate consultaXmlNFCe operation. Picking the wrong one of the two is not caught at
        ''' compile time.
        ''' </summary>
        Public Function consultaXmlNFCe(ByVal chave As String) As String
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFCe = New SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFCe()
            inValue.chave = chave
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.consultaXmlNFCeResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).consultaXmlNFCe(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of finalizaNotaRetorno, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_finalizaNotaRetorno(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.finalizaNotaRetorno) As SELTETOR.CdvNotaFiscalSoapWS.finalizaNotaRetornoResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.finalizaNotaRetorno
            Return MyBase.Channel.finalizaNotaRetorno(request)
        End Function

        ''' <summary>
        ''' Wraps notaFiscalED and sends it as finalizaNotaRetorno. Nothing is returned, so any
        ''' outcome the service reports beyond an exception is not visible here.
        ''' </summary>
        Public Overloads Sub finalizaNotaRetorno(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.finalizaNotaRetorno = New SELTETOR.CdvNotaFiscalSoapWS.finalizaNotaRetorno()
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.finalizaNotaRetornoResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).finalizaNotaRetorno(inValue)
        End Sub

        ''' <summary>
        ''' Implementation sharing its name with the three-argument quantidadeAnexos Function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function quantidadeAnexos(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.quantidadeAnexos) As SELTETOR.CdvNotaFiscalSoapWS.quantidadeAnexosResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.quantidadeAnexos
            Return MyBase.Channel.quantidadeAnexos(request)
        End Function

        ''' <summary>
        ''' Sends nroIntNotaFiscal, txtPlaca and txtChassi in one request and returns the Integer
        ''' count from the response. The two strings are passed as given, including Nothing or empty
        ''' values.
        ''' </summary>
        Public Function quantidadeAnexos(ByVal nroIntNotaFiscal As Long, ByVal txtPlaca As String, ByVal txtChassi As String) As Integer
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.quantidadeAnexos = New SELTETOR.CdvNotaFiscalSoapWS.quantidadeAnexos()
            inValue.nroIntNotaFiscal = nroIntNotaFiscal
            inValue.txtPlaca = txtPlaca
            inValue.txtChassi = txtChassi
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.quantidadeAnexosResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).quantidadeAnexos(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of listaDocumentos, forwarding the wrapped number.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_listaDocumentos(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaDocumentos) As SELTETOR.CdvNotaFiscalSoapWS.listaDocumentosResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaDocumentos
            Return MyBase.Channel.listaDocumentos(request)
        End Function

        ''' <summary>
        ''' Sends nroIntNotaFiscal and returns the documentoOrigemVO array from the response
        ''' unchanged.
        ''' </summary>
        Public Function listaDocumentos(ByVal nroIntNotaFiscal As Long) As SELTETOR.CdvNotaFiscalSoapWS.documentoOrigemVO()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaDocumentos = New SELTETOR.CdvNotaFiscalSoapWS.listaDocumentos()
            inValue.nroIntNotaFiscal = nroIntNotaFiscal
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaDocumentosResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaDocumentos(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of listaPlacaControladoPendente, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_listaPlacaControladoPendente(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaControladoPendente) As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaControladoPendenteResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaPlacaControladoPendente
            Return MyBase.Channel.listaPlacaControladoPendente(request)
        End Function

        ''' <summary>
        ''' Sends codCredenciado and returns the String array from the response.
        ''' listaCredenciadoControladoPendente further down has the same signature and calls a
        ''' different operation.
        ''' </summary>
        Public Function listaPlacaControladoPendente(ByVal codCredenciado As String) As String()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaControladoPendente = New SELTETOR.CdvNotaFiscalSoapWS.listaPlacaControladoPendente()
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaPlacaControladoPendenteResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaPlacaControladoPendente(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of gerarRelatorioApoioComponente, forwarding the wrapped filter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_gerarRelatorioApoioComponente(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioComponente) As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioComponenteResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.gerarRelatorioApoioComponente
            Return MyBase.Channel.gerarRelatorioApoioComponente(request)
        End Function

        ''' <summary>
        ''' Despite its name, notaFiscalItemList is a single relatorioApoioVO, not a list. It fills
        ''' the request's field of the same name, and the method returns an array of
        ''' relatorioApoioVO.
        ''' </summary>
        Public Function gerarRelatorioApoioComponente(ByVal notaFiscalItemList As SELTETOR.CdvNotaFiscalSoapWS.relatorioApoioVO) As SELTETOR.CdvNotaFiscalSoapWS.relatorioApoioVO()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioComponente = New SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioComponente()
            inValue.notaFiscalItemList = notaFiscalItemList
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioComponenteResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).gerarRelatorioApoioComponente(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of listaRelatorioSucatasEstrangeiras, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_listaRelatorioSucatasEstrangeiras(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaRelatorioSucatasEstrangeiras) As SELTETOR.CdvNotaFiscalSoapWS.listaRelatorioSucatasEstrangeirasResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaRelatorioSucatasEstrangeiras
            Return MyBase.Channel.listaRelatorioSucatasEstrangeiras(request)
        End Function

        ''' <summary>
        ''' Sends the pesquisaRelSucatasEstrangeirasVO search object and returns the
        ''' relatorioSucatasEstrangeirasVO array from the response.
        ''' </summary>
        Public Function listaRelatorioSucatasEstrangeiras(ByVal pesquisa As SELTETOR.CdvNotaFiscalSoapWS.pesquisaRelSucatasEstrangeirasVO) As SELTETOR.CdvNotaFiscalSoapWS.relatorioSucatasEstrangeirasVO()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaRelatorioSucatasEstrangeiras = New SELTETOR.CdvNotaFiscalSoapWS.listaRelatorioSucatasEstrangeiras()
            inValue.pesquisa = pesquisa
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaRelatorioSucatasEstrangeirasResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaRelatorioSucatasEstrangeiras(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the two-argument pesquisaNotaFiscal Function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function pesquisaNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.pesquisaNotaFiscal) As SELTETOR.CdvNotaFiscalSoapWS.pesquisaNotaFiscalResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.pesquisaNotaFiscal
            Return MyBase.Channel.pesquisaNotaFiscal(request)
        End Function

        ''' <summary>
        ''' Sends estoqueED and notaFiscalPesqED together in one request. The reply is a single
        ''' pesquisaNotaFiscalVO rather than an array, so any result rows arrive inside that one
        ''' object.
        ''' </summary>
        Public Function pesquisaNotaFiscal(ByVal estoqueED As SELTETOR.CdvNotaFiscalSoapWS.estoqueED, ByVal notaFiscalPesqED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalPesqED) As SELTETOR.CdvNotaFiscalSoapWS.pesquisaNotaFiscalVO
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.pesquisaNotaFiscal = New SELTETOR.CdvNotaFiscalSoapWS.pesquisaNotaFiscal()
            inValue.estoqueED = estoqueED
            inValue.notaFiscalPesqED = notaFiscalPesqED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.pesquisaNotaFiscalResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).pesquisaNotaFiscal(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of finalizar, forwarding the wrapped record.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_finalizar(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.finalizar) As SELTETOR.CdvNotaFiscalSoapWS.finalizarResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.finalizar
            Return MyBase.Channel.finalizar(request)
        End Function

        ''' <summary>
        ''' Wraps notaFiscalED and sends it as the finalizar operation. This is distinct from
        ''' finalizaNotaRetorno even though both take the same argument type.
        ''' </summary>
        Public Overloads Sub finalizar(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.finalizar = New SELTETOR.CdvNotaFiscalSoapWS.finalizar()
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.finalizarResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).finalizar(inValue)
        End Sub

        ''' <summary>
        ''' Implementation sharing its name with the five-argument avaliarEstrangeiro Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function avaliarEstrangeiro(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.avaliarEstrangeiro) As SELTETOR.CdvNotaFiscalSoapWS.avaliarEstrangeiroResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.avaliarEstrangeiro
            Return MyBase.Channel.avaliarEstrangeiro(request)
        End Function

        ''' <summary>
        ''' Fills five request fields in one message. indAprovado travels as a String rather than a
        ''' Boolean, so the service decides which values it accepts. enviarEmail is a separate
        ''' Boolean flag sent alongside it.
        ''' </summary>
        Public Sub avaliarEstrangeiro(ByVal nroIntNotaFiscal As Long, ByVal nroIntNotaFiscalItem As Long, ByVal indAprovado As String, ByVal txtObservacao As String, ByVal enviarEmail As Boolean)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.avaliarEstrangeiro = New SELTETOR.CdvNotaFiscalSoapWS.avaliarEstrangeiro()
            inValue.nroIntNotaFiscal = nroIntNotaFiscal
            inValue.nroIntNotaFiscalItem = nroIntNotaFiscalItem
            inValue.indAprovado = indAprovado
            inValue.txtObservacao = txtObservacao
            inValue.enviarEmail = enviarEmail
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.avaliarEstrangeiroResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).avaliarEstrangeiro(inValue)
        End Sub

        ''' <summary>
        ''' Contract implementation of consultaAvaliacao, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_consultaAvaliacao(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaAvaliacao) As SELTETOR.CdvNotaFiscalSoapWS.consultaAvaliacaoResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.consultaAvaliacao
            Return MyBase.Channel.consultaAvaliacao(request)
        End Function

        ''' <summary>
        ''' Sends nroIntNotaFiscal and returns the single documentoOrigemAvaliacaoVO from the
        ''' response.
        ''' </summary>
        Public Function consultaAvaliacao(ByVal nroIntNotaFiscal As Long) As SELTETOR.CdvNotaFiscalSoapWS.documentoOrigemAvaliacaoVO
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.consultaAvaliacao = New SELTETOR.CdvNotaFiscalSoapWS.consultaAvaliacao()
            inValue.nroIntNotaFiscal = nroIntNotaFiscal
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.consultaAvaliacaoResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).consultaAvaliacao(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of lista, forwarding the wrapped search filter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_lista(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.lista) As SELTETOR.CdvNotaFiscalSoapWS.listaResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' Sends the notaFiscalPesqED filter and returns the notaFiscalED array from the response.
        ''' The same filter type also appears as the second argument of pesquisaNotaFiscal.
        ''' </summary>
        Public Function lista(ByVal notaFiscalPesqED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalPesqED) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.lista = New SELTETOR.CdvNotaFiscalSoapWS.lista()
            inValue.notaFiscalPesqED = notaFiscalPesqED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).lista(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of altera, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_altera(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.altera) As SELTETOR.CdvNotaFiscalSoapWS.alteraResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.altera
            Return MyBase.Channel.altera(request)
        End Function

        ''' <summary>
        ''' Sends notaFiscalED and returns the notaFiscalED from the response. That returned object,
        ''' not the argument, holds whatever the service sends back.
        ''' </summary>
        Public Function altera(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.altera = New SELTETOR.CdvNotaFiscalSoapWS.altera()
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.alteraResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).altera(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of excluiNotaSaida, forwarding the wrapped record.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_excluiNotaSaida(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaSaida) As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaSaidaResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.excluiNotaSaida
            Return MyBase.Channel.excluiNotaSaida(request)
        End Function

        ''' <summary>
        ''' Third delete variant taking a notaFiscalED, alongside excluiNotaCompra and
        ''' excluiNotaRetorno. Each sends a different operation, so the caller's choice of method
        ''' decides which one the service runs.
        ''' </summary>
        Public Overloads Sub excluiNotaSaida(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaSaida = New SELTETOR.CdvNotaFiscalSoapWS.excluiNotaSaida()
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.excluiNotaSaidaResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).excluiNotaSaida(inValue)
        End Sub

        ''' <summary>
        ''' Contract implementation of listaNotasAnexosReprovados, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_listaNotasAnexosReprovados(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaNotasAnexosReprovados) As SELTETOR.CdvNotaFiscalSoapWS.listaNotasAnexosReprovadosResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaNotasAnexosReprovados
            Return MyBase.Channel.listaNotasAnexosReprovados(request)
        End Function

        ''' <summary>
        ''' Sends codCredenciado and returns the notaFiscalED array from the response without
        ''' checking it.
        ''' </summary>
        Public Function listaNotasAnexosReprovados(ByVal codCredenciado As String) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaNotasAnexosReprovados = New SELTETOR.CdvNotaFiscalSoapWS.listaNotasAnexosReprovados()
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaNotasAnexosReprovadosResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaNotasAnexosReprovados(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the five-argument adicionaDocumento Function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function adicionaDocumento(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.adicionaDocumento) As SELTETOR.CdvNotaFiscalSoapWS.adicionaDocumentoResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.adicionaDocumento
            Return MyBase.Channel.adicionaDocumento(request)
        End Function

        ''' <summary>
        ''' The file content travels as one Base64 string inside a single SOAP message. Its encoded
        ''' size therefore counts against the binding's maximum received message size and reader
        ''' quotas on both ends. The Long from the response is returned to the caller.
        ''' </summary>
        Public Function adicionaDocumento(ByVal conteudoBase64 As String, ByVal nomeArquivo As String, ByVal observacao As String, ByVal nroIntNfItem As Long, ByVal tipoOrigem As Long) As Long
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.adicionaDocumento = New SELTETOR.CdvNotaFiscalSoapWS.adicionaDocumento()
            inValue.conteudoBase64 = conteudoBase64
            inValue.nomeArquivo = nomeArquivo
            inValue.observacao = observacao
            inValue.nroIntNfItem = nroIntNfItem
            inValue.tipoOrigem = tipoOrigem
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.adicionaDocumentoResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).adicionaDocumento(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of listaNotaFiscalItem, forwarding the wrapped item filter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_listaNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaNotaFiscalItem) As SELTETOR.CdvNotaFiscalSoapWS.listaNotaFiscalItemResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaNotaFiscalItem
            Return MyBase.Channel.listaNotaFiscalItem(request)
        End Function

        ''' <summary>
        ''' Uses a notaFiscalItemED as the query, the same type that consultaNotaFiscalItem takes.
        ''' Where that operation returns one item, this one returns an array.
        ''' </summary>
        Public Function listaNotaFiscalItem(ByVal notaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaNotaFiscalItem = New SELTETOR.CdvNotaFiscalSoapWS.listaNotaFiscalItem()
            inValue.notaFiscalItemED = notaFiscalItemED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaNotaFiscalItemResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaNotaFiscalItem(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of consulta, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_consulta(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consulta) As SELTETOR.CdvNotaFiscalSoapWS.consultaResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function

        ''' <summary>
        ''' Sends notaFiscalED as the query and returns one notaFiscalED from the response.
        ''' </summary>
        Public Function consulta(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.consulta = New SELTETOR.CdvNotaFiscalSoapWS.consulta()
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.consultaResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).consulta(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of consultaNotaEstoqueEntrada, forwarding the wrapped record.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_consultaNotaEstoqueEntrada(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaEstoqueEntrada) As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaEstoqueEntradaResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.consultaNotaEstoqueEntrada
            Return MyBase.Channel.consultaNotaEstoqueEntrada(request)
        End Function

        ''' <summary>
        ''' Takes the same argument type as consulta but returns an array of notaFiscalED rather
        ''' than a single record.
        ''' </summary>
        Public Function consultaNotaEstoqueEntrada(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaEstoqueEntrada = New SELTETOR.CdvNotaFiscalSoapWS.consultaNotaEstoqueEntrada()
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.consultaNotaEstoqueEntradaResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).consultaNotaEstoqueEntrada(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the four-argument avaliarNotaFiscal Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function avaliarNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.avaliarNotaFiscal) As SELTETOR.CdvNotaFiscalSoapWS.avaliarNotaFiscalResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.avaliarNotaFiscal
            Return MyBase.Channel.avaliarNotaFiscal(request)
        End Function

        ''' <summary>
        ''' Sends nroIntNotaFiscal, indAprovado, txtObservacao and enviarEmail. Its signature
        ''' matches avaliarSucata exactly, so only the method name picks the operation.
        ''' </summary>
        Public Sub avaliarNotaFiscal(ByVal nroIntNotaFiscal As Long, ByVal indAprovado As String, ByVal txtObservacao As String, ByVal enviarEmail As Boolean)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.avaliarNotaFiscal = New SELTETOR.CdvNotaFiscalSoapWS.avaliarNotaFiscal()
            inValue.nroIntNotaFiscal = nroIntNotaFiscal
            inValue.indAprovado = indAprovado
            inValue.txtObservacao = txtObservacao
            inValue.enviarEmail = enviarEmail
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.avaliarNotaFiscalResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).avaliarNotaFiscal(inValue)
        End Sub

        ''' <summary>
        ''' Implementation sharing its name with the four-argument avaliarSucata Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function avaliarSucata(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.avaliarSucata) As SELTETOR.CdvNotaFiscalSoapWS.avaliarSucataResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.avaliarSucata
            Return MyBase.Channel.avaliarSucata(request)
        End Function

        ''' <summary>
        ''' Fills the same four fields as avaliarNotaFiscal but sends the avaliarSucata operation.
        ''' Like the other Subs, it returns nothing.
        ''' </summary>
        Public Sub avaliarSucata(ByVal nroIntNotaFiscal As Long, ByVal indAprovado As String, ByVal txtObservacao As String, ByVal enviarEmail As Boolean)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.avaliarSucata = New SELTETOR.CdvNotaFiscalSoapWS.avaliarSucata()
            inValue.nroIntNotaFiscal = nroIntNotaFiscal
            inValue.indAprovado = indAprovado
            inValue.txtObservacao = txtObservacao
            inValue.enviarEmail = enviarEmail
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.avaliarSucataResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).avaliarSucata(inValue)
        End Sub

        ''' <summary>
        ''' Contract implementation of excluiItemNF, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_excluiItemNF(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluiItemNF) As SELTETOR.CdvNotaFiscalSoapWS.excluiItemNFResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.excluiItemNF
            Return MyBase.Channel.excluiItemNF(request)
        End Function

        ''' <summary>
        ''' Wraps the notaFiscalItemED and sends it for deletion. No result comes back, so success
        ''' is known only by the absence of an exception.
        ''' </summary>
        Public Overloads Sub excluiItemNF(ByVal notaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.excluiItemNF = New SELTETOR.CdvNotaFiscalSoapWS.excluiItemNF()
            inValue.notaFiscalItemED = notaFiscalItemED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.excluiItemNFResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).excluiItemNF(inValue)
        End Sub

        ''' <summary>
        ''' Contract implementation of gerarRelatorioApoioSucata, forwarding the wrapped filter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_gerarRelatorioApoioSucata(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioSucata) As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioSucataResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.gerarRelatorioApoioSucata
            Return MyBase.Channel.gerarRelatorioApoioSucata(request)
        End Function

        ''' <summary>
        ''' Takes and returns the same types as gerarRelatorioApoioComponente. The argument fills
        ''' the request's relatorioApoioED field.
        ''' </summary>
        Public Function gerarRelatorioApoioSucata(ByVal relatorioApoioED As SELTETOR.CdvNotaFiscalSoapWS.relatorioApoioVO) As SELTETOR.CdvNotaFiscalSoapWS.relatorioApoioVO()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioSucata = New SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioSucata()
            inValue.relatorioApoioED = relatorioApoioED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.gerarRelatorioApoioSucataResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).gerarRelatorioApoioSucata(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of listaCredenciadoControladoPendente, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_listaCredenciadoControladoPendente(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaCredenciadoControladoPendente) As SELTETOR.CdvNotaFiscalSoapWS.listaCredenciadoControladoPendenteResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaCredenciadoControladoPendente
            Return MyBase.Channel.listaCredenciadoControladoPendente(request)
        End Function

        ''' <summary>
        ''' Sends codCredenciado and returns the String array from the response. It shares its
        ''' signature with listaPlacaControladoPendente, so the two cannot be told apart at compile
        ''' time.
        ''' </summary>
        Public Function listaCredenciadoControladoPendente(ByVal codCredenciado As String) As String()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaCredenciadoControladoPendente = New SELTETOR.CdvNotaFiscalSoapWS.listaCredenciadoControladoPendente()
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaCredenciadoControladoPendenteResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaCredenciadoControladoPendente(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of verificaSeCnpjConsultadoExiste, forwarding the wrapped value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_verificaSeCnpjConsultadoExiste(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.verificaSeCnpjConsultadoExiste) As SELTETOR.CdvNotaFiscalSoapWS.verificaSeCnpjConsultadoExisteResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.verificaSeCnpjConsultadoExiste
            Return MyBase.Channel.verificaSeCnpjConsultadoExiste(request)
        End Function

        ''' <summary>
        ''' Sends cnpj exactly as given, with no formatting or validation here, and returns the
        ''' Boolean from the response.
        ''' </summary>
        Public Function verificaSeCnpjConsultadoExiste(ByVal cnpj As String) As Boolean
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.verificaSeCnpjConsultadoExiste = New SELTETOR.CdvNotaFiscalSoapWS.verificaSeCnpjConsultadoExiste()
            inValue.cnpj = cnpj
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.verificaSeCnpjConsultadoExisteResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).verificaSeCnpjConsultadoExiste(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the two-argument inclui Function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function inclui(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.inclui) As SELTETOR.CdvNotaFiscalSoapWS.incluiResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function

        ''' <summary>
        ''' Sends notaFiscalED together with nroIntVpd and returns the notaFiscalED from the
        ''' response. The caller should take the returned object, not the argument, as the service's
        ''' view of the new record.
        ''' </summary>
        Public Function inclui(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED, ByVal nroIntVpd As Long) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.inclui = New SELTETOR.CdvNotaFiscalSoapWS.inclui()
            inValue.notaFiscalED = notaFiscalED
            inValue.nroIntVpd = nroIntVpd
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.incluiResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).inclui(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the two-argument bloqueioAvaliacao Function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function bloqueioAvaliacao(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.bloqueioAvaliacao) As SELTETOR.CdvNotaFiscalSoapWS.bloqueioAvaliacaoResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.bloqueioAvaliacao
            Return MyBase.Channel.bloqueioAvaliacao(request)
        End Function

        ''' <summary>
        ''' Sends nroIntNotaFiscal and txtChassi and returns the service's Boolean. A call that
        ''' fails raises an exception rather than returning False.
        ''' </summary>
        Public Function bloqueioAvaliacao(ByVal nroIntNotaFiscal As Long, ByVal txtChassi As String) As Boolean
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.bloqueioAvaliacao = New SELTETOR.CdvNotaFiscalSoapWS.bloqueioAvaliacao()
            inValue.nroIntNotaFiscal = nroIntNotaFiscal
            inValue.txtChassi = txtChassi
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.bloqueioAvaliacaoResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).bloqueioAvaliacao(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of alteraNotaFiscalItem, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_alteraNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.alteraNotaFiscalItem) As SELTETOR.CdvNotaFiscalSoapWS.alteraNotaFiscalItemResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.alteraNotaFiscalItem
            Return MyBase.Channel.alteraNotaFiscalItem(request)
        End Function

        ''' <summary>
        ''' Sends the notaFiscalItemED and returns the notaFiscalItemED from the response.
        ''' </summary>
        Public Function alteraNotaFiscalItem(ByVal notaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.alteraNotaFiscalItem = New SELTETOR.CdvNotaFiscalSoapWS.alteraNotaFiscalItem()
            inValue.notaFiscalItemED = notaFiscalItemED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.alteraNotaFiscalItemResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).alteraNotaFiscalItem(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the parameterless listaNFPendenteEstrangeiro below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function listaNFPendenteEstrangeiro(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaNFPendenteEstrangeiro) As SELTETOR.CdvNotaFiscalSoapWS.listaNFPendenteEstrangeiroResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaNFPendenteEstrangeiro
            Return MyBase.Channel.listaNFPendenteEstrangeiro(request)
        End Function

        ''' <summary>
        ''' Like listarAvaliadores, it sends an empty request wrapper. It returns the notaFiscalED
        ''' array from the response as is.
        ''' </summary>
        Public Function listaNFPendenteEstrangeiro() As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaNFPendenteEstrangeiro = New SELTETOR.CdvNotaFiscalSoapWS.listaNFPendenteEstrangeiro()
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaNFPendenteEstrangeiroResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaNFPendenteEstrangeiro(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of incluiNotaFiscalItem, forwarding the wrapped item.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_incluiNotaFiscalItem(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.incluiNotaFiscalItem) As SELTETOR.CdvNotaFiscalSoapWS.incluiNotaFiscalItemResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.incluiNotaFiscalItem
            Return MyBase.Channel.incluiNotaFiscalItem(request)
        End Function

        ''' <summary>
        ''' Sends the new notaFiscalItemED and returns the notaFiscalItemED from the response.
        ''' </summary>
        Public Function incluiNotaFiscalItem(ByVal notaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.incluiNotaFiscalItem = New SELTETOR.CdvNotaFiscalSoapWS.incluiNotaFiscalItem()
            inValue.notaFiscalItemED = notaFiscalItemED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.incluiNotaFiscalItemResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).incluiNotaFiscalItem(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the two-argument listaUltimaNotaCredenciados
        ''' Function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function listaUltimaNotaCredenciados(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.listaUltimaNotaCredenciados) As SELTETOR.CdvNotaFiscalSoapWS.listaUltimaNotaCredenciadosResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.listaUltimaNotaCredenciados
            Return MyBase.Channel.listaUltimaNotaCredenciados(request)
        End Function

        ''' <summary>
        ''' Sends the pesquisaIntegracaoNotasFiscaisVO together with the isPesquisaPeriodo flag in
        ''' one request. The service decides how the flag changes the search, and the
        ''' integracaoNotaFiscalVO array it returns is passed back unchanged.
        ''' </summary>
        Public Function listaUltimaNotaCredenciados(ByVal pesquisa As SELTETOR.CdvNotaFiscalSoapWS.pesquisaIntegracaoNotasFiscaisVO, ByVal isPesquisaPeriodo As Boolean) As SELTETOR.CdvNotaFiscalSoapWS.integracaoNotaFiscalVO()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.listaUltimaNotaCredenciados = New SELTETOR.CdvNotaFiscalSoapWS.listaUltimaNotaCredenciados()
            inValue.pesquisa = pesquisa
            inValue.isPesquisaPeriodo = isPesquisaPeriodo
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.listaUltimaNotaCredenciadosResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).listaUltimaNotaCredenciados(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the two-argument salvarItemNotaFiscal Function
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function salvarItemNotaFiscal(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.salvarItemNotaFiscal) As SELTETOR.CdvNotaFiscalSoapWS.salvarItemNotaFiscalResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.salvarItemNotaFiscal
            Return MyBase.Channel.salvarItemNotaFiscal(request)
        End Function

        ''' <summary>
        ''' Sends one notaFiscalItemED plus the nroIntVpdList array and returns an array of
        ''' notaFiscalItemED. The list goes out exactly as given, so Nothing and an empty array
        ''' reach the serializer as different values.
        ''' </summary>
        Public Function salvarItemNotaFiscal(ByVal notaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED, ByVal nroIntVpdList() As Long) As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED()
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.salvarItemNotaFiscal = New SELTETOR.CdvNotaFiscalSoapWS.salvarItemNotaFiscal()
            inValue.notaFiscalItemED = notaFiscalItemED
            inValue.nroIntVpdList = nroIntVpdList
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.salvarItemNotaFiscalResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).salvarItemNotaFiscal(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation of excluirDocumento, a direct channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_excluirDocumento(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.excluirDocumento) As SELTETOR.CdvNotaFiscalSoapWS.excluirDocumentoResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.excluirDocumento
            Return MyBase.Channel.excluirDocumento(request)
        End Function

        ''' <summary>
        ''' Sends only nroIntVpd for deletion. No result comes back.
        ''' </summary>
        Public Overloads Sub excluirDocumento(ByVal nroIntVpd As Long)
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.excluirDocumento = New SELTETOR.CdvNotaFiscalSoapWS.excluirDocumento()
            inValue.nroIntVpd = nroIntVpd
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.excluirDocumentoResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).excluirDocumento(inValue)
        End Sub

        ''' <summary>
        ''' Contract implementation of verificaChaveNFeVinculada, forwarding the wrapped record.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function CdvNotaFiscalSoapWS_NotaFiscalSoap_verificaChaveNFeVinculada(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.verificaChaveNFeVinculada) As SELTETOR.CdvNotaFiscalSoapWS.verificaChaveNFeVinculadaResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.verificaChaveNFeVinculada
            Return MyBase.Channel.verificaChaveNFeVinculada(request)
        End Function

        ''' <summary>
        ''' Sends a whole notaFiscalED, not just a key string, and returns the service's Boolean.
        ''' </summary>
        Public Function verificaChaveNFeVinculada(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) As Boolean
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.verificaChaveNFeVinculada = New SELTETOR.CdvNotaFiscalSoapWS.verificaChaveNFeVinculada()
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.verificaChaveNFeVinculadaResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).verificaChaveNFeVinculada(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implementation sharing its name with the three-argument abrirDocumento Function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function abrirDocumento(ByVal request As SELTETOR.CdvNotaFiscalSoapWS.abrirDocumento) As SELTETOR.CdvNotaFiscalSoapWS.abrirDocumentoResponse Implements SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap.abrirDocumento
            Return MyBase.Channel.abrirDocumento(request)
        End Function

        ''' <summary>
        ''' Sends nroProcesso as a String and nroIntModulo and nroIntDocProc as Longs, then returns
        ''' the String from the response. The two Long arguments can be swapped without a compile
        ''' error, so the argument order decides which field each value fills.
        ''' </summary>
        Public Function abrirDocumento(ByVal nroProcesso As String, ByVal nroIntModulo As Long, ByVal nroIntDocProc As Long) As String
            Dim inValue As SELTETOR.CdvNotaFiscalSoapWS.abrirDocumento = New SELTETOR.CdvNotaFiscalSoapWS.abrirDocumento()
            inValue.nroProcesso = nroProcesso
            inValue.nroIntModulo = nroIntModulo
            inValue.nroIntDocProc = nroIntDocProc
            Dim retVal As SELTETOR.CdvNotaFiscalSoapWS.abrirDocumentoResponse = CType(Me, SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoap).abrirDocumento(inValue)
            Return retVal.[return]
        End Function
    End Class

End Namespace
