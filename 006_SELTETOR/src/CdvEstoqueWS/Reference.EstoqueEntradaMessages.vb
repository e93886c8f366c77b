Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CdvEstoqueWS
    
    ''' <summary>
    ''' Request for the inclui operation. Because IsWrapped is true, the single body member is
    ''' written inside an inclui element in the service namespace, so the wrapper name, not the
    ''' class name, has to match the operation on the wire. DebuggerStepThrough makes the debugger
    ''' step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        ''' <summary>
        ''' Written as an unqualified arg0 element. The wrapper carries the service namespace, but
        ''' Form Unqualified keeps the child itself without a namespace. Renaming the field renames
        ''' the element in the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing and gives the serializer a way to create an empty instance before
        ''' it fills the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given, without copying it, so later changes to the same
        ''' estoqueED object still show up when the message is sent.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for inclui. The class name ends in 1, but the element on the wire is
    ''' incluiResponse, because only WrapperName and WrapperNamespace decide the XML. The class can
    ''' therefore be renamed without changing the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return, so the element can be called return
        ''' in the XML. Order 0 places it as the only child of incluiResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter uses the same escaped name, so Me.[return] is needed to tell the field
        ''' apart from the parameter.
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaEstoque. It carries two ordered arguments: an estoquePesqED and a
    ''' propriedadesLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueRequest
        
        ''' <summary>
        ''' Order 0 writes arg0 before arg1 inside listaEstoque. Swapping the Order values reverses
        ''' the two elements in the XML and so changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
        
        ''' <summary>
        ''' Order 1 writes arg1 after arg0. The same propriedadesLista type is also the second
        ''' argument of lista, listaEstoqueEntrada and listaEstoqueEntradaReduzida.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Leaves both arguments as Nothing, so the serializer can create the object before filling
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both arguments in one call. Either one may be Nothing; XmlSerializer then leaves
        ''' its element out, because IsNullable is not set on these attributes.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoquePesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for listaEstoque. Unlike the single-value responses, its class name has no 1
    ''' suffix, but the same rule holds: listaEstoqueResponse is the element name on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueResponse
        
        ''' <summary>
        ''' Array field with an explicit element name. Each item becomes its own return element
        ''' directly under the wrapper, with no enclosing array element, so three results appear as
        ''' three sibling return elements. Listing XmlElement before MessageBodyMember has no
        ''' effect, because attribute order does not matter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As estoqueReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference, not a copy, so changing an item afterwards changes
        ''' what is serialized.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for lista. It has the same two-argument shape and types as listaEstoqueRequest and
    ''' differs only in the wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        ''' <summary>
        ''' First argument at Order 0. The estoquePesqED type is shared with listaEstoque and conta.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
        
        ''' <summary>
        ''' Second argument, written after arg0 because of Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Empty instance for the serializer to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoquePesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for lista. It returns full estoqueED items, while listaEstoqueResponse returns
    ''' estoqueReduzED items for the same request shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Each array element is written as a return element. When the array is Nothing, no return
        ''' element is written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for conta. It takes only the estoquePesqED argument, without the propriedadesLista
    ''' that the list operations add.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaRequest
        
        ''' <summary>
        ''' Single body member at Order 0 inside the conta wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only argument; a Nothing value is left out of the XML.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoquePesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for conta, carrying a single 64-bit whole number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse1
        
        ''' <summary>
        ''' Long maps to a 64-bit integer element. As a value type it is never Nothing, so if the
        ''' element is missing when the reply is read, the field stays at 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes any Long as it is; there is no range check.
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ativarEstoque, sending one estoqueED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativarEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativarEstoqueRequest
        
        ''' <summary>
        ''' Unqualified child of ativarEstoque at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ativarEstoque with no body members. The reply is only an empty
    ''' ativarEstoqueResponse element, so the caller gets no data back, just completion or a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativarEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativarEstoqueResponse1
        
        ''' <summary>
        ''' The only constructor, since there are no fields to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for inativarEstoque. It has the same shape as ativarEstoqueRequest under a different
    ''' wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativarEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativarEstoqueRequest
        
        ''' <summary>
        ''' Sent as the unqualified arg0 child of inativarEstoque.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty response, written as an inativarEstoqueResponse element with no children, like
    ''' ativarEstoqueResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativarEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativarEstoqueResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraEstoqueEntrada, sending one estoqueEntradaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueEntrada", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoqueEntradaRequest
        
        ''' <summary>
        ''' Order 0 child of the alteraEstoqueEntrada wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        ''' <summary>
        ''' Empty instance for the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for alteraEstoqueEntrada. On the client, the returned estoqueEntradaED is read into
    ''' a new instance, not the object that was sent in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueEntradaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoqueEntradaResponse1
        
        ''' <summary>
        ''' Unqualified return element at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given reference directly.
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueEntradaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSimplesEstoqueEntrada, with one estoqueEntradaED argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesEstoqueEntrada", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesEstoqueEntradaRequest
        
        ''' <summary>
        ''' Order 0 child of consultaSimplesEstoqueEntrada.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for consultaSimplesEstoqueEntrada, returning a single estoqueEntradaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesEstoqueEntradaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesEstoqueEntradaResponse1
        
        ''' <summary>
        ''' This XmlElement attribute gives no explicit name, so the element name return comes from
        ''' the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueEntradaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for excluiListaEstoque. Unlike excluiEstoqueEntradaRequest, it carries an array, so
    ''' several items go in one call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaEstoqueRequest
        
        ''' <summary>
        ''' Each array item becomes its own arg0 element under excluiListaEstoque. An array of two
        ''' gives two sibling arg0 elements, and an empty or Nothing array gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is stored by reference, so later changes to its items are sent as well.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty response: excluiListaEstoqueResponse has no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaEstoqueResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for excluiEstoqueEntrada, the single-item counterpart of excluiListaEstoqueRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiEstoqueEntrada", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiEstoqueEntradaRequest
        
        ''' <summary>
        ''' Because the field is not an array, exactly one arg0 element is written when it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single item to send.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty response for excluiEstoqueEntrada, with no data returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiEstoqueEntradaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiEstoqueEntradaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for incluiEstoqueEntrada, sending one estoqueEntradaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiEstoqueEntrada", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiEstoqueEntradaRequest
        
        ''' <summary>
        ''' Order 0 child of incluiEstoqueEntrada.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference without copying it.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for incluiEstoqueEntrada. It returns an estoqueEntradaED, while inclui returns an
    ''' estoqueED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiEstoqueEntradaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiEstoqueEntradaResponse1
        
        ''' <summary>
        ''' Order 0 return child of incluiEstoqueEntradaResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueEntradaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaEstoqueEntradaReduzida. Its arg0 is an estoqueEntradaED, not the
    ''' estoquePesqED used by listaEstoque and lista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueEntradaReduzida", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueEntradaReduzidaRequest
        
        ''' <summary>
        ''' First argument at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        ''' <summary>
        ''' propriedadesLista as arg1 at Order 1, written after arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both arguments; a Nothing value leaves its element out.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueEntradaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for listaEstoqueEntradaReduzida, carrying an array of estoqueEntradaReduzED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueEntradaReduzidaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueEntradaReduzidaResponse
        
        ''' <summary>
        ''' One return element per item, with no outer array element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As estoqueEntradaReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference as given.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueEntradaReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaEstoqueEntrada. It uses the same argument types and order as
    ''' listaEstoqueEntradaReduzidaRequest under the wrapper listaEstoqueEntrada.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueEntrada", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueEntradaRequest
        
        ''' <summary>
        ''' First argument at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        ''' <summary>
        ''' Second argument at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both arguments at once.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueEntradaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for listaEstoqueEntrada. It returns full estoqueEntradaED items, where the reduced
    ''' variant returns estoqueEntradaReduzED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueEntradaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueEntradaResponse
        
        ''' <summary>
        ''' Written as repeated return elements, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As estoqueEntradaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for contaEstoqueEntrada. It sends one estoqueEntradaED, without a propriedadesLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoqueEntrada", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEstoqueEntradaRequest
        
        ''' <summary>
        ''' Order 0 child of contaEstoqueEntrada.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for contaEstoqueEntrada, a Long like the one in contaResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoqueEntradaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEstoqueEntradaResponse1
        
        ''' <summary>
        ''' 64-bit value. If the element is missing when read, the field stays at 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for salvar, sending an array of estoqueEntradaED in one call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvar", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarRequest
        
        ''' <summary>
        ''' Each item is written as a separate arg0 element, and the array order becomes the element
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference directly.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for salvar. It returns an Integer, which is 32-bit, unlike the Long used by the
    ''' conta operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarResponse1
        
        ''' <summary>
        ''' Integer maps to a 32-bit element, so a reply value outside that range cannot be held in
        ''' this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the value as it is.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for validaVinculacao. Its only argument is a notaFiscalED, and it is the only
    ''' message in this namespace block that carries that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaVinculacao", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaVinculacaoRequest
        
        ''' <summary>
        ''' Order 0 child of validaVinculacao.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As notaFiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for validaVinculacao, with a Boolean result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaVinculacaoResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaVinculacaoResponse1
        
        ''' <summary>
        ''' Boolean maps to an XML boolean element. If the element is missing when read, the field
        ''' stays False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result directly.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for buscaEstoquePai, sending one estoqueEntradaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoquePai", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaEstoquePaiRequest
        
        ''' <summary>
        ''' Order 0 child of buscaEstoquePai.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference without copying it.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for buscaEstoquePai. It returns an array of estoqueEntradaED, so any number of
    ''' items can come back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoquePaiResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaEstoquePaiResponse
        
        ''' <summary>
        ''' Written as repeated return elements, one per item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueEntradaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for buscaEstoqueFilhos. It has the same shape and argument type as
    ''' buscaEstoquePaiRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoqueFilhos", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaEstoqueFilhosRequest
        
        ''' <summary>
        ''' Order 0 child of buscaEstoqueFilhos.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only argument.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for buscaEstoqueFilhos, an array of estoqueEntradaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoqueFilhosResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaEstoqueFilhosResponse
        
        ''' <summary>
        ''' One return element per item; a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array as given.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueEntradaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for buscaEstoqueFilhosNotaSaida. Unlike buscaEstoqueFilhos, it sends an estoqueED,
    ''' not an estoqueEntradaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoqueFilhosNotaSaida", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaEstoqueFilhosNotaSaidaRequest
        
        ''' <summary>
        ''' The two attributes are listed in the reverse order, which has no effect. The element is
        ''' still the unqualified arg0 at Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only argument.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for buscaEstoqueFilhosNotaSaida, returning an array of estoqueED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoqueFilhosNotaSaidaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaEstoqueFilhosNotaSaidaResponse
        
        ''' <summary>
        ''' Repeated return elements, with no enclosing array element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for buscaEstoqueAvulso, sending one estoqueEntradaED at Order 0 inside the
    ''' buscaEstoqueAvulso wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoqueAvulso", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaEstoqueAvulsoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            ' Stores the reference without copying it, so later changes to the object are sent
            ' too.
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
