' Client proxy that sends SOAP requests for the consultaUltimo operation to a URL read from
' application settings, plus the requisicaoBaixaPesquisa request type. RequisicaoBaixaSoapService
' builds on the Microsoft.Web.Services3 client protocol. Callers either block on consultaUltimo,
' or call consultaUltimoAsync and get the outcome through the consultaUltimoCompleted event. Url
' and UseDefaultCredentials share the useDefaultCredentialsSetExplicitly flag, which decides
' whether moving from a local URL to a remote one switches default credentials off.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SisRequisicaoBaixaSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RequisicaoBaixaSoapServiceSoapBinding", [Namespace]:="http://remote.vei.soldaren.procergs.com/")>  _
    Public Class RequisicaoBaixaSoapService
        Inherits Microsoft.Web.Services3.WebServicesClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused after that, so every async call on this
        ''' instance shares one completion callback.
        ''' </summary>
        Private consultaUltimoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller assigns UseDefaultCredentials, or when the starting URL is not local.
        ''' While it is False, the Url setter may turn default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' A malformed settings value makes the Uri check on the next line throw, so
            ' construction fails.
            Me.Url = My.MySettings.Default.SELTETOR_SisRequisicaoBaixaSoapWS_RequisicaoBaixaSoapService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing property, which marks the choice as explicit.
                ' The next line must follow to clear that flag again.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The check uses the old URL before it is replaced. For example, moving from
                ' localhost on port 8080 to a remote host, with no explicit credential choice,
                ' turns default credentials off.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Set on MyBase so that useDefaultCredentialsSetExplicitly stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event consultaUltimoCompleted As consultaUltimoCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://remote.vei.soldaren.procergs.com/", ResponseNamespace:="http://remote.vei.soldaren.procergs.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consultaUltimo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal requisicaoBaixaPesquisa As requisicaoBaixaPesquisa) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> requisicaoBaixaRetorno
            ' Invoke serializes the argument into a wrapped document/literal request and blocks
            ' until the reply arrives; a SOAP fault surfaces as an exception.
            Dim results() As Object = Me.Invoke("consultaUltimo", New Object() {requisicaoBaixaPesquisa})
            Return CType(results(0),requisicaoBaixaRetorno)
        End Function
        
        '''<remarks/>
        Public Overloads Sub consultaUltimoAsync(ByVal requisicaoBaixaPesquisa As requisicaoBaixaPesquisa)
            Me.consultaUltimoAsync(requisicaoBaixaPesquisa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub consultaUltimoAsync(ByVal requisicaoBaixaPesquisa As requisicaoBaixaPesquisa, ByVal userState As Object)
            If (Me.consultaUltimoOperationCompleted Is Nothing) Then
                Me.consultaUltimoOperationCompleted = AddressOf Me.OnconsultaUltimoOperationCompleted
            End If
            ' userState is returned in the completion arguments, and it is the key CancelAsync
            ' uses to cancel this particular call.
            Me.InvokeAsync("consultaUltimo", New Object() {requisicaoBaixaPesquisa}, Me.consultaUltimoOperationCompleted, userState)
        End Sub
        
        Private Sub OnconsultaUltimoOperationCompleted(ByVal arg As Object)
            ' consultaUltimoCompletedEvent is the event's hidden backing field. With no handler
            ' attached, the result is dropped.
            If (Not (Me.consultaUltimoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent consultaUltimoCompleted(Me, New consultaUltimoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty reference, counts as not local, and no Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.vei.soldaren.procergs.com/")>  _
    Public Class requisicaoBaixaPesquisa
        
        ''' <summary>
        ''' chassi and placa are sent as given, and nroProcesso is sent only when
        ''' nroProcessoSpecified is True.
        ''' </summary>
        Private chassiField As String
        
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        Private placaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroProcesso() As Long
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoSpecified() As Boolean
            Get
                Return Me.nroProcessoFieldSpecified
            End Get
            Set
                Me.nroProcessoFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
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
    
End Namespace
