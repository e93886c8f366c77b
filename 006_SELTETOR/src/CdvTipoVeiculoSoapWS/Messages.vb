Option Strict Off
Option Explicit On

Namespace CdvTipoVeiculoSoapWS
    ''' <summary>
    ''' Because IsWrapped is true, the two body members travel inside a single
    ''' listaTipoVeiculoComponentesAdicionaisSalvos element in the wrapper namespace, and their
    ''' Order values put pecaED before codCredenciado. DebuggerStepThrough makes the debugger step
    ''' over this type. EditorBrowsable Advanced keeps it out of ordinary editor member lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentesAdicionaisSalvos", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaTipoVeiculoComponentesAdicionaisSalvos
        ''' <summary>
        ''' Order 0 makes this the first child of the wrapper. Unqualified form means that, when
        ''' XmlSerializer writes the member, the element name carries no namespace even though the
        ''' body member declares one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pecaED As pecaED
        ''' <summary>
        ''' Order 1 places the string after pecaED. When XmlSerializer writes the message, a Nothing
        ''' value produces no element at all rather than an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
    End Class
    ''' <summary>
    ''' Carries one tipoVeiculoFavoritoED under a consultaFavorito wrapper. consultaFavoritoResponse
    ''' below carries a value of the same type back in its return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaFavorito", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaFavorito
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoVeiculoFavoritoED As tipoVeiculoFavoritoED
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaFavoritoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaFavoritoResponse
        ''' <summary>
        ''' The member is bracketed because Return is a VB keyword. The brackets let the field keep
        ''' the plain element name return that the wrapped reply uses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoVeiculoFavoritoED
    End Class
    ''' <summary>
    ''' This has the same single-member body as consultaFavorito and listaFavoritos, so these
    ''' requests differ on the wire only by their wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNaoFavoritos", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaNaoFavoritos
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoVeiculoFavoritoED As tipoVeiculoFavoritoED
    End Class
    ''' <summary>
    ''' The pecaED travels under the name arg0, since the XmlElement attribute gives no name and the
    ''' field name is used. Renaming the field changes the message unless an element name is
    ''' supplied.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentizado", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaTipoVeiculoComponentizado
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED
    End Class
    ''' <summary>
    ''' The body is identical to listaTipoVeiculoComponentizado, so only the wrapper element name
    ''' separates the two requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoNaoComponentizado", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaTipoVeiculoNaoComponentizado
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED
    End Class
    ''' <summary>
    ''' Wraps one tipoVeiculoED. consultaResponse below returns the same type in its return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consulta
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoVeiculoED As tipoVeiculoED
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaResponse
        ''' <summary>
        ''' As in consultaFavoritoResponse, the bracketed name keeps the element name return. A
        ''' reply without that element leaves this field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoVeiculoED
    End Class
    ''' <summary>
    ''' Sends a list of entities and a string, in that order, under one incluiFavoritos wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFavoritos", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiFavoritos
        ''' <summary>
        ''' The explicit name "listaED" on an array writes each item as its own repeated listaED
        ''' element directly inside the wrapper, with no enclosing array element. A Nothing array
        ''' and an empty array both yield zero elements, so the receiver cannot tell them apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaED() As tipoVeiculoED
        ''' <summary>
        ''' Order 1 puts codCredenciado after every listaED item, which makes it the last child of
        ''' the wrapper however long the list is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
    End Class
    ''' <summary>
    ''' Passes one tipoVeiculoED under the generic name arg0. The paired response below carries back
    ''' a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testaExcluiComponenteAdicional", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class testaExcluiComponenteAdicional
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoED
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testaExcluiComponenteAdicionalResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class testaExcluiComponenteAdicionalResponse
        ''' <summary>
        ''' Boolean is a value type and cannot hold Nothing, so this member has no way to signal
        ''' that the reply lacked a value. It simply stays False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Same one-member shape as consultaFavorito and listaNaoFavoritos; only the wrapper name
    ''' listaFavoritos distinguishes it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFavoritos", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaFavoritos
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoVeiculoFavoritoED As tipoVeiculoFavoritoED
    End Class
    ''' <summary>
    ''' Wraps one tipoVeiculoED under the element name lista, with the same body shape as consulta.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class lista
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoVeiculoED As tipoVeiculoED
    End Class
End Namespace
