Option Strict Off
Option Explicit On

Namespace CdvGrupoWS
    ''' <summary>
    ''' Reply classes here hold arrays. XmlElement("return") on an array writes each item as its own
    ''' return element with no outer list element. A reply with three items thus has three sibling
    ''' return elements directly inside listaComponentesDisponiveisReduzidaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesDisponiveisReduzidaResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponentesDisponiveisReduzidaResponse
        ''' <summary>
        ''' Order 0 and Unqualified make each return element a direct child of the wrapper, written
        ''' with no prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As grupoComponenteReduzED
    End Class
    ''' <summary>
    ''' The class name ends in Request but WrapperName does not, so the element sent is
    ''' listaComponentesGrupo. The wrapper name, not the class name, decides what appears on the
    ''' wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesGrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponentesGrupoRequest
        ''' <summary>
        ''' The single argument is written unqualified as an element named arg0 holding a
        ''' grupoPesqED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoPesqED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesGrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponentesGrupoResponse
        ''' <summary>
        ''' Items come back as componenteED, a different type from the grupoComponenteReduzED arrays
        ''' of the other two list replies in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaGrupoSubgrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaGrupoSubgrupoRequest
        ''' <summary>
        ''' arg0 at Order 0 and arg1 at Order 1 are written in that sequence. Swapping the Order
        ''' values would send propriedadesLista first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoED
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaGrupoSubgrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaGrupoSubgrupoResponse
        ''' <summary>
        ''' The reply is an array of grupoED, the same type the request's arg0 uses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As grupoED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaNroSequencialGrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaNroSequencialGrupoRequest
        ''' <summary>
        ''' This request carries an estoqueED, not a group type, as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As estoqueED
    End Class
    ''' <summary>
    ''' The class name ends in 1 while WrapperName is buscaNroSequencialGrupoResponse, so the
    ''' element on the wire has no suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaNroSequencialGrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaNroSequencialGrupoResponse1
        ''' <summary>
        ''' A Long reply: when no return element arrives the field keeps 0, so 0 cannot be told
        ''' apart from a missing value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' Takes the same grupoPesqED argument as listaComponentesGrupoRequest; only the wrapper name
    ''' differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesGrupoReduzida", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponentesGrupoReduzidaRequest
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoPesqED
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesGrupoReduzidaResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponentesGrupoReduzidaResponse
        ''' <summary>
        ''' Same flat layout of repeated return elements as the first reply in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As grupoComponenteReduzED
    End Class
End Namespace
