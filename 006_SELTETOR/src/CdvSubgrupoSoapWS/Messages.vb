Option Strict Off
Option Explicit On

Namespace CdvSubgrupoSoapWS
    ''' <summary>
    ''' Each class here is a wrapped message contract. IsWrapped puts the body members inside one
    ''' element named by WrapperName in WrapperNamespace. Each class whose name ends in Response
    ''' describes the reply to the request class with the same stem. The excluiSubgrupo request
    ''' carries one subgrupoED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiSubgrupo", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class excluiSubgrupo
        ''' <summary>
        ''' Order 0 makes this the first element inside the wrapper. The Unqualified form writes it
        ''' without a namespace. No explicit element name is given, so renaming this field also
        ''' renames the element on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public subgrupoED As subgrupoED
    End Class
    ''' <summary>
    ''' This reply has no body members, so it is only the empty wrapper element and gives the caller
    ''' no data back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiSubgrupoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class excluiSubgrupoResponse
    End Class
    ''' <summary>
    ''' Same shape as the deletion request: the request data travels as a single subgrupoED under
    ''' the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSubgrupo", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaSubgrupo
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public subgrupoED As subgrupoED
    End Class
    ''' <summary>
    ''' The reply holds one subgrupoED in a member named return. The brackets escape the Visual
    ''' Basic keyword, so the element is still named return on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSubgrupoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaSubgrupoResponse
        ''' <summary>
        ''' Like the request member, this element is unqualified and first in Order, so the reply
        ''' body is just the wrapper plus one return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As subgrupoED
    End Class
    ''' <summary>
    ''' Request and reply both carry a subgrupoED. The reply hands back an object of the same type
    ''' rather than a status value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiSubgrupo", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiSubgrupo
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public subgrupoED As subgrupoED
    End Class
    ''' <summary>
    ''' The reply wrapper name is the request wrapper name with Response appended. Both names are
    ''' matched literally against the XML, so they must stay in step with the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiSubgrupoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiSubgrupoResponse
        ''' <summary>
        ''' Renaming this member to anything other than return would change the element name the
        ''' receiving side expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As subgrupoED
    End Class
    ''' <summary>
    ''' listaSubgrupo takes the same single subgrupoED request body, at the same position, as the
    ''' other operations in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaSubgrupo", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaSubgrupo
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public subgrupoED As subgrupoED
    End Class
    ''' <summary>
    ''' The alteraSubgrupo request is built like the inclusion request. Only the wrapper name tells
    ''' the two operations apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSubgrupo", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraSubgrupo
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public subgrupoED As subgrupoED
    End Class
    ''' <summary>
    ''' As with the other replies, the result comes back as a subgrupoED inside an element named
    ''' return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSubgrupoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraSubgrupoResponse
        ''' <summary>
        ''' All four replies that carry data use this same member name and type. Client code can
        ''' therefore read the result the same way for each operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As subgrupoED
    End Class
End Namespace
