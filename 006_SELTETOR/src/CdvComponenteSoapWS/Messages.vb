Option Strict Off
Option Explicit On

Namespace CdvComponenteSoapWS
    ''' <summary>
    ''' Request body for the listaExcludente operation. Because IsWrapped is true, the single
    ''' componenteED member is written inside a listaExcludente element in the WrapperNamespace URI.
    ''' That element name comes from WrapperName, not from the class name, so renaming the class
    ''' leaves the XML unchanged, while editing the attribute changes what goes on the wire.
    ''' DebuggerStepThrough makes the debugger step over this type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaExcludente", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaExcludente
        ''' <summary>
        ''' Unqualified form writes componenteED as a child element with no namespace, even though
        ''' its wrapper is namespaced. Switching to Qualified would move the child into the
        ''' wrapper's namespace and change the XML the peer receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Request body for alteraExigenciaRT: a list of componenteHierarquicoVO items followed by a
    ''' status string, all inside one alteraExigenciaRT wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExigenciaRT", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraExigenciaRT
        ''' <summary>
        ''' XmlElement on an array flattens it, so each item becomes its own listaComponentes
        ''' element directly under the wrapper, with no enclosing list element. Two items give two
        ''' listaComponentes siblings, and an array that is Nothing or empty writes none, leaving
        ''' only status in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaComponentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaComponentes() As componenteHierarquicoVO
        ''' <summary>
        ''' Order 1 sends status after every listaComponentes element. The Order values, not the
        ''' order of declaration, fix the element sequence in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public status As String
    End Class
    ''' <summary>
    ''' Reply wrapper for alteraExigenciaRT. Its body holds a single Boolean result element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExigenciaRTResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraExigenciaRTResponse
        ''' <summary>
        ''' The brackets escape the VB keyword so the field can be named return. With no element
        ''' name given, the XML element is named return as well.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for alteraRespeitaBloqueio, with the same shape as alteraExigenciaRT: repeated
    ''' listaComponentes items, then status.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraRespeitaBloqueio", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRespeitaBloqueio
        ''' <summary>
        ''' Same flattening rule as alteraExigenciaRT: one listaComponentes element per item, and
        ''' none when the array is Nothing or empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaComponentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaComponentes() As componenteHierarquicoVO
        ''' <summary>
        ''' Order 1 keeps status after all component items, whatever the declaration order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public status As String
    End Class
    ''' <summary>
    ''' Reply wrapper for alteraRespeitaBloqueio, carrying one Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraRespeitaBloqueioResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRespeitaBloqueioResponse
        ''' <summary>
        ''' Written as an unqualified return element inside the alteraRespeitaBloqueioResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for consulta, sending one componenteED inside a consulta wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta
        ''' <summary>
        ''' The same componenteED type is sent here and returned in consultaResponse, so one object
        ''' shape serves both directions.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Reply wrapper for consulta. The result comes back as a full componenteED rather than a flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse
        ''' <summary>
        ''' The escaped return field is written unqualified under the consultaResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteED
    End Class
    ''' <summary>
    ''' Request body for gerarRelatorioComponentesObrigatoriosDesmonte, carrying one componenteED in
    ''' a wrapper of that name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioComponentesObrigatoriosDesmonte", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioComponentesObrigatoriosDesmonte
        ''' <summary>
        ''' Every body member in this namespace uses the unqualified form, so this child element
        ''' also carries no namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Request body for incluiComponenteAdicional: a pecaED followed by a list of tipoVeiculoED
    ''' entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiComponenteAdicional", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiComponenteAdicional
        ''' <summary>
        ''' Order 0 puts pecaED first in the body, ahead of all tipoVeiList items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pecaED As pecaED
        ''' <summary>
        ''' Each tipoVeiculoED is written as a separate tipoVeiList element after pecaED. For
        ''' example, three vehicle types yield three tipoVeiList siblings, while Nothing or an empty
        ''' array yields none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("tipoVeiList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoVeiList() As tipoVeiculoED
    End Class
    ''' <summary>
    ''' Reply wrapper for incluiComponenteAdicional, carrying one Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiComponenteAdicionalResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiComponenteAdicionalResponse
        ''' <summary>
        ''' The Boolean result is exposed through the keyword-escaped return field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for listaHierarquicaDescReduzida: one componenteED in a wrapper of that name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDescReduzida", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDescReduzida
        ''' <summary>
        ''' Written as an unqualified componenteED child of the listaHierarquicaDescReduzida
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Request body for listaReduzida, again a single componenteED inside its own wrapper element.
    ''' Only the wrapper name tells it apart from consulta on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzida", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaReduzida
        ''' <summary>
        ''' The element name comes from the field name, because the XmlElement attribute gives none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Request body for consultaHierarquicaDesc. It has the same one-member shape as consulta and
    ''' differs only in the wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaDesc", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaDesc
        ''' <summary>
        ''' Order 0 on the only member, so it is the sole child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Reply wrapper for consultaHierarquicaDesc, returning a componenteED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaDescResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaDescResponse
        ''' <summary>
        ''' The escaped return field holds the reply's componenteED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteED
    End Class
    ''' <summary>
    ''' Request body for consultaHierarquicaComponenteReduzido, sending one componenteED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaComponenteReduzido", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaComponenteReduzido
        ''' <summary>
        ''' Written as an unqualified componenteED element, like the other request members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Reply wrapper whose result is a componenteHierarquicoVO rather than the componenteED that
    ''' was sent, so request and reply use different types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaComponenteReduzidoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaComponenteReduzidoResponse
        ''' <summary>
        ''' Declared as a single object rather than an array, so only one return element maps into
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoVO
    End Class
    ''' <summary>
    ''' Request body for listaHierarquicaComponentes, with the usual single componenteED member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaComponentes", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaComponentes
        ''' <summary>
        ''' The componenteED is the only body element inside the listaHierarquicaComponentes
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Reply wrapper for listaHierarquicaComponentes, returning one componenteHierarquicoVO.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaComponentesResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaComponentesResponse
        ''' <summary>
        ''' A single componenteHierarquicoVO under the name return, not a repeated list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoVO
    End Class
    ''' <summary>
    ''' Request body for incluiComponente, with the same pecaED-then-tipoVeiList layout as
    ''' incluiComponenteAdicional.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiComponente", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiComponente
        ''' <summary>
        ''' Order 0 writes pecaED before any vehicle-type entries.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pecaED As pecaED
        ''' <summary>
        ''' Repeated tipoVeiList elements, one per array item, and none when the array is Nothing or
        ''' empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("tipoVeiList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoVeiList() As tipoVeiculoED
    End Class
    ''' <summary>
    ''' Request body for listaComponenteCredenciado: a componenteED followed by a buscaMotor flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponenteCredenciado", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponenteCredenciado
        ''' <summary>
        ''' Order 0 places componenteED ahead of buscaMotor in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
        ''' <summary>
        ''' Boolean is a value type that cannot be Nothing, so buscaMotor is always written, as
        ''' false when the caller leaves it unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public buscaMotor As Boolean
    End Class
    ''' <summary>
    ''' Reply wrapper for incluiExcludentes. Unlike the other replies in this namespace, its result
    ''' is an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiExcludentesResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiExcludentesResponse
        ''' <summary>
        ''' Written as an unqualified return element holding a whole number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
    End Class
    ''' <summary>
    ''' Request body for altera: one componenteED in an altera wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera
        ''' <summary>
        ''' The componenteED to submit, written unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Reply wrapper for altera. The service sends back a componenteED, the same type that was
    ''' submitted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse
        ''' <summary>
        ''' The componenteED carried in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteED
    End Class
    ''' <summary>
    ''' Request body for listaHierarquicaSucataVeicular, sending one componenteED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaSucataVeicular", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaSucataVeicular
        ''' <summary>
        ''' The sole body member, written as an unqualified componenteED element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public componenteED As componenteED
    End Class
    ''' <summary>
    ''' Reply wrapper returning one componenteHierarquicoVO for the listaHierarquicaSucataVeicular
    ''' request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaSucataVeicularResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaSucataVeicularResponse
        ''' <summary>
        ''' A single componenteHierarquicoVO under the escaped return name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoVO
    End Class
End Namespace
