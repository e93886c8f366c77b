' Calls a remote SOAP service about vehicle types through WCF. Each operation appears twice on
' TipoVeiculoSoapClient. One method implements the TipoVeiculoSoap contract and passes a whole
' request message to MyBase.Channel. The other is an overload that takes plain arguments, puts
' them in a new request object, calls the first method through the interface and returns only the
' response's return member. The two message classes declared first show the wrapped layout that
' one request and its response take on the wire, and the constructor used to build a client fixes
' which endpoint its channel talks to.
Option Strict On
Option Explicit On


Namespace CdvTipoVeiculoSoapWS
''' <summary>
''' Request message for the listaTipoVeiculoComponentesAdicionais operation. Because IsWrapped is
''' True, its two body members are written as child elements of one wrapper element, named by
''' WrapperName in the wrapper namespace, and do not sit directly in the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentesAdicionais", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
Public Class listaTipoVeiculoComponentesAdicionais
    
    ''' <summary>
    ''' Order 0 puts this element first inside the wrapper, and Unqualified form writes its element
    ''' name with no namespace on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0)>  _
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public pecaED As pecaED
    
    ''' <summary>
    ''' Order 1 places codCredenciado after pecaED. Swapping the two Order values would change the
    ''' element sequence the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1)>  _
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public codCredenciado As String
    
    ''' <summary>
    ''' Leaves both members Nothing so that a caller, or a deserializer that needs a parameterless
    ''' constructor, can fill them afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both arguments as given, with no check, so a Nothing pecaED or codCredenciado stays
    ''' Nothing in the message.
    ''' </summary>
    Public Sub New(ByVal pecaED As pecaED, ByVal codCredenciado As String)
        MyBase.New
        Me.pecaED = pecaED
        Me.codCredenciado = codCredenciado
    End Sub
End Class

''' <summary>
''' Response message whose wrapper element carries the operation's results. The client overload
''' reads only its return member.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentesAdicionaisResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
Public Class listaTipoVeiculoComponentesAdicionaisResponse
    
    ''' <summary>
    ''' The array maps to repeated sibling elements literally named return, with no surrounding list
    ''' element; the brackets only escape the VB keyword Return. For example, three results arrive
    ''' as three return elements and fill a three-item array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0)>  _
    <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As tipoVeiculoED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array reference; since arrays are reference types, the items are shared
    ''' and not copied.
    ''' </summary>
    Public Sub New(ByVal [return]() As tipoVeiculoED)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class

