' Calls eight stock, sale and reservation operations of a remote SOAP service and maps the
' parameter and response objects to and from XML. Each operation is exposed in two ways: a
' blocking method that returns the typed response, and an Async pair that starts the call and
' later raises a matching Completed event. The class shares one endpoint URL and one credential
' setting across all operations. A constructor, the Url and UseDefaultCredentials overrides and
' IsLocalFileSystemWebService keep default credentials turned on only while the endpoint is a
' local high-port host and the caller has not chosen otherwise. ConsultaEstoqueParamXML is the
' request body for the stock query, with an XML-DSig Signature element and an ID attribute.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IntegracaoGidWS
    
    ''' <summary>
    ''' The binding name and namespace given here are put on every SOAP envelope the proxy builds.
    ''' The XmlInclude list lets the serializer recognise nfxml, pessoaXML and respostaXML when they
    ''' appear in place of a declared base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IntegracaoGidRNImplPortBinding", [Namespace]:="http://nfe.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(nfxml)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaXML)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(respostaXML))>  _
    Public Class IntegracaoGidRNImplService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these eight callback fields is created on the first Async call for its operation
        ''' and reused after that. One delegate per operation is enough because the userState, not
        ''' the delegate, tells concurrent calls apart.
        ''' </summary>
        Private consultarEstoqueGidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private listarGrupoSubgrupoGidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private confirmarVendaGIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private incluirReservaEstoqueGIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pesquisaDeComponenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pesquisarEstoqueGidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cancelarReservaEstoqueGidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cancelarVendaGidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials, or when the start URL was not local;
        ''' False only while the constructor's automatic choice for a local endpoint is still in
        ''' force. The Url setter reads it to decide whether it may undo that choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Setting Url through the shadowing property means the credential rule in its setter runs
        ''' once here. Because the flag is still False at that moment and the old base URL is empty,
        ''' nothing gets switched off.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings, so the target address can change
            ' without changing this class.
            Me.Url = Global.PRACDVDEBUG.My.MySettings.Default.PRACDVDEBUG_IntegracaoGidWS_IntegracaoGidRNImplService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property so that changing the endpoint can also reset the
        ''' automatic credential choice. Code that reaches the object through a base-class reference
        ''' will skip this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writing to MyBase skips the shadowing setter, so the flag stays False and a
                    ' later change back to a local URL does not count as an explicit choice.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any write through this property, even one that sets the value it already has, marks the
        ''' setting as explicit. After that, Url changes never touch it again.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' These eight events fire only for calls started through the Async methods. Blocking calls
        ''' return their result directly and raise nothing.
        ''' </summary>
        Public Event consultarEstoqueGidCompleted As consultarEstoqueGidCompletedEventHandler
        
        Public Event listarGrupoSubgrupoGidCompleted As listarGrupoSubgrupoGidCompletedEventHandler
        
        Public Event confirmarVendaGIDCompleted As confirmarVendaGIDCompletedEventHandler
        
        Public Event incluirReservaEstoqueGIDCompleted As incluirReservaEstoqueGIDCompletedEventHandler
        
        Public Event pesquisaDeComponenteCompleted As pesquisaDeComponenteCompletedEventHandler
        
        Public Event pesquisarEstoqueGidCompleted As pesquisarEstoqueGidCompletedEventHandler
        
        Public Event cancelarReservaEstoqueGidCompleted As cancelarReservaEstoqueGidCompletedEventHandler
        
        Public Event cancelarVendaGidCompleted As cancelarVendaGidCompletedEventHandler
        
        ''' <summary>
        ''' This is a document/literal wrapped call with an empty SOAPAction. The request element is
        ''' named after the operation and placed in the service namespace, while the parameter
        ''' element inside it is left unqualified.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://nfe.cdv.teltalix.com/", ResponseNamespace:="http://nfe.cdv.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consultarEstoqueGid(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal CONSULTAR_ESTOQUE As ConsultaEstoqueParamXML) As <System.Xml.Serialization.XmlElementAttribute("consultarEstoqueGid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> consultaEstoqueRespostaXML
            ' Invoke serializes the argument array, posts it and blocks until the reply arrives. A
            ' SOAP fault or transport error comes back as an exception here, not as a result.
            Dim results() As Object = Me.Invoke("consultarEstoqueGid", New Object() {CONSULTAR_ESTOQUE})
            ' The wrapped response carries a single return element, so the typed result is always
            ' at index 0. The same holds for the other seven blocking methods.
            Return CType(results(0),consultaEstoqueRespostaXML)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the call cannot be singled out later through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub consultarEstoqueGidAsync(ByVal CONSULTAR_ESTOQUE As ConsultaEstoqueParamXML)
            Me.consultarEstoqueGidAsync(CONSULTAR_ESTOQUE, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState passed here is the key that CancelAsync uses and is handed back unchanged
        ''' in the event arguments, so the caller can match replies to requests.
        ''' </summary>
        Public Overloads Sub consultarEstoqueGidAsync(ByVal CONSULTAR_ESTOQUE As ConsultaEstoqueParamXML, ByVal userState As Object)
            If (Me.consultarEstoqueGidOperationCompleted Is Nothing) Then
                Me.consultarEstoqueGidOperationCompleted = AddressOf Me.OnconsultarEstoqueGidOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback set up above is later run through the
            ' synchronization context that was current when the call started, so a handler started
            ' from a UI thread runs on that thread.
            Me.InvokeAsync("consultarEstoqueGid", New Object() {CONSULTAR_ESTOQUE}, Me.consultarEstoqueGidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's generic completion data into the typed arguments for this
        ''' operation. The other seven handlers follow the same pattern.
        ''' </summary>
        Private Sub OnconsultarEstoqueGidOperationCompleted(ByVal arg As Object)
            ' consultarEstoqueGidCompletedEvent is the hidden delegate field behind the event, and
            ' it is Nothing while no handler is attached. In that case the result is dropped and
            ' no arguments object is built.
            If (Not (Me.consultarEstoqueGidCompletedEvent) Is Nothing) Then
                ' The Error and Cancelled values are passed on unchanged. Handlers must check them
                ' before reading the result, because a failed call carries no usable response.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent consultarEstoqueGidCompleted(Me, New consultarEstoqueGidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists groups and subgroups using the same wrapped literal layout. The parameter travels
        ''' as an unqualified LISTAR_GRUPO_SUBGRUPO element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://nfe.cdv.teltalix.com/", ResponseNamespace:="http://nfe.cdv.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function listarGrupoSubgrupoGid(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal LISTAR_GRUPO_SUBGRUPO As GrupoSubgrupoParamXML) As <System.Xml.Serialization.XmlElementAttribute("listarGrupoSubgrupoGid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> grupoSubgrupoRespostaXML
            Dim results() As Object = Me.Invoke("listarGrupoSubgrupoGid", New Object() {LISTAR_GRUPO_SUBGRUPO})
            Return CType(results(0),grupoSubgrupoRespostaXML)
        End Function
        
        Public Overloads Sub listarGrupoSubgrupoGidAsync(ByVal LISTAR_GRUPO_SUBGRUPO As GrupoSubgrupoParamXML)
            Me.listarGrupoSubgrupoGidAsync(LISTAR_GRUPO_SUBGRUPO, Nothing)
        End Sub
        
        ''' <summary>
        ''' This follows the same lazy callback creation as the stock query. Results arrive through
        ''' listarGrupoSubgrupoGidCompleted only if a handler is attached.
        ''' </summary>
        Public Overloads Sub listarGrupoSubgrupoGidAsync(ByVal LISTAR_GRUPO_SUBGRUPO As GrupoSubgrupoParamXML, ByVal userState As Object)
            If (Me.listarGrupoSubgrupoGidOperationCompleted Is Nothing) Then
                Me.listarGrupoSubgrupoGidOperationCompleted = AddressOf Me.OnlistarGrupoSubgrupoGidOperationCompleted
            End If
            Me.InvokeAsync("listarGrupoSubgrupoGid", New Object() {LISTAR_GRUPO_SUBGRUPO}, Me.listarGrupoSubgrupoGidOperationCompleted, userState)
        End Sub
        
        Private Sub OnlistarGrupoSubgrupoGidOperationCompleted(ByVal arg As Object)
            If (Not (Me.listarGrupoSubgrupoGidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent listarGrupoSubgrupoGidCompleted(Me, New listarGrupoSubgrupoGidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation and return element names use the uppercase GID suffix. These strings must
        ''' match the service exactly, because the element name controls which XML element is read
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://nfe.cdv.teltalix.com/", ResponseNamespace:="http://nfe.cdv.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function confirmarVendaGID(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal CONFIRMAR_VENDA As ConfirmarVendaParamXML) As <System.Xml.Serialization.XmlElementAttribute("confirmarVendaGID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> confirmarVendaRespostaXML
            Dim results() As Object = Me.Invoke("confirmarVendaGID", New Object() {CONFIRMAR_VENDA})
            Return CType(results(0),confirmarVendaRespostaXML)
        End Function
        
        Public Overloads Sub confirmarVendaGIDAsync(ByVal CONFIRMAR_VENDA As ConfirmarVendaParamXML)
            Me.confirmarVendaGIDAsync(CONFIRMAR_VENDA, Nothing)
        End Sub
        
        ''' <summary>
        ''' The confirmation runs on the remote side as soon as the request is sent. Cancelling
        ''' afterwards only stops the local wait and the event; it does not undo the sale.
        ''' </summary>
        Public Overloads Sub confirmarVendaGIDAsync(ByVal CONFIRMAR_VENDA As ConfirmarVendaParamXML, ByVal userState As Object)
            If (Me.confirmarVendaGIDOperationCompleted Is Nothing) Then
                Me.confirmarVendaGIDOperationCompleted = AddressOf Me.OnconfirmarVendaGIDOperationCompleted
            End If
            Me.InvokeAsync("confirmarVendaGID", New Object() {CONFIRMAR_VENDA}, Me.confirmarVendaGIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnconfirmarVendaGIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.confirmarVendaGIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent confirmarVendaGIDCompleted(Me, New confirmarVendaGIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a stock reservation. Together with cancelarReservaEstoqueGid and
        ''' confirmarVendaGID, it makes up the reserve, confirm or cancel calls the proxy offers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://nfe.cdv.teltalix.com/", ResponseNamespace:="http://nfe.cdv.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function incluirReservaEstoqueGID(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal INCLUIR_RESERVA_ESTOQUE As IncluirReservaEstoqueParamXML) As <System.Xml.Serialization.XmlElementAttribute("incluirReservaEstoqueGID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> incluirReservaEstoqueRespostaXML
            Dim results() As Object = Me.Invoke("incluirReservaEstoqueGID", New Object() {INCLUIR_RESERVA_ESTOQUE})
            Return CType(results(0),incluirReservaEstoqueRespostaXML)
        End Function
        
        Public Overloads Sub incluirReservaEstoqueGIDAsync(ByVal INCLUIR_RESERVA_ESTOQUE As IncluirReservaEstoqueParamXML)
            Me.incluirReservaEstoqueGIDAsync(INCLUIR_RESERVA_ESTOQUE, Nothing)
        End Sub
        
        Public Overloads Sub incluirReservaEstoqueGIDAsync(ByVal INCLUIR_RESERVA_ESTOQUE As IncluirReservaEstoqueParamXML, ByVal userState As Object)
            If (Me.incluirReservaEstoqueGIDOperationCompleted Is Nothing) Then
                Me.incluirReservaEstoqueGIDOperationCompleted = AddressOf Me.OnincluirReservaEstoqueGIDOperationCompleted
            End If
            Me.InvokeAsync("incluirReservaEstoqueGID", New Object() {INCLUIR_RESERVA_ESTOQUE}, Me.incluirReservaEstoqueGIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' If no handler is attached when the reply arrives, the reservation result is discarded.
        ''' Attach handlers before starting the call.
        ''' </summary>
        Private Sub OnincluirReservaEstoqueGIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.incluirReservaEstoqueGIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent incluirReservaEstoqueGIDCompleted(Me, New incluirReservaEstoqueGIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches for a component. Unlike the other operations, this name has no GID suffix, but
        ''' the request and response mapping is the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://nfe.cdv.teltalix.com/", ResponseNamespace:="http://nfe.cdv.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pesquisaDeComponente(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal PESQUISA_COMPONENTE As PesquisaComponenteParamXML) As <System.Xml.Serialization.XmlElementAttribute("pesquisaDeComponente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> pesquisaComponenteRespostaXML
            Dim results() As Object = Me.Invoke("pesquisaDeComponente", New Object() {PESQUISA_COMPONENTE})
            Return CType(results(0),pesquisaComponenteRespostaXML)
        End Function
        
        Public Overloads Sub pesquisaDeComponenteAsync(ByVal PESQUISA_COMPONENTE As PesquisaComponenteParamXML)
            Me.pesquisaDeComponenteAsync(PESQUISA_COMPONENTE, Nothing)
        End Sub
        
        Public Overloads Sub pesquisaDeComponenteAsync(ByVal PESQUISA_COMPONENTE As PesquisaComponenteParamXML, ByVal userState As Object)
            If (Me.pesquisaDeComponenteOperationCompleted Is Nothing) Then
                Me.pesquisaDeComponenteOperationCompleted = AddressOf Me.OnpesquisaDeComponenteOperationCompleted
            End If
            Me.InvokeAsync("pesquisaDeComponente", New Object() {PESQUISA_COMPONENTE}, Me.pesquisaDeComponenteOperationCompleted, userState)
        End Sub
        
        Private Sub OnpesquisaDeComponenteOperationCompleted(ByVal arg As Object)
            If (Not (Me.pesquisaDeComponenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pesquisaDeComponenteCompleted(Me, New pesquisaDeComponenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter type here is PesquisarEstoque and not a ParamXML class, while the response
        ''' still uses the RespostaXML form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://nfe.cdv.teltalix.com/", ResponseNamespace:="http://nfe.cdv.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pesquisarEstoqueGid(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal PESQUISAR_ESTOQUE As PesquisarEstoque) As <System.Xml.Serialization.XmlElementAttribute("pesquisarEstoqueGid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> pesquisarEstoqueRespostaXML
            Dim results() As Object = Me.Invoke("pesquisarEstoqueGid", New Object() {PESQUISAR_ESTOQUE})
            Return CType(results(0),pesquisarEstoqueRespostaXML)
        End Function
        
        Public Overloads Sub pesquisarEstoqueGidAsync(ByVal PESQUISAR_ESTOQUE As PesquisarEstoque)
            Me.pesquisarEstoqueGidAsync(PESQUISAR_ESTOQUE, Nothing)
        End Sub
        
        ''' <summary>
        ''' The response is delivered through pesquisarEstoqueGidCompleted with the same state as
        ''' the request.
        ''' </summary>
        Public Overloads Sub pesquisarEstoqueGidAsync(ByVal PESQUISAR_ESTOQUE As PesquisarEstoque, ByVal userState As Object)
            If (Me.pesquisarEstoqueGidOperationCompleted Is Nothing) Then
                Me.pesquisarEstoqueGidOperationCompleted = AddressOf Me.OnpesquisarEstoqueGidOperationCompleted
            End If
            Me.InvokeAsync("pesquisarEstoqueGid", New Object() {PESQUISAR_ESTOQUE}, Me.pesquisarEstoqueGidOperationCompleted, userState)
        End Sub
        
        Private Sub OnpesquisarEstoqueGidOperationCompleted(ByVal arg As Object)
            If (Not (Me.pesquisarEstoqueGidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pesquisarEstoqueGidCompleted(Me, New pesquisarEstoqueGidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation is invoked as cancelarReservaEstoqueGid, but its return value is read from
        ''' an element named cancelarEstoqueGid. Changing either string independently would cause a
        ''' missing element or a failed call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://nfe.cdv.teltalix.com/", ResponseNamespace:="http://nfe.cdv.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cancelarReservaEstoqueGid(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal CANCELAR_RESERVA As CancelarReservaEstoqueParamXML) As <System.Xml.Serialization.XmlElementAttribute("cancelarEstoqueGid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> cancelarReservaEstoqueRespostaXML
            ' The action name sent is the method's own name, not the return element name given in
            ' the attribute above.
            Dim results() As Object = Me.Invoke("cancelarReservaEstoqueGid", New Object() {CANCELAR_RESERVA})
            Return CType(results(0),cancelarReservaEstoqueRespostaXML)
        End Function
        
        Public Overloads Sub cancelarReservaEstoqueGidAsync(ByVal CANCELAR_RESERVA As CancelarReservaEstoqueParamXML)
            Me.cancelarReservaEstoqueGidAsync(CANCELAR_RESERVA, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a separate userState for each reservation cancellation lets several of them run
        ''' at once and be told apart in the completion event.
        ''' </summary>
        Public Overloads Sub cancelarReservaEstoqueGidAsync(ByVal CANCELAR_RESERVA As CancelarReservaEstoqueParamXML, ByVal userState As Object)
            If (Me.cancelarReservaEstoqueGidOperationCompleted Is Nothing) Then
                Me.cancelarReservaEstoqueGidOperationCompleted = AddressOf Me.OncancelarReservaEstoqueGidOperationCompleted
            End If
            Me.InvokeAsync("cancelarReservaEstoqueGid", New Object() {CANCELAR_RESERVA}, Me.cancelarReservaEstoqueGidOperationCompleted, userState)
        End Sub
        
        Private Sub OncancelarReservaEstoqueGidOperationCompleted(ByVal arg As Object)
            If (Not (Me.cancelarReservaEstoqueGidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cancelarReservaEstoqueGidCompleted(Me, New cancelarReservaEstoqueGidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels a confirmed sale. The return element name matches the operation name, unlike the
        ''' reservation cancellation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://nfe.cdv.teltalix.com/", ResponseNamespace:="http://nfe.cdv.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cancelarVendaGid(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal CANCELAR_VENDA As CancelarVendaParamXML) As <System.Xml.Serialization.XmlElementAttribute("cancelarVendaGid", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> cancelarVendaRespostaXML
            Dim results() As Object = Me.Invoke("cancelarVendaGid", New Object() {CANCELAR_VENDA})
            Return CType(results(0),cancelarVendaRespostaXML)
        End Function
        
        Public Overloads Sub cancelarVendaGidAsync(ByVal CANCELAR_VENDA As CancelarVendaParamXML)
            Me.cancelarVendaGidAsync(CANCELAR_VENDA, Nothing)
        End Sub
        
        Public Overloads Sub cancelarVendaGidAsync(ByVal CANCELAR_VENDA As CancelarVendaParamXML, ByVal userState As Object)
            If (Me.cancelarVendaGidOperationCompleted Is Nothing) Then
                Me.cancelarVendaGidOperationCompleted = AddressOf Me.OncancelarVendaGidOperationCompleted
            End If
            Me.InvokeAsync("cancelarVendaGid", New Object() {CANCELAR_VENDA}, Me.cancelarVendaGidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same dispatch pattern as the other handlers: typed arguments are built only when someone
        ''' is listening.
        ''' </summary>
        Private Sub OncancelarVendaGidOperationCompleted(ByVal arg As Object)
            If (Not (Me.cancelarVendaGidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cancelarVendaGidCompleted(Me, New cancelarVendaGidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Stops waiting for the pending Async call started with this userState, and its Completed
        ''' event then reports Cancelled. The request may already have reached the service.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local for the automatic credential rule. The URL
        ''' must point to a host named localhost, compared without regard to case, on a port of 1024
        ''' or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A URL that is Nothing returns False at once, before any Uri is built. This is the
            ' case for the base URL when the constructor first sets Url.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw, so an invalid
            ' setting fails when the Url is set, not later during a call.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' The XML serializer reads and writes this request type through its public properties. The
    ''' XmlType namespace places the type in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class ConsultaEstoqueParamXML
        
        ''' <summary>
        ''' The three backing fields start as Nothing. The serializer writes no element or attribute
        ''' for a member left as Nothing, so Id and Signature are optional on the wire.
        ''' </summary>
        Private infEstoqueField As infEstoque
        
        Private signatureField As SignatureType
        
        Private idField As String
        
        ''' <summary>
        ''' Written as an unqualified infEstoque child element, meaning it carries no namespace of
        ''' its own even though the type sits in the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property infEstoque() As infEstoque
            Get
                Return Me.infEstoqueField
            End Get
            Set
                Me.infEstoqueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Signature element goes into the XML-DSig namespace as a sibling of infEstoque. The
        ''' signature has to be computed over the XML exactly as it will be sent, so changing how
        ''' the other members serialize would make a computed signature stale.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As SignatureType
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute with schema type ID, so that a signature Reference can point to
        ''' it. The value has to be a valid XML name that is unique within the document.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
End Namespace
