' Defines the SOAP message shapes for three web service operations: cancelaVendaGid,
' salvarNotaSaidaSimplificadaBaixa and excluiNotaCompra. Each request class is a wrapped WCF
' message contract. Its public fields become child elements of a wrapper element named after the
' operation, in the service namespace. The matching response classes unwrap the reply. Two of them
' declare no body members, so only an empty wrapper comes back, while the
' salvarNotaSaidaSimplificadaBaixa reply carries one notaFiscalED. The parameterless constructors
' let the serializer build empty instances before assigning fields, and the argument constructors
' fill a message in one step.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CdvNotaFiscalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaVendaGid", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaVendaGidRequest
        
        ''' <summary>
        ''' Unqualified form writes arg0 without the service namespace, so only the cancelaVendaGid
        ''' wrapper element carries it; the child element name must match what the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As notaFiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaVendaGidResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaVendaGidResponse1
        
        ''' <summary>
        ''' With no body members, the reply is read as the empty cancelaVendaGidResponse wrapper and
        ''' carries no data back to the caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarNotaSaidaSimplificadaBaixa", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class salvarNotaSaidaSimplificadaBaixaRequest
        
        ''' <summary>
        ''' The XmlElement attribute named "arg0" on an array flattens it: each estoqueED is written
        ''' as its own sibling arg0 element, with no enclosing array element. A two-item array
        ''' yields two arg0 elements, and a null or empty array yields none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        
        ''' <summary>
        ''' The Order values fix the element sequence inside the wrapper: all arg0 items first, then
        ''' arg1, then arg2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://notafiscal.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://notafiscal.cdv.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As notaFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the array reference as given, so later changes to the caller's array show up in
        ''' this request until it is sent.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueED, ByVal arg1 As Boolean, ByVal arg2 As notaFiscalED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarNotaSaidaSimplificadaBaixaResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class salvarNotaSaidaSimplificadaBaixaResponse1
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword return, so this field maps to an element
        ''' named return inside the salvarNotaSaidaSimplificadaBaixaResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As notaFiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiNotaCompra", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class excluiNotaCompraRequest
        
        ''' <summary>
        ''' Same single-argument shape as cancelaVendaGidRequest; only the excluiNotaCompra wrapper
        ''' name distinguishes this operation on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://notafiscal.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notaFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As notaFiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiNotaCompraResponse", WrapperNamespace:="http://notafiscal.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class excluiNotaCompraResponse1
        
        ''' <summary>
        ''' Like cancelaVendaGidResponse1, this class declares no body members, so a successful
        ''' reply yields an instance with nothing to read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
