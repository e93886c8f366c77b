Option Strict Off
Option Explicit On

Namespace CdvVeiculoWS
    ''' <summary>
    ''' Defines the wrapped SOAP message contracts a WCF client exchanges with the service, as one
    ''' request class and one response class per operation. WCF writes each class as a single
    ''' wrapper element named by WrapperName in the service namespace, and the public fields become
    ''' its children, sequenced by their Order value. Because every body field is marked as an
    ''' unqualified XmlElement, the children carry no namespace, so the names arg0, arg1 and return
    ''' must match the service schema exactly. The classes hold no logic or shared state: a caller
    ''' fills a request's fields, sends it, and reads the return field of the paired response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Reply to altera. The element name on the wire comes from WrapperName, not from the class
    ''' name, so the 1 suffix never appears in the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        ''' <summary>
        ''' The brackets are needed because Return is a Visual Basic keyword. The XmlElement
        ''' attribute gives no name, so the element takes the field name, return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoED
    End Class
    ''' <summary>
    ''' Request wrapper for consultaSimples. Its only input is one veiculoED, the same shape that
    ''' altera, consulta, inclui and the other single-record operations send.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Reply to consultaSimples. Its single return element deserializes into a veiculoED, the same
    ''' type the request sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoED
    End Class
    ''' <summary>
    ''' Request for consulta, with the same body shape as consultaSimplesRequest. Only WrapperName
    ''' tells the two operations apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Reply to consulta. It has the same shape as consultaSimplesResponse1, but a different
    ''' wrapper element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoED
    End Class
    ''' <summary>
    ''' Request for excluiLista. This is the only request here that sends several veiculoED records
    ''' in one message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        ''' <summary>
        ''' Because XmlElement is named and applied to an array, each item is written as its own
        ''' sibling arg0 element directly under the wrapper, with no container element. For example,
        ''' three records give three arg0 elements. An empty or Nothing array gives no arg0 at all,
        ''' so the service cannot tell those two cases apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As veiculoED
    End Class
    ''' <summary>
    ''' Has no body members, so the reply is an empty excluiListaResponse wrapper. The caller learns
    ''' only whether the call returned normally or raised a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
    End Class
    ''' <summary>
    ''' Request for exclui, which sends a single veiculoED. It pairs with an empty reply, just as
    ''' excluiLista does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Empty reply wrapper. A successful call carries no data back, and any failure arrives as a
    ''' fault rather than through a field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
    End Class
    ''' <summary>
    ''' Request for inclui, which carries one veiculoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Reply to inclui. It returns a veiculoED rather than an empty body, so the caller receives
    ''' the record as the service sent it back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoED
    End Class
    ''' <summary>
    ''' Request for lista. It is one of only two requests here with two body parts, and the sequence
    ''' of those parts is fixed by Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
        ''' <summary>
        ''' Order 1 places arg1 after arg0 inside the lista wrapper. Giving both fields the same
        ''' Order, or swapping the values, changes the element sequence the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Reply to lista. Unlike most replies here, its class name has no 1 suffix, but WrapperName
    ''' still sets the wire element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        ''' <summary>
        ''' Like excluiListaRequest.arg0, this named XmlElement on an array reads repeated sibling
        ''' return elements into one array. A reply with no return elements therefore leaves no
        ''' records to read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As veiculoED
    End Class
    ''' <summary>
    ''' Request for conta, which sends a single veiculoED and pairs with a numeric reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Reply to conta. It is the only reply in this set whose body is a plain number instead of a
    ''' record type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse1
        ''' <summary>
        ''' Long is a value type, so a new instance starts at 0. If the reply has no return element,
        ''' the field stays 0, which a caller cannot tell apart from a real count of zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' Request for consultaVeiculo. Besides the veiculoED, it sends a second part, a flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaVeiculo", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaVeiculoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
        ''' <summary>
        ''' Boolean is a value type and cannot be Nothing. A caller that never sets arg1 still sends
        ''' false as the second element, after arg0 because of Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
    End Class
    ''' <summary>
    ''' Reply to consultaVeiculo. Its return is a veiculoArq3ED, not the veiculoED that was sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaVeiculoResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaVeiculoResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoArq3ED
    End Class
    ''' <summary>
    ''' Request for validaPlaca, which carries one veiculoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaPlaca", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaPlacaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Reply to validaPlaca. It uses the same return type, veiculoArq3ED, as
    ''' consultaVeiculoResponse1, so code reading one reply's return can also read the other's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaPlacaResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaPlacaResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoArq3ED
    End Class
    ''' <summary>
    ''' Request for consultaAnoPorMarca, which sends a single veiculoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAnoPorMarca", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaAnoPorMarcaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Reply to consultaAnoPorMarca. Its return is the only field in this set typed
    ''' veiculoPesqArq3ED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAnoPorMarcaResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaAnoPorMarcaResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoPesqArq3ED
    End Class
    ''' <summary>
    ''' Request for salvar. Like inclui and altera, it sends one veiculoED and receives one
    ''' veiculoED back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvar", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoED
    End Class
    ''' <summary>
    ''' Reply to salvar. It has the same single-record return shape as incluiResponse1 and
    ''' alteraResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoED
    End Class
    ''' <summary>
    ''' Has no body members, so the request is an empty listaCoresVeiculo wrapper and the operation
    ''' takes no input.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCoresVeiculo", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCoresVeiculoRequest
    End Class
    ''' <summary>
    ''' Reply to listaCoresVeiculo. This is the only reply in this set that returns dominioED items
    ''' instead of vehicle record types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCoresVeiculoResponse", WrapperNamespace:="http://veiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCoresVeiculoResponse
        ''' <summary>
        ''' Each dominioED is read from a repeated sibling return element, the same flat array
        ''' layout used by listaResponse. A reply with no return elements yields no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dominioED
    End Class
End Namespace
