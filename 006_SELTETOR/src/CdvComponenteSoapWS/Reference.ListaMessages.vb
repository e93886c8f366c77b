' Defines message contracts for a SOAP service proxy, where each class wraps exactly one array as
' the only body member of a wrapped message. The serializer writes a wrapper element named by
' WrapperName and places the array's items inside it as repeated child elements. Four classes
' carry their array under an unqualified "return" element, and incluiExcludentes carries
' componenteExcludenteED items under their own element name. Each class has a parameterless
' constructor, which the serializer needs in order to create the object before filling its field,
' and a second constructor that sets the field directly.
Option Strict On
Option Explicit On


Namespace CdvComponenteSoapWS
    
    ''' <summary>
    ''' With IsWrapped set to true, the body holds one element named by WrapperName in the given
    ''' namespace, and the array sits inside it, so changing WrapperName or WrapperNamespace stops
    ''' these messages from matching what the service sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDescReduzidaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDescReduzidaResponse
        
        ''' <summary>
        ''' XmlElement on an array field makes each item its own "return" element directly under the
        ''' wrapper, with no container element between them. Unqualified means those elements carry
        ''' no namespace. When the message holds no "return" elements, the field can be Nothing, so
        ''' callers should test it before indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteHierarquicoVO())
            MyBase.New
            ' The caller's array is stored by reference, not copied, so later changes to that
            ' array show up in this message.
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzidaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaReduzidaResponse
        
        ''' <summary>
        ''' Same layout as the hierarchical response but with componenteVO items.
        ''' listaComponenteCredenciadoResponse has this identical shape under a different wrapper
        ''' name, so the two are not interchangeable in a message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiComponenteResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiComponenteResponse
        
        ''' <summary>
        ''' The result is an array of componenteED, not a single item, and each entry appears as its
        ''' own "return" element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponenteCredenciadoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponenteCredenciadoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As componenteVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiExcludentes", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiExcludentes
        
        ''' <summary>
        ''' Order 0 makes this the first and only body part, and the element name
        ''' listaComponenteExcludenteED is repeated once for each array item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaComponenteExcludenteED() As componenteExcludenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference as it is, with no checks, so Nothing or an empty array
        ''' is accepted.
        ''' </summary>
        Public Sub New(ByVal listaComponenteExcludenteED() As componenteExcludenteED)
            MyBase.New
            Me.listaComponenteExcludenteED = listaComponenteExcludenteED
        End Sub
    End Class
End Namespace
