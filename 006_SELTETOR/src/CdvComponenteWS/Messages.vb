Option Strict Off
Option Explicit On

Namespace CdvComponenteWS
    ''' <summary>
    ''' Message whose body is wrapped in a consultaHierarquicaDesc element in the componente
    ''' namespace; with IsWrapped true, arg0 travels as a child of that wrapper and not as the body
    ''' root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaHierarquicaDesc", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaHierarquicaDescRequest
        ''' <summary>
        ''' The element name comes from the field name, so renaming arg0 changes the XML;
        ''' Unqualified keeps the child out of the wrapper's namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As componenteED
    End Class
    ''' <summary>
    ''' Only WrapperName reaches the wire, so the trailing 1 in the class name never appears in the
    ''' XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaComponentesResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaComponentesResponse1
        ''' <summary>
        ''' Brackets let the keyword serve as a field name; the element is plain return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteHierarquicoReduzED
    End Class
End Namespace
