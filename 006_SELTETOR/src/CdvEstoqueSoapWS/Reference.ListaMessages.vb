' Message contracts for SOAP calls to a stock service, used by a WCF client to build and read
' message bodies. Four response classes carry an array of results back in a "return" element. One
' request class, reativarEstoque, sends an array of estoqueVO out. Every class has IsWrapped set,
' so its single body member, at Order 0, is nested inside a wrapper element named by WrapperName.
' The parameterless constructors let the serializer create instances before filling the field.
Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members. EditorBrowsable Advanced
    ''' hides the class from default IntelliSense lists, so callers normally reach it only through
    ''' the client proxy.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Unqualified makes the "return" child carry no namespace, even though the wrapper and
        ''' member namespace are set. Under XmlSerializer, an XmlElement on an array emits each item
        ''' as its own repeated "return" element, with no container element around them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as is, so later changes to that array are seen
        ''' through this message.
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueNotaFiscalResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueNotaFiscalResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same shape as listaResponse, and same estoqueED element type, but it is matched to a
        ''' different operation by its wrapper name.
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPadraoEstoqueEntradaReduzidaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPadraoEstoqueEntradaReduzidaResponse
        
        ''' <summary>
        ''' Unlike the two responses above, the items here are estoqueEntradaVO, not estoqueED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueEntradaVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueEntradaVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request contract here: the wrapper is the operation name itself, with no "Response"
    ''' suffix, and the body is sent rather than received.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reativarEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class reativarEstoque
        
        ''' <summary>
        ''' Each estoqueVO in the array becomes a separate unqualified "listaEstoque" element inside
        ''' the reativarEstoque wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaEstoque", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaEstoque() As estoqueVO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal listaEstoque() As estoqueVO)
            MyBase.New
            Me.listaEstoque = listaEstoque
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueResponse
        
        ''' <summary>
        ''' Uses estoqueVO, the same item type that reativarEstoque sends, so results read here can
        ''' be passed back in that request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
