' Defines the SOAP message bodies for a stock web service, each as a wrapped message contract
' holding exactly one array. When a message is sent, the wrapper class becomes an outer element
' named by WrapperName, and its single body member (Order 0) is written inside it by the XML
' serializer. Five classes are responses whose items appear as "return" elements, and
' inativarEstoqueLista is the one outgoing request, whose items appear as "listaEstoqueVO"
' elements. Option Strict Off allows implicit narrowing conversions and late binding across the
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' Because IsWrapped is true, the array is nested inside a listaEstoqueRelatorioResponse
    ''' element rather than appearing as a bare body child; changing WrapperName or WrapperNamespace
    ''' breaks matching with the service's replies. DebuggerStepThrough makes the debugger step over
    ''' these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueRelatorioResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueRelatorioResponse
        
        ''' <summary>
        ''' With XmlElementAttribute on an array, each item is written as its own unqualified
        ''' "return" element directly under the wrapper, with no enclosing array element, so three
        ''' report rows come back as three sibling "return" elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueRelatorioVO()
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the instance before
        ''' filling the field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the array reference is stored, so later changes the caller makes to that array's
        ''' items show up in this message.
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueRelatorioVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other classes here, the wrapper name has no Response suffix, so this is the
    ''' request body sent to the service rather than a reply read from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativarEstoqueLista", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativarEstoqueLista
        
        ''' <summary>
        ''' Items are written as repeated unqualified "listaEstoqueVO" elements, the name the
        ''' service expects for the list it will process.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaEstoqueVO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaEstoqueVO() As estoqueVO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal listaEstoqueVO() As estoqueVO)
            MyBase.New
            Me.listaEstoqueVO = listaEstoqueVO
        End Sub
    End Class
    
    ''' <summary>
    ''' Each response needs its own class even when the payload type matches another, because the
    ''' wrapper element name must match the reply of its own operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioItensEstoqueDesmontarResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioItensEstoqueDesmontarResponse
        
        ''' <summary>
        ''' Holds estoqueVO items, the same item type used by baixarEstoqueResponse and
        ''' listaEstoqueNovoResponse.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="baixarEstoqueResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class baixarEstoqueResponse
        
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
    
    ''' <summary>
    ''' This is the only reply here whose items are estoqueNotaFiscalED rather than estoqueVO or
    ''' estoqueRelatorioVO, so code reading it must expect that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueMovimentacaoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueMovimentacaoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueNotaFiscalED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueNotaFiscalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same shape as baixarEstoqueResponse, and only the wrapper name tells the two replies
    ''' apart when a message is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueNovoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueNovoResponse
        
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
