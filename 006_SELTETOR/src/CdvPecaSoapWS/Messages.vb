Option Strict Off
Option Explicit On

Namespace CdvPecaSoapWS
    ''' <summary>
    ''' Request wrapper for alteraIndicadorReposicao. IsWrapped True puts both body members inside a
    ''' single alteraIndicadorReposicao element in the given namespace. The client's two-argument
    ''' overload fills both fields before the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraIndicadorReposicao", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraIndicadorReposicao
        ''' <summary>
        ''' No wrapper element surrounds the array. Each pecaED goes out as its own listaPecas
        ''' element, in array order. An empty array and a Nothing array both write no listaPecas
        ''' elements, so the two produce the same XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaPecas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaPecas() As pecaED
        ''' <summary>
        ''' Order 1 puts status after every listaPecas element. A Nothing status is left out of the
        ''' wrapper rather than sent as an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public status As String
    End Class
    ''' <summary>
    ''' Reply wrapper for alteraIndicadorReposicao. The client's simple overload reads only its
    ''' single return member and discards the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraIndicadorReposicaoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraIndicadorReposicaoResponse
        ''' <summary>
        ''' The brackets are needed because Return is a Visual Basic keyword, but the element is
        ''' still named return. If the reply lacks that element, the Boolean stays False, so the
        ''' caller cannot tell it from a real False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request wrapper for inclui, with pecaED as its only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class inclui
        ''' <summary>
        ''' The field name becomes the child element name, so renaming it changes the XML. That is
        ''' why inclui sends pecaED while listaOriginarias and lista send arg0 for the same type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pecaED As pecaED
    End Class
    ''' <summary>
    ''' Reply wrapper for inclui.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiResponse
        ''' <summary>
        ''' This is a new object deserialized from the reply, separate from the pecaED in the
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pecaED
    End Class
    ''' <summary>
    ''' listaOriginarias and lista carry the same body, one arg0 of type pecaED. Only the wrapper
    ''' name tells the two operations apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaOriginarias", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaOriginarias
        ''' <summary>
        ''' This must keep the element name arg0 to match what the operation expects. The client
        ''' copies its argument here unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED
    End Class
    ''' <summary>
    ''' Request wrapper for consulta. It has the same single-pecaED shape as inclui and altera and
    ''' differs only in WrapperName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consulta
        ''' <summary>
        ''' The element name pecaED comes from this field, as in inclui and altera.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pecaED As pecaED
    End Class
    ''' <summary>
    ''' Reply wrapper for consulta.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaResponse
        ''' <summary>
        ''' This stays Nothing when the reply has no return element. The client overload passes that
        ''' Nothing straight to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pecaED
    End Class
    ''' <summary>
    ''' Request wrapper for lista, identical in shape to listaOriginarias.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class lista
        ''' <summary>
        ''' The element is named arg0 here too. Renaming the field would break the match with the
        ''' operation's expected element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED
    End Class
    ''' <summary>
    ''' Request wrapper for altera. The pecaED it carries is serialized with whatever Specified
    ''' flags the caller's instance holds.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class altera
        ''' <summary>
        ''' Element pecaED, Order 0, the only member of the altera body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pecaED As pecaED
    End Class
    ''' <summary>
    ''' Reply wrapper for altera.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraResponse
        ''' <summary>
        ''' A fresh pecaED built from the reply. Reading changes from this object, not from the
        ''' instance sent, shows what the reply carried.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pecaED
    End Class
End Namespace
