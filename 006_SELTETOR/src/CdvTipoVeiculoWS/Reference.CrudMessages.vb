' Defines the request and reply bodies exchanged with the CdvTipoVeiculoWS service, one class for
' each direction of an operation. The request and response class for an operation are tied
' together only by their WrapperName values, such as lista and listaResponse. A caller fills a
' request through its field-setting constructor. WCF then writes the public fields, in ascending
' Order, as unqualified child elements inside the wrapper element, and reads the reply into the
' matching response class, whose [return] field holds the result. The classes hold no state beyond
' their fields and do nothing beyond assigning them in constructors.
Imports System.ServiceModel

Namespace CdvTipoVeiculoWS
    
    ''' <summary>
    ''' Reply body of the consultaSimples operation. Because IsWrapped is true, the body is expected
    ''' inside a consultaSimplesResponse element in the service namespace, so WrapperName and
    ''' WrapperNamespace must match the service's element exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' The brackets escape the VB keyword return, and the element name is taken from the field
        ''' name, so it reads a child element named return. Unqualified Form puts that child in no
        ''' namespace, even though its wrapper element is namespaced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoVeiculoED
        
        ''' <summary>
        ''' This public parameterless constructor lets the serializer create an empty instance and
        ''' then set its fields. Until then, [return] stays at its default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that only assigns the field. If [return] is Nothing, the element
        ''' is left out of the body, because XmlElementAttribute here does not set IsNullable.
        ''' </summary>
        Public Sub New(ByVal [return] As tipoVeiculoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for consulta. Its reply is read into consultaResponse1, the class whose
    ''' WrapperName is consultaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        ''' <summary>
        ''' The only body member, so Order 0 puts it first. A second member would need a higher
        ''' Order to follow it on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoED
        
        ''' <summary>
        ''' Used by the serializer on the receiving side. Calling code normally uses the
        ''' one-argument constructor below.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns arg0 unchanged. A Nothing argument sends a consulta wrapper with no arg0 child.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoVeiculoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consulta. It has the same shape as consultaSimplesResponse1 and differs only in
    ''' its wrapper element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        ''' <summary>
        ''' Holds the single tipoVeiculoED read from the return child. It stays at its default if
        ''' the reply has no such child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoVeiculoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for lista, carrying two arguments. Order 0 and Order 1 write arg0 before arg1 inside
    ''' the lista wrapper, so renumbering them changes the element sequence the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        ''' <summary>
        ''' First element of the lista body, written before arg1 because of Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoED
        
        ''' <summary>
        ''' Second element, because of Order 1. A Nothing arg1 is omitted instead of being sent as
        ''' an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values, so arguments passed positionally land in the
        ''' same sequence they take on the wire.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoVeiculoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for lista. It returns a sequence of tipoVeiculoED rather than a single one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Naming the element return on an array makes each item its own return element directly
        ''' under listaResponse, with no enclosing container element. For example, three results
        ''' arrive as three sibling return elements and fill a three-item array. A Nothing or empty
        ''' array writes no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, not a copy. Later changes to the caller's array
        ''' elements are therefore seen through [return].
        ''' </summary>
        Public Sub New(ByVal [return]() As tipoVeiculoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for conta. It takes the same single tipoVeiculoED argument as consulta but is
    ''' answered with a Long in contaResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaRequest
        
        ''' <summary>
        ''' Sole body member of the conta wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoVeiculoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for conta. Its result is a plain Long instead of a record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse1
        
        ''' <summary>
        ''' Long is a value type, so this field is never Nothing. A new instance holds 0, and a
        ''' reply missing the return element also leaves 0, which cannot be told apart from a real
        ''' zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result directly. The parameterless constructor would leave it at 0.
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraFavorito. Its argument and its result in alteraFavoritoResponse1 are both
    ''' tipoVeiculoFavoritoED, not tipoVeiculoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraFavorito", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraFavoritoRequest
        
        ''' <summary>
        ''' Single argument of alteraFavorito, written unqualified under the alteraFavorito wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoVeiculoFavoritoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for alteraFavorito. It carries back one tipoVeiculoFavoritoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraFavoritoResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraFavoritoResponse1
        
        ''' <summary>
        ''' Left at its default if the reply has no return child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoVeiculoFavoritoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSimplesFavorito. It has the same single-argument shape as
    ''' alteraFavoritoRequest and differs only in its wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesFavorito", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesFavoritoRequest
        
        ''' <summary>
        ''' A Nothing value here sends an empty consultaSimplesFavorito wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoVeiculoFavoritoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaSimplesFavorito, holding one tipoVeiculoFavoritoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesFavoritoResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesFavoritoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoVeiculoFavoritoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for excluiLista. It sends several tipoVeiculoFavoritoED values in one call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        
        ''' <summary>
        ''' The explicit name arg0 on an array turns each item into its own arg0 element. For
        ''' example, two items produce two sibling arg0 elements inside excluiLista. An empty or
        ''' Nothing array sends the wrapper with no arg0 child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference, so items changed after construction but before the
        ''' call is sent are the ones serialized.
        ''' </summary>
        Public Sub New(ByVal arg0() As tipoVeiculoFavoritoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply: with no body members, the response is just the excluiListaResponse wrapper
    ''' element. Completion of the call without a fault is the only outcome it reports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
        
        ''' <summary>
        ''' The only constructor, since there is no field to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for excluiFavorito. It is the single-item counterpart of excluiListaRequest and
    ''' takes one tipoVeiculoFavoritoED instead of an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiFavorito", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiFavoritoRequest
        
        ''' <summary>
        ''' Single argument of excluiFavorito.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoVeiculoFavoritoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for excluiFavorito, like excluiListaResponse1. Callers get no data back, only a
    ''' normal return or a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiFavoritoResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiFavoritoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for incluiFavorito. Note the type change: it sends tipoVeiculoED items and receives
    ''' tipoVeiculoFavoritoED items in incluiFavoritoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFavorito", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiFavoritoRequest
        
        ''' <summary>
        ''' Array written as repeated arg0 elements, one for each item, with nothing written for an
        ''' empty or Nothing array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal arg0() As tipoVeiculoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for incluiFavorito, returning an array of tipoVeiculoFavoritoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFavoritoResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiFavoritoResponse
        
        ''' <summary>
        ''' Each returned item is a separate return element under incluiFavoritoResponse, so the
        ''' array length equals the number of return elements received.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoVeiculoFavoritoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaFavorito. It has the same two-member layout as listaRequest, but arg0 is a
    ''' tipoVeiculoFavoritoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFavorito", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFavoritoRequest
        
        ''' <summary>
        ''' Written first, because of Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoFavoritoED
        
        ''' <summary>
        ''' Written second, because of Order 1. It shares the propriedadesLista type with the other
        ''' list requests in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order sequence of the fields.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoVeiculoFavoritoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaFavorito, returning tipoVeiculoFavoritoED items as repeated return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFavoritoResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFavoritoResponse
        
        ''' <summary>
        ''' A reply with no return elements carries no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoVeiculoFavoritoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for contaFavorito, the Long-returning companion of listaFavorito. It takes the same
    ''' tipoVeiculoFavoritoED argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaFavorito", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaFavoritoRequest
        
        ''' <summary>
        ''' Sole body member of the contaFavorito wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoFavoritoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoVeiculoFavoritoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for contaFavorito.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaFavoritoResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaFavoritoResponse1
        
        ''' <summary>
        ''' Value-type result that defaults to 0. A missing element and a genuine 0 look the same to
        ''' the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaNaoFavoritos. It takes the Favorito argument type with a propriedadesLista,
    ''' but its reply holds tipoVeiculoED items, not tipoVeiculoFavoritoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNaoFavoritos", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaNaoFavoritosRequest
        
        ''' <summary>
        ''' Written first, because of Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoFavoritoED
        
        ''' <summary>
        ''' Written second, because of Order 1. It is omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the wire order of arg0 and arg1.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoVeiculoFavoritoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaNaoFavoritos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNaoFavoritosResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaNaoFavoritosResponse
        
        ''' <summary>
        ''' Unlike listaFavoritoResponse, this returns tipoVeiculoED items, written as sibling
        ''' return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoVeiculoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for inativaTodos. It is the only request here whose argument is a plain String
    ''' rather than a structured type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaTodos", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativaTodosRequest
        
        ''' <summary>
        ''' A Nothing string is omitted, so the service receives an inativaTodos wrapper with no
        ''' arg0 child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the string as passed.
        ''' </summary>
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for inativaTodos. It has no result field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaTodosResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativaTodosResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaTipoVeiculoComponentesAdicionais. It pairs a pecaED with a String and is
    ''' answered with tipoVeiculoED items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentesAdicionais", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTipoVeiculoComponentesAdicionaisRequest
        
        ''' <summary>
        ''' First element, because of Order 0. It is the pecaED argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED
        
        ''' <summary>
        ''' Second element, because of Order 1. Strings that are Nothing are left out of the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor parameters are in the same sequence as Order 0 and Order 1.
        ''' </summary>
        Public Sub New(ByVal arg0 As pecaED, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaTipoVeiculoComponentesAdicionais.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentesAdicionaisResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTipoVeiculoComponentesAdicionaisResponse
        
        ''' <summary>
        ''' Results arrive as repeated return elements with no container element, one for each
        ''' tipoVeiculoED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoVeiculoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaTipoVeiculoComponentesAdicionaisSalvos. It has the same argument layout as
    ''' listaTipoVeiculoComponentesAdicionaisRequest and differs only in its wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentesAdicionaisSalvos", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTipoVeiculoComponentesAdicionaisSalvosRequest
        
        ''' <summary>
        ''' Written first, because of Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED
        
        ''' <summary>
        ''' Written second, because of Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As pecaED, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaTipoVeiculoComponentesAdicionaisSalvos. It has the same array shape as
    ''' listaTipoVeiculoComponentesAdicionaisResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentesAdicionaisSalvosResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTipoVeiculoComponentesAdicionaisSalvosResponse
        
        ''' <summary>
        ''' An empty result list arrives as a wrapper with no return children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoVeiculoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for testaExcluiComponenteAdicional. It sends one tipoVeiculoED and receives a
    ''' Boolean in testaExcluiComponenteAdicionalResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testaExcluiComponenteAdicional", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class testaExcluiComponenteAdicionalRequest
        
        ''' <summary>
        ''' Single argument, written unqualified under the testaExcluiComponenteAdicional wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoVeiculoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for testaExcluiComponenteAdicional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testaExcluiComponenteAdicionalResponse", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class testaExcluiComponenteAdicionalResponse1
        
        ''' <summary>
        ''' Boolean is a value type that defaults to False. A reply without a return element reads
        ''' the same as an explicit False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the flag directly. The parameterless constructor leaves it False.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
