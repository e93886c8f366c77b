Namespace SisRestricaoSoapWS

    ''' <summary>
    ''' Proxy for the restriction service. It derives from the WSE 3.0 client protocol so that WSE
    ''' policies can apply to its calls. XmlInclude makes the listed types known to XmlSerializer,
    ''' so instances can be written where the declared type is Object, as in sessionED's arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RestricaoSoapServiceSoapBinding", [Namespace]:="http://remote.vei.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(listaSimples)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(lista)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(listaCompleta)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(listaBaseNacional)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(teltalixED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(appED))>  _
    Public Class RestricaoSoapService
        Inherits Microsoft.Web.Services3.WebServicesClientProtocol

        ''' <summary>
        ''' Cached completion callbacks, one per operation, created lazily by the matching Async
        ''' method.
        ''' </summary>
        Private listaBaseNacionalOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' This field, like listaBaseNacionalOperationCompleted and the two below, stays Nothing
        ''' until its operation's first Async call fills it. It is then kept for the life of the
        ''' proxy.
        ''' </summary>
        Private listaCompletaOperationCompleted As System.Threading.SendOrPostCallback

        Private listaOperationCompleted As System.Threading.SendOrPostCallback

        Private listaSimplesOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Records whether UseDefaultCredentials was set by calling code (True) or automatically
        ''' for a local endpoint (False).
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' The Url assignment below runs the shadowed Url setter while
        ''' useDefaultCredentialsSetExplicitly still has its default False. The credentials decision
        ''' is then made once, from the configured address.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' The endpoint comes from application settings, so pointing at another server is a
            ' configuration change.
            Me.Url = My.MySettings.Default.SELTETOR_SisRestricaoSoapWS_RestricaoSoapService
            ' A localhost endpoint on port 1024 or above gets default Windows credentials
            ' automatically. The flag stays False to mark the choice as automatic, so the Url
            ' setter may undo it later.
            If (Me.IsLocalFileSystemWebService(Me.Url) = True) Then
                ' This goes through the shadowed UseDefaultCredentials setter, which also sets the
                ' flag True. The next line must come after it to put the flag back to False.
                Me.UseDefaultCredentials = True
                ' Swapping this with the line above would leave the flag True, and a later move of
                ' Url off localhost would then keep Windows credentials on.
                Me.useDefaultCredentialsSetExplicitly = False
            Else
                ' For any other endpoint the flag is True from the start, so later Url changes
                ' never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = True
            End If
        End Sub

        ''' <summary>
        ''' Shadows applies only through a RestricaoSoapService reference. Setting Url through a
        ''' base-typed reference skips the credentials logic above.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set(ByVal value As String)
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = True) _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = False)) _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = False)) Then
                    ' This writes MyBase directly so the flag stays False. Going through
                    ' Me.UseDefaultCredentials would set the flag True and pin the choice.
                    MyBase.UseDefaultCredentials = False
                End If
                ' Assigning before the test above would make it compare the new address with
                ' itself, so a local-to-remote move would never clear the credentials.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes pass straight to the base, and the only addition is the flag. Like Url
        ''' it is Shadows, so a write through a base-typed reference leaves the flag as it was. A
        ''' later local-to-remote Url change through this class can then still clear the value.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set(ByVal value As Boolean)
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the current value, pins the choice, and the Url setter
                ' will no longer change it.
                Me.useDefaultCredentialsSetExplicitly = True
            End Set
        End Property

        ''' <summary>
        ''' Raised once per listaBaseNacionalAsync call, whether the call succeeded, failed or was
        ''' cancelled. The args carry the error and the cancel flag next to the results, so handlers
        ''' should check those before reading the data.
        ''' </summary>
        Public Event listaBaseNacionalCompleted As listaBaseNacionalCompletedEventHandler

        Public Event listaCompletaCompleted As listaCompletaCompletedEventHandler

        ''' <summary>
        ''' Raised only for the legacy lista operation, whose args wrap restricaoOldED results.
        ''' </summary>
        Public Event listaCompleted As listaCompletedEventHandler

        Public Event listaSimplesCompleted As listaSimplesCompletedEventHandler

        ''' <summary>
        ''' The empty first argument sends an empty SOAPAction. Document/literal wrapped means the
        ''' request body is one listaBaseNacional element in the service namespace holding arg0, and
        ''' the response wrapper's return elements become the result array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://remote.vei.soldaren.teltalix.com/", ResponseNamespace:="http://remote.vei.soldaren.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function listaBaseNacional(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As restricaoPesqED) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> restricaoBinED()
            ' Blocks the calling thread until the response or a SOAP fault arrives. The operation
            ' name must match the service's, and arg0 is sent as an unqualified child of the
            ' wrapped request element.
            Dim results() As Object = Me.Invoke("listaBaseNacional", New Object() {arg0})
            ' This operation returns restricaoBinED items, unlike listaCompleta and listaSimples,
            ' which return restricaoED.
            Return CType(results(0), restricaoBinED())
        End Function

        ''' <summary>
        ''' Passes Nothing as userState. Calls started this way cannot be told apart by UserState in
        ''' the completion handler, so use the two-argument overload when several may be pending.
        ''' </summary>
        Public Overloads Sub listaBaseNacionalAsync(ByVal arg0 As restricaoPesqED)
            Me.listaBaseNacionalAsync(arg0, Nothing)
        End Sub

        ''' <summary>
        ''' userState comes back unchanged in the completion args, which lets the handler match
        ''' results to calls and lets CancelAsync target this call.
        ''' </summary>
        Public Overloads Sub listaBaseNacionalAsync(ByVal arg0 As restricaoPesqED, ByVal userState As Object)
            If (Me.listaBaseNacionalOperationCompleted Is Nothing) Then
                Me.listaBaseNacionalOperationCompleted = AddressOf Me.OnlistaBaseNacionalOperationCompleted
            End If
            ' The callback is created once, on the first async call, and reused. It is posted
            ' through the context captured at call time, so a call started on the Windows Forms UI
            ' thread completes on that thread.
            Me.InvokeAsync("listaBaseNacional", New Object() {arg0}, Me.listaBaseNacionalOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs on the context that InvokeAsync captured. It turns the untyped completion object
        ''' into the typed event for this one operation.
        ''' </summary>
        Private Sub OnlistaBaseNacionalOperationCompleted(ByVal arg As Object)
            ' listaBaseNacionalCompletedEvent is the hidden backing field VB creates for the
            ' event. With no handler attached, the result, including any error, is dropped without
            ' notice.
            If (Not (Me.listaBaseNacionalCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always completes with
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, and the typed args class reads the returned array out
                ' of it. Errors from an async call arrive only here, in the args, and are not
                ' thrown to the code that started the call.
                RaiseEvent listaBaseNacionalCompleted(Me, New listaBaseNacionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://remote.vei.soldaren.teltalix.com/", ResponseNamespace:="http://remote.vei.soldaren.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function listaCompleta(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As restricaoPesqED) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> restricaoED()
            ' Invoke finds the proxy method by this name to read its SOAP attributes. Renaming the
            ' listaCompleta function without changing this string breaks the call at run time, not
            ' at compile time.
            Dim results() As Object = Me.Invoke("listaCompleta", New Object() {arg0})
            ' Same restricaoED() result as listaSimples, so on this side the two operations differ
            ' only in the operation name sent.
            Return CType(results(0), restricaoED())
        End Function

        Public Overloads Sub listaCompletaAsync(ByVal arg0 As restricaoPesqED)
            Me.listaCompletaAsync(arg0, Nothing)
        End Sub

        ''' <summary>
        ''' Same pattern as listaBaseNacionalAsync, with its own cached callback and event, so
        ''' completions of different operations never reach each other's handlers.
        ''' </summary>
        Public Overloads Sub listaCompletaAsync(ByVal arg0 As restricaoPesqED, ByVal userState As Object)
            If (Me.listaCompletaOperationCompleted Is Nothing) Then
                Me.listaCompletaOperationCompleted = AddressOf Me.OnlistaCompletaOperationCompleted
            End If
            Me.InvokeAsync("listaCompleta", New Object() {arg0}, Me.listaCompletaOperationCompleted, userState)
        End Sub

        Private Sub OnlistaCompletaOperationCompleted(ByVal arg As Object)
            ' RaiseEvent with no handlers would do nothing anyway. This check also skips unpacking
            ' the args and building the typed event object.
            If (Not (Me.listaCompletaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent listaCompletaCompleted(Me, New listaCompletaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' lista is the only operation that uses the restricaoOld types for both the request and
        ''' the result. Passing a restricaoPesqED to it does not compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://remote.vei.soldaren.teltalix.com/", ResponseNamespace:="http://remote.vei.soldaren.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function lista(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As restricaoOldPesqED) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> restricaoOldED()
            Dim results() As Object = Me.Invoke("lista", New Object() {arg0})
            Return CType(results(0), restricaoOldED())
        End Function

        Public Overloads Sub listaAsync(ByVal arg0 As restricaoOldPesqED)
            Me.listaAsync(arg0, Nothing)
        End Sub

        Public Overloads Sub listaAsync(ByVal arg0 As restricaoOldPesqED, ByVal userState As Object)
            If (Me.listaOperationCompleted Is Nothing) Then
                Me.listaOperationCompleted = AddressOf Me.OnlistaOperationCompleted
            End If
            ' The callback fires for this call only after the response, a fault or a cancel. In
            ' every case the outcome goes to listaCompleted.
            Me.InvokeAsync("lista", New Object() {arg0}, Me.listaOperationCompleted, userState)
        End Sub

        Private Sub OnlistaOperationCompleted(ByVal arg As Object)
            If (Not (Me.listaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent listaCompleted(Me, New listaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the same restricaoPesqED as listaBaseNacional and listaCompleta, so one criteria
        ''' object can be built once and passed to any of the three.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://remote.vei.soldaren.teltalix.com/", ResponseNamespace:="http://remote.vei.soldaren.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function listaSimples(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As restricaoPesqED) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> restricaoED()
            Dim results() As Object = Me.Invoke("listaSimples", New Object() {arg0})
            Return CType(results(0), restricaoED())
        End Function

        Public Overloads Sub listaSimplesAsync(ByVal arg0 As restricaoPesqED)
            Me.listaSimplesAsync(arg0, Nothing)
        End Sub

        Public Overloads Sub listaSimplesAsync(ByVal arg0 As restricaoPesqED, ByVal userState As Object)
            If (Me.listaSimplesOperationCompleted Is Nothing) Then
                Me.listaSimplesOperationCompleted = AddressOf Me.OnlistaSimplesOperationCompleted
            End If
            ' InvokeAsync returns at once, and the data arrives only through
            ' listaSimplesCompleted.
            Me.InvokeAsync("listaSimples", New Object() {arg0}, Me.listaSimplesOperationCompleted, userState)
        End Sub

        Private Sub OnlistaSimplesOperationCompleted(ByVal arg As Object)
            If (Not (Me.listaSimplesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent listaSimplesCompleted(Me, New listaSimplesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Cancels the pending call started with this same userState, and its completion event then
        ''' reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' A call started with a one-argument Async overload has Nothing as its userState, and
            ' only the call that was started with the userState given here is cancelled.
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False here, before the Uri constructor, which throws
            ' ArgumentNullException on a null string.
            If ((url Is Nothing) _
                        OrElse (url Is String.Empty)) Then
                Return False
            End If
            ' A relative or malformed URL throws UriFormatException here, which surfaces from the
            ' constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024) _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return True
            End If
            ' Any other absolute host, including a machine name that resolves to this computer,
            ' counts as remote.
            Return False
        End Function
    End Class

    ''' <summary>
    ''' Search criteria: plate or chassis. A property left as Nothing is omitted from the request
    ''' XML.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class restricaoPesqED

        ''' <summary>
        ''' Both criteria are optional strings, and nothing here requires either one. With neither
        ''' set, arg0 is still sent, as an element with no children.
        ''' </summary>
        Private chassiField As String

        Private placaField As String

        ''' <summary>
        ''' Unqualified form writes a plain chassi element with no namespace inside arg0. A Nothing
        ''' value leaves it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set(ByVal value As String)
                Me.chassiField = value
            End Set
        End Property

        ''' <summary>
        ''' Same rules as chassi. If both are set, both elements are sent, chassi first, as the
        ''' members are declared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set(ByVal value As String)
                Me.placaField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Mirrors the wrapped request element of listaSimples, holding its single arg0. It is
    ''' registered with the serializer through XmlInclude on the service class.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class listaSimples

        ''' <summary>
        ''' When arg0 is Nothing, the element is left out of the wrapper entirely.
        ''' </summary>
        Private arg0Field As restricaoPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As restricaoPesqED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As restricaoPesqED)
                Me.arg0Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Operator session contract. Value members without a Specified flag (SOE_CodOrganizacao,
    ''' SOE_Matricula, SOE_TipoAutenticacao, SOE_VerificaAutorizacao) are always written, as 0 or
    ''' False when unset.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class sessionED

        ''' <summary>
        ''' Backs SES_Mensagem. Like every String member here, Nothing leaves the element out, while
        ''' an empty string is written as an empty element.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' Backs SOE_Acoes. Each item's runtime type must be known to the serializer, as the
        ''' property's comment explains.
        ''' </summary>
        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' XmlSerializer pairs this with SOE_CodRetorno through the Specified suffix of its
        ''' property. When it is False the element is not written, and reading a response sets it
        ''' True when the element is present.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_IdeDocLogonField As String

        ''' <summary>
        ''' Backs SOE_Lista, which follows the same nil and known-type rules as SOE_Acoes.
        ''' </summary>
        Private sOE_ListaField() As Object

        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        ''' <summary>
        ''' Gates SOE_NrDiasPrazoOpe the same way that sOE_CodRetornoFieldSpecified gates
        ''' SOE_CodRetorno.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        ''' <summary>
        ''' Date is a value type and can never be Nothing, so the flag below is the only way to
        ''' leave SOE_PrazoSis out.
        ''' </summary>
        Private sOE_PrazoSisField As Date

        Private sOE_PrazoSisFieldSpecified As Boolean

        Private sOE_SetorField As String

        Private sOE_SiglaOrganizacaoField As String

        Private sOE_SistemaField As String

        Private sOE_TicketField As String

        Private sOE_TipoAutenticacaoField As Integer

        Private sOE_TipoDocLogonField As String

        Private sOE_UsuarioField As Integer

        ''' <summary>
        ''' Gates SOE_Usuario, so unlike SOE_CodOrganizacao a zero user value can be left out of the
        ''' XML.
        ''' </summary>
        Private sOE_UsuarioFieldSpecified As Boolean

        Private sOE_VerificaAutorizacaoField As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set(ByVal value As String)
                Me.sES_MensagemField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set(ByVal value As String)
                Me.sES_Nro_IPField = value
            End Set
        End Property

        ''' <summary>
        ''' Each item is written as a repeated SOE_Acoes element, and a Nothing item is written with
        ''' xsi:nil. Because items are typed Object, each item's runtime type must be one the
        ''' serializer knows, or serialization throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set(ByVal value As Object())
                Me.sOE_AcoesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_CodOrganizacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_CodRetornoField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while the serializer still uses it by
        ''' name. Setting SOE_CodRetorno = 5 with this flag left False sends no SOE_CodRetorno
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_CodRetornoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_EmailLogonField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_IdeDocLogonField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing as the whole array writes no SOE_Lista elements. An array holding Nothing items
        ''' writes one nil element per such item, keeping their positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set(ByVal value As Object())
                Me.sOE_ListaField = value
            End Set
        End Property

        ''' <summary>
        ''' Declared Long, so it maps to xs:long, wider than the Integer members, and like them it
        ''' is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set(ByVal value As Long)
                Me.sOE_MatriculaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set(ByVal value As String)
                Me.sOE_MsgPrazoOpeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set(ByVal value As String)
                Me.sOE_Nome_UsuarioField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_NrDiasPrazoOpeField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting SOE_NrDiasPrazoOpe alone does not send it, and this must be set True as well.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written as xs:dateTime only when SOE_PrazoSisSpecified is True. Otherwise the unset
        ''' default date is never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set(ByVal value As Date)
                Me.sOE_PrazoSisField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning SOE_PrazoSis does not change this flag. The two are set on their own, so
        ''' forgetting this one drops the date from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_PrazoSisFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set(ByVal value As String)
                Me.sOE_SetorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set(ByVal value As String)
                Me.sOE_SiglaOrganizacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set(ByVal value As String)
                Me.sOE_SistemaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set(ByVal value As String)
                Me.sOE_TicketField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_TipoAutenticacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_TipoDocLogonField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_UsuarioField = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule again. SOE_Usuario = 42 with this flag False sends no SOE_Usuario element. A
        ''' response without the element leaves the flag False and SOE_Usuario at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_UsuarioFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_VerificaAutorizacaoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Mirrors the wrapped request element of the legacy lista operation, whose arg0 is
    ''' restricaoOldPesqED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class lista

        ''' <summary>
        ''' When arg0 is Nothing it is omitted from the wrapper, as in listaSimples.
        ''' </summary>
        Private arg0Field As restricaoOldPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As restricaoOldPesqED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As restricaoOldPesqED)
                Me.arg0Field = value
            End Set
        End Property
    End Class
End Namespace
