' Calls the MarcaSoap SOAP operations over WCF, with wrapped message-contract classes carrying
' each call's body. MarcaSoapClient exposes every operation twice. One form is the MarcaSoap
' interface member, which passes a prepared request object straight to MyBase.Channel. The other
' is a public overload that builds the request from plain arguments, sends it back through the
' interface, and returns the single body member of the reply. The request and response classes
' each hold one body member, set either by the serializer or through the one-argument constructor.
' Construction fixes the endpoint, and every call after that shares the inherited Channel.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace CdvMarcaSoapWS
    
    ''' <summary>
    ''' Reply to incluiFavoritos. Because the contract is wrapped, the body must arrive inside an
    ''' element with exactly this wrapper name and namespace for its members to map onto this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFavoritosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiFavoritosResponse
        
        ''' <summary>
        ''' The array carries XmlElement rather than XmlArray, so each marcaFavoritoED is its own
        ''' unqualified 'return' element directly under the wrapper, with no enclosing list element.
        ''' Three items arrive as three sibling 'return' elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaFavoritoED
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create the instance before it fills
        ''' [return].
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as given, so later changes to that array's items are
        ''' visible through [return].
        ''' </summary>
        Public Sub New(ByVal [return]() As marcaFavoritoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for the ativaFavoritos operation. MarcaSoapClient.ativaFavoritos fills
    ''' listaFavoritosED and sends one instance of this class per call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativaFavoritos", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativaFavoritos
        
        ''' <summary>
        ''' Items are written as repeated unqualified elements named listaFavoritosED, after the
        ''' field, instead of 'return' as in the replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaFavoritosED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaFavoritosED() As marcaFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal listaFavoritosED() As marcaFavoritoED)
            MyBase.New
            Me.listaFavoritosED = listaFavoritosED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ativaFavoritos. Its [return] array is what MarcaSoapClient.ativaFavoritos hands
    ''' back to the caller, untouched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativaFavoritosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativaFavoritosResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As marcaFavoritoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to lista. Unlike the favoritos replies, its items are marcaED, which is why lista
    ''' returns a marcaED array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Same repeated-'return' layout as the other replies, but with marcaED items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As marcaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to listaFavoritos. It carries marcaFavoritoED items in the same repeated-'return'
    ''' layout as incluiFavoritosResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFavoritosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFavoritosResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As marcaFavoritoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Every public overload goes through the interface member rather than calling Channel itself.
    ''' Anything added to a forwarding member therefore also applies to callers of the overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class MarcaSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvMarcaSoapWS.MarcaSoap)
        Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap
        
        ''' <summary>
        ''' Uses the application configuration's endpoint for the MarcaSoap contract. ClientBase
        ''' throws if the configuration has none, or more than one, for that contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes binding, address and behaviours from the named endpoint element in the
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configuration element but replaces its
        ''' address with remoteAddress, given as a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, except that an EndpointAddress can also carry identity and
        ''' headers besides the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry: the binding and the address come entirely from the
        ''' arguments.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface member exposed under another public name and hidden from IntelliSense by
        ''' EditorBrowsable(Advanced). Callers normally use the inclui overload below instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaSoapWS_MarcaSoap_inclui(ByVal request As SELTETOR.CdvMarcaSoapWS.inclui) As SELTETOR.CdvMarcaSoapWS.incluiResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.inclui
            ' MyBase.Channel is the WCF proxy for MarcaSoap. Faults, timeouts and communication
            ' errors from the call surface here as exceptions, and nothing in this class catches
            ' them.
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of inclui: one marcaED goes in and the marcaED from the reply comes
        ''' back.
        ''' </summary>
        Public Function inclui(ByVal marcaED As SELTETOR.CdvMarcaSoapWS.marcaED) As SELTETOR.CdvMarcaSoapWS.marcaED
            ' A new request object is built on every call, so no request state carries over from
            ' one call to the next.
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.inclui = New SELTETOR.CdvMarcaSoapWS.inclui()
            inputValue.marcaED = marcaED
            ' The cast is needed because the implementing member's public name is
            ' CdvMarcaSoapWS_MarcaSoap_inclui. Calling through MarcaSoap reaches it by its
            ' contract name.
            Dim retVal As SELTETOR.CdvMarcaSoapWS.incluiResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).inclui(inputValue)
            ' Only the single body member is returned, with no check. If the reply leaves it
            ' Nothing, the caller receives Nothing.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This interface member keeps the contract name, so it and the overload below are both
        ''' called listaReduzida. Calls are told apart only by parameter list: one request object
        ''' versus a marcaED plus a String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaReduzida(ByVal request As SELTETOR.CdvMarcaSoapWS.listaReduzida) As SELTETOR.CdvMarcaSoapWS.listaReduzidaResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.listaReduzida
            Return MyBase.Channel.listaReduzida(request)
        End Function
        
        ''' <summary>
        ''' Sends a marcaED filter together with codCredenciado and returns marcaVO items, a
        ''' different type from the marcaED passed in.
        ''' </summary>
        Public Function listaReduzida(ByVal marcaED As SELTETOR.CdvMarcaSoapWS.marcaED, ByVal codCredenciado As String) As SELTETOR.CdvMarcaSoapWS.marcaVO()
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.listaReduzida = New SELTETOR.CdvMarcaSoapWS.listaReduzida()
            inputValue.marcaED = marcaED
            inputValue.codCredenciado = codCredenciado
            ' With a single listaReduzida argument, the cast resolves to the interface member
            ' above, so this overload does not call itself.
            Dim retVal As SELTETOR.CdvMarcaSoapWS.listaReduzidaResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).listaReduzida(inputValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Hidden interface member for inativaFavoritos; it forwards the prepared request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaSoapWS_MarcaSoap_inativaFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.inativaFavoritos) As SELTETOR.CdvMarcaSoapWS.inativaFavoritosResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.inativaFavoritos
            Return MyBase.Channel.inativaFavoritos(request)
        End Function
        
        ''' <summary>
        ''' Takes and returns the same array type as ativaFavoritos, but uses its own request class
        ''' and operation. Swapping the two calls would send a different operation with the same
        ''' data.
        ''' </summary>
        Public Function inativaFavoritos(ByVal listaFavoritosED() As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED) As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED()
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.inativaFavoritos = New SELTETOR.CdvMarcaSoapWS.inativaFavoritos()
            inputValue.listaFavoritosED = listaFavoritosED
            Dim retVal As SELTETOR.CdvMarcaSoapWS.inativaFavoritosResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).inativaFavoritos(inputValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaSoapWS_MarcaSoap_listaReduzidaNaoFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.listaReduzidaNaoFavoritos) As SELTETOR.CdvMarcaSoapWS.listaReduzidaNaoFavoritosResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.listaReduzidaNaoFavoritos
            Return MyBase.Channel.listaReduzidaNaoFavoritos(request)
        End Function
        
        ''' <summary>
        ''' Takes one marcaFavoritoED, not a marcaED, and returns marcaVO items, like listaReduzida.
        ''' </summary>
        Public Function listaReduzidaNaoFavoritos(ByVal marcaFavoritoED As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED) As SELTETOR.CdvMarcaSoapWS.marcaVO()
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.listaReduzidaNaoFavoritos = New SELTETOR.CdvMarcaSoapWS.listaReduzidaNaoFavoritos()
            inputValue.marcaFavoritoED = marcaFavoritoED
            Dim retVal As SELTETOR.CdvMarcaSoapWS.listaReduzidaNaoFavoritosResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).listaReduzidaNaoFavoritos(inputValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Hidden interface member for consulta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaSoapWS_MarcaSoap_consulta(ByVal request As SELTETOR.CdvMarcaSoapWS.consulta) As SELTETOR.CdvMarcaSoapWS.consultaResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Returns one marcaED for one marcaED, whereas lista returns an array for the same input
        ''' type.
        ''' </summary>
        Public Function consulta(ByVal marcaED As SELTETOR.CdvMarcaSoapWS.marcaED) As SELTETOR.CdvMarcaSoapWS.marcaED
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.consulta = New SELTETOR.CdvMarcaSoapWS.consulta()
            inputValue.marcaED = marcaED
            Dim retVal As SELTETOR.CdvMarcaSoapWS.consultaResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).consulta(inputValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' As with listaReduzida, this member shares its name with the overload below. A call with
        ''' an incluiFavoritos request object binds here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function incluiFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.incluiFavoritos) As SELTETOR.CdvMarcaSoapWS.incluiFavoritosResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.incluiFavoritos
            Return MyBase.Channel.incluiFavoritos(request)
        End Function
        
        ''' <summary>
        ''' Sends an array of marcaED plus codCredenciado and returns marcaFavoritoED items, so the
        ''' elements coming back are a different type from those sent.
        ''' </summary>
        Public Function incluiFavoritos(ByVal marcaED() As SELTETOR.CdvMarcaSoapWS.marcaED, ByVal codCredenciado As String) As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED()
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.incluiFavoritos = New SELTETOR.CdvMarcaSoapWS.incluiFavoritos()
            inputValue.marcaED = marcaED
            inputValue.codCredenciado = codCredenciado
            Dim retVal As SELTETOR.CdvMarcaSoapWS.incluiFavoritosResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).incluiFavoritos(inputValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Hidden interface member for ativaFavoritos.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaSoapWS_MarcaSoap_ativaFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.ativaFavoritos) As SELTETOR.CdvMarcaSoapWS.ativaFavoritosResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.ativaFavoritos
            Return MyBase.Channel.ativaFavoritos(request)
        End Function
        
        ''' <summary>
        ''' Builds an ativaFavoritos request around the caller's array, without copying it, and
        ''' returns the reply's marcaFavoritoED array.
        ''' </summary>
        Public Function ativaFavoritos(ByVal listaFavoritosED() As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED) As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED()
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.ativaFavoritos = New SELTETOR.CdvMarcaSoapWS.ativaFavoritos()
            inputValue.listaFavoritosED = listaFavoritosED
            Dim retVal As SELTETOR.CdvMarcaSoapWS.ativaFavoritosResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).ativaFavoritos(inputValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Hidden interface member for listaFavoritos.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaSoapWS_MarcaSoap_listaFavoritos(ByVal request As SELTETOR.CdvMarcaSoapWS.listaFavoritos) As SELTETOR.CdvMarcaSoapWS.listaFavoritosResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.listaFavoritos
            Return MyBase.Channel.listaFavoritos(request)
        End Function
        
        ''' <summary>
        ''' Filters with a single marcaFavoritoED and returns an array of them, matching
        ''' listaFavoritosResponse.
        ''' </summary>
        Public Function listaFavoritos(ByVal marcaFavoritoED As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED) As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED()
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.listaFavoritos = New SELTETOR.CdvMarcaSoapWS.listaFavoritos()
            inputValue.marcaFavoritoED = marcaFavoritoED
            Dim retVal As SELTETOR.CdvMarcaSoapWS.listaFavoritosResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).listaFavoritos(inputValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Hidden interface member for lista.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaSoapWS_MarcaSoap_lista(ByVal request As SELTETOR.CdvMarcaSoapWS.lista) As SELTETOR.CdvMarcaSoapWS.listaResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' One marcaED in and an array of marcaED out, taken from listaResponse.[return].
        ''' </summary>
        Public Function lista(ByVal marcaED As SELTETOR.CdvMarcaSoapWS.marcaED) As SELTETOR.CdvMarcaSoapWS.marcaED()
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.lista = New SELTETOR.CdvMarcaSoapWS.lista()
            inputValue.marcaED = marcaED
            Dim retVal As SELTETOR.CdvMarcaSoapWS.listaResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).lista(inputValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Hidden interface member for altera.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaSoapWS_MarcaSoap_altera(ByVal request As SELTETOR.CdvMarcaSoapWS.altera) As SELTETOR.CdvMarcaSoapWS.alteraResponse Implements SELTETOR.CdvMarcaSoapWS.MarcaSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends one marcaED and returns the marcaED from the altera reply, in the same shape as
        ''' inclui and consulta.
        ''' </summary>
        Public Function altera(ByVal marcaED As SELTETOR.CdvMarcaSoapWS.marcaED) As SELTETOR.CdvMarcaSoapWS.marcaED
            Dim inputValue As SELTETOR.CdvMarcaSoapWS.altera = New SELTETOR.CdvMarcaSoapWS.altera()
            inputValue.marcaED = marcaED
            Dim retVal As SELTETOR.CdvMarcaSoapWS.alteraResponse = CType(Me,SELTETOR.CdvMarcaSoapWS.MarcaSoap).altera(inputValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
