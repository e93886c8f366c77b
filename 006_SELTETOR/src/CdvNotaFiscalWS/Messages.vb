Option Strict Off
Option Explicit On

Namespace CdvNotaFiscalWS
    ''' <summary>
    ''' Request for altera. With IsWrapped set, the body is one wrapper element named by WrapperName
    ''' in WrapperNamespace, holding the body members in Order. The service matches on these
    ''' strings, not on the class name. The class can be renamed freely, but the strings must stay
    ''' exactly as the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        ''' <summary>
        ''' This is the only body member. Form Unqualified makes XmlSerializer write the arg0 child
        ''' without a namespace, while the wrapper element around it stays qualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Reply to altera. Its wire name is alteraResponse, so the 1 in the class name exists only on
    ''' the .NET side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        ''' <summary>
        ''' Bracketed because Return is a VB keyword; the element is still named return. A reply
        ''' with no return element leaves this field Nothing, and the client's altera shortcut
        ''' passes that on unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED
    End Class
    ''' <summary>
    ''' Same single notaFiscalED argument as alteraRequest; only WrapperName differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        ''' <summary>
        ''' If the caller passes Nothing, XmlSerializer writes no arg0 element and the wrapper
        ''' arrives empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Read by the client's consultaSimples shortcut, which returns its [return] field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        ''' <summary>
        ''' Returned unchanged by the client's consultaSimples shortcut.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED
    End Class
    ''' <summary>
    ''' Request for consulta, built by the client's consulta shortcut from a single entity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        ''' <summary>
        ''' The entity given to the client's consulta shortcut is placed here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Reply to consulta; the shortcut returns its single notaFiscalED as it arrives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED
    End Class
    ''' <summary>
    ''' Request for excluiLista. Unlike most requests here, its argument is an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        ''' <summary>
        ''' Giving an array member an element name makes XmlSerializer write each notaFiscalED as
        ''' its own arg0 element directly inside the wrapper, with no enclosing array element. For
        ''' example, two entities produce two sibling arg0 elements, while an empty array and
        ''' Nothing both produce none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As notaFiscalED
    End Class
    ''' <summary>
    ''' No body members, so the reply is only the empty excluiListaResponse wrapper. The operation
    ''' returns no data; the only result is whether an exception was raised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
    End Class
    ''' <summary>
    ''' Request for exclui: one notaFiscalED, where excluiLista takes an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        ''' <summary>
        ''' Holds a single notaFiscalED; to send several at once, use excluiListaRequest, which
        ''' takes an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Empty reply for exclui. Success is known only from the call returning without a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
    End Class
    ''' <summary>
    ''' Request for inclui, filled by the client's inclui shortcut.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        ''' <summary>
        ''' Set from the shortcut's arg0; nothing on this side validates it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Reply to inclui. The returned entity is a new deserialized object, separate from the one
    ''' sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        ''' <summary>
        ''' This is the object the client's inclui shortcut returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED
    End Class
    ''' <summary>
    ''' Request for lista, with two body members whose Order values fix their sequence in the
    ''' wrapper: arg0 (Order 0) first, arg1 (Order 1) second.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        ''' <summary>
        ''' A notaFiscalPesqED, a different type from the notaFiscalED that lista returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalPesqED
        ''' <summary>
        ''' Swapping the Order values would change the element sequence sent, so keep them at 0 and
        ''' 1 as declared.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Reply to lista. The class name has no suffix, but the wrapper name listaResponse is what
    ''' counts on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        ''' <summary>
        ''' Filled from repeated return elements. If the reply has none, the field stays Nothing
        ''' rather than becoming an empty array, and the client's lista returns that Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As notaFiscalED
    End Class
    ''' <summary>
    ''' Request for conta, taking one notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaRequest
        ''' <summary>
        ''' Entity sent for conta. Unlike the other single-entity requests, its result is a Long
        ''' instead of an entity.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse1
        ''' <summary>
        ''' Long is a value type, so a reply without the return element leaves 0 here,
        ''' indistinguishable from a real value of 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' Request for consultaUnicidadeNF with one notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaUnicidadeNF", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaUnicidadeNFRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaUnicidadeNFResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaUnicidadeNFResponse1
        ''' <summary>
        ''' Boolean field: a missing return element reads as False, the same as an explicit false
        ''' from the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request for pesquisaNotaFiscal with three members of different types. The wrapper holds
    ''' arg0, arg1 and arg2 in Order 0, 1, 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaNotaFiscal", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaNotaFiscalRequest
        ''' <summary>
        ''' First element: an estoqueED, not a notaFiscalED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        ''' <summary>
        ''' Second element: a notaFiscalPesqED, the same type lista takes as its arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As notaFiscalPesqED
        ''' <summary>
        ''' Third element: list properties, which lista takes as its second member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As propriedadesLista
    End Class
    ''' <summary>
    ''' Reply to pesquisaNotaFiscal. Like listaResponse, it carries an array of notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaNotaFiscalResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaNotaFiscalResponse
        ''' <summary>
        ''' Repeated return elements fill this array; if there are none, it stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As notaFiscalED
    End Class
    ''' <summary>
    ''' Request for salvarNotaSaida: an estoqueED array first, then a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarNotaSaida", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarNotaSaidaRequest
        ''' <summary>
        ''' Each estoqueED becomes a separate arg0 element because the array member has an element
        ''' name. The Boolean arg1 follows the last of them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        ''' <summary>
        ''' A Boolean is a value type and is written on every send, so False goes out as an element
        ''' rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
    End Class
    ''' <summary>
    ''' Empty reply for salvarNotaSaida; no data comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarNotaSaidaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarNotaSaidaResponse1
    End Class
    ''' <summary>
    ''' Request for excluirNotaSaida with one notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluirNotaSaida", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluirNotaSaidaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluirNotaSaidaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluirNotaSaidaResponse1
    End Class
    ''' <summary>
    ''' Request for inativa with one notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativa", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Reply to inativa. Its return element deserializes into a new notaFiscalED, or leaves Nothing
    ''' if absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativaResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED
    End Class
    ''' <summary>
    ''' Request for consultaNotaEstoqueEntrada. The argument is a notaFiscalED, not an estoqueED,
    ''' even though other operations here use estoqueED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaNotaEstoqueEntrada", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaNotaEstoqueEntradaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Reply to consultaNotaEstoqueEntrada with one notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaNotaEstoqueEntradaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaNotaEstoqueEntradaResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED
    End Class
    ''' <summary>
    ''' Request for validaFinalizar with one notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaFinalizar", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaFinalizarRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaFinalizarResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaFinalizarResponse1
        ''' <summary>
        ''' A missing element and a false answer both read as False here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request for finalizar, built by the client's finalizar Sub.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="finalizar", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class finalizarRequest
        ''' <summary>
        ''' Entity passed to finalizar. The reply carries nothing back, so this object's state on
        ''' the calling side is unchanged after the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' No members, which is why the client's finalizar shortcut is a Sub.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="finalizarResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class finalizarResponse1
    End Class
    ''' <summary>
    ''' Request for adicionarItensNotaFinalizadaComponente: one notaFiscalED rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionarItensNotaFinalizadaComponente", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionarItensNotaFinalizadaComponenteRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Empty reply; adicionarItensNotaFinalizadaComponente returns no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionarItensNotaFinalizadaComponenteResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionarItensNotaFinalizadaComponenteResponse1
    End Class
    ''' <summary>
    ''' Request for validaAcionarItensNotaFinalizada, with the same single-entity shape as
    ''' validaFinalizarRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaAcionarItensNotaFinalizada", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaAcionarItensNotaFinalizadaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaAcionarItensNotaFinalizadaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaAcionarItensNotaFinalizadaResponse1
        ''' <summary>
        ''' Boolean answer; as with validaFinalizar, a missing element reads as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request for adicionarItensNotaFinalizadaSucata. It has the same shape as the Componente
    ''' request and differs only in WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionarItensNotaFinalizadaSucata", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionarItensNotaFinalizadaSucataRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    ''' <summary>
    ''' Empty reply for adicionarItensNotaFinalizadaSucata.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionarItensNotaFinalizadaSucataResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionarItensNotaFinalizadaSucataResponse1
    End Class
    ''' <summary>
    ''' Request for incluiNotaFiscalItem. Its single member is a notaFiscalItemED, not a
    ''' notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiNotaFiscalItem", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiNotaFiscalItemRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Reply to incluiNotaFiscalItem with one notaFiscalItemED, or Nothing if the element is
    ''' absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiNotaFiscalItemResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiNotaFiscalItemResponse1
        ''' <summary>
        ''' Item returned by the service. There is no shortcut for this operation, so callers unwrap
        ''' it themselves.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Request for excluiNotaFiscalItem with one notaFiscalItemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiNotaFiscalItem", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiNotaFiscalItemRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalItemED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiNotaFiscalItemResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiNotaFiscalItemResponse1
    End Class
    ''' <summary>
    ''' Request for listaNotaFiscalItem. It uses the same two-member layout as listaRequest, but the
    ''' first member is a notaFiscalItemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNotaFiscalItem", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaNotaFiscalItemRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalItemED
        ''' <summary>
        ''' Order 1 places the list properties after the item element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Reply to listaNotaFiscalItem: an array of notaFiscalItemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNotaFiscalItemResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaNotaFiscalItemResponse
        ''' <summary>
        ''' Filled from repeated return elements; stays Nothing when the reply has none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Request for alteraNotaFiscalItem with one notaFiscalItemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraNotaFiscalItem", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraNotaFiscalItemRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Reply to alteraNotaFiscalItem carrying one notaFiscalItemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraNotaFiscalItemResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraNotaFiscalItemResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Request for consultaNotaFiscalItem with one notaFiscalItemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaNotaFiscalItem", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaNotaFiscalItemRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Reply to consultaNotaFiscalItem carrying one notaFiscalItemED, or Nothing if the return
    ''' element is missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaNotaFiscalItemResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaNotaFiscalItemResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Request for listaPlacasItensNotaFiscal. It takes a notaFiscalED even though the reply is a
    ''' list of notaFiscalItemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPlacasItensNotaFiscal", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPlacasItensNotaFiscalRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPlacasItensNotaFiscalResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPlacasItensNotaFiscalResponse
        ''' <summary>
        ''' Array of notaFiscalItemED read from repeated return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Request for verificaItensCadastradosNotaFiscal with one notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaItensCadastradosNotaFiscal", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaItensCadastradosNotaFiscalRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaItensCadastradosNotaFiscalResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaItensCadastradosNotaFiscalResponse1
        ''' <summary>
        ''' Boolean answer: an absent element and an explicit false cannot be told apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request for salvarItensNotaFiscal: an array of notaFiscalItemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarItensNotaFiscal", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarItensNotaFiscalRequest
        ''' <summary>
        ''' Each item becomes its own arg0 element. For example, an array of three items makes the
        ''' wrapper hold three sibling arg0 elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Reply to salvarItensNotaFiscal. Items come back as an array rather than as an empty reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarItensNotaFiscalResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarItensNotaFiscalResponse
        ''' <summary>
        ''' Elements named return fill this array in the order they appear in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Request for excluirItemNF with one notaFiscalItemED. It is a separate operation from
    ''' excluiNotaFiscalItem despite taking the same argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluirItemNF", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluirItemNFRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalItemED
    End Class
    ''' <summary>
    ''' Empty reply for excluirItemNF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluirItemNFResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluirItemNFResponse1
    End Class
    ''' <summary>
    ''' Request for listaNotaFiscalItemReduzida, with the same layout as listaNotaFiscalItemRequest:
    ''' a notaFiscalItemED, then list properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNotaFiscalItemReduzida", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaNotaFiscalItemReduzidaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalItemED
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNotaFiscalItemReduzidaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaNotaFiscalItemReduzidaResponse
        ''' <summary>
        ''' Elements are read as notaFiscalItemReduzED, which adds no members to baseOrgCdvED. Only
        ''' fields declared on that base type are kept from each return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As notaFiscalItemReduzED
    End Class
    ''' <summary>
    ''' Request for gerarRelatorioApoioSucata with one relatorioApoioED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioApoioSucata", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioApoioSucataRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioApoioED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioApoioSucataResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioApoioSucataResponse
        ''' <summary>
        ''' The reply returns an array of the same relatorioApoioED type the request sends.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As relatorioApoioED
    End Class
    ''' <summary>
    ''' Request for gerarRelatorioApoioComponente. It has the same shape as the Sucata report
    ''' request and differs only in WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioApoioComponente", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioApoioComponenteRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioApoioED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioApoioComponenteResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioApoioComponenteResponse
        ''' <summary>
        ''' Array of relatorioApoioED; stays Nothing if the reply has no return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As relatorioApoioED
    End Class
    ''' <summary>
    ''' Request for salvarNotaSaidaSimplificada: the same estoqueED array and Boolean as
    ''' salvarNotaSaidaRequest, plus a notaFiscalED as a third member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarNotaSaidaSimplificada", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarNotaSaidaSimplificadaRequest
        ''' <summary>
        ''' Each estoqueED is written as its own arg0 element, before arg1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        ''' <summary>
        ''' Order 2 puts the notaFiscalED last, after the Boolean.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As notaFiscalED
    End Class
    ''' <summary>
    ''' Reply to salvarNotaSaidaSimplificada. Unlike salvarNotaSaidaResponse1, it carries data: a
    ''' single notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarNotaSaidaSimplificadaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarNotaSaidaSimplificadaResponse1
        ''' <summary>
        ''' Stays Nothing if the reply omits the return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED
    End Class
End Namespace
