' Wraps two SOAP operations, consultaVeiculoDeposito and chamadaPermiteCadastrarProcessos, in a
' client class. Its synchronous methods call Invoke, and its Async methods call InvokeAsync,
' routing each completion through a lazily cached callback to a private handler that raises the
' matching Completed event. The constructor reads the endpoint from application settings. The
' shadowed Url and UseDefaultCredentials properties share one flag, so default credentials switch
' on for a localhost endpoint and off again when the URL moves away, unless the caller set them.
' crdVeiculoPesqED and sessionED are the serializable request shapes, where each *Specified flag
' decides whether its value element is written.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SisConsultaCrdWS
    
    ''' <summary>
    ''' The binding name and namespace tie every SoapDocumentMethod below to one binding, and each
    ''' XmlInclude registers a wrapper type with the serializer built for this class so that it can
    ''' be resolved when messages are written or read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CrdWebservicesPortBinding", [Namespace]:="http://webservices.crd.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(consultaVeiculoDepositoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(consultaVeiculoDeposito)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(chamadaPermiteCadastrarProcessosResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(chamadaPermiteCadastrarProcessos))>  _
    Public Class CrdWebservices
        Inherits Microsoft.Web.Services3.WebServicesClientProtocol
        
        ''' <summary>
        ''' Created on the first consultaVeiculoDepositoAsync call and reused afterwards, so every
        ''' async call of this operation shares one delegate pointing at
        ''' OnconsultaVeiculoDepositoOperationCompleted.
        ''' </summary>
        Private consultaVeiculoDepositoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same lazy, shared callback for chamadaPermiteCadastrarProcessos, pointing at
        ''' OnchamadaPermiteCadastrarProcessosOperationCompleted.
        ''' </summary>
        Private chamadaPermiteCadastrarProcessosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor's automatic choice of default credentials is in force;
        ''' the UseDefaultCredentials setter and a non-local starting URL both make it True, and
        ''' once it is True the Url setter no longer touches credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Picks credentials from the configured endpoint. For a URL whose host is localhost on
        ''' port 8080, the local check passes, default credentials are switched on and the flag is
        ''' left False. For any other URL only the flag changes, to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.SELTETOR.My.MySettings.Default.SELTETOR_SisConsultaCrdWS_CrdWebservices
            ' New Uri inside the check throws on a relative or malformed settings value, so a bad
            ' configuration fails here, during construction.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This runs the shadowed setter, which also sets the flag to True; the next
                ' assignment must follow it to put the flag back to False, marking the choice as
                ' automatic so that a later move to a remote URL can undo it.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting URL counts as an explicit decision, so the base credential
                ' setting stays as it is across later URL changes.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides, so the credential logic runs only when the property is
        ''' reached through a CrdWebservices-typed reference; through a base-typed reference the
        ''' plain base Url is set.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Clears default credentials only when three things hold: the old URL is local,
                ' the credentials were switched on automatically, and the new URL is not local.
                ' Example: constructed on localhost port 8080, then Url set to another host turns
                ' credentials off. Setting it back to a localhost URL then fails the first test
                ' and changes nothing, so they stay off. The old URL must be tested before the
                ' base value is overwritten.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, so the flag stays False instead of being
                    ' set by the shadowed setter.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, True or False, marks the choice as the caller's, after which Url changes
        ''' leave credentials as set.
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
        ''' Raised from OnconsultaVeiculoDepositoOperationCompleted once an async call of this
        ''' operation finishes, fails or is cancelled.
        ''' </summary>
        Public Event consultaVeiculoDepositoCompleted As consultaVeiculoDepositoCompletedEventHandler
        
        Public Event chamadaPermiteCadastrarProcessosCompleted As chamadaPermiteCadastrarProcessosCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal, wrapped style with an empty SOAPAction. The request element is named
        ''' after the operation and holds arg0 unqualified, and the response wrapper holds an
        ''' unqualified element named return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://webservices.crd.teltalix.com/", ResponseNamespace:="http://webservices.crd.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consultaVeiculoDeposito(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As crdVeiculoPesqED) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> crdVeiculoED
            ' Invoke finds the SOAP settings by the method-name string, so renaming the method
            ' without the string breaks the call; a SOAP fault arrives as a SoapException, not as
            ' a result.
            Dim results() As Object = Me.Invoke("consultaVeiculoDeposito", New Object() {arg0})
            ' A response without a return element leaves Nothing in the first slot, which CType
            ' passes through as a Nothing crdVeiculoED.
            Return CType(results(0),crdVeiculoED)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so the Completed event's UserState is Nothing.
        ''' </summary>
        Public Overloads Sub consultaVeiculoDepositoAsync(ByVal arg0 As crdVeiculoPesqED)
            Me.consultaVeiculoDepositoAsync(arg0, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state comes back unchanged in the Completed event arguments and is the key
        ''' CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub consultaVeiculoDepositoAsync(ByVal arg0 As crdVeiculoPesqED, ByVal userState As Object)
            If (Me.consultaVeiculoDepositoOperationCompleted Is Nothing) Then
                Me.consultaVeiculoDepositoOperationCompleted = AddressOf Me.OnconsultaVeiculoDepositoOperationCompleted
            End If
            ' The argument array follows the parameter order of the synchronous method, and the
            ' operation-name string again selects its SOAP settings.
            Me.InvokeAsync("consultaVeiculoDeposito", New Object() {arg0}, Me.consultaVeiculoDepositoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the base class and turns it into typed
        ''' event arguments; it does not inspect the error, so failures reach subscribers only
        ''' through the Error property.
        ''' </summary>
        Private Sub OnconsultaVeiculoDepositoOperationCompleted(ByVal arg As Object)
            ' consultaVeiculoDepositoCompletedEvent is the hidden delegate field VB creates for
            ' the event; when nobody has subscribed, the result, including any error, is dropped.
            If (Not (Me.consultaVeiculoDepositoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed over, and Error, Cancelled and UserState are
                ' passed along as received.
                RaiseEvent consultaVeiculoDepositoCompleted(Me, New consultaVeiculoDepositoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response carries two values, the return element and whether it was present, so both
        ''' come back through ByRef parameters instead of a function result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://webservices.crd.teltalix.com/", ResponseNamespace:="http://webservices.crd.teltalix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub chamadaPermiteCadastrarProcessos(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal arg0 As ligacaoED, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [return] As Boolean, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef returnSpecified As Boolean)
            ' Only arg0 goes into the request; the ByRef parameters are outputs, and their
            ' incoming values are ignored.
            Dim results() As Object = Me.Invoke("chamadaPermiteCadastrarProcessos", New Object() {arg0})
            ' Example: a response holding return true yields True and True, while one without the
            ' element yields False and False. Only returnSpecified tells a False answer apart from
            ' a missing one.
            [return] = CType(results(0),Boolean)
            returnSpecified = CType(results(1),Boolean)
        End Sub
        
        ''' <summary>
        ''' Nothing as user state means the Completed event's UserState is Nothing.
        ''' </summary>
        Public Overloads Sub chamadaPermiteCadastrarProcessosAsync(ByVal arg0 As ligacaoED)
            Me.chamadaPermiteCadastrarProcessosAsync(arg0, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares one lazily cached callback across calls, and userState is handed back in the
        ''' event arguments.
        ''' </summary>
        Public Overloads Sub chamadaPermiteCadastrarProcessosAsync(ByVal arg0 As ligacaoED, ByVal userState As Object)
            If (Me.chamadaPermiteCadastrarProcessosOperationCompleted Is Nothing) Then
                Me.chamadaPermiteCadastrarProcessosOperationCompleted = AddressOf Me.OnchamadaPermiteCadastrarProcessosOperationCompleted
            End If
            Me.InvokeAsync("chamadaPermiteCadastrarProcessos", New Object() {arg0}, Me.chamadaPermiteCadastrarProcessosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The same pattern as the other handler: with no subscribers the outcome is discarded;
        ''' otherwise Results, Error, Cancelled and UserState go into the typed event arguments.
        ''' </summary>
        Private Sub OnchamadaPermiteCadastrarProcessosOperationCompleted(ByVal arg As Object)
            If (Not (Me.chamadaPermiteCadastrarProcessosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chamadaPermiteCadastrarProcessosCompleted(Me, New chamadaPermiteCadastrarProcessosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the base method unchanged; it cancels the pending call started with this
        ''' user state, whose Completed event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string throws UriFormatException here, which surfaces in
            ' whichever caller passed it.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Request shape for consultaVeiculoDeposito. chassi and placa are left out of the XML when
    ''' Nothing, and dadosSessao nests a sessionED. Each of the four flags is written only when its
    ''' *Specified partner is True; for example, flagDeposito True with flagDepositoSpecified False
    ''' sends no flagDeposito element at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.crd.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class crdVeiculoPesqED
        
        Private chassiField As String
        
        Private dadosSessaoField As sessionED
        
        Private flagDebitosDepositoField As Boolean
        
        ''' <summary>
        ''' Backs flagDebitosDepositoSpecified; the serializer checks it before writing
        ''' flagDebitosDeposito and sets it when it reads that element.
        ''' </summary>
        Private flagDebitosDepositoFieldSpecified As Boolean
        
        Private flagDepositoField As Boolean
        
        Private flagDepositoFieldSpecified As Boolean
        
        Private flagDmiField As Boolean
        
        Private flagDmiFieldSpecified As Boolean
        
        Private flagLeilaoField As Boolean
        
        Private flagLeilaoFieldSpecified As Boolean
        
        Private placaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagDebitosDeposito() As Boolean
            Get
                Return Me.flagDebitosDepositoField
            End Get
            Set
                Me.flagDebitosDepositoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this from becoming an element of its own; XmlSerializer pairs it with
        ''' flagDebitosDeposito by its name ending in Specified, so renaming either breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagDebitosDepositoSpecified() As Boolean
            Get
                Return Me.flagDebitosDepositoFieldSpecified
            End Get
            Set
                Me.flagDebitosDepositoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagDeposito() As Boolean
            Get
                Return Me.flagDepositoField
            End Get
            Set
                Me.flagDepositoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True alongside flagDeposito, or the value is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagDepositoSpecified() As Boolean
            Get
                Return Me.flagDepositoFieldSpecified
            End Get
            Set
                Me.flagDepositoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagDmi() As Boolean
            Get
                Return Me.flagDmiField
            End Get
            Set
                Me.flagDmiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same pairing for flagDmi; False means the element is omitted whatever flagDmi holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagDmiSpecified() As Boolean
            Get
                Return Me.flagDmiFieldSpecified
            End Get
            Set
                Me.flagDmiFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagLeilao() As Boolean
            Get
                Return Me.flagLeilaoField
            End Get
            Set
                Me.flagLeilaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same pairing for flagLeilao.
        ''' </summary>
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
        ''' A Nothing placa is omitted from the request instead of being sent as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Session data nested in crdVeiculoPesqED.dadosSessao. SOE_CodRetorno, SOE_NrDiasPrazoOpe,
    ''' SOE_PrazoSis and SOE_Usuario are written only when their Specified flags are True.
    ''' SOE_CodOrganizacao, SOE_Matricula, SOE_TipoAutenticacao and SOE_VerificaAutorizacao have no
    ''' such flag and are always written, as zero or False when never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.crd.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class sessionED
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' An untyped array: each item becomes a repeated SOE_Acoes element with no wrapper, so
        ''' items must be of types the serializer can write from Object.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_ListaField() As Object
        
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds Date.MinValue when never set; with SOE_PrazoSisSpecified False it is left out
        ''' instead of being sent as that value.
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
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        Private sOE_VerificaAutorizacaoField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable lets a Nothing item inside the array be written as an element marked xsi:nil
        ''' instead of being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether SOE_CodRetorno is written at all; the default False leaves it out even
        ''' when a code has been assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Works like SOE_Acoes: unwrapped, repeated SOE_Lista elements, with Nothing items written
        ''' as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Has no Specified partner, so SOE_Matricula is always sent, as 0 when never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SOE_NrDiasPrazoOpe is sent only while this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for SOE_Usuario to be sent; the default False leaves it out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, as False when never set, since no Specified flag pairs with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
            End Set
        End Property
    End Class
    
End Namespace
