' Defines the SOAP message bodies a client exchanges with a stock service: each Request class
' carries the arguments of one operation, and each Response class carries what that operation
' sends back. To send, the client builds a request through its field-filling constructor, and WCF
' writes the public fields as unqualified child elements of a wrapper element named by
' WrapperName, in ascending Order. To receive, WCF creates the response through its parameterless
' constructor and then fills the fields from the reply body. The classes hold no state beyond
' their public fields, and no method calls another. The wrapper names, element names, namespace
' and Order values form the wire contract and must match the service exactly.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace CdvEstoqueWS
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoqueAvulsoResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class buscaEstoqueAvulsoResponse
        
        ''' <summary>
        ''' Under XmlSerializer formatting, which XmlElementAttribute targets, an array marked this
        ''' way is flattened. Each item becomes its own return element directly inside the
        ''' buscaEstoqueAvulsoResponse wrapper, with no enclosing list element. A reply with zero
        ''' items has nothing to read, so check the field for Nothing before iterating it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As estoqueEntradaED
        
        ''' <summary>
        ''' The serializer needs this constructor to create the reply empty before it copies the
        ''' return elements into the field. DebuggerStepThrough makes the debugger step over it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigning an array in VB copies only the reference, so if the caller later changes items
        ''' in the array, this message sees those changes.
        ''' </summary>
        Public Sub New(ByVal [return]() As estoqueEntradaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="baixaEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class baixaEstoqueRequest
        
        ''' <summary>
        ''' A single estoqueED element named arg0 forms the whole baixaEstoque body. Nothing here
        ''' checks the value, so a Nothing reaches the serializer unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request in one step for a client call. No validation takes place, so any rule
        ''' about arg0 must be enforced elsewhere.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="baixaEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class baixaEstoqueResponse1
        
        ''' <summary>
        ''' The reply is read from the element named by WrapperName, not from the class name
        ''' baixaEstoqueResponse1, so renaming the class leaves the wire format unchanged. If the
        ''' return element is missing, the field keeps its default of 0, and that cannot be told
        ''' apart from a real 0 result.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller or test build a finished reply directly with a known integer result.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="salvarPorComponente", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class salvarPorComponenteRequest
        
        ''' <summary>
        ''' Each array item is written as its own arg0 element, in array order. An empty array and a
        ''' Nothing array both send the salvarPorComponente wrapper with no arg0 elements at all, so
        ''' the service cannot distinguish them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference rather than a copy, so do not reuse the array for
        ''' another call until this request has been sent.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="salvarPorComponenteResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class salvarPorComponenteResponse1
        
        ''' <summary>
        ''' The element text is parsed as a 32-bit signed integer. A value outside that range, such
        ''' as 3000000000, makes reading the reply fail instead of wrapping around to a negative
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="salvarInservivel", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class salvarInservivelRequest
        
        ''' <summary>
        ''' Sends exactly one estoqueEntradaED as arg0, whereas salvarPorComponente sends an array
        ''' of the same type. Switching between the two operations therefore also changes the
        ''' request shape.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="salvarInservivelResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class salvarInservivelResponse1
        
        ''' <summary>
        ''' XML Boolean text true or 1 reads as True, and false or 0 reads as False. If the element
        ''' is missing, the field stays False, so an absent answer and a negative answer look the
        ''' same to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaPadraoEstoqueEntrada", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaPadraoEstoqueEntradaRequest
        
        ''' <summary>
        ''' Order 0 writes arg0 before arg1 in the body. Swapping the two Order values would send
        ''' the elements in an order the service does not expect.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueEntradaED
        
        ''' <summary>
        ''' A propriedadesLista travels as the second element, arg1, and is written after arg0
        ''' whatever order the fields are assigned in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order values, so a positional call lines up with the wire
        ''' order: arg0 first, arg1 second.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueEntradaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaPadraoEstoqueEntradaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaPadraoEstoqueEntradaResponse
        
        ''' <summary>
        ''' The attributes are listed in the opposite order from most other members here, which has
        ''' no effect, because attribute order in VB does not change serialization. The array is
        ''' flattened into repeated return elements, the same as in buscaEstoqueAvulsoResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As estoqueEntradaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaPadraoEstoqueEntradaReduzida", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaPadraoEstoqueEntradaReduzidaRequest
        
        ''' <summary>
        ''' Same field names, types and Order as listaPadraoEstoqueEntradaRequest. Only the wrapper
        ''' name differs, and that name keeps the two bodies separate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueEntradaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both arguments without checks. Either may be Nothing, and what happens then is
        ''' up to the serializer and the service.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueEntradaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaPadraoEstoqueEntradaReduzidaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaPadraoEstoqueEntradaReduzidaResponse
        
        ''' <summary>
        ''' Replies with estoqueEntradaReduzED items rather than estoqueEntradaED. The request
        ''' matches listaPadraoEstoqueEntrada, but the result type does not, so the two reply arrays
        ''' cannot be used interchangeably.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueEntradaReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As estoqueEntradaReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaEstoqueDesc", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaHierarquicaEstoqueDescRequest
        
        ''' <summary>
        ''' The estoqueED argument comes first in the consultaHierarquicaEstoqueDesc body, followed
        ''' by the Boolean flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueED
        
        ''' <summary>
        ''' A Boolean field has no Nothing state and no matching Specified member, so it is always
        ''' written, even when False. The service therefore always receives an explicit arg1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1)>  _
        Public arg1 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The default value False is sent for arg1 when a caller builds this request with the
        ''' parameterless constructor and never sets the flag.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaEstoqueDescResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaHierarquicaEstoqueDescResponse1
        
        ''' <summary>
        ''' Returns a single estoqueED. consultaHierarquicaEstoque, whose request fields are
        ''' identical, returns an estoqueHierarquicoReduzED instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaHierarquicaEstoqueRequest
        
        ''' <summary>
        ''' Same layout as consultaHierarquicaEstoqueDescRequest: an estoqueED at Order 0 and a
        ''' Boolean at Order 1. Only the wrapper name differs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueED
        
        ''' <summary>
        ''' Like the Desc variant, this flag is always sent, so leaving it unset means sending
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1)>  _
        Public arg1 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors the wire order. Passing the arguments positionally from the Desc
        ''' request code therefore works without reordering.
        ''' </summary>
        Public Sub New(ByVal arg0 As estoqueED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaHierarquicaEstoqueResponse1
        
        ''' <summary>
        ''' Uses the same result type as consultaHierarquicaCompletaEstoqueResponse1, whose request
        ''' carries no Boolean flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As estoqueHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="buscaMaxGrupo", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class buscaMaxGrupoRequest
        
        ''' <summary>
        ''' One estoqueEntradaED forms the whole buscaMaxGrupo body, the same request shape that
        ''' buscaSequencialCdv uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="buscaMaxGrupoResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class buscaMaxGrupoResponse1
        
        ''' <summary>
        ''' An absent element leaves 0 here as well. Callers that treat 0 as a real result cannot
        ''' tell it apart from an empty reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desmontaEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class desmontaEstoqueRequest
        
        ''' <summary>
        ''' Each estoqueED in the array is written as a separate arg0 element, in array order. An
        ''' empty array sends an empty desmontaEstoque wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desmontaEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class desmontaEstoqueResponse1
        
        ''' <summary>
        ''' This reply declares no body members, so only the empty wrapper is read. There is no
        ''' value to check: the only signal is whether the call returned or threw.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="montaEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class montaEstoqueRequest
        
        ''' <summary>
        ''' Element layout identical to desmontaEstoqueRequest, a flattened estoqueED array under
        ''' arg0. Only the wrapper name separates the two bodies, so take care not to confuse them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given. Items changed by the caller before sending are sent
        ''' in their changed state.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="montaEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class montaEstoqueResponse1
        
        ''' <summary>
        ''' Like the desmontaEstoque reply, this carries no data. Success is shown only by the call
        ''' completing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="buscaSequencialCdv", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class buscaSequencialCdvRequest
        
        ''' <summary>
        ''' A single estoqueEntradaED as arg0, the same shape as buscaMaxGrupoRequest, under a
        ''' different wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="buscaSequencialCdvResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class buscaSequencialCdvResponse1
        
        ''' <summary>
        ''' The integer result defaults to 0 when the element is absent, and a value outside the
        ''' 32-bit range makes reading the reply fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="validaAceitos", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class validaAceitosRequest
        
        ''' <summary>
        ''' Any number of estoqueEntradaED items are sent as repeated arg0 elements, and zero items
        ''' send an empty validaAceitos wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0() As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="validaAceitosResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class validaAceitosResponse1
        
        ''' <summary>
        ''' The reply has no members, so the caller learns only whether the call completed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="validaNaoAceitos", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class validaNaoAceitosRequest
        
        ''' <summary>
        ''' The array is written first as repeated arg0 elements, and the single arg1 element
        ''' follows because of its higher Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0() As estoqueEntradaED
        
        ''' <summary>
        ''' Both fields use estoqueEntradaED, and the type system separates them only as array
        ''' versus single item. Confirm which value belongs in arg1 when changing the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1)>  _
        Public arg1 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches the wire order: the array first, then the single entry.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueEntradaED, ByVal arg1 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="validaNaoAceitosResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class validaNaoAceitosResponse1
        
        ''' <summary>
        ''' Empty reply body, handled the same way as the validaAceitos reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="validaInserviveis", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class validaInserviveisRequest
        
        ''' <summary>
        ''' Same two-part layout as validaNaoAceitosRequest, with a flattened array under arg0
        ''' followed by a single estoqueEntradaED, under its own wrapper name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0() As estoqueEntradaED
        
        ''' <summary>
        ''' The Order value of 1 keeps this element after all the arg0 elements, however many the
        ''' array holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=1)>  _
        Public arg1 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both references unchanged, so a shared estoqueEntradaED passed as arg1 and also
        ''' placed in the array is written twice.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueEntradaED, ByVal arg1 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="validaInserviveisResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class validaInserviveisResponse1
        
        ''' <summary>
        ''' No body members. The caller can only observe completion or an exception.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaCompletaEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaHierarquicaCompletaEstoqueRequest
        
        ''' <summary>
        ''' Unlike the other two consultaHierarquica requests, this one carries only the estoqueED,
        ''' with no Boolean flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaCompletaEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaHierarquicaCompletaEstoqueResponse1
        
        ''' <summary>
        ''' The reply is one estoqueHierarquicoReduzED, or Nothing if the element is absent. Check
        ''' for Nothing before reading its members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As estoqueHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstoquePorEstoqueEntrada", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaEstoquePorEstoqueEntradaRequest
        
        ''' <summary>
        ''' A single estoqueEntradaED as arg0, the same request shape that consultaEstoqueOrigem
        ''' uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstoquePorEstoqueEntradaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaEstoquePorEstoqueEntradaResponse
        
        ''' <summary>
        ''' The estoqueED results are flattened into repeated return elements. The array may come
        ''' back Nothing when there are no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstoqueOrigem", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaEstoqueOrigemRequest
        
        ''' <summary>
        ''' Identical layout to consultaEstoquePorEstoqueEntradaRequest. Only the wrapper name tells
        ''' the two operations' bodies apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueEntradaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueEntradaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstoqueOrigemResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaEstoqueOrigemResponse
        
        ''' <summary>
        ''' Same result shape as consultaEstoquePorEstoqueEntradaResponse: a flattened estoqueED
        ''' array that may be Nothing when empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As estoqueED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="incluiHistorico", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class incluiHistoricoRequest
        
        ''' <summary>
        ''' Sends one estoqueHistoricoED as the whole incluiHistorico body.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public arg0 As estoqueHistoricoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As estoqueHistoricoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="incluiHistoricoResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class incluiHistoricoResponse1
        
        ''' <summary>
        ''' The reply's estoqueHistoricoED is a new object read from the response, not the instance
        ''' sent as arg0. Values filled in by the service appear only on this returned object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://estoque.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As estoqueHistoricoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller or test build a reply around an existing estoqueHistoricoED, keeping that
        ''' reference rather than a copy.
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueHistoricoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
