' Turns calls to the remote EstoqueSoap SOAP service into ordinary method calls over WCF. Each
' operation appears twice. A message-form method takes the request wrapper and hands it straight
' to the channel that ClientBase creates. A parameter-form method builds that wrapper from its
' arguments, calls the message form through the EstoqueSoap interface and returns the reply's
' Return field. Callers choose a constructor to set how the endpoint is found, then use the
' parameter-form methods; every call on one instance goes through that instance's single cached
' channel.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' Inheriting ClientBase means the connection follows WCF's lifetime rules: Close the client
    ''' when done, and a client whose channel has faulted cannot be reused but must be aborted and
    ''' replaced. Implementing EstoqueSoap is what lets every parameter-form method reach its
    ''' message form by a cast, whatever name or overload the implementing method carries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EstoqueSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvEstoqueSoapWS.EstoqueSoap)
        Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap
        
        ''' <summary>
        ''' Loads the endpoint for the EstoqueSoap contract from the application configuration; WCF
        ''' throws if that configuration declares no endpoint for the contract, or more than one, so
        ''' this form suits only a single-endpoint setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one named endpoint element from configuration, which is how a caller chooses
        ''' between several endpoints declared for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configuration element but sends to the given
        ''' address string instead of the configured one; the string must parse as an absolute URI
        ''' or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress can also carry an identity and
        ''' headers besides the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint wholly in code, so no configuration section is read; the binding
        ''' must match what the service expects, otherwise the first call fails rather than the
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message form: the channel serializes the request wrapper to SOAP, sends it and blocks
        ''' until the reply is deserialized into the response wrapper. A fresh client opens its
        ''' channel implicitly on the first such call. Transport errors, timeouts and SOAP faults
        ''' come back as exceptions, never as a Nothing result, and a fault or transport error
        ''' leaves the client faulted.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaEstoqueInventario(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueInventario) As SELTETOR.CdvEstoqueSoapWS.listaEstoqueInventarioResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaEstoqueInventario
            Return MyBase.Channel.listaEstoqueInventario(request)
        End Function
        
        ''' <summary>
        ''' Both strings go into a new request wrapper unchanged, Nothing included, and the call
        ''' goes through a cast to EstoqueSoap. The cast makes the same pattern work whether the
        ''' implementing method shares this name, as here, or carries a prefixed name. Return is
        ''' handed back as is, so an empty or absent array in the reply must be checked before
        ''' iterating.
        ''' </summary>
        Public Function listaEstoqueInventario(ByVal codCredenciado As String, ByVal pesquisaPeca As String) As SELTETOR.CdvEstoqueSoapWS.estoqueInventarioVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaEstoqueInventario = New SELTETOR.CdvEstoqueSoapWS.listaEstoqueInventario()
            inValue.codCredenciado = codCredenciado
            inValue.pesquisaPeca = pesquisaPeca
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaEstoqueInventarioResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaEstoqueInventario(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Implemented under a prefixed name so that the parameter-form method below can own the
        ''' plain name; code holding the client type reaches this form through the prefixed name or
        ''' through an EstoqueSoap reference. The EditorBrowsable Advanced attribute keeps it out of
        ''' IntelliSense lists in editors that honour that setting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaPendentesConfirmacao(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaPendentesConfirmacao) As SELTETOR.CdvEstoqueSoapWS.listaPendentesConfirmacaoResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaPendentesConfirmacao
            Return MyBase.Channel.listaPendentesConfirmacao(request)
        End Function
        
        ''' <summary>
        ''' Sends only the credential code; the estoqueReservaVO array comes straight out of Return
        ''' without filtering or null checks.
        ''' </summary>
        Public Function listaPendentesConfirmacao(ByVal codCredenciado As String) As SELTETOR.CdvEstoqueSoapWS.estoqueReservaVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaPendentesConfirmacao = New SELTETOR.CdvEstoqueSoapWS.listaPendentesConfirmacao()
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaPendentesConfirmacaoResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaPendentesConfirmacao(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for desmontaEstoque; like the others it forwards the request
        ''' untouched, so any change to what is sent belongs in the parameter form or the wrapper
        ''' type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_desmontaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.desmontaEstoque) As SELTETOR.CdvEstoqueSoapWS.desmontaEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.desmontaEstoque
            Return MyBase.Channel.desmontaEstoque(request)
        End Function
        
        ''' <summary>
        ''' The estoqueED array is stored in the wrapper by reference, not copied, so it is
        ''' serialized as it stands when the call below runs. A False result is a value the service
        ''' sent back, while a failed call throws instead, so callers need both a check and
        ''' exception handling.
        ''' </summary>
        Public Function desmontaEstoque(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.desmontaEstoque = New SELTETOR.CdvEstoqueSoapWS.desmontaEstoque()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.desmontaEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).desmontaEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Message form for alteraEstoqueRT, reached only through the interface cast in the method
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_alteraEstoqueRT(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRT) As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRTResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.alteraEstoqueRT
            Return MyBase.Channel.alteraEstoqueRT(request)
        End Function
        
        ''' <summary>
        ''' Same request shape as desmontaEstoque and alteraEstoqueRecond, an estoqueED array in
        ''' arg0 with a Boolean back, so the three differ only in which SOAP operation they reach;
        ''' passing the wrong array type is caught at compile time, calling the wrong one of the
        ''' three is not.
        ''' </summary>
        Public Function alteraEstoqueRT(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRT = New SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRT()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRTResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).alteraEstoqueRT(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Public and unprefixed, so this method and the parameter form share one name and are told
        ''' apart only by their parameter lists: one request wrapper here, an array and a String
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function salvarPorComponenteEstoquePassivo(ByVal request As SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteEstoquePassivo) As SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteEstoquePassivoResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.salvarPorComponenteEstoquePassivo
            Return MyBase.Channel.salvarPorComponenteEstoquePassivo(request)
        End Function
        
        ''' <summary>
        ''' arg0 and arg1 carry the positional names from the service description, so their meaning
        ''' is fixed only by the order here; swapping the String into another field would compile
        ''' only if that field were also a String. The Integer comes back from Return unchanged.
        ''' </summary>
        Public Function salvarPorComponenteEstoquePassivo(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED, ByVal arg1 As String) As Integer
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteEstoquePassivo = New SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteEstoquePassivo()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteEstoquePassivoResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).salvarPorComponenteEstoquePassivo(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Public message form with the same name as its parameter-form overload, resolved by
        ''' argument type as above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function alteraObservacoesInventario(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraObservacoesInventario) As SELTETOR.CdvEstoqueSoapWS.alteraObservacoesInventarioResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.alteraObservacoesInventario
            Return MyBase.Channel.alteraObservacoesInventario(request)
        End Function
        
        ''' <summary>
        ''' For example, alteraObservacoesInventario(42, "texto") sends nroIntEstoqueInventario = 42
        ''' and txtObs = "texto" and returns the estoqueInventarioED that the service sends back.
        ''' The Long parameter matches the wrapper field, so no narrowing happens on the way out.
        ''' </summary>
        Public Function alteraObservacoesInventario(ByVal nroIntEstoqueInventario As Long, ByVal txtObs As String) As SELTETOR.CdvEstoqueSoapWS.estoqueInventarioED
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.alteraObservacoesInventario = New SELTETOR.CdvEstoqueSoapWS.alteraObservacoesInventario()
            inValue.nroIntEstoqueInventario = nroIntEstoqueInventario
            inValue.txtObs = txtObs
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.alteraObservacoesInventarioResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).alteraObservacoesInventario(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for excluiEstoqueEntrada.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_excluiEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueSoapWS.excluiEstoqueEntrada) As SELTETOR.CdvEstoqueSoapWS.excluiEstoqueEntradaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.excluiEstoqueEntrada
            Return MyBase.Channel.excluiEstoqueEntrada(request)
        End Function
        
        ''' <summary>
        ''' Takes a single estoqueEntradaED rather than an array, unlike salvar, and reports the
        ''' outcome as a Boolean from Return; an exception, not False, signals that the call itself
        ''' failed.
        ''' </summary>
        Public Function excluiEstoqueEntrada(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.excluiEstoqueEntrada = New SELTETOR.CdvEstoqueSoapWS.excluiEstoqueEntrada()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.excluiEstoqueEntradaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).excluiEstoqueEntrada(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for consultaHierarquicaCompletaEstoque.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_consultaHierarquicaCompletaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaCompletaEstoque) As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaCompletaEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.consultaHierarquicaCompletaEstoque
            Return MyBase.Channel.consultaHierarquicaCompletaEstoque(request)
        End Function
        
        ''' <summary>
        ''' One estoqueED in, one estoqueHierarquicoVO out. consultaHierarquicaEstoque returns the
        ''' same type but also takes a Boolean, and consultaHierarquicaEstoqueDesc takes that
        ''' Boolean but returns an estoqueED, so callers switching between the three must adapt both
        ''' arguments and result.
        ''' </summary>
        Public Function consultaHierarquicaCompletaEstoque(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaCompletaEstoque = New SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaCompletaEstoque()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaCompletaEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).consultaHierarquicaCompletaEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for listaEstoqueRelatorio.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaEstoqueRelatorio(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueRelatorio) As SELTETOR.CdvEstoqueSoapWS.listaEstoqueRelatorioResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaEstoqueRelatorio
            Return MyBase.Channel.listaEstoqueRelatorio(request)
        End Function
        
        ''' <summary>
        ''' The request field is named estoquePesqED rather than arg0; wrapper field names follow
        ''' the parameter names the service declares, so renaming one here without regenerating the
        ''' wrapper type will not compile.
        ''' </summary>
        Public Function listaEstoqueRelatorio(ByVal estoquePesqED As SELTETOR.CdvEstoqueSoapWS.estoquePesqED) As SELTETOR.CdvEstoqueSoapWS.estoqueRelatorioVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaEstoqueRelatorio = New SELTETOR.CdvEstoqueSoapWS.listaEstoqueRelatorio()
            inValue.estoquePesqED = estoquePesqED
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaEstoqueRelatorioResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaEstoqueRelatorio(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Public message form; it still returns the response wrapper even though the parameter
        ''' form below discards it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function excluirEstoqueLista(ByVal request As SELTETOR.CdvEstoqueSoapWS.excluirEstoqueLista) As SELTETOR.CdvEstoqueSoapWS.excluirEstoqueListaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.excluirEstoqueLista
            Return MyBase.Channel.excluirEstoqueLista(request)
        End Function
        
        ''' <summary>
        ''' As a Sub it reports nothing back: the response is fetched and dropped, so success is
        ''' shown only by the absence of an exception. The observacao string is sent alongside the
        ''' whole estoqueVO array in one request.
        ''' </summary>
        Public Sub excluirEstoqueLista(ByVal listaEstoque() As SELTETOR.CdvEstoqueSoapWS.estoqueVO, ByVal observacao As String)
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.excluirEstoqueLista = New SELTETOR.CdvEstoqueSoapWS.excluirEstoqueLista()
            inValue.listaEstoque = listaEstoque
            inValue.observacao = observacao
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.excluirEstoqueListaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).excluirEstoqueLista(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message form for geraRelatorioGeral, overloaded with the String-returning
        ''' method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function geraRelatorioGeral(ByVal request As SELTETOR.CdvEstoqueSoapWS.geraRelatorioGeral) As SELTETOR.CdvEstoqueSoapWS.geraRelatorioGeralResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.geraRelatorioGeral
            Return MyBase.Channel.geraRelatorioGeral(request)
        End Function
        
        ''' <summary>
        ''' Same two inputs as listaEstoqueInventario, but the service answers with one String in
        ''' Return instead of an array.
        ''' </summary>
        Public Function geraRelatorioGeral(ByVal codCredenciado As String, ByVal pesquisaPeca As String) As String
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.geraRelatorioGeral = New SELTETOR.CdvEstoqueSoapWS.geraRelatorioGeral()
            inValue.codCredenciado = codCredenciado
            inValue.pesquisaPeca = pesquisaPeca
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.geraRelatorioGeralResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).geraRelatorioGeral(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for inativarEstoqueLista.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_inativarEstoqueLista(ByVal request As SELTETOR.CdvEstoqueSoapWS.inativarEstoqueLista) As SELTETOR.CdvEstoqueSoapWS.inativarEstoqueListaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.inativarEstoqueLista
            Return MyBase.Channel.inativarEstoqueLista(request)
        End Function
        
        ''' <summary>
        ''' Sends an estoqueVO array and returns nothing; inativarEstoque, by contrast, takes one
        ''' estoqueED and returns a Boolean, so the two are not interchangeable despite the similar
        ''' names.
        ''' </summary>
        Public Sub inativarEstoqueLista(ByVal listaEstoqueVO() As SELTETOR.CdvEstoqueSoapWS.estoqueVO)
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.inativarEstoqueLista = New SELTETOR.CdvEstoqueSoapWS.inativarEstoqueLista()
            inValue.listaEstoqueVO = listaEstoqueVO
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.inativarEstoqueListaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).inativarEstoqueLista(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed message form for the consulta operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_consulta(ByVal request As SELTETOR.CdvEstoqueSoapWS.consulta) As SELTETOR.CdvEstoqueSoapWS.consultaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Returns the estoqueED from Return, which is the service's answer and not the arg0 passed
        ''' in; callers wanting the fresh data must use the returned object.
        ''' </summary>
        Public Function consulta(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As SELTETOR.CdvEstoqueSoapWS.estoqueED
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.consulta = New SELTETOR.CdvEstoqueSoapWS.consulta()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.consultaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).consulta(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for gerarRelatorioItensEstoqueDesmontar.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_gerarRelatorioItensEstoqueDesmontar(ByVal request As SELTETOR.CdvEstoqueSoapWS.gerarRelatorioItensEstoqueDesmontar) As SELTETOR.CdvEstoqueSoapWS.gerarRelatorioItensEstoqueDesmontarResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.gerarRelatorioItensEstoqueDesmontar
            Return MyBase.Channel.gerarRelatorioItensEstoqueDesmontar(request)
        End Function
        
        ''' <summary>
        ''' Takes one estoqueED and returns an estoqueVO array, the same result type as
        ''' preparaDesmonte's neighbours listaEstoque and baixarEstoque.
        ''' </summary>
        Public Function gerarRelatorioItensEstoqueDesmontar(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As SELTETOR.CdvEstoqueSoapWS.estoqueVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.gerarRelatorioItensEstoqueDesmontar = New SELTETOR.CdvEstoqueSoapWS.gerarRelatorioItensEstoqueDesmontar()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.gerarRelatorioItensEstoqueDesmontarResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).gerarRelatorioItensEstoqueDesmontar(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Unprefixed message form for baixarEstoque, overloaded with the three-argument method
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function baixarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.baixarEstoque) As SELTETOR.CdvEstoqueSoapWS.baixarEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.baixarEstoque
            Return MyBase.Channel.baixarEstoque(request)
        End Function
        
        ''' <summary>
        ''' Argument order is estoqueED array, notaFiscalED, Boolean, while baixaItensEstoque takes
        ''' estoqueED array, Boolean, notaFiscalED; under Option Strict a swapped call fails to
        ''' compile, but moving code from one to the other needs the arguments reordered.
        ''' </summary>
        Public Function baixarEstoque(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueED, ByVal arg1 As SELTETOR.CdvEstoqueSoapWS.notaFiscalED, ByVal arg2 As Boolean) As SELTETOR.CdvEstoqueSoapWS.estoqueVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.baixarEstoque = New SELTETOR.CdvEstoqueSoapWS.baixarEstoque()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.baixarEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).baixarEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for listaEstoqueMovimentacao.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaEstoqueMovimentacao(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueMovimentacao) As SELTETOR.CdvEstoqueSoapWS.listaEstoqueMovimentacaoResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaEstoqueMovimentacao
            Return MyBase.Channel.listaEstoqueMovimentacao(request)
        End Function
        
        ''' <summary>
        ''' Filter and result share the estoqueNotaFiscalED type; the same filter type given to
        ''' listaEstoqueNotaFiscal returns estoqueED records instead.
        ''' </summary>
        Public Function listaEstoqueMovimentacao(ByVal estoqueNfED As SELTETOR.CdvEstoqueSoapWS.estoqueNotaFiscalED) As SELTETOR.CdvEstoqueSoapWS.estoqueNotaFiscalED()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaEstoqueMovimentacao = New SELTETOR.CdvEstoqueSoapWS.listaEstoqueMovimentacao()
            inValue.estoqueNfED = estoqueNfED
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaEstoqueMovimentacaoResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaEstoqueMovimentacao(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for listaEstoqueNovo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaEstoqueNovo(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNovo) As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNovoResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaEstoqueNovo
            Return MyBase.Channel.listaEstoqueNovo(request)
        End Function
        
        ''' <summary>
        ''' Same signature as listaEstoque, an estoquePesqED in and an estoqueVO array out, but it
        ''' reaches a separate SOAP operation, so the two are not aliases.
        ''' </summary>
        Public Function listaEstoqueNovo(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoquePesqED) As SELTETOR.CdvEstoqueSoapWS.estoqueVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNovo = New SELTETOR.CdvEstoqueSoapWS.listaEstoqueNovo()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNovoResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaEstoqueNovo(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for consultaEstoqueEntrada.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_consultaEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueSoapWS.consultaEstoqueEntrada) As SELTETOR.CdvEstoqueSoapWS.consultaEstoqueEntradaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.consultaEstoqueEntrada
            Return MyBase.Channel.consultaEstoqueEntrada(request)
        End Function
        
        ''' <summary>
        ''' Single estoqueEntradaED in and out; the returned object comes from the reply, so fields
        ''' the service leaves empty come back empty regardless of what arg0 held.
        ''' </summary>
        Public Function consultaEstoqueEntrada(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED) As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.consultaEstoqueEntrada = New SELTETOR.CdvEstoqueSoapWS.consultaEstoqueEntrada()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.consultaEstoqueEntradaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).consultaEstoqueEntrada(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for the conta operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_conta(ByVal request As SELTETOR.CdvEstoqueSoapWS.conta) As SELTETOR.CdvEstoqueSoapWS.contaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.conta
            Return MyBase.Channel.conta(request)
        End Function
        
        ''' <summary>
        ''' Returns a Long; under Option Strict, storing it in an Integer needs an explicit CInt,
        ''' which throws OverflowException for counts above 2,147,483,647, e.g. 3,000,000,000.
        ''' </summary>
        Public Function conta(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoquePesqED) As Long
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.conta = New SELTETOR.CdvEstoqueSoapWS.conta()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.contaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).conta(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for inativarEstoque.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_inativarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.inativarEstoque) As SELTETOR.CdvEstoqueSoapWS.inativarEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.inativarEstoque
            Return MyBase.Channel.inativarEstoque(request)
        End Function
        
        ''' <summary>
        ''' Single-record counterpart that answers with a Boolean; see inativarEstoqueLista for the
        ''' array form without a result.
        ''' </summary>
        Public Function inativarEstoque(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.inativarEstoque = New SELTETOR.CdvEstoqueSoapWS.inativarEstoque()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.inativarEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).inativarEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Unprefixed message form for salvar, overloaded with the array-and-String method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function salvar(ByVal request As SELTETOR.CdvEstoqueSoapWS.salvar) As SELTETOR.CdvEstoqueSoapWS.salvarResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.salvar
            Return MyBase.Channel.salvar(request)
        End Function
        
        ''' <summary>
        ''' Same parameter list and Integer result as salvarPorComponente and
        ''' salvarPorComponenteEstoquePassivo; only the SOAP operation reached differs, so choosing
        ''' among the three is the caller's decision, not something this code checks.
        ''' </summary>
        Public Function salvar(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED, ByVal arg1 As String) As Integer
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.salvar = New SELTETOR.CdvEstoqueSoapWS.salvar()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.salvarResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).salvar(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Unprefixed message form for atualizaRegistroUltimaRevisao, overloaded with the Sub
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function atualizaRegistroUltimaRevisao(ByVal request As SELTETOR.CdvEstoqueSoapWS.atualizaRegistroUltimaRevisao) As SELTETOR.CdvEstoqueSoapWS.atualizaRegistroUltimaRevisaoResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.atualizaRegistroUltimaRevisao
            Return MyBase.Channel.atualizaRegistroUltimaRevisao(request)
        End Function
        
        ''' <summary>
        ''' A Sub with the same two inputs as geraRelatorioRevisao; the response is discarded, so a
        ''' completed call tells the caller only that no exception occurred.
        ''' </summary>
        Public Sub atualizaRegistroUltimaRevisao(ByVal nroIntPeca As Long, ByVal codCredenciado As String)
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.atualizaRegistroUltimaRevisao = New SELTETOR.CdvEstoqueSoapWS.atualizaRegistroUltimaRevisao()
            inValue.nroIntPeca = nroIntPeca
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.atualizaRegistroUltimaRevisaoResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).atualizaRegistroUltimaRevisao(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed message form for contaEtiquetaPendente.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_contaEtiquetaPendente(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaEtiquetaPendente) As SELTETOR.CdvEstoqueSoapWS.contaEtiquetaPendenteResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.contaEtiquetaPendente
            Return MyBase.Channel.contaEtiquetaPendente(request)
        End Function
        
        ''' <summary>
        ''' Unlike conta and contaEstoque, which return Long for the same estoquePesqED filter, this
        ''' count is an Integer, so mixing the results needs a widening conversion.
        ''' </summary>
        Public Function contaEtiquetaPendente(ByVal estoquePesqED As SELTETOR.CdvEstoqueSoapWS.estoquePesqED) As Integer
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.contaEtiquetaPendente = New SELTETOR.CdvEstoqueSoapWS.contaEtiquetaPendente()
            inValue.estoquePesqED = estoquePesqED
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.contaEtiquetaPendenteResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).contaEtiquetaPendente(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for preparaDesmonte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_preparaDesmonte(ByVal request As SELTETOR.CdvEstoqueSoapWS.preparaDesmonte) As SELTETOR.CdvEstoqueSoapWS.preparaDesmonteResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.preparaDesmonte
            Return MyBase.Channel.preparaDesmonte(request)
        End Function
        
        ''' <summary>
        ''' Array in, array out: the returned estoqueED array is whatever the service sends, and
        ''' nothing here ties its length or order to the input.
        ''' </summary>
        Public Function preparaDesmonte(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueED) As SELTETOR.CdvEstoqueSoapWS.estoqueED()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.preparaDesmonte = New SELTETOR.CdvEstoqueSoapWS.preparaDesmonte()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.preparaDesmonteResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).preparaDesmonte(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for contaFilhosAcoplados.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_contaFilhosAcoplados(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaFilhosAcoplados) As SELTETOR.CdvEstoqueSoapWS.contaFilhosAcopladosResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.contaFilhosAcoplados
            Return MyBase.Channel.contaFilhosAcoplados(request)
        End Function
        
        ''' <summary>
        ''' Counts for one estoqueED and returns a Long straight from Return.
        ''' </summary>
        Public Function contaFilhosAcoplados(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As Long
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.contaFilhosAcoplados = New SELTETOR.CdvEstoqueSoapWS.contaFilhosAcoplados()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.contaFilhosAcopladosResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).contaFilhosAcoplados(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for listaEstoqueEntradaReduzida.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaEstoqueEntradaReduzida(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueEntradaReduzida) As SELTETOR.CdvEstoqueSoapWS.listaEstoqueEntradaReduzidaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaEstoqueEntradaReduzida
            Return MyBase.Channel.listaEstoqueEntradaReduzida(request)
        End Function
        
        ''' <summary>
        ''' Same input and result types as listaPadraoEstoqueEntradaReduzida, which reaches a
        ''' different operation.
        ''' </summary>
        Public Function listaEstoqueEntradaReduzida(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED) As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaEstoqueEntradaReduzida = New SELTETOR.CdvEstoqueSoapWS.listaEstoqueEntradaReduzida()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaEstoqueEntradaReduzidaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaEstoqueEntradaReduzida(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for alteraEstoqueEntrada.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_alteraEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueEntrada) As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueEntradaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.alteraEstoqueEntrada
            Return MyBase.Channel.alteraEstoqueEntrada(request)
        End Function
        
        ''' <summary>
        ''' Returns the estoqueEntradaED the service sends back after the change.
        ''' </summary>
        Public Function alteraEstoqueEntrada(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED) As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueEntrada = New SELTETOR.CdvEstoqueSoapWS.alteraEstoqueEntrada()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueEntradaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).alteraEstoqueEntrada(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for alteraEstoque.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_alteraEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraEstoque) As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.alteraEstoque
            Return MyBase.Channel.alteraEstoque(request)
        End Function
        
        ''' <summary>
        ''' Same signature as altera, estoqueED in and out, but a separate SOAP operation.
        ''' </summary>
        Public Function alteraEstoque(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As SELTETOR.CdvEstoqueSoapWS.estoqueED
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.alteraEstoque = New SELTETOR.CdvEstoqueSoapWS.alteraEstoque()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).alteraEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for listaReservados.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaReservados(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaReservados) As SELTETOR.CdvEstoqueSoapWS.listaReservadosResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaReservados
            Return MyBase.Channel.listaReservados(request)
        End Function
        
        ''' <summary>
        ''' Uses the estoqueReservaPesqED filter that contaEstoqueReserva also takes, so the count
        ''' and the list can be asked with the same object.
        ''' </summary>
        Public Function listaReservados(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueReservaPesqED) As SELTETOR.CdvEstoqueSoapWS.estoqueReservaED()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaReservados = New SELTETOR.CdvEstoqueSoapWS.listaReservados()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaReservadosResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaReservados(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for alteraEstoqueRecond.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_alteraEstoqueRecond(ByVal request As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRecond) As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRecondResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.alteraEstoqueRecond
            Return MyBase.Channel.alteraEstoqueRecond(request)
        End Function
        
        ''' <summary>
        ''' Third of the estoqueED-array-to-Boolean operations, alongside desmontaEstoque and
        ''' alteraEstoqueRT.
        ''' </summary>
        Public Function alteraEstoqueRecond(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRecond = New SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRecond()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.alteraEstoqueRecondResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).alteraEstoqueRecond(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Unprefixed message form for baixaItensEstoque, overloaded with the method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function baixaItensEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.baixaItensEstoque) As SELTETOR.CdvEstoqueSoapWS.baixaItensEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.baixaItensEstoque
            Return MyBase.Channel.baixaItensEstoque(request)
        End Function
        
        ''' <summary>
        ''' Note the Boolean comes second and the notaFiscalED third here, the reverse of
        ''' baixarEstoque; the fields are filled by name, so the wrapper receives them correctly
        ''' whatever order the caller thinks in.
        ''' </summary>
        Public Function baixaItensEstoque(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueED, ByVal arg1 As Boolean, ByVal arg2 As SELTETOR.CdvEstoqueSoapWS.notaFiscalED) As SELTETOR.CdvEstoqueSoapWS.estoqueVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.baixaItensEstoque = New SELTETOR.CdvEstoqueSoapWS.baixaItensEstoque()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.baixaItensEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).baixaItensEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for isAceitoComDerivadosNaoAceito.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_isAceitoComDerivadosNaoAceito(ByVal request As SELTETOR.CdvEstoqueSoapWS.isAceitoComDerivadosNaoAceito) As SELTETOR.CdvEstoqueSoapWS.isAceitoComDerivadosNaoAceitoResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.isAceitoComDerivadosNaoAceito
            Return MyBase.Channel.isAceitoComDerivadosNaoAceito(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean answer for one estoqueED.
        ''' </summary>
        Public Function isAceitoComDerivadosNaoAceito(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.isAceitoComDerivadosNaoAceito = New SELTETOR.CdvEstoqueSoapWS.isAceitoComDerivadosNaoAceito()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.isAceitoComDerivadosNaoAceitoResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).isAceitoComDerivadosNaoAceito(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for contaEstoque.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_contaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaEstoque) As SELTETOR.CdvEstoqueSoapWS.contaEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.contaEstoque
            Return MyBase.Channel.contaEstoque(request)
        End Function
        
        ''' <summary>
        ''' Long count for an estoquePesqED filter, the same input listaEstoque takes.
        ''' </summary>
        Public Function contaEstoque(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoquePesqED) As Long
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.contaEstoque = New SELTETOR.CdvEstoqueSoapWS.contaEstoque()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.contaEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).contaEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Unprefixed message form for montaEstoque, overloaded with the two-argument method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function montaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.montaEstoque) As SELTETOR.CdvEstoqueSoapWS.montaEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.montaEstoque
            Return MyBase.Channel.montaEstoque(request)
        End Function
        
        ''' <summary>
        ''' Takes a single estoqueED in arg0 and an estoqueED array in arg1; the two have different
        ''' types, so swapping them does not compile.
        ''' </summary>
        Public Function montaEstoque(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED, ByVal arg1() As SELTETOR.CdvEstoqueSoapWS.estoqueED) As SELTETOR.CdvEstoqueSoapWS.estoqueVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.montaEstoque = New SELTETOR.CdvEstoqueSoapWS.montaEstoque()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.montaEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).montaEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for transferirEstoque.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_transferirEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.transferirEstoque) As SELTETOR.CdvEstoqueSoapWS.transferirEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.transferirEstoque
            Return MyBase.Channel.transferirEstoque(request)
        End Function
        
        ''' <summary>
        ''' The only operation taking estoqueTransferenciaED; the whole array goes in one request
        ''' and a single Boolean comes back.
        ''' </summary>
        Public Function transferirEstoque(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueTransferenciaED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.transferirEstoque = New SELTETOR.CdvEstoqueSoapWS.transferirEstoque()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.transferirEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).transferirEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for importaNotaTransferida.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_importaNotaTransferida(ByVal request As SELTETOR.CdvEstoqueSoapWS.importaNotaTransferida) As SELTETOR.CdvEstoqueSoapWS.importaNotaTransferidaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.importaNotaTransferida
            Return MyBase.Channel.importaNotaTransferida(request)
        End Function
        
        ''' <summary>
        ''' Sends a notaFiscalPesqED filter and returns an Integer from Return.
        ''' </summary>
        Public Function importaNotaTransferida(ByVal notaFiscalPesqED As SELTETOR.CdvEstoqueSoapWS.notaFiscalPesqED) As Integer
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.importaNotaTransferida = New SELTETOR.CdvEstoqueSoapWS.importaNotaTransferida()
            inValue.notaFiscalPesqED = notaFiscalPesqED
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.importaNotaTransferidaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).importaNotaTransferida(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for contaEstoqueReserva.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_contaEstoqueReserva(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaEstoqueReserva) As SELTETOR.CdvEstoqueSoapWS.contaEstoqueReservaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.contaEstoqueReserva
            Return MyBase.Channel.contaEstoqueReserva(request)
        End Function
        
        ''' <summary>
        ''' Long count for the same filter type listaReservados uses.
        ''' </summary>
        Public Function contaEstoqueReserva(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueReservaPesqED) As Long
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.contaEstoqueReserva = New SELTETOR.CdvEstoqueSoapWS.contaEstoqueReserva()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.contaEstoqueReservaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).contaEstoqueReserva(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for the lista operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_lista(ByVal request As SELTETOR.CdvEstoqueSoapWS.lista) As SELTETOR.CdvEstoqueSoapWS.listaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Returns estoqueED records, while listaEstoque and listaEstoqueNovo return estoqueVO for
        ''' the same filter type.
        ''' </summary>
        Public Function lista(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoquePesqED) As SELTETOR.CdvEstoqueSoapWS.estoqueED()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.lista = New SELTETOR.CdvEstoqueSoapWS.lista()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).lista(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for buscaMaxGrupo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_buscaMaxGrupo(ByVal request As SELTETOR.CdvEstoqueSoapWS.buscaMaxGrupo) As SELTETOR.CdvEstoqueSoapWS.buscaMaxGrupoResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.buscaMaxGrupo
            Return MyBase.Channel.buscaMaxGrupo(request)
        End Function
        
        ''' <summary>
        ''' Returns an Integer from Return for one estoqueEntradaED.
        ''' </summary>
        Public Function buscaMaxGrupo(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED) As Integer
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.buscaMaxGrupo = New SELTETOR.CdvEstoqueSoapWS.buscaMaxGrupo()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.buscaMaxGrupoResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).buscaMaxGrupo(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Public message form sharing its name with the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function salvarPorComponente(ByVal request As SELTETOR.CdvEstoqueSoapWS.salvarPorComponente) As SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.salvarPorComponente
            Return MyBase.Channel.salvarPorComponente(request)
        End Function
        
        ''' <summary>
        ''' Same shape as salvar: an estoqueEntradaED array in arg0, a String in arg1, an Integer
        ''' back.
        ''' </summary>
        Public Function salvarPorComponente(ByVal arg0() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED, ByVal arg1 As String) As Integer
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.salvarPorComponente = New SELTETOR.CdvEstoqueSoapWS.salvarPorComponente()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.salvarPorComponenteResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).salvarPorComponente(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for the altera operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_altera(ByVal request As SELTETOR.CdvEstoqueSoapWS.altera) As SELTETOR.CdvEstoqueSoapWS.alteraResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' See alteraEstoque, which has the identical signature but reaches another operation.
        ''' </summary>
        Public Function altera(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As SELTETOR.CdvEstoqueSoapWS.estoqueED
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.altera = New SELTETOR.CdvEstoqueSoapWS.altera()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.alteraResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).altera(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for listaEstoqueNotaFiscal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaEstoqueNotaFiscal(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNotaFiscal) As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNotaFiscalResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaEstoqueNotaFiscal
            Return MyBase.Channel.listaEstoqueNotaFiscal(request)
        End Function
        
        ''' <summary>
        ''' The request field is named estoqueNotaFiscalED after the service's parameter name, not
        ''' arg0.
        ''' </summary>
        Public Function listaEstoqueNotaFiscal(ByVal estoqueNotaFiscalED As SELTETOR.CdvEstoqueSoapWS.estoqueNotaFiscalED) As SELTETOR.CdvEstoqueSoapWS.estoqueED()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNotaFiscal = New SELTETOR.CdvEstoqueSoapWS.listaEstoqueNotaFiscal()
            inValue.estoqueNotaFiscalED = estoqueNotaFiscalED
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaEstoqueNotaFiscalResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaEstoqueNotaFiscal(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Unprefixed message form for geraRelatorioRevisao, overloaded with the String-returning
        ''' method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function geraRelatorioRevisao(ByVal request As SELTETOR.CdvEstoqueSoapWS.geraRelatorioRevisao) As SELTETOR.CdvEstoqueSoapWS.geraRelatorioRevisaoResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.geraRelatorioRevisao
            Return MyBase.Channel.geraRelatorioRevisao(request)
        End Function
        
        ''' <summary>
        ''' For example, geraRelatorioRevisao(7, "X") sends nroIntPeca = 7 and codCredenciado = "X",
        ''' the same pair atualizaRegistroUltimaRevisao sends, and returns the String from Return.
        ''' </summary>
        Public Function geraRelatorioRevisao(ByVal nroIntPeca As Long, ByVal codCredenciado As String) As String
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.geraRelatorioRevisao = New SELTETOR.CdvEstoqueSoapWS.geraRelatorioRevisao()
            inValue.nroIntPeca = nroIntPeca
            inValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.geraRelatorioRevisaoResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).geraRelatorioRevisao(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for listaPadraoEstoqueEntradaReduzida.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaPadraoEstoqueEntradaReduzida(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaPadraoEstoqueEntradaReduzida) As SELTETOR.CdvEstoqueSoapWS.listaPadraoEstoqueEntradaReduzidaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaPadraoEstoqueEntradaReduzida
            Return MyBase.Channel.listaPadraoEstoqueEntradaReduzida(request)
        End Function
        
        ''' <summary>
        ''' Returns an estoqueEntradaVO array for one estoqueEntradaED, as
        ''' listaEstoqueEntradaReduzida does.
        ''' </summary>
        Public Function listaPadraoEstoqueEntradaReduzida(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED) As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaPadraoEstoqueEntradaReduzida = New SELTETOR.CdvEstoqueSoapWS.listaPadraoEstoqueEntradaReduzida()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaPadraoEstoqueEntradaReduzidaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaPadraoEstoqueEntradaReduzida(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Public message form sharing its name with the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function retornarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.retornarEstoque) As SELTETOR.CdvEstoqueSoapWS.retornarEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.retornarEstoque
            Return MyBase.Channel.retornarEstoque(request)
        End Function
        
        ''' <summary>
        ''' Sends an estoqueED array and a notaFiscalED together in one request and discards the
        ''' response; failure shows only as an exception.
        ''' </summary>
        Public Sub retornarEstoque(ByVal listaEstoque() As SELTETOR.CdvEstoqueSoapWS.estoqueED, ByVal notaFiscalED As SELTETOR.CdvEstoqueSoapWS.notaFiscalED)
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.retornarEstoque = New SELTETOR.CdvEstoqueSoapWS.retornarEstoque()
            inValue.listaEstoque = listaEstoque
            inValue.notaFiscalED = notaFiscalED
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.retornarEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).retornarEstoque(inValue)
        End Sub
        
        ''' <summary>
        ''' Public message form sharing its name with the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultaHierarquicaEstoqueDesc(ByVal request As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueDesc) As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueDescResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.consultaHierarquicaEstoqueDesc
            Return MyBase.Channel.consultaHierarquicaEstoqueDesc(request)
        End Function
        
        ''' <summary>
        ''' Takes the estoqueED and a Boolean but returns an estoqueED, not the estoqueHierarquicoVO
        ''' of the other hierarchical queries.
        ''' </summary>
        Public Function consultaHierarquicaEstoqueDesc(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED, ByVal arg1 As Boolean) As SELTETOR.CdvEstoqueSoapWS.estoqueED
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueDesc = New SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueDesc()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueDescResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).consultaHierarquicaEstoqueDesc(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for contaEstoqueEntrada.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_contaEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueSoapWS.contaEstoqueEntrada) As SELTETOR.CdvEstoqueSoapWS.contaEstoqueEntradaResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.contaEstoqueEntrada
            Return MyBase.Channel.contaEstoqueEntrada(request)
        End Function
        
        ''' <summary>
        ''' Long count for an estoqueEntradaED.
        ''' </summary>
        Public Function contaEstoqueEntrada(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED) As Long
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.contaEstoqueEntrada = New SELTETOR.CdvEstoqueSoapWS.contaEstoqueEntrada()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.contaEstoqueEntradaResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).contaEstoqueEntrada(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for reativarEstoque.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_reativarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.reativarEstoque) As SELTETOR.CdvEstoqueSoapWS.reativarEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.reativarEstoque
            Return MyBase.Channel.reativarEstoque(request)
        End Function
        
        ''' <summary>
        ''' Sub taking an estoqueVO array; no per-item result comes back, so callers cannot tell
        ''' from this call which items the service changed.
        ''' </summary>
        Public Sub reativarEstoque(ByVal listaEstoque() As SELTETOR.CdvEstoqueSoapWS.estoqueVO)
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.reativarEstoque = New SELTETOR.CdvEstoqueSoapWS.reativarEstoque()
            inValue.listaEstoque = listaEstoque
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.reativarEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).reativarEstoque(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed message form for buscaUltimaObs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_buscaUltimaObs(ByVal request As SELTETOR.CdvEstoqueSoapWS.buscaUltimaObs) As SELTETOR.CdvEstoqueSoapWS.buscaUltimaObsResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.buscaUltimaObs
            Return MyBase.Channel.buscaUltimaObs(request)
        End Function
        
        ''' <summary>
        ''' Takes a Long nroIntVeiculo and returns the String from Return.
        ''' </summary>
        Public Function buscaUltimaObs(ByVal nroIntVeiculo As Long) As String
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.buscaUltimaObs = New SELTETOR.CdvEstoqueSoapWS.buscaUltimaObs()
            inValue.nroIntVeiculo = nroIntVeiculo
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.buscaUltimaObsResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).buscaUltimaObs(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Unprefixed message form for consultaHierarquicaEstoque, overloaded with the method
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function consultaHierarquicaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoque) As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.consultaHierarquicaEstoque
            Return MyBase.Channel.consultaHierarquicaEstoque(request)
        End Function
        
        ''' <summary>
        ''' Adds a Boolean arg1 to the single estoqueED that consultaHierarquicaCompletaEstoque
        ''' takes; both return an estoqueHierarquicoVO.
        ''' </summary>
        Public Function consultaHierarquicaEstoque(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED, ByVal arg1 As Boolean) As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoque = New SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoque()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.consultaHierarquicaEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).consultaHierarquicaEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for listaEstoque.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_listaEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.listaEstoque) As SELTETOR.CdvEstoqueSoapWS.listaEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.listaEstoque
            Return MyBase.Channel.listaEstoque(request)
        End Function
        
        ''' <summary>
        ''' estoquePesqED in, estoqueVO array out; contaEstoque takes the same filter type for the
        ''' matching count.
        ''' </summary>
        Public Function listaEstoque(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoquePesqED) As SELTETOR.CdvEstoqueSoapWS.estoqueVO()
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.listaEstoque = New SELTETOR.CdvEstoqueSoapWS.listaEstoque()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.listaEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).listaEstoque(inValue)
            Return retVal.Return
        End Function
        
        ''' <summary>
        ''' Prefixed message form for ativarEstoque.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CdvEstoqueSoapWS_EstoqueSoap_ativarEstoque(ByVal request As SELTETOR.CdvEstoqueSoapWS.ativarEstoque) As SELTETOR.CdvEstoqueSoapWS.ativarEstoqueResponse Implements SELTETOR.CdvEstoqueSoapWS.EstoqueSoap.ativarEstoque
            Return MyBase.Channel.ativarEstoque(request)
        End Function
        
        ''' <summary>
        ''' Single-record Boolean counterpart to inativarEstoque; the array form reativarEstoque
        ''' returns nothing.
        ''' </summary>
        Public Function ativarEstoque(ByVal arg0 As SELTETOR.CdvEstoqueSoapWS.estoqueED) As Boolean
            Dim inValue As SELTETOR.CdvEstoqueSoapWS.ativarEstoque = New SELTETOR.CdvEstoqueSoapWS.ativarEstoque()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueSoapWS.ativarEstoqueResponse = CType(Me,SELTETOR.CdvEstoqueSoapWS.EstoqueSoap).ativarEstoque(inValue)
            Return retVal.Return
        End Function
    End Class
    
End Namespace
