Option Strict Off
Option Explicit On

Namespace VeiRestricaoSoapWS
    ''' <summary>
    ''' The whole request body is wrapped in one lista element whose only part is arg0, written as
    ''' an unqualified child carrying a restricaoPesqED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.vei.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As restricaoPesqED
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.vei.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        ''' <summary>
        ''' The return array is not wrapped: each restricaoED becomes its own return element inside
        ''' listaResponse. A Nothing array and an empty array both leave listaResponse with no
        ''' children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As restricaoED
    End Class
End Namespace
