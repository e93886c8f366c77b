' Declares message contracts for a SOAP service client. Each class holds exactly one array, which
' is serialized as the body of a wrapped request or response. The two request classes, ativa and
' inativa, send a pessoaED array under the element name listPessoaED. Each response class receives
' its result array under the element name return. The classes contain no logic, since
' serialization is driven entirely by the attributes, so wrapper names, element names and
' namespaces must match what the service sends and expects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvPessoaSoapWS
    
    ''' <summary>
    ''' IsWrapped set to true makes WCF place the body member inside an element named by
    ''' WrapperName. Here the reply body is therefore a pesquisaCredenciadoResponse element that
    ''' contains the array items.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCredenciadoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaCredenciadoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED()
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance before it
        ''' fills [return] from the reply body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference itself, not a copy. Changing that array's entries
        ''' afterwards therefore changes what this message holds.
        ''' </summary>
        Public Sub New(ByVal [return] As pessoaED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The array field uses XmlElement rather than XmlArray. As a result, each credenciadoPatioVO
    ''' entry is written as its own return element directly inside the listarPatiosResponse wrapper,
    ''' with no enclosing list element. The Unqualified form means those return elements carry no
    ''' namespace prefix.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listarPatiosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listarPatiosResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As credenciadoPatioVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the result array as it stands. With two credenciadoPatioVO entries, for example,
        ''' the serialized body holds two sibling return elements.
        ''' </summary>
        Public Sub New(ByVal [return] As credenciadoPatioVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same shape as pesquisaCredenciadoResponse, a pessoaED array under return. Only the
    ''' wrapper element name distinguishes the two replies on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedoresNaoCredenciadosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFornecedoresNaoCredenciadosResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pessoaED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the same single-member pattern, but its items are objetoLiberacaoED. That element
    ''' type is not shared with any other contract here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaObjetoLiberacaoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaObjetoLiberacaoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objetoLiberacaoED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor assigns the field directly. It performs no null or length check, so
        ''' Nothing is stored as given.
        ''' </summary>
        Public Sub New(ByVal [return] As objetoLiberacaoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' ativa is a request rather than a reply. Its wrapper is the outgoing element named ativa, and
    ''' its sole body member is named listPessoaED instead of return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativa", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativa
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listPessoaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listPessoaED() As pessoaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Pass the prepared pessoaED array here. For example, an array of three entries produces
        ''' three listPessoaED elements inside the ativa wrapper.
        ''' </summary>
        Public Sub New(ByVal listPessoaED() As pessoaED)
            MyBase.New
            Me.listPessoaED = listPessoaED
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to ativa carries a pessoaED array, the same element type the request sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pessoaED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors ativa field for field. Because only the wrapper name differs, the two requests
    ''' serialize to identically shaped bodies under different root elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativa", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativa
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listPessoaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listPessoaED() As pessoaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference given, exactly like the ativa constructor. Any edit to one of these
        ''' two request classes usually needs the same edit in the other.
        ''' </summary>
        Public Sub New(ByVal listPessoaED() As pessoaED)
            MyBase.New
            Me.listPessoaED = listPessoaED
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with inativa the same way ativaResponse pairs with ativa, returning pessoaED entries
    ''' under return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inativaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pessoaED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Is one of three replies carrying pessoaED under return. Keeping WrapperName distinct is what
    ''' separates it from pesquisaCredenciadoResponse and listaFornecedoresNaoCredenciadosResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedoresResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFornecedoresResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 on the single body member fixes its position within the wrapper. Adding another
        ''' member would require an order value that places it relative to return.
        ''' </summary>
        Public Sub New(ByVal [return] As pessoaED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
