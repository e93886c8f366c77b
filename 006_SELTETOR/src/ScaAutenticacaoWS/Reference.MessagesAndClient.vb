' Wraps the remote authentication service's SOAP operations for the rest of the program.
' Message-contract classes describe each request and response body, and a client class sends them.
' Each plain client method puts its single argument into a new request's arg0 field. It then calls
' the matching interface method through a cast; that method forwards the request over the base
' class's channel, and the plain method returns the reply's return field. All calls made through
' one client instance share the channel that instance owns, so a fault on one call affects the
' calls that follow.
Namespace ScaAutenticacaoWS

    ''' <summary>
    ''' Because IsWrapped is True, the reply body is read as one element named
    ''' listaPermissoesResponse, with the result as its child. The wrapper namespace is joined from
    ''' two string pieces. The joined value must equal the namespace on the body member below, as it
    ''' does in every other contract here, or the reply will not map onto this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="listaPermissoesResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.c"& _
        "om/", IsWrapped:=True)> _
    Public Class listaPermissoesResponse1

        ''' <summary>
        ''' Order 0 makes this the only body part. The Unqualified form means the child element is
        ''' matched without a namespace prefix. The field is bracketed because Return is a VB
        ''' keyword, and the field name becomes the element name on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As SELTETOR.ScaAutenticacaoWS.teltalixED

        ''' <summary>
        ''' Lets the serializer create an empty instance before filling the field from the incoming
        ''' message.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds a filled message in one step; the parameterless form plus field assignment gives
        ''' the same result.
        ''' </summary>
        Public Sub New([return] As SELTETOR.ScaAutenticacaoWS.teltalixED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Sent as a listaPermissaoOperador element wrapping a single arg0 child, so both names must
    ''' match the service's operation exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="listaPermissaoOperador", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=True)> _
    Public Class listaPermissaoOperadorRequest

        ''' <summary>
        ''' Renaming this field would rename the element on the wire, and the service would no
        ''' longer find its argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As SELTETOR.ScaAutenticacaoWS.permissaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.permissaoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="listaPermissaoOperadorResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=True)> _
    Public Class listaPermissaoOperadorResponse

        ''' <summary>
        ''' With XmlElement on an array, each item is read as a sibling return element directly
        ''' inside the wrapper, with no enclosing array element. The explicit name keeps that
        ''' element name for every item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As SELTETOR.ScaAutenticacaoWS.permissaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As SELTETOR.ScaAutenticacaoWS.permissaoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Carries one argument in an element named trocaSenha; it follows the same wrapping pattern as
    ''' the other requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="trocaSenha", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=True)> _
    Public Class trocaSenhaRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As SELTETOR.ScaAutenticacaoWS.trocaSenhaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.trocaSenhaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Has no body members. The reply's wrapper element carries no data, and receiving it only
    ''' means the operation finished without a fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="trocaSenhaResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=True)> _
    Public Class trocaSenhaResponse1

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="validaAcessoSemTicket", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=True)> _
    Public Class validaAcessoSemTicketRequest

        ''' <summary>
        ''' Same single-argument layout as the other requests; the argument type is the one the
        ''' client's logon and ticket calls also send.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As SELTETOR.ScaAutenticacaoWS.autenticacaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.autenticacaoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="validaAcessoSemTicketResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=True)> _
    Public Class validaAcessoSemTicketResponse1

        ''' <summary>
        ''' The session result of an access check made without a ticket, read from a single return
        ''' child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As SELTETOR.ScaAutenticacaoWS.sessionED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As SELTETOR.ScaAutenticacaoWS.sessionED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="listaMenuOperador", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=True)> _
    Public Class listaMenuOperadorRequest

        ''' <summary>
        ''' The search argument for the menu listing, sent as an unqualified arg0 element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As SELTETOR.ScaAutenticacaoWS.menuPesqED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.menuPesqED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), System.ServiceModel.MessageContractAttribute(WrapperName:="listaMenuOperadorResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=True)> _
    Public Class listaMenuOperadorResponse

        ''' <summary>
        ''' Like the permission list reply, this reads repeated return elements into an array, one
        ''' item per element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As SELTETOR.ScaAutenticacaoWS.menuED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As SELTETOR.ScaAutenticacaoWS.menuED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Takes its channel from ClientBase, typed to the service interface, and also implements that
    ''' interface. Each operation therefore exists in two forms: a method hidden from editors that
    ''' takes and returns whole message objects, and a plain method that takes and returns only the
    ''' body values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    Public Class ScaAutenticacaoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl)
        Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl

        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Picks the configured endpoint with this name, for when several are defined.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration but replaces its address with the given one, for example to
        ''' point the same binding at another server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client from the given binding and address with no configuration file
        ''' involved.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The Advanced state keeps this out of the default member list. This method is the
        ''' interface implementation, and the plain methods route through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_logon(ByVal request As SELTETOR.ScaAutenticacaoWS.logonRequest) As SELTETOR.ScaAutenticacaoWS.logonResponse1 Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.logon
            ' Channel is the base class's proxy. A fault or communication error raised here
            ' reaches the caller as an exception, and once the channel has faulted, later calls on
            ' this client fail too.
            Return MyBase.Channel.logon(request)
        End Function

        ''' <summary>
        ''' Example: given an authentication value, this builds a logonRequest with arg0 set to it,
        ''' sends that request, and returns only the session value found in the reply's return
        ''' field.
        ''' </summary>
        Public Function logon(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.autenticacaoED) As SELTETOR.ScaAutenticacaoWS.sessionED
            Dim inValue As SELTETOR.ScaAutenticacaoWS.logonRequest = New SELTETOR.ScaAutenticacaoWS.logonRequest()
            inValue.arg0 = arg0
            ' Casting Me to the interface sends the call to the Implements method above. This
            ' keeps every operation on the single path that reaches the channel.
            Dim retVal As SELTETOR.ScaAutenticacaoWS.logonResponse1 = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).logon(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_consultaPerfilAbnoteCap(ByVal request As SELTETOR.ScaAutenticacaoWS.consultaPerfilAbnoteCapRequest) As SELTETOR.ScaAutenticacaoWS.consultaPerfilAbnoteCapResponse1 Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.consultaPerfilAbnoteCap
            Return MyBase.Channel.consultaPerfilAbnoteCap(request)
        End Function

        ''' <summary>
        ''' Sends the same kind of authentication value as logon, but the reply's return field is a
        ''' plain string.
        ''' </summary>
        Public Function consultaPerfilAbnoteCap(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.autenticacaoED) As String
            Dim inValue As SELTETOR.ScaAutenticacaoWS.consultaPerfilAbnoteCapRequest = New SELTETOR.ScaAutenticacaoWS.consultaPerfilAbnoteCapRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.consultaPerfilAbnoteCapResponse1 = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).consultaPerfilAbnoteCap(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_logoff(ByVal request As SELTETOR.ScaAutenticacaoWS.logoffRequest) As SELTETOR.ScaAutenticacaoWS.logoffResponse1 Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.logoff
            Return MyBase.Channel.logoff(request)
        End Function

        ''' <summary>
        ''' Returns nothing to the caller. The call ends once the service replies, and a fault from
        ''' the service surfaces as an exception.
        ''' </summary>
        Public Sub logoff(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.autenticacaoED)
            Dim inValue As SELTETOR.ScaAutenticacaoWS.logoffRequest = New SELTETOR.ScaAutenticacaoWS.logoffRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.logoffResponse1 = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).logoff(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_validaTicket(ByVal request As SELTETOR.ScaAutenticacaoWS.validaTicketRequest) As SELTETOR.ScaAutenticacaoWS.validaTicketResponse1 Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.validaTicket
            Return MyBase.Channel.validaTicket(request)
        End Function

        ''' <summary>
        ''' Same flow as logon: the authentication value goes out in arg0, and the session value
        ''' comes back from the reply.
        ''' </summary>
        Public Function validaTicket(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.autenticacaoED) As SELTETOR.ScaAutenticacaoWS.sessionED
            Dim inValue As SELTETOR.ScaAutenticacaoWS.validaTicketRequest = New SELTETOR.ScaAutenticacaoWS.validaTicketRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.validaTicketResponse1 = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).validaTicket(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_verificaPermissao(ByVal request As SELTETOR.ScaAutenticacaoWS.verificaPermissaoRequest) As SELTETOR.ScaAutenticacaoWS.verificaPermissaoResponse1 Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.verificaPermissao
            Return MyBase.Channel.verificaPermissao(request)
        End Function

        ''' <summary>
        ''' Takes a permission value rather than an authentication value, yet returns a session
        ''' value like logon does.
        ''' </summary>
        Public Function verificaPermissao(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.permissaoED) As SELTETOR.ScaAutenticacaoWS.sessionED
            Dim inValue As SELTETOR.ScaAutenticacaoWS.verificaPermissaoRequest = New SELTETOR.ScaAutenticacaoWS.verificaPermissaoRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.verificaPermissaoResponse1 = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).verificaPermissao(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_listaPermissoes(ByVal request As SELTETOR.ScaAutenticacaoWS.listaPermissoesRequest) As SELTETOR.ScaAutenticacaoWS.listaPermissoesResponse1 Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.listaPermissoes
            Return MyBase.Channel.listaPermissoes(request)
        End Function

        ''' <summary>
        ''' Returns the single structured value from the reply's return field, unlike
        ''' listaPermissaoOperador, which returns an array.
        ''' </summary>
        Public Function listaPermissoes(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.autenticacaoED) As SELTETOR.ScaAutenticacaoWS.teltalixED
            Dim inValue As SELTETOR.ScaAutenticacaoWS.listaPermissoesRequest = New SELTETOR.ScaAutenticacaoWS.listaPermissoesRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.listaPermissoesResponse1 = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).listaPermissoes(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_listaPermissaoOperador(ByVal request As SELTETOR.ScaAutenticacaoWS.listaPermissaoOperadorRequest) As SELTETOR.ScaAutenticacaoWS.listaPermissaoOperadorResponse Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.listaPermissaoOperador
            Return MyBase.Channel.listaPermissaoOperador(request)
        End Function

        ''' <summary>
        ''' Returns the array read from the repeated return elements, one item per element the
        ''' service sent.
        ''' </summary>
        Public Function listaPermissaoOperador(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.permissaoED) As SELTETOR.ScaAutenticacaoWS.permissaoED()
            Dim inValue As SELTETOR.ScaAutenticacaoWS.listaPermissaoOperadorRequest = New SELTETOR.ScaAutenticacaoWS.listaPermissaoOperadorRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.listaPermissaoOperadorResponse = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).listaPermissaoOperador(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_trocaSenha(ByVal request As SELTETOR.ScaAutenticacaoWS.trocaSenhaRequest) As SELTETOR.ScaAutenticacaoWS.trocaSenhaResponse1 Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.trocaSenha
            Return MyBase.Channel.trocaSenha(request)
        End Function

        ''' <summary>
        ''' Like logoff, this returns nothing. The empty reply message only confirms that the
        ''' service finished without raising a fault.
        ''' </summary>
        Public Sub trocaSenha(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.trocaSenhaED)
            Dim inValue As SELTETOR.ScaAutenticacaoWS.trocaSenhaRequest = New SELTETOR.ScaAutenticacaoWS.trocaSenhaRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.trocaSenhaResponse1 = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).trocaSenha(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_validaAcessoSemTicket(ByVal request As SELTETOR.ScaAutenticacaoWS.validaAcessoSemTicketRequest) As SELTETOR.ScaAutenticacaoWS.validaAcessoSemTicketResponse1 Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.validaAcessoSemTicket
            Return MyBase.Channel.validaAcessoSemTicket(request)
        End Function

        ''' <summary>
        ''' Sends an authentication value and returns a session value, the same shapes as logon and
        ''' validaTicket but for a different operation.
        ''' </summary>
        Public Function validaAcessoSemTicket(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.autenticacaoED) As SELTETOR.ScaAutenticacaoWS.sessionED
            Dim inValue As SELTETOR.ScaAutenticacaoWS.validaAcessoSemTicketRequest = New SELTETOR.ScaAutenticacaoWS.validaAcessoSemTicketRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.validaAcessoSemTicketResponse1 = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).validaAcessoSemTicket(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ScaAutenticacaoWS_ScaAutenticacaoRNImpl_listaMenuOperador(ByVal request As SELTETOR.ScaAutenticacaoWS.listaMenuOperadorRequest) As SELTETOR.ScaAutenticacaoWS.listaMenuOperadorResponse Implements SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl.listaMenuOperador
            Return MyBase.Channel.listaMenuOperador(request)
        End Function

        ''' <summary>
        ''' Takes the menu search argument and returns the reply's items as an array, in the order
        ''' the service sent them.
        ''' </summary>
        Public Function listaMenuOperador(ByVal arg0 As SELTETOR.ScaAutenticacaoWS.menuPesqED) As SELTETOR.ScaAutenticacaoWS.menuED()
            Dim inValue As SELTETOR.ScaAutenticacaoWS.listaMenuOperadorRequest = New SELTETOR.ScaAutenticacaoWS.listaMenuOperadorRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.ScaAutenticacaoWS.listaMenuOperadorResponse = CType(Me, SELTETOR.ScaAutenticacaoWS.ScaAutenticacaoRNImpl).listaMenuOperador(inValue)
            Return retVal.[return]
        End Function
    End Class

End Namespace
