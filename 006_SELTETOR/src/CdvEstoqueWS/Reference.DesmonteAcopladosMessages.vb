' Defines the request and reply message shapes for a set of service operations, one wrapped
' message contract for each direction of each operation, and each contract names its SOAP body
' wrapper element and namespace. A caller fills a request object, usually through its field-taking
' constructor, and that object's fields become child elements inside the wrapper. The answer is
' then read from the public [return] field of the matching reply class. Body members carry an
' explicit Order, so their elements are written and read in that sequence. No class does more than
' store constructor arguments, and every class is Partial, so members can be added in another
' file.
Option Strict On
Option Explicit On

Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CdvEstoqueWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isAceitoComDerivadosNaoAceito", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class isAceitoComDerivadosNaoAceitoRequest
        
        ''' <summary>
        ''' The only body element of this request. The XmlElementAttribute gives no name, so the
        ''' element takes the field name arg0. Because the form is Unqualified, the element is
        ''' written in no namespace, even though the wrapper element sits in the contract's
        ''' WrapperNamespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor so it can create the object
        ''' before filling its fields. After this constructor runs, arg0 is Nothing until it is
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's estoqueED reference without copying it. Changes made to that object
        ''' after construction but before the message is written therefore appear in the serialized
        ''' body.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isAceitoComDerivadosNaoAceitoResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class isAceitoComDerivadosNaoAceitoResponse1
        
        ''' <summary>
        ''' Boolean answer of isAceitoComDerivadosNaoAceito. Because it is a value type, a missing
        ''' return element on reading leaves the default False, which cannot be told apart from a
        ''' real False sent by the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name is bracketed because Return is a Visual Basic keyword. The brackets only escape
        ''' the identifier, so the element name on the wire is still return.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarPorComponenteEstoquePassivo", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class salvarPorComponenteEstoquePassivoRequest
        
        ''' <summary>
        ''' An XmlElementAttribute on an array field flattens the array. Each estoqueEntradaED is
        ''' written as its own sibling arg0 element with no enclosing container, so three items give
        ''' three arg0 elements in a row. A null array and an empty array both produce no arg0
        ''' elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference, so replacing items in that array before the message
        ''' is sent changes what is serialized.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarPorComponenteEstoquePassivoResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class salvarPorComponenteEstoquePassivoResponse1
        
        ''' <summary>
        ''' Integer answer of salvarPorComponenteEstoquePassivo. It is 32-bit, unlike the Long
        ''' counts of contaFilhosAcoplados and contaEstoque, so a reply value above 2147483647
        ''' cannot be read into this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Puts the given Integer into [return]. The parameterless constructor leaves it at 0
        ''' instead.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaDesmonteObrigatorio", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class validaDesmonteObrigatorioRequest
        
        ''' <summary>
        ''' Has the same flattened estoqueEntradaED array shape as the
        ''' salvarPorComponenteEstoquePassivo request. The two differ only in their wrapper name,
        ''' which decides the operation the body is matched to.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the array reference directly. Passing Nothing is accepted here and simply yields
        ''' a wrapper element with no arg0 children.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaDesmonteObrigatorioResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class validaDesmonteObrigatorioResponse1
        
        ''' <summary>
        ''' validaDesmonteObrigatorioResponse1 declares no body member, so its reply is only the
        ''' empty wrapper element. A caller learns nothing from it except that the call finished
        ''' without an exception.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioItensEstoqueDesmontar", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class gerarRelatorioItensEstoqueDesmontarRequest
        
        ''' <summary>
        ''' Takes one estoqueED, written as a single arg0 element. Unlike the list operations, there
        ''' is no filter object or paging argument beside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioItensEstoqueDesmontarResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class gerarRelatorioItensEstoqueDesmontarResponse
        
        ''' <summary>
        ''' An array flattened under the explicit name return. The wrapper holds zero or more return
        ''' elements, one for each estoqueReduzED, and they are read back in document order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Used when a reply is built by hand, for example in tests. The array is stored as given,
        ''' including Nothing.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueMontagem", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaEstoqueMontagemRequest
        
        ''' <summary>
        ''' Takes an estoquePesqED, the type used by listaEstoqueMontagem, listaEstoqueIntegracao,
        ''' consultaIntegracao and contaEstoque, rather than the estoqueED used by the single-item
        ''' operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given estoquePesqED. Because arg0 has no XmlElementAttribute name, the
        ''' element is written as arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoquePesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueMontagemResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaEstoqueMontagemResponse
        
        ''' <summary>
        ''' Has the same flattened estoqueReduzED array shape as the
        ''' gerarRelatorioItensEstoqueDesmontar reply, but it is a separate class because its
        ''' wrapper name differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the reply array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaFilhosAcoplados", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class contaFilhosAcopladosRequest
        
        ''' <summary>
        ''' Takes one estoqueED. The reply returns a count rather than the items themselves.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaFilhosAcopladosResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class contaFilhosAcopladosResponse1
        
        ''' <summary>
        ''' Long count returned by contaFilhosAcoplados. A reply that omits the element leaves 0,
        ''' the same as a real count of zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Puts the given Long into [return].
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="baixaItensEstoque", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class baixaItensEstoqueRequest
        
        ''' <summary>
        ''' First body element, with Order 0. The estoqueED array is flattened into repeated arg0
        ''' elements, so it must come before the arg1 and arg2 elements that follow it in the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        
        ''' <summary>
        ''' Second body element, with Order 1. As a value type it is always written, so constructing
        ''' with the parameterless constructor sends False unless it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Third body element, with Order 2. In this contract the notaFiscalED comes after the
        ''' Boolean, while baixarEstoqueRequest puts its notaFiscalED at Order 1 and its Boolean at
        ''' Order 2. Code that fills one request from the other must map the fields by type, not by
        ''' position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As notaFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order follows the Order values 0, 1 and 2, so positional calls line up
        ''' with the element sequence on the wire.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueED, ByVal arg1 As Boolean, ByVal arg2 As notaFiscalED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="baixaItensEstoqueResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class baixaItensEstoqueResponse
        
        ''' <summary>
        ''' The reply array is flattened into repeated return elements. No items gives no return
        ''' elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the estoqueReduzED array reference as given.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desvinculaNotaEstoque", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class desvinculaNotaEstoqueRequest
        
        ''' <summary>
        ''' The only request element is a notaFiscalED written as arg0. No estoqueED accompanies it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given notaFiscalED reference.
        ''' </summary>
        Public Sub New(ByVal arg0 As notaFiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desvinculaNotaEstoqueResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class desvinculaNotaEstoqueResponse1
        
        ''' <summary>
        ''' desvinculaNotaEstoqueResponse1 has no body member, so its reply wrapper carries no data
        ''' for the caller to read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueIntegracao", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaEstoqueIntegracaoRequest
        
        ''' <summary>
        ''' Filter object, with Order 0. It is written before the propriedadesLista at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
        
        ''' <summary>
        ''' Second element, with Order 1. It carries a propriedadesLista beside the estoquePesqED.
        ''' The same pair, in the same order, is used by consultaIntegracaoRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both values are stored by reference. Either may be Nothing, in which case that element
        ''' is written with no content or not written at all.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoquePesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueIntegracaoResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaEstoqueIntegracaoResponse
        
        ''' <summary>
        ''' Returns full estoqueED items, not the estoqueReduzED form used by the report and
        ''' disassembly replies. The array is flattened into repeated return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the given estoqueED array.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaIntegracao", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class consultaIntegracaoRequest
        
        ''' <summary>
        ''' Same estoquePesqED filter at Order 0 as listaEstoqueIntegracaoRequest. Only the wrapper
        ''' name, and so the operation, differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
        
        ''' <summary>
        ''' Second element, with Order 1. Swapping the Order values with arg0 would change the
        ''' element sequence that the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the filter and the propriedadesLista in the same positional order as their Order
        ''' values.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoquePesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaIntegracaoResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class consultaIntegracaoResponse1
        
        ''' <summary>
        ''' A single estoqueED rather than an array, so the reply holds at most one return element.
        ''' If it is absent on reading, the field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given estoqueED as the reply value.
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaAcopladosReservados", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaHierarquicaAcopladosReservadosRequest
        
        ''' <summary>
        ''' Takes one estoqueED written as arg0. The shape is identical to
        ''' listaHierarquicaAcopladosRequest, and only the wrapper name separates the two
        ''' operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the estoqueED reference.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaAcopladosReservadosResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaHierarquicaAcopladosReservadosResponse
        
        ''' <summary>
        ''' The reply array of estoqueED is flattened under the name return. The wire shape carries
        ''' no parent and child structure, only a sequence of sibling elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the given array reference.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaAcoplados", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaHierarquicaAcopladosRequest
        
        ''' <summary>
        ''' Single estoqueED at Order 0. The wrapper name listaHierarquicaAcoplados is what tells
        ''' this request apart from the Reservados variant.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the estoqueED reference.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaAcopladosResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaHierarquicaAcopladosResponse
        
        ''' <summary>
        ''' Flattened estoqueED array. An empty or null array produces the same empty wrapper when
        ''' it is written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reply array as given.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="preparaDesmonte", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class preparaDesmonteRequest
        
        ''' <summary>
        ''' The estoqueED array is flattened into repeated arg0 elements. The reply of this
        ''' operation is also an estoqueED array, while desmontarEstoque takes an estoqueED array
        ''' and replies with estoqueReduzED items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="preparaDesmonteResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class preparaDesmonteResponse
        
        ''' <summary>
        ''' Reply array of estoqueED. Its item type matches desmontarEstoqueRequest.arg0, so a reply
        ''' array can be passed straight into that request's constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desmontarEstoque", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class desmontarEstoqueRequest
        
        ''' <summary>
        ''' Flattened estoqueED array written as repeated arg0 elements, with no other body member
        ''' beside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the array without copying it.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desmontarEstoqueResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class desmontarEstoqueResponse
        
        ''' <summary>
        ''' Reply of estoqueReduzED items, read from repeated return elements in document order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reply array reference.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="baixarEstoque", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class baixarEstoqueRequest
        
        ''' <summary>
        ''' First element, with Order 0: a flattened estoqueED array, as in
        ''' baixaItensEstoqueRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        
        ''' <summary>
        ''' Order 1 here is the notaFiscalED. baixaItensEstoqueRequest places its notaFiscalED at
        ''' Order 2 instead.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As notaFiscalED
        
        ''' <summary>
        ''' Order 2 is the Boolean. Because it is a value type, it is always written and defaults to
        ''' False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters run array, note, flag, which differs from the array, flag, note order of
        ''' the baixaItensEstoqueRequest constructor. Both constructors compile only with their own
        ''' argument types, so a swap between them fails at build time.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueED, ByVal arg1 As notaFiscalED, ByVal arg2 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="baixarEstoqueResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class baixarEstoqueResponse
        
        ''' <summary>
        ''' Flattened reply of estoqueReduzED items under the name return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoque", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class contaEstoqueRequest
        
        ''' <summary>
        ''' Filter object for the count. It has the same estoquePesqED type as the listing requests
        ''' but no propriedadesLista.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the estoquePesqED reference.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoquePesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoqueResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class contaEstoqueResponse1
        
        ''' <summary>
        ''' Long count returned by contaEstoque. It defaults to 0 when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Puts the given Long into [return].
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoquePorNota", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaEstoquePorNotaRequest
        
        ''' <summary>
        ''' The only argument is a notaFiscalED. The reply lists the estoqueED items returned for
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the notaFiscalED reference.
        ''' </summary>
        Public Sub New(ByVal arg0 As notaFiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoquePorNotaResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class listaEstoquePorNotaResponse
        
        ''' <summary>
        ''' Flattened estoqueED array under the name return. An absent set of elements gives the
        ''' caller no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the reply array reference.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstoqueNroSequencialCdv", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class consultaEstoqueNroSequencialCdvRequest
        
        ''' <summary>
        ''' A single estoqueED written as arg0. The reply is another single estoqueED, not a list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the estoqueED reference.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstoqueNroSequencialCdvResponse", WrapperNamespace:="http://inventory.example/", IsWrapped:=true)>  _
    Partial Public Class consultaEstoqueNroSequencialCdvResponse1
        
        ''' <summary>
        ''' Single estoqueED reply. It stays Nothing if the service sends no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://inventory.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given estoqueED as the reply value.
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