''' <summary>
''' WCF client proxy for the TipoVeiculoSoap contract. It inherits ClientBase, which owns the
''' channel, and also implements the contract itself, so every contract call made on an instance is
''' forwarded to MyBase.Channel.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class TipoVeiculoSoapClient
    Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap)
    Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap
    
    ''' <summary>
    ''' Uses the one client endpoint for this contract in the application's configuration.
    ''' Construction fails if no matching endpoint exists, or if more than one exists.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the named endpoint entry from configuration, including its binding and its address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding from the named configuration entry but sends to remoteAddress, a URI
    ''' string, in place of the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration entry, because the binding and the address are supplied directly by
    ''' the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the contract with the full request message. It adds nothing and hands the message
    ''' to the channel, where serialization and transport happen and where communication or fault
    ''' exceptions arise.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function listaTipoVeiculoComponentesAdicionaisSalvos(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisSalvos) As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisSalvosResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.listaTipoVeiculoComponentesAdicionaisSalvos
        Return MyBase.Channel.listaTipoVeiculoComponentesAdicionaisSalvos(request)
    End Function
    
    ''' <summary>
    ''' Builds a fresh request message from the two arguments and returns only the response's return
    ''' array, so callers never handle the message classes.
    ''' </summary>
    Public Function listaTipoVeiculoComponentesAdicionaisSalvos(ByVal pecaED As SELTETOR.CdvTipoVeiculoSoapWS.pecaED, ByVal codCredenciado As String) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisSalvos = New SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisSalvos()
        inValue.pecaED = pecaED
        inValue.codCredenciado = codCredenciado
        ' The cast to the interface routes this call into the request-taking implementation. The
        ' interface mapping picks that implementation through its Implements clause, even where,
        ' as in several operations below, it has a different name.
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisSalvosResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).listaTipoVeiculoComponentesAdicionaisSalvos(inValue)
        Return retVal.[return]
    End Function
    
    ''' <summary>
    ''' Implements consultaFavorito under a prefixed name. The Implements clause, not the name, ties
    ''' it to the contract, so renaming it would not change what is sent.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CdvTipoVeiculoSoapWS_TipoVeiculoSoap_consultaFavorito(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.consultaFavorito) As SELTETOR.CdvTipoVeiculoSoapWS.consultaFavoritoResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.consultaFavorito
        Return MyBase.Channel.consultaFavorito(request)
    End Function
    
    ''' <summary>
    ''' Sends one tipoVeiculoFavoritoED and returns the single tipoVeiculoFavoritoED that the
    ''' service answers with, not an array.
    ''' </summary>
    Public Function consultaFavorito(ByVal tipoVeiculoFavoritoED As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoFavoritoED) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoFavoritoED
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.consultaFavorito = New SELTETOR.CdvTipoVeiculoSoapWS.consultaFavorito()
        inValue.tipoVeiculoFavoritoED = tipoVeiculoFavoritoED
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.consultaFavoritoResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).consultaFavorito(inValue)
        Return retVal.[return]
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CdvTipoVeiculoSoapWS_TipoVeiculoSoap_listaNaoFavoritos(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.listaNaoFavoritos) As SELTETOR.CdvTipoVeiculoSoapWS.listaNaoFavoritosResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.listaNaoFavoritos
        Return MyBase.Channel.listaNaoFavoritos(request)
    End Function
    
    ''' <summary>
    ''' Takes the same argument type as consultaFavorito but returns an array of tipoVeiculoED
    ''' instead of favorite records.
    ''' </summary>
    Public Function listaNaoFavoritos(ByVal tipoVeiculoFavoritoED As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoFavoritoED) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.listaNaoFavoritos = New SELTETOR.CdvTipoVeiculoSoapWS.listaNaoFavoritos()
        inValue.tipoVeiculoFavoritoED = tipoVeiculoFavoritoED
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.listaNaoFavoritosResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).listaNaoFavoritos(inValue)
        Return retVal.[return]
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CdvTipoVeiculoSoapWS_TipoVeiculoSoap_listaTipoVeiculoComponentizado(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentizado) As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentizadoResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.listaTipoVeiculoComponentizado
        Return MyBase.Channel.listaTipoVeiculoComponentizado(request)
    End Function
    
    ''' <summary>
    ''' The request member is called arg0, so the body element carries that name whatever pecaED is
    ''' passed.
    ''' </summary>
    Public Function listaTipoVeiculoComponentizado(ByVal arg0 As SELTETOR.CdvTipoVeiculoSoapWS.pecaED) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentizado = New SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentizado()
        inValue.arg0 = arg0
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentizadoResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).listaTipoVeiculoComponentizado(inValue)
        Return retVal.[return]
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CdvTipoVeiculoSoapWS_TipoVeiculoSoap_listaTipoVeiculoNaoComponentizado(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoNaoComponentizado) As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoNaoComponentizadoResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.listaTipoVeiculoNaoComponentizado
        Return MyBase.Channel.listaTipoVeiculoNaoComponentizado(request)
    End Function
    
    ''' <summary>
    ''' Has the same request shape as listaTipoVeiculoComponentizado, one pecaED in arg0, but uses
    ''' its own operation and message types. The two cannot be swapped by changing only the call.
    ''' </summary>
    Public Function listaTipoVeiculoNaoComponentizado(ByVal arg0 As SELTETOR.CdvTipoVeiculoSoapWS.pecaED) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoNaoComponentizado = New SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoNaoComponentizado()
        inValue.arg0 = arg0
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoNaoComponentizadoResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).listaTipoVeiculoNaoComponentizado(inValue)
        Return retVal.[return]
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CdvTipoVeiculoSoapWS_TipoVeiculoSoap_consulta(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.consulta) As SELTETOR.CdvTipoVeiculoSoapWS.consultaResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.consulta
        Return MyBase.Channel.consulta(request)
    End Function
    
    ''' <summary>
    ''' Sends one tipoVeiculoED and returns the single tipoVeiculoED taken from the response.
    ''' </summary>
    Public Function consulta(ByVal tipoVeiculoED As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.consulta = New SELTETOR.CdvTipoVeiculoSoapWS.consulta()
        inValue.tipoVeiculoED = tipoVeiculoED
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.consultaResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).consulta(inValue)
        Return retVal.[return]
    End Function
    
    ''' <summary>
    ''' Keeps the plain operation name and can sit beside the two-argument overload below because
    ''' their parameter lists differ.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function incluiFavoritos(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.incluiFavoritos) As SELTETOR.CdvTipoVeiculoSoapWS.incluiFavoritosResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.incluiFavoritos
        Return MyBase.Channel.incluiFavoritos(request)
    End Function
    
    ''' <summary>
    ''' Sends a whole array of tipoVeiculoED together with codCredenciado and gets back an array of
    ''' tipoVeiculoFavoritoED. The array reference goes into the request as it is.
    ''' </summary>
    Public Function incluiFavoritos(ByVal listaED() As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED, ByVal codCredenciado As String) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoFavoritoED()
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.incluiFavoritos = New SELTETOR.CdvTipoVeiculoSoapWS.incluiFavoritos()
        inValue.listaED = listaED
        inValue.codCredenciado = codCredenciado
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.incluiFavoritosResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).incluiFavoritos(inValue)
        Return retVal.[return]
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CdvTipoVeiculoSoapWS_TipoVeiculoSoap_testaExcluiComponenteAdicional(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.testaExcluiComponenteAdicional) As SELTETOR.CdvTipoVeiculoSoapWS.testaExcluiComponenteAdicionalResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.testaExcluiComponenteAdicional
        Return MyBase.Channel.testaExcluiComponenteAdicional(request)
    End Function
    
    ''' <summary>
    ''' Unlike the other operations, this one returns a plain Boolean taken from the response.
    ''' </summary>
    Public Function testaExcluiComponenteAdicional(ByVal arg0 As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED) As Boolean
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.testaExcluiComponenteAdicional = New SELTETOR.CdvTipoVeiculoSoapWS.testaExcluiComponenteAdicional()
        inValue.arg0 = arg0
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.testaExcluiComponenteAdicionalResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).testaExcluiComponenteAdicional(inValue)
        Return retVal.[return]
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CdvTipoVeiculoSoapWS_TipoVeiculoSoap_listaFavoritos(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.listaFavoritos) As SELTETOR.CdvTipoVeiculoSoapWS.listaFavoritosResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.listaFavoritos
        Return MyBase.Channel.listaFavoritos(request)
    End Function
    
    ''' <summary>
    ''' Sends one tipoVeiculoFavoritoED and returns an array of them, making it the array
    ''' counterpart of consultaFavorito.
    ''' </summary>
    Public Function listaFavoritos(ByVal tipoVeiculoFavoritoED As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoFavoritoED) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoFavoritoED()
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.listaFavoritos = New SELTETOR.CdvTipoVeiculoSoapWS.listaFavoritos()
        inValue.tipoVeiculoFavoritoED = tipoVeiculoFavoritoED
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.listaFavoritosResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).listaFavoritos(inValue)
        Return retVal.[return]
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CdvTipoVeiculoSoapWS_TipoVeiculoSoap_lista(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.lista) As SELTETOR.CdvTipoVeiculoSoapWS.listaResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.lista
        Return MyBase.Channel.lista(request)
    End Function
    
    ''' <summary>
    ''' Array-returning counterpart of consulta, with the same tipoVeiculoED argument.
    ''' </summary>
    Public Function lista(ByVal tipoVeiculoED As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.lista = New SELTETOR.CdvTipoVeiculoSoapWS.lista()
        inValue.tipoVeiculoED = tipoVeiculoED
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.listaResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).lista(inValue)
        Return retVal.[return]
    End Function
    
    ''' <summary>
    ''' Has the same request layout as listaTipoVeiculoComponentesAdicionaisSalvos, pecaED plus
    ''' codCredenciado, but uses the message classes declared at the top of this namespace.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function listaTipoVeiculoComponentesAdicionais(ByVal request As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionais) As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisResponse Implements SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap.listaTipoVeiculoComponentesAdicionais
        Return MyBase.Channel.listaTipoVeiculoComponentesAdicionais(request)
    End Function
    
    Public Function listaTipoVeiculoComponentesAdicionais(ByVal pecaED As SELTETOR.CdvTipoVeiculoSoapWS.pecaED, ByVal codCredenciado As String) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Dim inValue As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionais = New SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionais()
        inValue.pecaED = pecaED
        inValue.codCredenciado = codCredenciado
        ' The return field read next is the tipoVeiculoED array declared in
        ' listaTipoVeiculoComponentesAdicionaisResponse above, and it is returned without copying.
        Dim retVal As SELTETOR.CdvTipoVeiculoSoapWS.listaTipoVeiculoComponentesAdicionaisResponse = CType(Me,SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoap).listaTipoVeiculoComponentesAdicionais(inValue)
        Return retVal.[return]
    End Function
End Class
End Namespace
