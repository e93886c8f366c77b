' Defines the wrapped SOAP response messages for three service operations, each carrying one array
' in a body member named return. WCF reads the MessageContract attributes and wraps the body in an
' element named after the class, in the remote.cdv.teltalix.com namespace. The XmlElement
' attribute keeps the inner return elements unqualified. The classes share no state, and each is
' filled either by setting the field or through the constructor that takes the array.
Option Strict Off
Option Explicit On


Namespace CdvNotaFiscalSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNFPendenteEstrangeiroResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaNFPendenteEstrangeiroResponse
        
        ''' <summary>
        ''' Because XmlElement sits on an array, XmlSerializer writes each item as its own sibling
        ''' return element with no enclosing list element, so three notas appear as three return
        ''' elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalED()
        
        ''' <summary>
        ''' Leaves [return] as Nothing until the field is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference rather than a copy, so later changes to that array's
        ''' items show through this message.
        ''' </summary>
        Public Sub New(ByVal [return] As notaFiscalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaUltimaNotaCredenciadosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaUltimaNotaCredenciadosResponse
        
        ''' <summary>
        ''' Same layout as above: each integracaoNotaFiscalVO item becomes one unqualified return
        ''' element inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As integracaoNotaFiscalVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As integracaoNotaFiscalVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="salvarItemNotaFiscalResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class salvarItemNotaFiscalResponse
        
        ''' <summary>
        ''' Same layout as above: each notaFiscalItemED item is written as its own return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As notaFiscalItemED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As notaFiscalItemED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
