Option Strict Off
Option Explicit On

Namespace CdvMarcaWS
    ''' <summary>
    ''' Reply body for the favourite-inclusion call. Because IsWrapped is true, the fields sit
    ''' inside one element named by WrapperName in the wrapper namespace, so the class name never
    ''' appears on the wire. DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFavoritoResponse", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiFavoritoResponse
        ''' <summary>
        ''' Holds the single marcaFavoritoED the service sends back. Unqualified form writes the
        ''' child element without a namespace prefix. If the reply carries no return child, this
        ''' field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As marcaFavoritoED
    End Class
    ''' <summary>
    ''' Request for the favourites list. Its two body parts are written in Order sequence: the
    ''' marcaFavoritoED first, then the propriedadesLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFavorito", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class listaFavoritoRequest
        ''' <summary>
        ''' Order 0 puts arg0 first inside the wrapper. Swapping the Order values would reorder the
        ''' elements the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As marcaFavoritoED
        ''' <summary>
        ''' Second body part, written after arg0 because its Order is 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Reply for listaFavorito. Unlike incluiFavoritoResponse, its payload is an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFavoritoResponse", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class listaFavoritoResponse
        ''' <summary>
        ''' XmlElementAttribute on an array, with no XmlArray, writes each item as its own sibling
        ''' "return" element with no enclosing list element. When none arrive, the array may be
        ''' Nothing or empty, so check both before indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaFavoritoED
    End Class
    ''' <summary>
    ''' Request for contaFavorito, carrying only one marcaFavoritoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaFavorito", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class contaFavoritoRequest
        ''' <summary>
        ''' Sole body part, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As marcaFavoritoED
    End Class
    ''' <summary>
    ''' The class name carries a 1 suffix, but WrapperName stays contaFavoritoResponse. The wire
    ''' element therefore keeps that name whatever the class is called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaFavoritoResponse", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class contaFavoritoResponse1
        ''' <summary>
        ''' Long maps to a 64-bit xs:long. The serializer fails on text that is not an integer in
        ''' that range, such as "3.5".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
    End Class
    ''' <summary>
    ''' Request for ativaFavorito. It takes a batch of records rather than a single one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativaFavorito", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class ativaFavoritoRequest
        ''' <summary>
        ''' The explicit name "arg0" writes every item as a repeated arg0 element directly under the
        ''' wrapper. A zero-length or Nothing array sends the wrapper with no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As marcaFavoritoED
    End Class
    ''' <summary>
    ''' Reply to ativaFavorito, returned as an array of marcaFavoritoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativaFavoritoResponse", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class ativaFavoritoResponse
        ''' <summary>
        ''' One "return" element per record, with no wrapper list element around them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaFavoritoED
    End Class
    ''' <summary>
    ''' Request for inativaFavorito, with the same batch shape as ativaFavoritoRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaFavorito", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class inativaFavoritoRequest
        ''' <summary>
        ''' Same repeated arg0 layout as ativaFavoritoRequest.arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As marcaFavoritoED
    End Class
    ''' <summary>
    ''' Reply to inativaFavorito.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaFavoritoResponse", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class inativaFavoritoResponse
        ''' <summary>
        ''' Repeated return elements, one per record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaFavoritoED
    End Class
    ''' <summary>
    ''' Request for listaNaoFavoritos, with the same two-part body as listaFavoritoRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNaoFavoritos", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class listaNaoFavoritosRequest
        ''' <summary>
        ''' First part in body order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As marcaFavoritoED
        ''' <summary>
        ''' Written after arg0 because of Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Reply to listaNaoFavoritos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNaoFavoritosResponse", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class listaNaoFavoritosResponse
        ''' <summary>
        ''' Array of marcaFavoritoED, read from repeated return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaFavoritoED
    End Class
    ''' <summary>
    ''' Request for listaReduzidaNaoFavoritos. Its input matches listaNaoFavoritosRequest, but the
    ''' reply items use a different type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzidaNaoFavoritos", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class listaReduzidaNaoFavoritosRequest
        ''' <summary>
        ''' Order 0 body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As marcaFavoritoED
        ''' <summary>
        ''' Order 1 body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Reply whose items are marcaReduzED rather than marcaFavoritoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzidaNaoFavoritosResponse", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class listaReduzidaNaoFavoritosResponse
        ''' <summary>
        ''' Each return element becomes one marcaReduzED. Child elements in the XML with no matching
        ''' member on that type are skipped by the serializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaReduzED
    End Class
    ''' <summary>
    ''' Request for listaReduzida. Unlike the other list requests here, its first part is a marcaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzida", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class listaReduzidaRequest
        ''' <summary>
        ''' marcaED at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As marcaED
        ''' <summary>
        ''' propriedadesLista part at Order 1, written after arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    ''' <summary>
    ''' Reply to listaReduzida.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzidaResponse", WrapperNamespace:="http://marca.cdv.example/", IsWrapped:=true)>  _
    Public Class listaReduzidaResponse
        ''' <summary>
        ''' Array of marcaReduzED, one per return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://marca.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As marcaReduzED
    End Class
End Namespace
