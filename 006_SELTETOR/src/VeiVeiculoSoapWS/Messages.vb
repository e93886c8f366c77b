Option Strict Off
Option Explicit On

Namespace VeiVeiculoSoapWS
    ''' <summary>
    ''' Each message contract here wraps its body in an element named after the contract. Order 0
    ''' places the single part first, and EditorBrowsable Advanced hides these classes from default
    ''' IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaVeiculo", WrapperNamespace:="http://remote.vei.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaVeiculo
        ''' <summary>
        ''' The field has the same name as its type veiculoPedido, so the child element is also
        ''' named veiculoPedido, unlike the arg0 parts of pesquisaCaracteristicas and listaVeiculo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public veiculoPedido As veiculoPedido
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaVeiculoResponse", WrapperNamespace:="http://remote.vei.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaVeiculoResponse
        ''' <summary>
        ''' The reply maps to a single veiculoResposta inside one return element, not an array as in
        ''' listaResponse of VeiRestricaoSoapWS.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoResposta
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCaracteristicas", WrapperNamespace:="http://remote.vei.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaCaracteristicas
        ''' <summary>
        ''' The XML element name comes from the field name, so renaming arg0 here or in listaVeiculo
        ''' changes the message layout the service sees.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoCaracteristicaPedido
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaVeiculo", WrapperNamespace:="http://remote.vei.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaVeiculo
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoListaPedido
    End Class
End Namespace
