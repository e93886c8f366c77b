' Defines the wrapped SOAP message bodies that a WCF client sends and receives for several
' operations of a component service. Each class names the wrapper element of one request or
' response through MessageContractAttribute and holds that message's parts as public fields. The
' XmlSerializer writes those parts in the order set by Order, as child elements with no namespace
' prefix. Request classes carry their arguments as arg0 and arg1, most response classes carry the
' result in a field called return, and two response classes carry nothing because their operation
' returns no value. Parameterless constructors let the serializer build instances while reading,
' and the other constructors let a caller fill every part at once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CdvComponenteWS
    
    ''' <summary>
    ''' WrapperName and WrapperNamespace must match the service's XML exactly, because IsWrapped
    ''' makes the whole body sit inside one element with this name; renaming either makes the
    ''' message stop matching the element the service exchanges.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioComponentesObrigatoriosDesmonteResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioComponentesObrigatoriosDesmonteResponse
        
        ''' <summary>
        ''' XmlElement on an array writes each item as its own sibling return element rather than
        ''' inside a container, so a result of three components arrives as three return elements
        ''' under the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteReduzED()
        
        ''' <summary>
        ''' The serializer needs this empty constructor to create the object before filling its
        ''' fields from an incoming reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array reference is stored without copying, so later changes to the caller's array
        ''' appear in this message.
        ''' </summary>
        Public Sub New(ByVal [return] As componenteReduzED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the sucata hierarchy of a component; its body holds only one componenteED inside
    ''' the listaHierarquicaSucataVeicular wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaSucataVeicular", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaSucataVeicularRequest
        
        ''' <summary>
        ''' With no name given, the element takes the field name arg0, and the Unqualified form
        ''' writes it without the wrapper's namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing Nothing leaves arg0 unset, and the serializer then omits the element from the
        ''' body.
        ''' </summary>
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the DescReduzida response, this reply carries one componenteHierarquicoReduzED
    ''' instead of an array, so a single return element is read into the field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaSucataVeicularResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaSucataVeicularResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same body shape as the sucata request: one componenteED as arg0. The wrapper name alone
    ''' tells the service which hierarchy listing is asked for.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaComponentes", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaComponentesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' A third request with the same single componenteED argument, told apart from the other two
    ''' hierarchy requests only by its wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDescReduzida", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDescReduzidaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with listaHierarquicaDescReduzidaRequest and returns a list instead of the single item
    ''' the sucata reply holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDescReduzidaResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDescReduzidaResponse
        
        ''' <summary>
        ''' Each componenteHierarquicoReduzED is read from or written to its own return element, so
        ''' the array length equals the number of return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoReduzED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteHierarquicoReduzED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request here with two parts: a pecaED and a list of vehicle types, both placed
    ''' under the incluirComponenteAdicional wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluirComponenteAdicional", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluirComponenteAdicionalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED
        
        ''' <summary>
        ''' Order 1 places the arg1 elements after arg0, and each tipoVeiculoED becomes its own arg1
        ''' element rather than one nested list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parts are set together; giving Nothing for arg1 writes no arg1 elements, and an
        ''' empty array likewise produces none.
        ''' </summary>
        Public Sub New(ByVal arg0 As pecaED, ByVal arg1() As tipoVeiculoED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' With no body members the reply wrapper is expected to be empty, so the operation signals
    ''' success only by returning without a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluirComponenteAdicionalResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluirComponenteAdicionalResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Also empty, so an inativaTodos call returns no data to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaTodosResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativaTodosResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Asks for components by a componenteED filter passed as arg0, with the same body shape as the
    ''' hierarchy requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponenteCredenciado", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponenteCredenciadoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for listaComponenteCredenciado, shaped like the gerarRelatorio response so both
    ''' fill a componenteReduzED array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponenteCredenciadoResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponenteCredenciadoResponse
        
        ''' <summary>
        ''' Repeated return elements map one to one onto the array items, in the order they appear
        ''' in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteReduzED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteReduzED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
