Option Strict Off
Option Explicit On

Namespace CdvModeloWS
    ''' <summary>
    ''' With IsWrapped set to true, arg0 is not sent bare: it is written inside a validaModeloAno
    ''' element in the modelo namespace. The wrapper name and namespace are compared literally by
    ''' the other side, so neither string can change on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaModeloAno", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaModeloAnoRequest
        ''' <summary>
        ''' The Unqualified form writes the arg0 element without a namespace, even though the body
        ''' member declares one. Because no element name is given, the field name becomes the
        ''' element name, so renaming the field changes the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As modeloAnoED
    End Class
    ''' <summary>
    ''' The class name ends in 1 but the wire uses only WrapperName. The class can be renamed
    ''' without effect, while the validaModeloAnoResponse string must stay exactly as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaModeloAnoResponse", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaModeloAnoResponse1
        ''' <summary>
        ''' The result comes back in this field as a fresh modeloAnoED. The object the caller placed
        ''' in the request's arg0 is only serialized out and is not filled in from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As modeloAnoED
    End Class
    ''' <summary>
    ''' Two-argument request: arg0 and arg1 sit side by side inside one listaReduzida wrapper
    ''' element rather than one being nested in the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzida", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaReduzidaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As modeloED
        ''' <summary>
        ''' Order 1 puts arg1 after arg0 in the body. The Order values, not the declaration order of
        ''' the fields, fix the element sequence, so swapping them reorders the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzidaResponse", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaReduzidaResponse
        ''' <summary>
        ''' Naming the XmlElement return on an array makes each modeloReduzED a separate return
        ''' element directly under the wrapper, with no enclosing list element. The brackets are
        ''' needed because Return is a Visual Basic keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As modeloReduzED
    End Class
    ''' <summary>
    ''' Same two-member shape as listaReduzidaRequest, but arg0 is a modeloGenericoED, so the reply
    ''' below returns the full modeloGenericoED type rather than a reduced one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaModeloGenerico", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaModeloGenericoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As modeloGenericoED
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaModeloGenericoResponse", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaModeloGenericoResponse
        ''' <summary>
        ''' Each result item repeats as its own return element, so the reply holds as many return
        ''' siblings as there are items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As modeloGenericoED
    End Class
    ''' <summary>
    ''' The wrapper name inlcuiModeloGenerico is matched character for character, so it is kept as
    ''' written here and in the response wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inlcuiModeloGenerico", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inlcuiModeloGenericoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As modeloGenericoED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inlcuiModeloGenericoResponse", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inlcuiModeloGenericoResponse1
        ''' <summary>
        ''' The reply uses the same modeloGenericoED type as the request. The caller must take the
        ''' outcome from this field, because the object sent in arg0 is not updated.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As modeloGenericoED
    End Class
    ''' <summary>
    ''' Single-argument lookup whose request and reply both carry modeloGenericoED. Only the members
    ''' the caller populates in arg0 end up serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaModeloGenerico", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaModeloGenericoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As modeloGenericoED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaModeloGenericoResponse", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaModeloGenericoResponse1
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As modeloGenericoED
    End Class
    ''' <summary>
    ''' Same one-field modeloGenericoED layout as the inlcuiModeloGenerico and
    ''' consultaModeloGenerico requests. Only the wrapper names tell these operations apart on the
    ''' wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraModeloGenerico", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraModeloGenericoRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As modeloGenericoED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraModeloGenericoResponse", WrapperNamespace:="http://modelo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraModeloGenericoResponse1
        ''' <summary>
        ''' As in the other Response1 classes, the single result travels as one element named
        ''' return, which is matched by name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://modelo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As modeloGenericoED
    End Class
End Namespace
