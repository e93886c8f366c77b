Option Strict Off
Option Explicit On

Namespace CdvPecaWS
    ''' <summary>
    ''' The body is one wrapper element named lista, not listaRequest, in the service namespace. The
    ''' class name never appears on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://peca.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        ''' <summary>
        ''' Unqualified form writes this child without a namespace, so only the wrapper carries one.
        ''' Order 0 puts it first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://peca.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED
        ''' <summary>
        ''' Order 1 writes this after arg0 inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://peca.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
    End Class
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://peca.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        ''' <summary>
        ''' Each array item becomes its own sibling element named return, with no container element.
        ''' For example, three pecaED items give three return elements inside listaResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://peca.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pecaED
    End Class
End Namespace
