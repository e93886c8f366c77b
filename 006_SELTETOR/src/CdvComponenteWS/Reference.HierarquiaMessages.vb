' Defines the message objects exchanged with a remote service through System.ServiceModel, one
' class per request or reply. Each request wraps a componenteED as a child element named arg0, and
' listaReduzidaRequest also carries a propriedadesLista as arg1. Each reply wraps its result as a
' child named return, holding either one object or an array of componenteED,
' componenteHierarquicoReduzED or componenteReduzED. A caller fills a request, WCF writes it
' inside the wrapper element named by MessageContractAttribute, and the reply is read back into
' the matching response class. The classes share no state and have only public fields, so the
' attributes alone fix the XML shape.
Namespace CdvComponenteWS
    
    ''' <summary>
    ''' WrapperName sets the wire element to consultaHierarquicaDescResponse, so the trailing 1 in
    ''' the class name never reaches the XML; changing WrapperName or WrapperNamespace changes which
    ''' element the reply is read from. IsWrapped True nests every body member inside that single
    ''' wrapper element instead of sending them as separate body parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaDescResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaDescResponse1
        
        ''' <summary>
        ''' The brackets escape the VB keyword Return, and the child element takes the field's name,
        ''' return. Order 0 makes it the first body member. Unqualified Form writes the child with
        ''' no namespace even though the wrapper is namespaced, so a return element that carries the
        ''' service namespace would not bind to this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteED
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to create the object before it
        ''' fills [return] from the incoming XML, so removing it stops this reply from being read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given reference unchanged for building a reply in code. Passing Nothing
        ''' leaves [return] Nothing, and XmlElement's default IsNullable of False then omits the
        ''' return element entirely rather than writing an xsi:nil one.
        ''' </summary>
        Public Sub New(ByVal [return] As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same single-object reply shape as consultaHierarquicaDescResponse1, but under its
    ''' own wrapper name. Only the WrapperName tells the two apart on the wire, so that string, not
    ''' the class name, is what must match the reply's outer element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaMotorChassiResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaMotorChassiResponse1
        
        ''' <summary>
        ''' Holds exactly one componenteED, not a list, so a reply repeating the return element
        ''' would not fit this field's single-value shape.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the object reference itself, so later changes to that componenteED through the
        ''' caller's variable show up in this message.
        ''' </summary>
        Public Sub New(ByVal [return] As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' On the request side, the wrapper carries the operation name with no Response suffix, while
    ''' the class name adds Request in code only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaMotorChassiReduzido", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaMotorChassiReduzidoRequest
        
        ''' <summary>
        ''' The argument is written as an unqualified arg0 child of the wrapper. The element name
        ''' comes from the field name, so renaming this field changes the XML sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build the request in one step. A Nothing argument leaves arg0 out of the
        ''' XML.
        ''' </summary>
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply to listaHierarquicaMotorChassiReduzido returns a single
    ''' componenteHierarquicoReduzED rather than a componenteED, so code reading it must use that
    ''' type's members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaMotorChassiReduzidoResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaMotorChassiReduzidoResponse1
        
        ''' <summary>
        ''' Like the other single-value replies, the return child is unqualified at Order 0. An
        ''' absent element leaves this field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request takes the same single arg0 as the other requests. Only its wrapper element
    ''' differs, and that element selects the reply shape in
    ''' listaHierarquicaDemaisConjuntosResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDemaisConjuntos", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDemaisConjuntosRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The first reply here that carries a list. The class name has no trailing 1 because it
    ''' already matches its WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDemaisConjuntosResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDemaisConjuntosResponse
        
        ''' <summary>
        ''' For an array, XmlElementAttribute with the explicit name "return" makes XmlSerializer
        ''' write each item as its own sibling return element directly under the wrapper, with no
        ''' enclosing array element. For example, a two-item array becomes two consecutive return
        ''' elements in array order. A Nothing or empty array writes none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is assigned by reference, not copied, so the caller and this message share it.
        ''' Later writes to its slots change what gets serialized.
        ''' </summary>
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This reduced variant sends the same arg0 shape as listaHierarquicaDemaisConjuntosRequest;
    ''' only the wrapper name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDemaisConjuntosReduzido", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDemaisConjuntosReduzidoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with the reduced request above and returns many componenteHierarquicoReduzED items
    ''' instead of componenteED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDemaisConjuntosReduzidoResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDemaisConjuntosReduzidoResponse
        
        ''' <summary>
        ''' Each array item becomes one unqualified return element. Item order in the XML follows
        ''' array index order, and on read the items are taken in document order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has the same single-argument shape, arg0 at Order 0, as the hierarchy requests
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDemaisComponentes", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDemaisComponentesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Repeated return elements, each holding a componenteED, are gathered into this array in the
    ''' order they appear.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDemaisComponentesResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDemaisComponentesResponse
        
        ''' <summary>
        ''' Uses the same unwrapped-array mapping as listaHierarquicaDemaisConjuntosResponse. A
        ''' reply with no return elements has no items for this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This reduced counterpart of listaDemaisComponentesRequest also has a single componenteED
    ''' argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDemaisComponentesReduzido", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDemaisComponentesReduzidoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDemaisComponentesReduzidoResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDemaisComponentesReduzidoResponse
        
        ''' <summary>
        ''' Item type componenteHierarquicoReduzED matches the other reduced list replies, so the
        ''' same reading code can handle any of them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a componenteED list in the repeated-return-element form. Its wrapper is
    ''' listaExcludenteResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaExcludenteResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaExcludenteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one componenteED as arg0 inside the consultaHierarquicaComponente wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaComponente", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaComponenteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This reduced query takes the same componenteED argument. Its reply is
    ''' consultaHierarquicaComponenteReduzidoResponse1, which holds a single reduced object, not an
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaComponenteReduzido", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaComponenteReduzidoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The trailing 1 again exists only in code, and the element read is
    ''' consultaHierarquicaComponenteReduzidoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaComponenteReduzidoResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaComponenteReduzidoResponse1
        
        ''' <summary>
        ''' Holds one componenteHierarquicoReduzED. It stays Nothing when the reply has no return
        ''' child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Another single-argument request. arg0 is the only body member, at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPrincipais", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPrincipaisRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a componenteED array and carries no Response1 suffix, because the class name already
    ''' equals its WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPrincipaisResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPrincipaisResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same arg0 request shape. The wrapper name consultaItensHierarquia picks the operation on the
    ''' wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaItensHierarquia", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaItensHierarquiaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns its componenteED items as repeated return elements directly under the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaItensHierarquiaResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaItensHierarquiaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the consultaFilhosResponse reply as an array of componenteED, written with the
    ''' unwrapped repeated-element mapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaFilhosResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaFilhosResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request here with two body members, so the order of its fields on the wire matters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzida", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaReduzidaRequest
        
        ''' <summary>
        ''' Order 0 places arg0 before arg1 inside the wrapper. Swapping the Order values reverses
        ''' the element sequence, and a receiver expecting arg0 first would then see a different
        ''' order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        ''' <summary>
        ''' Order 1 places this propriedadesLista second, also as an unqualified child named after
        ''' the field. Nothing omits it while arg0 is still written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both members in one call. Each argument is stored by reference independently, and
        ''' either may be Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As componenteED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply to listaReduzidaRequest is the only one here whose items are componenteReduzED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzidaResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaReduzidaResponse
        
        ''' <summary>
        ''' Items are read as componenteReduzED, a different type from componenteHierarquicoReduzED,
        ''' so the two cannot be swapped without changing the field type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This single-argument request uses the listaHierarquicaChassiOrdem wrapper. It pairs with the
    ''' single-object reply listaHierarquicaChassiOrdemResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaChassiOrdem", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaChassiOrdemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaChassiOrdemResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaChassiOrdemResponse1
        
        ''' <summary>
        ''' Holds one componenteHierarquicoReduzED, not an array, unlike the Ordem replies for
        ''' conjuntos and componentes further on.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same request shape as listaHierarquicaChassiOrdemRequest under the
    ''' listaHierarquicaMotorOrdem wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaMotorOrdem", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaMotorOrdemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaMotorOrdemResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaMotorOrdemResponse1
        
        ''' <summary>
        ''' Holds a single reduced object. The 1 suffix separates the class name from its wire name
        ''' listaHierarquicaMotorOrdemResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends arg0 inside the listaHierarquicaDemaisConjuntosOrdem wrapper. Its reply, unlike the
    ''' chassi and motor Ordem replies, is a list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDemaisConjuntosOrdem", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDemaisConjuntosOrdemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDemaisConjuntosOrdemResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDemaisConjuntosOrdemResponse
        
        ''' <summary>
        ''' Holds the componenteHierarquicoReduzED items as repeated return elements, with one
        ''' element per array slot.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Another arg0-only request, under the listaDemaisComponentesOrdem wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDemaisComponentesOrdem", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDemaisComponentesOrdemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDemaisComponentesOrdemResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDemaisComponentesOrdemResponse
        
        ''' <summary>
        ''' Holds the list form of componenteHierarquicoReduzED. With no return elements in the
        ''' reply, the field holds no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteHierarquicoReduzED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As componenteHierarquicoReduzED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries one componenteED under the
    ''' gerarRelatorioComponentesObrigatoriosDesmonte wrapper, in the same unqualified arg0 form as
    ''' the other requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioComponentesObrigatoriosDesmonte", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioComponentesObrigatoriosDesmonteRequest
        
        ''' <summary>
        ''' The single body member at Order 0. Like every arg0 here, it is written without the
        ''' service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills arg0 in one call for sending. The reference is kept as passed, so edits to that
        ''' componenteED before the send are included.
        ''' </summary>
        Public Sub New(ByVal arg0 As componenteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
