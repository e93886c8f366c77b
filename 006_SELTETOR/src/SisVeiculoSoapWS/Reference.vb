' Wraps a remote SOAP vehicle service in a client class and defines the request objects that the
' XML serializer turns into message bodies. A caller fills a veiculoPedido,
' veiculoCaracteristicaPedido or veiculoListaPedido and passes it to one of three operations. The
' blocking form returns the deserialized reply straight away. The Async form returns at once and
' later raises an operation-specific Completed event, built from the base class's completion
' arguments through a callback delegate cached on first use. The shadowed Url and
' UseDefaultCredentials properties share one flag that decides whether default credentials are
' switched off when the endpoint moves away from localhost. Every optional value-type field has a
' companion Specified flag that controls whether its element is sent at all.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SisVeiculoSoapWS
    
    ''' <summary>
    ''' Client proxy built on Microsoft.Web.Services3.WebServicesClientProtocol. The binding
    ''' attribute ties the SOAP-attributed methods below to one service binding and namespace, so
    ''' every request and response element is qualified with that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="VeiculoSoapServiceSoapBinding", [Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class VeiculoSoapService
        Inherits Microsoft.Web.Services3.WebServicesClientProtocol
        
        ''' <summary>
        ''' Callback for consultaVeiculo completions. It stays Nothing until the first
        ''' consultaVeiculoAsync call, which creates it, and is then reused by every later async
        ''' call on this instance.
        ''' </summary>
        Private consultaVeiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for pesquisaCaracteristicasAsync, created lazily in the same way as
        ''' the consultaVeiculo one.
        ''' </summary>
        Private pesquisaCaracteristicasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for listaVeiculoAsync, created lazily and then reused.
        ''' </summary>
        Private listaVeiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credentials choice belongs to the caller, either because the starting
        ''' endpoint was not local or because UseDefaultCredentials was assigned through the
        ''' shadowed setter. While it is false, the Url setter may turn default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter. The old MyBase.Url is normally unset here, and
            ' an unset or empty URL is not local, so this first assignment never turns credentials
            ' off.
            Me.Url = My.MySettings.Default.SELTETOR_SisVeiculoSoapWS_VeiculoSoapService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This passes through the shadowed setter, which sets the explicit flag to True.
                ' The next line must come after it to put the flag back to False, so that a later
                ' move to a non-local URL can still turn these credentials off.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting endpoint means later Url changes never touch
                ' UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The check reads the old MyBase.Url before it is replaced, so the assignment
                ' below has to stay after it.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly instead of the shadowed setter, so the
                    ' explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that the caller made an explicit choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From here on, the Url setter leaves credentials alone whatever endpoint is
                ' assigned.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per finished consultaVeiculoAsync call, whether it succeeded, failed or was
        ''' cancelled. With no handler attached, the result is dropped.
        ''' </summary>
        Public Event consultaVeiculoCompleted As consultaVeiculoCompletedEventHandler
        
        Public Event pesquisaCaracteristicasCompleted As pesquisaCaracteristicasCompletedEventHandler
        
        Public Event listaVeiculoCompleted As listaVeiculoCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped call: the request goes out as an unqualified veiculoPedido
        ''' element, and the reply is read from an unqualified element named return. Faults and
        ''' transport failures surface as exceptions thrown from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://remote.vei.soldaren.teltalix.com/", ResponseNamespace:="http://remote.vei.soldaren.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consultaVeiculo(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal veiculoPedido As veiculoPedido) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> veiculoResposta
            ' The string must match this method's name, because the base class finds the method's
            ' SOAP attributes by that name. Renaming one without the other breaks the call.
            Dim results() As Object = Me.Invoke("consultaVeiculo", New Object() {veiculoPedido})
            ' The wrapped reply holds a single return value, so slot 0 is the whole result.
            Return CType(results(0),veiculoResposta)
        End Function
        
        ''' <summary>
        ''' Same as the two-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub consultaVeiculoAsync(ByVal veiculoPedido As veiculoPedido)
            Me.consultaVeiculoAsync(veiculoPedido, Nothing)
        End Sub
        
        ''' <summary>
        ''' Concurrent async calls need distinct userState objects, because the base class tracks
        ''' pending calls by that state, and CancelAsync uses it to pick the call to cancel.
        ''' </summary>
        Public Overloads Sub consultaVeiculoAsync(ByVal veiculoPedido As veiculoPedido, ByVal userState As Object)
            ' The delegate is created once and then reused, so repeated calls do not allocate a
            ' new callback each time.
            If (Me.consultaVeiculoOperationCompleted Is Nothing) Then
                Me.consultaVeiculoOperationCompleted = AddressOf Me.OnconsultaVeiculoOperationCompleted
            End If
            ' Returns at once. The base class posts the callback through the synchronization
            ' context captured here, so a UI caller gets its event on the UI thread.
            Me.InvokeAsync("consultaVeiculo", New Object() {veiculoPedido}, Me.consultaVeiculoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the call. arg is always the base class's
        ''' InvokeCompletedEventArgs, and the event arguments are only built when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnconsultaVeiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.consultaVeiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancel flag and user state are forwarded unchanged.
                ' Handlers should look at Error and Cancelled before reading the result.
                RaiseEvent consultaVeiculoCompleted(Me, New consultaVeiculoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal style as consultaVeiculo, but the request element is named arg0 and
        ''' the reply is an array of veiculoListaResposta.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://remote.vei.soldaren.teltalix.com/", ResponseNamespace:="http://remote.vei.soldaren.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pesquisaCaracteristicas(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As veiculoCaracteristicaPedido) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> veiculoListaResposta()
            ' The method name string has to stay in step with this method's name.
            Dim results() As Object = Me.Invoke("pesquisaCaracteristicas", New Object() {arg0})
            ' The single return value is the array itself, cast as a whole.
            Return CType(results(0),veiculoListaResposta())
        End Function
        
        ''' <summary>
        ''' No user state, so at most one such call can be pending at a time under the unique-state
        ''' rule.
        ''' </summary>
        Public Overloads Sub pesquisaCaracteristicasAsync(ByVal arg0 As veiculoCaracteristicaPedido)
            Me.pesquisaCaracteristicasAsync(arg0, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the completion callback, then starts the call without
        ''' blocking.
        ''' </summary>
        Public Overloads Sub pesquisaCaracteristicasAsync(ByVal arg0 As veiculoCaracteristicaPedido, ByVal userState As Object)
            If (Me.pesquisaCaracteristicasOperationCompleted Is Nothing) Then
                Me.pesquisaCaracteristicasOperationCompleted = AddressOf Me.OnpesquisaCaracteristicasOperationCompleted
            End If
            Me.InvokeAsync("pesquisaCaracteristicas", New Object() {arg0}, Me.pesquisaCaracteristicasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base completion arguments into pesquisaCaracteristicasCompletedEventArgs, but
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnpesquisaCaracteristicasOperationCompleted(ByVal arg As Object)
            If (Not (Me.pesquisaCaracteristicasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pesquisaCaracteristicasCompleted(Me, New pesquisaCaracteristicasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a veiculoListaPedido sent as element arg0 and returns an array read from the
        ''' return element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://remote.vei.soldaren.teltalix.com/", ResponseNamespace:="http://remote.vei.soldaren.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function listaVeiculo(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As veiculoListaPedido) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> veiculoListaResposta()
            ' The operation name string must match this method's name.
            Dim results() As Object = Me.Invoke("listaVeiculo", New Object() {arg0})
            Return CType(results(0),veiculoListaResposta())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub listaVeiculoAsync(ByVal arg0 As veiculoListaPedido)
            Me.listaVeiculoAsync(arg0, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other async starters: the cached callback plus a non-blocking
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub listaVeiculoAsync(ByVal arg0 As veiculoListaPedido, ByVal userState As Object)
            If (Me.listaVeiculoOperationCompleted Is Nothing) Then
                Me.listaVeiculoOperationCompleted = AddressOf Me.OnlistaVeiculoOperationCompleted
            End If
            Me.InvokeAsync("listaVeiculo", New Object() {arg0}, Me.listaVeiculoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises listaVeiculoCompleted only when it has subscribers.
        ''' </summary>
        Private Sub OnlistaVeiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.listaVeiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent listaVeiculoCompleted(Me, New listaVeiculoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call started with this userState. Its Completed event then reports
        ''' Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local for the credentials logic. Nothing and empty
        ''' input give False without parsing.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw a UriFormatException
            ' here.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Request body for consultaVeiculo. Each property becomes an unqualified child element, and
    ''' reference-typed properties left as Nothing are left out of the XML. Every value-type
    ''' property is paired with an XmlIgnore Specified flag: the serializer writes the element only
    ''' when the flag is True, and sets the flag when reading a message that contains the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class veiculoPedido
        
        ''' <summary>
        ''' String lookup keys. Any left as Nothing produce no element.
        ''' </summary>
        Private chassiField As String
        
        Private placaField As String
        
        ''' <summary>
        ''' Only sent when renavamSpecified is True. Setting renavam = 123 alone sends nothing.
        ''' </summary>
        Private renavamField As Long
        
        ''' <summary>
        ''' Defaults to False, so a new request leaves renavam out until this flag is set.
        ''' </summary>
        Private renavamFieldSpecified As Boolean
        
        Private ufPlacaField As String
        
        Private motorField As String
        
        ''' <summary>
        ''' Nested complex element. Nothing leaves it out, while an empty detalhesPedido is sent as
        ''' an empty element.
        ''' </summary>
        Private detalhesPedidoField As detalhesPedido
        
        ''' <summary>
        ''' Sent only when versaoSpecified is True. Otherwise the service sees no versao element at
        ''' all, not a zero.
        ''' </summary>
        Private versaoField As Integer
        
        Private versaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The flag pair lets an explicit False be sent: dadosBIN = False with dadosBINSpecified =
        ''' True writes the element, while leaving the flag False omits it.
        ''' </summary>
        Private dadosBINField As Boolean
        
        Private dadosBINFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same rule: its value is ignored unless considerarPlacaMercosulSpecified is
        ''' True.
        ''' </summary>
        Private considerarPlacaMercosulField As Boolean
        
        Private considerarPlacaMercosulFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Long value always serializes as a number. Whether it is sent depends only on
        ''' renavamSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property renavam() As Long
            Get
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this control flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set
                Me.ufPlacaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property motor() As String
            Get
                Return Me.motorField
            End Get
            Set
                Me.motorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property detalhesPedido() As detalhesPedido
            Get
                Return Me.detalhesPedidoField
            End Get
            Set
                Me.detalhesPedidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A default of 0 can only be sent by also setting versaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property versao() As Integer
            Get
                Return Me.versaoField
            End Get
            Set
                Me.versaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set together with versao for the value to reach the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versaoSpecified() As Boolean
            Get
                Return Me.versaoFieldSpecified
            End Get
            Set
                Me.versaoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosBIN() As Boolean
            Get
                Return Me.dadosBINField
            End Get
            Set
                Me.dadosBINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same presence rule as the other Specified flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dadosBINSpecified() As Boolean
            Get
                Return Me.dadosBINFieldSpecified
            End Get
            Set
                Me.dadosBINFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every property here is an unqualified element in the class's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property considerarPlacaMercosul() As Boolean
            Get
                Return Me.considerarPlacaMercosulField
            End Get
            Set
                Me.considerarPlacaMercosulField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False by default, which drops considerarPlacaMercosul from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property considerarPlacaMercosulSpecified() As Boolean
            Get
                Return Me.considerarPlacaMercosulFieldSpecified
            End Get
            Set
                Me.considerarPlacaMercosulFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Set of detail flags carried inside veiculoPedido. All nine are Boolean, and each has its own
    ''' Specified companion. Since every field starts False, a freshly created instance serializes
    ''' as an empty element. Example: flagFurto = True without flagFurtoSpecified sends nothing, and
    ''' flagFurto = False with flagFurtoSpecified = True sends an explicit false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class detalhesPedido
        
        ''' <summary>
        ''' Each flag value is paired with the Specified field after it, and only that pair decides
        ''' what appears in the XML.
        ''' </summary>
        Private flagProprietarioField As Boolean
        
        Private flagProprietarioFieldSpecified As Boolean
        
        Private flagIrregularidadeField As Boolean
        
        Private flagIrregularidadeFieldSpecified As Boolean
        
        Private flagFurtoField As Boolean
        
        Private flagFurtoFieldSpecified As Boolean
        
        Private flagLicenciamentoField As Boolean
        
        Private flagLicenciamentoFieldSpecified As Boolean
        
        Private flagDepositoField As Boolean
        
        Private flagDepositoFieldSpecified As Boolean
        
        Private flagLeilaoField As Boolean
        
        Private flagLeilaoFieldSpecified As Boolean
        
        Private flagProcessoDMIField As Boolean
        
        Private flagProcessoDMIFieldSpecified As Boolean
        
        Private flagComunicadoVendaField As Boolean
        
        Private flagComunicadoVendaFieldSpecified As Boolean
        
        Private flagPointerField As Boolean
        
        Private flagPointerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written only when flagProprietarioSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagProprietario() As Boolean
            Get
                Return Me.flagProprietarioField
            End Get
            Set
                Me.flagProprietarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this out of the message. It only gates the element above.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagProprietarioSpecified() As Boolean
            Get
                Return Me.flagProprietarioFieldSpecified
            End Get
            Set
                Me.flagProprietarioFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagIrregularidade() As Boolean
            Get
                Return Me.flagIrregularidadeField
            End Get
            Set
                Me.flagIrregularidadeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagIrregularidadeSpecified() As Boolean
            Get
                Return Me.flagIrregularidadeFieldSpecified
            End Get
            Set
                Me.flagIrregularidadeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this alone has no effect on the request without flagFurtoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagFurto() As Boolean
            Get
                Return Me.flagFurtoField
            End Get
            Set
                Me.flagFurtoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagFurtoSpecified() As Boolean
            Get
                Return Me.flagFurtoFieldSpecified
            End Get
            Set
                Me.flagFurtoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagLicenciamento() As Boolean
            Get
                Return Me.flagLicenciamentoField
            End Get
            Set
                Me.flagLicenciamentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagLicenciamentoSpecified() As Boolean
            Get
                Return Me.flagLicenciamentoFieldSpecified
            End Get
            Set
                Me.flagLicenciamentoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagDeposito() As Boolean
            Get
                Return Me.flagDepositoField
            End Get
            Set
                Me.flagDepositoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagDepositoSpecified() As Boolean
            Get
                Return Me.flagDepositoFieldSpecified
            End Get
            Set
                Me.flagDepositoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagLeilao() As Boolean
            Get
                Return Me.flagLeilaoField
            End Get
            Set
                Me.flagLeilaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagLeilaoSpecified() As Boolean
            Get
                Return Me.flagLeilaoFieldSpecified
            End Get
            Set
                Me.flagLeilaoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gated by flagProcessoDMISpecified like the other flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagProcessoDMI() As Boolean
            Get
                Return Me.flagProcessoDMIField
            End Get
            Set
                Me.flagProcessoDMIField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagProcessoDMISpecified() As Boolean
            Get
                Return Me.flagProcessoDMIFieldSpecified
            End Get
            Set
                Me.flagProcessoDMIFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagComunicadoVenda() As Boolean
            Get
                Return Me.flagComunicadoVendaField
            End Get
            Set
                Me.flagComunicadoVendaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagComunicadoVendaSpecified() As Boolean
            Get
                Return Me.flagComunicadoVendaFieldSpecified
            End Get
            Set
                Me.flagComunicadoVendaFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last flag of the set follows the same presence rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagPointer() As Boolean
            Get
                Return Me.flagPointerField
            End Get
            Set
                Me.flagPointerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagPointerSpecified() As Boolean
            Get
                Return Me.flagPointerFieldSpecified
            End Get
            Set
                Me.flagPointerFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for listaVeiculo, sent as element arg0. String criteria left as Nothing are
    ''' omitted. The Short, Long and Integer criteria are only sent when their Specified flags are
    ''' True, so an empty instance serializes with no child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class veiculoListaPedido
        
        ''' <summary>
        ''' Short holds -32768 to 32767. A larger value fails at the point of assignment, not at
        ''' serialization.
        ''' </summary>
        Private baseCriterioBaseEstadualField As Short
        
        ''' <summary>
        ''' Defaults to False, leaving baseCriterioBaseEstadual out of the request.
        ''' </summary>
        Private baseCriterioBaseEstadualFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free-text criterion, omitted when Nothing.
        ''' </summary>
        Private cpfCgcField As String
        
        ''' <summary>
        ''' Sent only when renavamSpecified is True, exactly as in veiculoPedido.
        ''' </summary>
        Private renavamField As Long
        
        Private renavamFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another Short criterion, gated by codSituacaoSpecified.
        ''' </summary>
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The String criteria vis, nomeProprietario, nroIdentidade, placa, chassi and motor are
        ''' each written only when not Nothing.
        ''' </summary>
        Private visField As String
        
        Private nomeProprietarioField As String
        
        Private nroIdentidadeField As String
        
        Private placaField As String
        
        Private chassiField As String
        
        Private motorField As String
        
        ''' <summary>
        ''' Paired with versaoSpecified, so the default 0 is never sent by accident.
        ''' </summary>
        Private versaoField As Integer
        
        Private versaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The attribute keeps the element unqualified, matching the request element naming in the
        ''' client methods.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property baseCriterioBaseEstadual() As Short
            Get
                Return Me.baseCriterioBaseEstadualField
            End Get
            Set
                Me.baseCriterioBaseEstadualField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseCriterioBaseEstadualSpecified() As Boolean
            Get
                Return Me.baseCriterioBaseEstadualFieldSpecified
            End Get
            Set
                Me.baseCriterioBaseEstadualFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cpfCgc() As String
            Get
                Return Me.cpfCgcField
            End Get
            Set
                Me.cpfCgcField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property renavam() As Long
            Get
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore: this controls the presence of renavam and never appears in the XML itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for codSituacao to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vis() As String
            Get
                Return Me.visField
            End Get
            Set
                Me.visField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeProprietario() As String
            Get
                Return Me.nomeProprietarioField
            End Get
            Set
                Me.nomeProprietarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIdentidade() As String
            Get
                Return Me.nroIdentidadeField
            End Get
            Set
                Me.nroIdentidadeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property motor() As String
            Get
                Return Me.motorField
            End Get
            Set
                Me.motorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when versaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property versao() As Integer
            Get
                Return Me.versaoField
            End Get
            Set
                Me.versaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last presence flag. Like the others, it is set automatically when a message containing
        ''' versao is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versaoSpecified() As Boolean
            Get
                Return Me.versaoFieldSpecified
            End Get
            Set
                Me.versaoFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
