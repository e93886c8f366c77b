Option Strict Off
Option Explicit On

Namespace CdvPessoaWS
    ''' <summary>
    ''' Reply for the supplier list search. With IsWrapped the body is one element named by
    ''' WrapperName in WrapperNamespace, and the results sit inside it. Only those two attribute
    ''' values reach the wire, not the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFornecedorListaResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFornecedorListaResponse
        ''' <summary>
        ''' The XmlElement("return") on an array flattens it into repeated sibling return elements
        ''' with no container element. Each one becomes a pessoaED in document order. A Nothing or
        ''' empty array writes no return elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pessoaED
    End Class
    ''' <summary>
    ''' Request for listaFornecedoresPesquisa with two body parts. Order puts arg0, a pessoaED,
    ''' before arg1, a propriedadesLista, inside the wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedoresPesquisa", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFornecedoresPesquisaRequest
        ''' <summary>
        ''' With no name given to XmlElement, the element takes the field name arg0. The Unqualified
        ''' form leaves it without a namespace prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
        ''' <summary>
        ''' Second part, written after arg0 because of Order 1. While Nothing it is left out of the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Same shape as pesquisaFornecedorListaResponse, a flattened pessoaED array, but its wrapper
    ''' name differs, so the two replies cannot stand in for each other on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedoresPesquisaResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFornecedoresPesquisaResponse
        ''' <summary>
        ''' Repeated return elements, each read into one pessoaED in the order received.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pessoaED
    End Class
    ''' <summary>
    ''' Same two parts as listaFornecedoresPesquisaRequest; only the wrapper element name selects
    ''' the pesquisaCompleto operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCompleto", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaCompletoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Flattened pessoaED array reply for pesquisaCompleto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCompletoResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaCompletoResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pessoaED
    End Class
    ''' <summary>
    ''' Single-part request: one pessoaED in arg0 inside the consultaCNPJCadastrado wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCNPJCadastrado", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCNPJCadastradoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
    End Class
    ''' <summary>
    ''' The class name ends in 1, but the wrapper element is still consultaCNPJCadastradoResponse,
    ''' because only WrapperName is sent. The body is a single pessoaED rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCNPJCadastradoResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCNPJCadastradoResponse1
        ''' <summary>
        ''' The brackets let the VB keyword Return serve as a field name, and the element is named
        ''' return after it. If the reply lacks the element, this stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED
    End Class
    ''' <summary>
    ''' One pessoaED in arg0, wrapped as consultaCliente.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCliente", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaClienteRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
    End Class
    ''' <summary>
    ''' Single pessoaED reply, Nothing when the return element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaClienteResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaClienteResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED
    End Class
    ''' <summary>
    ''' One pessoaED in arg0, wrapped as consultaCDV.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCDV", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCDVRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
    End Class
    ''' <summary>
    ''' Single pessoaED reply for consultaCDV; the class name again carries a trailing 1 that never
    ''' reaches the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCDVResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCDVResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED
    End Class
    ''' <summary>
    ''' One pessoaED in arg0, wrapped as contaCDV.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaCDV", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaCDVRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
    End Class
    ''' <summary>
    ''' The body is a Long rather than a record. As a value type it has no Nothing state, so a
    ''' missing return element reads back as 0, the same as a returned 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaCDVResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaCDVResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' One pessoaED in arg0, wrapped as contaCDVAtivo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaCDVAtivo", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaCDVAtivoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
    End Class
    ''' <summary>
    ''' Long reply read the same way as contaCDVResponse1, with 0 also covering an absent element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaCDVAtivoResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaCDVAtivoResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' One pessoaED in arg0, wrapped as contaCliente.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaCliente", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaClienteRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
    End Class
    ''' <summary>
    ''' Long reply; the same absent-versus-0 ambiguity applies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaClienteResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaClienteResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' One pessoaED in arg0, wrapped as incluiRemetenteNF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiRemetenteNF", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRemetenteNFRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
    End Class
    ''' <summary>
    ''' Reply carrying a single pessoaED in return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiRemetenteNFResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRemetenteNFResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED
    End Class
    ''' <summary>
    ''' Two-part request like listaFornecedoresPesquisaRequest, with arg0 before arg1, selected by
    ''' the listaFornecedorNaoCredenciado wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedorNaoCredenciado", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFornecedorNaoCredenciadoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Flattened pessoaED array reply; an empty result arrives as a wrapper with no return
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedorNaoCredenciadoResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFornecedorNaoCredenciadoResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pessoaED
    End Class
    ''' <summary>
    ''' One pessoaED in arg0, wrapped as alteraCredenciado.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCredenciado", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraCredenciadoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://pessoa.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pessoaED
    End Class
    ''' <summary>
    ''' Has no body members, so the reply is an empty wrapper element. The caller gets no data back,
    ''' only whether the call completed or faulted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCredenciadoResponse", WrapperNamespace:="http://pessoa.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraCredenciadoResponse1
    End Class
End Namespace
