Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

' The messages, the signature types and the async event types of IntegracaoGidRNImplService that
' the other Reference parts name.
Namespace IntegracaoGidWS
    
    ' Requests: like ConsultaEstoqueParamXML, the signed inf* part, its signature and the Id the signature refers to.
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class PesquisarEstoque
        
        ''' <summary>
        ''' The signed part is written as an element with no namespace, even though the class sits
        ''' in the service namespace. The signature's digest covers this element's content, so any
        ''' change to it after signing breaks verification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property infPesquisarEstoque() As infPesquisarEstoque
        
        ''' <summary>
        ''' The Signature element is written in the XML-DSig namespace and keeps the property name
        ''' as its element name, so a verifier can find it there next to the inf* element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As SignatureType
        
        ''' <summary>
        ''' Id is written as an attribute of the request element and typed as an XML Schema ID. A
        ''' Reference URI of "#" plus this value is what points the signature at the element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
    End Class
    
    ''' <summary>
    ''' PesquisaComponenteParamXML has the same three parts as PesquisarEstoque, and only the type
    ''' of the inf* payload differs. The same signing rules apply to all of these request classes.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class PesquisaComponenteParamXML
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property infPesquisaComponente() As infPesquisaComponente
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As SignatureType
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
    End Class
    
    ''' <summary>
    ''' IncluirReservaEstoqueParamXML is the stock reservation request. Its payload, signature and
    ''' Id follow the request pattern above.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class IncluirReservaEstoqueParamXML
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property infIncluirReservaEstoque() As infIncluirReservaEstoque
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As SignatureType
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
    End Class
    
    ''' <summary>
    ''' GrupoSubgrupoParamXML is the group and subgroup listing request, and follows the same
    ''' signed-payload layout.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class GrupoSubgrupoParamXML
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property infGrupoSubgrupo() As infGrupoSubgrupo
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As SignatureType
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
    End Class
    
    ''' <summary>
    ''' ConfirmarVendaParamXML is the sale confirmation request. It is built from infConfirmaVenda,
    ''' its signature and its Id.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class ConfirmarVendaParamXML
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property infConfirmaVenda() As infConfirmaVenda
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As SignatureType
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
    End Class
    
    ''' <summary>
    ''' CancelarVendaParamXML is the sale cancellation request, built the same way from its
    ''' infCancelarVenda payload.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class CancelarVendaParamXML
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property infCancelarVenda() As infCancelarVenda
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As SignatureType
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
    End Class
    
    ''' <summary>
    ''' CancelarReservaEstoqueParamXML is the reservation cancellation request. Its payload property
    ''' is named infCancelarReserva.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class CancelarReservaEstoqueParamXML
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property infCancelarReserva() As infCancelarReserva
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As SignatureType
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
    End Class
    
    ' Replies: the returning system, the status and the errors, plus what each operation returns.
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class respostaXML
        
        ''' <summary>
        ''' Every reply type below inherits these three members. When XmlSerializer writes a derived
        ''' reply, it puts them before the members the subclass adds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CDV() As cdvRetornoXML
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property STATUS() As statusXML
        
        ''' <summary>
        ''' The array has no wrapper element: each error is a separate ERRO element written directly
        ''' inside the reply. The property name ERROS never appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ERRO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ERROS() As erroXML()
    End Class
    
    ''' <summary>
    ''' The stock query returns one ESTOQUE element, mapped to a single estoqueXML.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class consultaEstoqueRespostaXML
        Inherits respostaXML
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ESTOQUE() As estoqueXML
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class pesquisarEstoqueRespostaXML
        Inherits respostaXML
        
        ''' <summary>
        ''' The stock search maps ESTOQUE to an array, so each matching item is a repeated ESTOQUE
        ''' element with no wrapper. This differs from the single item in
        ''' consultaEstoqueRespostaXML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ESTOQUE() As estoqueXML()
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class pesquisaComponenteRespostaXML
        Inherits respostaXML
        
        ''' <summary>
        ''' Each component found is a repeated COMPONENTE element directly inside the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COMPONENTE() As componenteXML()
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class grupoSubgrupoRespostaXML
        Inherits respostaXML
        
        ''' <summary>
        ''' Each group is a repeated GRUPO element directly inside the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property GRUPO() As grupoXML()
    End Class
    
    ''' <summary>
    ''' This reply adds no members, so the outcome is read only from the inherited CDV, STATUS and
    ''' ERRO elements. Its own type still lets confirmarVendaGIDCompletedEventArgs name a distinct
    ''' result type.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class confirmarVendaRespostaXML
        Inherits respostaXML
    End Class
    
    ''' <summary>
    ''' The reservation reply carries only the inherited status and errors.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class incluirReservaEstoqueRespostaXML
        Inherits respostaXML
    End Class
    
    ''' <summary>
    ''' The reservation cancellation reply carries only the inherited status and errors.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class cancelarReservaEstoqueRespostaXML
        Inherits respostaXML
    End Class
    
    ''' <summary>
    ''' The sale cancellation reply carries only the inherited status and errors.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class cancelarVendaRespostaXML
        Inherits respostaXML
    End Class
    
    ' XML-DSig enveloped signature (http://www.w3.org/2000/09/xmldsig#).
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
    Public Class SignatureType
        
        ''' <summary>
        ''' SignedInfo is the part the signature value is computed over, after the canonicalization
        ''' it names. Its child elements fall in the XML-DSig namespace of this type.
        ''' </summary>
        Public Property SignedInfo() As SignedInfoType
        
        ''' <summary>
        ''' The bytes are written as base64 text. SignatureValue holds the raw signature bytes, not
        ''' the encoded string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property SignatureValue() As Byte()
        
        Public Property KeyInfo() As KeyInfoType
        
        ''' <summary>
        ''' This is the optional Id of the Signature element itself, separate from the Id of the
        ''' signed request element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
    Public Class SignedInfoType
        
        ''' <summary>
        ''' This is the algorithm used to canonicalize SignedInfo before signing. XmlSigner leaves
        ''' SignedXml's own choice here.
        ''' </summary>
        Public Property CanonicalizationMethod() As AlgorithmType
        
        Public Property SignatureMethod() As AlgorithmType
        
        ''' <summary>
        ''' SignedInfoType holds a single ReferenceType, which matches the one reference XmlSigner
        ''' adds.
        ''' </summary>
        Public Property Reference() As ReferenceType
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
    Public Class ReferenceType
        
        ''' <summary>
        ''' The transforms are written inside a Transforms wrapper, with each entry as a Transform
        ''' element. A Nothing entry is skipped rather than written as nil. XmlSigner adds the
        ''' enveloped-signature transform before C14N, and verifiers apply them in that listed
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Transform", IsNullable:=false)>  _
        Public Property Transforms() As AlgorithmType()
        
        ''' <summary>
        ''' DigestMethod names the hash used to produce DigestValue over the transformed element.
        ''' </summary>
        Public Property DigestMethod() As AlgorithmType
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property DigestValue() As Byte()
        
        ''' <summary>
        ''' URI is "#" followed by the signed element's Id. For example, an Id of X1 gives "#X1".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>  _
        Public Property URI() As String
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
    Public Class AlgorithmType
        
        ''' <summary>
        ''' Algorithm is the only content of each algorithm element, written as an attribute holding
        ''' the algorithm's identifier URI.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>  _
        Public Property Algorithm() As String
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
    Public Class KeyInfoType
        
        ''' <summary>
        ''' X509Data carries the signer's certificate, which XmlSigner adds through KeyInfoX509Data.
        ''' Other KeyInfo forms have no property here.
        ''' </summary>
        Public Property X509Data() As X509DataType
    End Class
    
    ' The Completed events of the Async calls: the reply, or the error of that call.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RespostaCompletedEventArgs(Of T)
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' results is the call's output array, and the reply sits in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only this assembly builds these arguments when an async
        ''' call finishes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As T
            Get
                ' Reading Result on a cancelled call throws InvalidOperationException. On a failed
                ' call it throws TargetInvocationException wrapping Error. This happens before
                ' results is touched, so a failed call never reaches the cast.
                Me.RaiseExceptionIfNecessary
                ' The cast from Object to T needs slot 0 to hold the reply type that matches the
                ' subclass, such as consultaEstoqueRespostaXML for
                ' consultarEstoqueGidCompletedEventArgs.
                Return CType(Me.results(0), T)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Each operation has a handler delegate and an event-args class. The subclass only fixes T, so
    ''' Result is returned already typed.
    ''' </summary>
    Public Delegate Sub consultarEstoqueGidCompletedEventHandler(ByVal sender As Object, ByVal e As consultarEstoqueGidCompletedEventArgs)
    
    Public Class consultarEstoqueGidCompletedEventArgs
        Inherits RespostaCompletedEventArgs(Of consultaEstoqueRespostaXML)
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The group and subgroup listing call gets its result typed as grupoSubgrupoRespostaXML.
    ''' </summary>
    Public Delegate Sub listarGrupoSubgrupoGidCompletedEventHandler(ByVal sender As Object, ByVal e As listarGrupoSubgrupoGidCompletedEventArgs)
    
    Public Class listarGrupoSubgrupoGidCompletedEventArgs
        Inherits RespostaCompletedEventArgs(Of grupoSubgrupoRespostaXML)
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The sale confirmation call gets its result typed as confirmarVendaRespostaXML.
    ''' </summary>
    Public Delegate Sub confirmarVendaGIDCompletedEventHandler(ByVal sender As Object, ByVal e As confirmarVendaGIDCompletedEventArgs)
    
    Public Class confirmarVendaGIDCompletedEventArgs
        Inherits RespostaCompletedEventArgs(Of confirmarVendaRespostaXML)
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The reservation call gets its result typed as incluirReservaEstoqueRespostaXML.
    ''' </summary>
    Public Delegate Sub incluirReservaEstoqueGIDCompletedEventHandler(ByVal sender As Object, ByVal e As incluirReservaEstoqueGIDCompletedEventArgs)
    
    Public Class incluirReservaEstoqueGIDCompletedEventArgs
        Inherits RespostaCompletedEventArgs(Of incluirReservaEstoqueRespostaXML)
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The component search call gets its result typed as pesquisaComponenteRespostaXML.
    ''' </summary>
    Public Delegate Sub pesquisaDeComponenteCompletedEventHandler(ByVal sender As Object, ByVal e As pesquisaDeComponenteCompletedEventArgs)
    
    Public Class pesquisaDeComponenteCompletedEventArgs
        Inherits RespostaCompletedEventArgs(Of pesquisaComponenteRespostaXML)
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The stock search call gets its result typed as pesquisarEstoqueRespostaXML.
    ''' </summary>
    Public Delegate Sub pesquisarEstoqueGidCompletedEventHandler(ByVal sender As Object, ByVal e As pesquisarEstoqueGidCompletedEventArgs)
    
    Public Class pesquisarEstoqueGidCompletedEventArgs
        Inherits RespostaCompletedEventArgs(Of pesquisarEstoqueRespostaXML)
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The reservation cancellation call gets its result typed as
    ''' cancelarReservaEstoqueRespostaXML.
    ''' </summary>
    Public Delegate Sub cancelarReservaEstoqueGidCompletedEventHandler(ByVal sender As Object, ByVal e As cancelarReservaEstoqueGidCompletedEventArgs)
    
    Public Class cancelarReservaEstoqueGidCompletedEventArgs
        Inherits RespostaCompletedEventArgs(Of cancelarReservaEstoqueRespostaXML)
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The sale cancellation call gets its result typed as cancelarVendaRespostaXML.
    ''' </summary>
    Public Delegate Sub cancelarVendaGidCompletedEventHandler(ByVal sender As Object, ByVal e As cancelarVendaGidCompletedEventArgs)
    
    Public Class cancelarVendaGidCompletedEventArgs
        Inherits RespostaCompletedEventArgs(Of cancelarVendaRespostaXML)
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
End Namespace
