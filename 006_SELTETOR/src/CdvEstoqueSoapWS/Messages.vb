Option Strict Off
Option Explicit On

Namespace CdvEstoqueSoapWS
    ''' <summary>
    ''' Body is a listaEstoqueInventario wrapper holding two string elements in Order sequence,
    ''' codCredenciado then pesquisaPeca. EditorBrowsable Advanced can hide the type from editor
    ''' member lists, but code can still use it normally.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueInventario", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueInventario
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper; a Nothing string is left out of the
        ''' body rather than sent as an empty element, so the receiver sees it as absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
        ''' <summary>
        ''' Order 1 keeps this element after codCredenciado; swapping the two Order values reverses
        ''' their sequence in the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pesquisaPeca As String
    End Class
    ''' <summary>
    ''' Single-member wrapper; with one body member, Order 0 only matters if another member is added
    ''' later.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPendentesConfirmacao", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPendentesConfirmacao
        ''' <summary>
        ''' Unqualified, so this element has no namespace even though its wrapper is in the remote
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
    End Class
    ''' <summary>
    ''' Wrapper desmontaEstoqueResponse carrying one Boolean return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desmontaEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class desmontaEstoqueResponse
        ''' <summary>
        ''' Being a value type, this field stays False when the element is missing, so a missing
        ''' element and an explicit false read the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Same shape as desmontaEstoqueResponse: one Boolean return inside the alteraEstoqueRTResponse
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueRTResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoqueRTResponse
        ''' <summary>
        ''' Defaults to False if the reply has no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Wrapper salvarPorComponenteEstoquePassivo carries a list of estoqueEntradaED items followed
    ''' by one string; salvar and salvarPorComponente have the same body shape and differ only in
    ''' wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarPorComponenteEstoquePassivo", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarPorComponenteEstoquePassivo
        ''' <summary>
        ''' Naming the array element arg0 makes each item a separate arg0 element placed directly in
        ''' the wrapper, with no enclosing list element; an empty array and Nothing both yield zero
        ''' arg0 elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueEntradaED
        ''' <summary>
        ''' Order 1 places arg1 after every arg0 item, however many items the array holds.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
    End Class
    ''' <summary>
    ''' Wrapper salvarPorComponenteEstoquePassivoResponse carrying a single Integer return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarPorComponenteEstoquePassivoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarPorComponenteEstoquePassivoResponse
        ''' <summary>
        ''' Reads as 0 when the element is absent, so zero cannot be told apart from a missing
        ''' value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
    End Class
    ''' <summary>
    ''' Wrapper alteraObservacoesInventario with a Long identifier first and a text value second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraObservacoesInventario", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraObservacoesInventario
        ''' <summary>
        ''' A 64-bit value type, so it is always serialized, even when 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntEstoqueInventario As Long
        ''' <summary>
        ''' Order 1 keeps txtObs after the identifier; Nothing omits the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public txtObs As String
    End Class
    ''' <summary>
    ''' Wrapper alteraObservacoesInventarioResponse whose return is an estoqueInventarioED object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraObservacoesInventarioResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraObservacoesInventarioResponse
        ''' <summary>
        ''' Reference type, so a reply without this element leaves the field Nothing and callers
        ''' must check for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueInventarioED
    End Class
    ''' <summary>
    ''' Wrapper excluiEstoqueEntrada with one estoqueEntradaED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiEstoqueEntrada", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiEstoqueEntrada
        ''' <summary>
        ''' Nothing omits arg0 entirely, leaving an empty wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper excluiEstoqueEntradaResponse with one Boolean return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiEstoqueEntradaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiEstoqueEntradaResponse
        ''' <summary>
        ''' False when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Wrapper consultaHierarquicaCompletaEstoque taking one estoqueED; unlike
    ''' consultaHierarquicaEstoque it has no Boolean second argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaCompletaEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaCompletaEstoque
        ''' <summary>
        ''' Sole body member, unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper consultaHierarquicaCompletaEstoqueResponse; its return type is estoqueHierarquicoVO,
    ''' the same type consultaHierarquicaEstoqueResponse uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaCompletaEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaCompletaEstoqueResponse
        ''' <summary>
        ''' Nothing if the reply omits the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueHierarquicoVO
    End Class
    ''' <summary>
    ''' Wrapper listaEstoqueRelatorio; its member is named after its type, so the element is
    ''' estoquePesqED rather than arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueRelatorio", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueRelatorio
        ''' <summary>
        ''' The field name sets the element name, so this is estoquePesqED on the wire; renaming the
        ''' field renames the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public estoquePesqED As estoquePesqED
    End Class
    ''' <summary>
    ''' Wrapper excluirEstoqueLista: a run of estoqueVO items followed by one observacao string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluirEstoqueLista", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluirEstoqueLista
        ''' <summary>
        ''' Each estoqueVO becomes its own listaEstoque element directly under the wrapper; a
        ''' zero-length array and Nothing both send no listaEstoque elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaEstoque", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaEstoque() As estoqueVO
        ''' <summary>
        ''' Order 1 puts observacao after all listaEstoque items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public observacao As String
    End Class
    ''' <summary>
    ''' Has no body members, so the message is just an empty excluirEstoqueListaResponse wrapper and
    ''' carries no data back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluirEstoqueListaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluirEstoqueListaResponse
    End Class
    ''' <summary>
    ''' Wrapper geraRelatorioGeral; its two string members match listaEstoqueInventario in name and
    ''' Order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatorioGeral", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraRelatorioGeral
        ''' <summary>
        ''' First element; omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
        ''' <summary>
        ''' Second element, after codCredenciado.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pesquisaPeca As String
    End Class
    ''' <summary>
    ''' Wrapper geraRelatorioGeralResponse holding a single string return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatorioGeralResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraRelatorioGeralResponse
        ''' <summary>
        ''' Nothing when the reply lacks the element; an empty string arrives as an empty element,
        ''' so the two cases stay distinct.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
    End Class
    ''' <summary>
    ''' No body members: an empty inativarEstoqueListaResponse wrapper with nothing to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativarEstoqueListaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativarEstoqueListaResponse
    End Class
    ''' <summary>
    ''' Wrapper consulta with a single estoqueED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta
        ''' <summary>
        ''' Only member; Nothing leaves the wrapper empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper consultaResponse whose return is an estoqueED, the same type as the request's
    ''' argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse
        ''' <summary>
        ''' Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper gerarRelatorioItensEstoqueDesmontar with one estoqueED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioItensEstoqueDesmontar", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioItensEstoqueDesmontar
        ''' <summary>
        ''' Unqualified single member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper baixarEstoque with three ordered members: repeated estoqueED items, then a
    ''' notaFiscalED, then a Boolean. baixaItensEstoque uses the same types but orders the Boolean
    ''' before the notaFiscalED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="baixarEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class baixarEstoque
        ''' <summary>
        ''' Each item is a separate arg0 element; with three items the body holds arg0, arg0, arg0,
        ''' then arg1, then arg2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        ''' <summary>
        ''' Order 1 puts this element after every arg0; Nothing omits it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As notaFiscalED
        ''' <summary>
        ''' Order 2 makes this the last element; as a value type it is always written, so False is
        ''' sent explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Boolean
    End Class
    ''' <summary>
    ''' Wrapper listaEstoqueMovimentacao; its member is named estoqueNfED although its type is
    ''' estoqueNotaFiscalED, while listaEstoqueNotaFiscal names the same type in full.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueMovimentacao", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueMovimentacao
        ''' <summary>
        ''' The element is estoqueNfED, taken from this field name and not from the type name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public estoqueNfED As estoqueNotaFiscalED
    End Class
    ''' <summary>
    ''' Wrapper listaEstoqueNovo with one estoquePesqED argument named arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueNovo", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueNovo
        ''' <summary>
        ''' Unqualified; omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
    End Class
    ''' <summary>
    ''' Wrapper consultaEstoqueEntrada with one estoqueEntradaED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstoqueEntrada", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaEstoqueEntrada
        ''' <summary>
        ''' Sole member of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper consultaEstoqueEntradaResponse returning an estoqueEntradaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstoqueEntradaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaEstoqueEntradaResponse
        ''' <summary>
        ''' Nothing when the reply has no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper conta with one estoquePesqED argument; contaEstoque has the identical body shape
    ''' under a different wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class conta
        ''' <summary>
        ''' Unqualified single member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
    End Class
    ''' <summary>
    ''' Wrapper contaResponse whose return is a 64-bit count-style Long.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse
        ''' <summary>
        ''' 0 when the element is absent, the same value as an explicit zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' Wrapper inativarEstoque with one estoqueED argument; ativarEstoque has the same shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativarEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativarEstoque
        ''' <summary>
        ''' Sole member; Nothing yields an empty wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper inativarEstoqueResponse with one Boolean return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativarEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativarEstoqueResponse
        ''' <summary>
        ''' False when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Wrapper salvar: repeated estoqueEntradaED items followed by one string, the same layout as
    ''' salvarPorComponente.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvar", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvar
        ''' <summary>
        ''' Items become sibling arg0 elements with no container, so element order follows array
        ''' order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueEntradaED
        ''' <summary>
        ''' Written after the last arg0 because of Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
    End Class
    ''' <summary>
    ''' Wrapper salvarResponse with one Integer return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarResponse
        ''' <summary>
        ''' 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
    End Class
    ''' <summary>
    ''' Wrapper atualizaRegistroUltimaRevisao with a Long then a string; geraRelatorioRevisao uses
    ''' the same two members in the same order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaRegistroUltimaRevisao", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaRegistroUltimaRevisao
        ''' <summary>
        ''' Always emitted as a value type, even when 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntPeca As Long
        ''' <summary>
        ''' Follows nroIntPeca; omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
    End Class
    ''' <summary>
    ''' No body members, so the reply wrapper atualizaRegistroUltimaRevisaoResponse is empty and
    ''' gives the caller no value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaRegistroUltimaRevisaoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaRegistroUltimaRevisaoResponse
    End Class
    ''' <summary>
    ''' Wrapper contaEtiquetaPendente whose member is named after its estoquePesqED type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEtiquetaPendente", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEtiquetaPendente
        ''' <summary>
        ''' Element name estoquePesqED comes from the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public estoquePesqED As estoquePesqED
    End Class
    ''' <summary>
    ''' Wrapper contaEtiquetaPendenteResponse with an Integer return, where conta and contaEstoque
    ''' return Long.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEtiquetaPendenteResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEtiquetaPendenteResponse
        ''' <summary>
        ''' 32-bit, so it holds at most 2147483647; a larger value in the reply cannot be read into
        ''' this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
    End Class
    ''' <summary>
    ''' Wrapper contaFilhosAcoplados with one estoqueED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaFilhosAcoplados", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaFilhosAcoplados
        ''' <summary>
        ''' Sole unqualified member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper contaFilhosAcopladosResponse returning a Long.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaFilhosAcopladosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaFilhosAcopladosResponse
        ''' <summary>
        ''' 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' Wrapper listaEstoqueEntradaReduzida with one estoqueEntradaED;
    ''' listaPadraoEstoqueEntradaReduzida has the same body shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueEntradaReduzida", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueEntradaReduzida
        ''' <summary>
        ''' Sole member; omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper alteraEstoqueEntrada taking one estoqueEntradaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueEntrada", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoqueEntrada
        ''' <summary>
        ''' Sole unqualified member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper alteraEstoqueEntradaResponse returning an estoqueEntradaED, the same type the
    ''' request sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueEntradaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoqueEntradaResponse
        ''' <summary>
        ''' Nothing when the reply lacks the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper alteraEstoque with one estoqueED; altera has an identical body under a shorter
    ''' wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoque
        ''' <summary>
        ''' Sole member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper alteraEstoqueResponse returning an estoqueED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoqueResponse
        ''' <summary>
        ''' Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper listaReservados taking an estoqueReservaPesqED, the same argument type
    ''' contaEstoqueReserva uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReservados", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaReservados
        ''' <summary>
        ''' Sole unqualified member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueReservaPesqED
    End Class
    ''' <summary>
    ''' Wrapper alteraEstoqueRecondResponse with one Boolean return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueRecondResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoqueRecondResponse
        ''' <summary>
        ''' False when absent, indistinguishable from an explicit false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Wrapper baixaItensEstoque: repeated estoqueED items, then a Boolean, then a notaFiscalED.
    ''' The Boolean and notaFiscalED positions are the reverse of baixarEstoque, so the two bodies
    ''' are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="baixaItensEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class baixaItensEstoque
        ''' <summary>
        ''' Each item becomes a sibling arg0 element; zero items and Nothing both produce none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        ''' <summary>
        ''' Order 1: this Boolean comes right after the items and is always written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        ''' <summary>
        ''' Order 2: the last element, omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As notaFiscalED
    End Class
    ''' <summary>
    ''' Wrapper isAceitoComDerivadosNaoAceito with one estoqueED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isAceitoComDerivadosNaoAceito", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class isAceitoComDerivadosNaoAceito
        ''' <summary>
        ''' Sole member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper isAceitoComDerivadosNaoAceitoResponse with one Boolean return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isAceitoComDerivadosNaoAceitoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class isAceitoComDerivadosNaoAceitoResponse
        ''' <summary>
        ''' False when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Wrapper contaEstoque with one estoquePesqED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEstoque
        ''' <summary>
        ''' Sole unqualified member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
    End Class
    ''' <summary>
    ''' Wrapper contaEstoqueResponse returning a Long.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEstoqueResponse
        ''' <summary>
        ''' 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' Wrapper montaEstoque: a single estoqueED first, then a repeated run of estoqueED items.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="montaEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class montaEstoque
        ''' <summary>
        ''' Order 0: this single element comes before the list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        ''' <summary>
        ''' Each array item becomes its own arg1 element after arg0; with two items the body is
        ''' arg0, arg1, arg1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper transferirEstoqueResponse with one Boolean return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="transferirEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class transferirEstoqueResponse
        ''' <summary>
        ''' False when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Wrapper importaNotaTransferida whose member is named after its notaFiscalPesqED type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="importaNotaTransferida", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class importaNotaTransferida
        ''' <summary>
        ''' The element is notaFiscalPesqED, taken from the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public notaFiscalPesqED As notaFiscalPesqED
    End Class
    ''' <summary>
    ''' Wrapper importaNotaTransferidaResponse returning an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="importaNotaTransferidaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class importaNotaTransferidaResponse
        ''' <summary>
        ''' 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
    End Class
    ''' <summary>
    ''' Wrapper contaEstoqueReserva taking an estoqueReservaPesqED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoqueReserva", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEstoqueReserva
        ''' <summary>
        ''' Sole member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueReservaPesqED
    End Class
    ''' <summary>
    ''' Wrapper contaEstoqueReservaResponse returning a Long.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoqueReservaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEstoqueReservaResponse
        ''' <summary>
        ''' 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' Wrapper lista with one estoquePesqED argument, the same body shape as listaEstoque and
    ''' listaEstoqueNovo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista
        ''' <summary>
        ''' Sole unqualified member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
    End Class
    ''' <summary>
    ''' Wrapper buscaMaxGrupo taking one estoqueEntradaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaMaxGrupo", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaMaxGrupo
        ''' <summary>
        ''' Sole member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper buscaMaxGrupoResponse returning an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaMaxGrupoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaMaxGrupoResponse
        ''' <summary>
        ''' 0 when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
    End Class
    ''' <summary>
    ''' Wrapper salvarPorComponente: repeated estoqueEntradaED items then one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarPorComponente", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarPorComponente
        ''' <summary>
        ''' Items are sibling arg0 elements in array order, with no container element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueEntradaED
        ''' <summary>
        ''' Written after every arg0 because of Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
    End Class
    ''' <summary>
    ''' Wrapper salvarPorComponenteResponse returning an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarPorComponenteResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class salvarPorComponenteResponse
        ''' <summary>
        ''' 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
    End Class
    ''' <summary>
    ''' Wrapper altera with one estoqueED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera
        ''' <summary>
        ''' Sole member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper alteraResponse returning an estoqueED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse
        ''' <summary>
        ''' Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper listaEstoqueNotaFiscal; its member is named estoqueNotaFiscalED, while
    ''' listaEstoqueMovimentacao sends the same type as estoqueNfED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueNotaFiscal", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueNotaFiscal
        ''' <summary>
        ''' The element name equals the type name here only because the field is named that way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public estoqueNotaFiscalED As estoqueNotaFiscalED
    End Class
    ''' <summary>
    ''' Wrapper geraRelatorioRevisao with a Long then a string, in the same layout as
    ''' atualizaRegistroUltimaRevisao.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatorioRevisao", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraRelatorioRevisao
        ''' <summary>
        ''' Always emitted, even as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntPeca As Long
        ''' <summary>
        ''' Follows nroIntPeca; Nothing omits it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
    End Class
    ''' <summary>
    ''' Wrapper geraRelatorioRevisaoResponse returning a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatorioRevisaoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraRelatorioRevisaoResponse
        ''' <summary>
        ''' Nothing when absent; an empty string arrives as an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
    End Class
    ''' <summary>
    ''' Wrapper listaPadraoEstoqueEntradaReduzida taking one estoqueEntradaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPadraoEstoqueEntradaReduzida", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPadraoEstoqueEntradaReduzida
        ''' <summary>
        ''' Sole unqualified member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper retornarEstoque: repeated estoqueED items named listaEstoque, then one notaFiscalED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retornarEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class retornarEstoque
        ''' <summary>
        ''' Each item is a sibling listaEstoque element; an empty array and Nothing both send none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaEstoque", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaEstoque() As estoqueED
        ''' <summary>
        ''' Order 1 puts this after all list items; the element name notaFiscalED comes from the
        ''' field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public notaFiscalED As notaFiscalED
    End Class
    ''' <summary>
    ''' No body members: the reply is an empty retornarEstoqueResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retornarEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class retornarEstoqueResponse
    End Class
    ''' <summary>
    ''' Wrapper consultaHierarquicaEstoqueDesc with an estoqueED then a Boolean, the same request
    ''' shape as consultaHierarquicaEstoque.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaEstoqueDesc", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaEstoqueDesc
        ''' <summary>
        ''' Order 0: first element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        ''' <summary>
        ''' Order 1 and a value type, so this Boolean is always sent, False included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
    End Class
    ''' <summary>
    ''' Wrapper consultaHierarquicaEstoqueDescResponse, which returns an estoqueED where
    ''' consultaHierarquicaEstoqueResponse returns estoqueHierarquicoVO.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaEstoqueDescResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaEstoqueDescResponse
        ''' <summary>
        ''' Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper contaEstoqueEntrada taking one estoqueEntradaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoqueEntrada", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEstoqueEntrada
        ''' <summary>
        ''' Sole member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueEntradaED
    End Class
    ''' <summary>
    ''' Wrapper contaEstoqueEntradaResponse returning a Long.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaEstoqueEntradaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaEstoqueEntradaResponse
        ''' <summary>
        ''' 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' No body members, so reativarEstoqueResponse is an empty wrapper carrying nothing back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reativarEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class reativarEstoqueResponse
    End Class
    ''' <summary>
    ''' Wrapper buscaUltimaObs with a single Long argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaUltimaObs", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaUltimaObs
        ''' <summary>
        ''' Value type, always written, 0 included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntVeiculo As Long
    End Class
    ''' <summary>
    ''' Wrapper buscaUltimaObsResponse returning a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaUltimaObsResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaUltimaObsResponse
        ''' <summary>
        ''' Nothing when the reply omits the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
    End Class
    ''' <summary>
    ''' Wrapper consultaHierarquicaEstoque with an estoqueED followed by a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaEstoque
        ''' <summary>
        ''' Order 0: first element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
        ''' <summary>
        ''' Order 1: always written after arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
    End Class
    ''' <summary>
    ''' Wrapper consultaHierarquicaEstoqueResponse returning an estoqueHierarquicoVO.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaEstoqueResponse
        ''' <summary>
        ''' Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueHierarquicoVO
    End Class
    ''' <summary>
    ''' Wrapper listaEstoque taking one estoquePesqED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoque
        ''' <summary>
        ''' Sole unqualified member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoquePesqED
    End Class
    ''' <summary>
    ''' Wrapper ativarEstoque with one estoqueED, the same shape as inativarEstoque.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativarEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativarEstoque
        ''' <summary>
        ''' Sole member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' Wrapper ativarEstoqueResponse returning a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativarEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativarEstoqueResponse
        ''' <summary>
        ''' False when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
End Namespace
