' Defines the data returned by a SOAP operation and the event arguments that deliver it when the
' call runs asynchronously. XmlSerializer fills requisicaoBaixaRetorno from the response's child
' elements, matching each element to the property of the same name.
' consultaUltimoCompletedEventArgs receives the raw result array from code in the same assembly
' and keeps it until Result is read. Result first rethrows any stored error or cancellation, then
' casts the first array item to requisicaoBaixaRetorno.
Namespace SisRequisicaoBaixaSoapWS

    ''' <summary>
    ''' The XmlType attribute ties this class to the service's XML namespace, so the serializer only
    ''' maps elements that belong to that namespace onto it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class requisicaoBaixaRetorno

        Private cepField As String

        Private enderecoField As String

        Private identidadeField As String

        Private municipioField As String

        ''' <summary>
        ''' A Long value can't be Nothing, so on its own this field can't tell an absent element
        ''' from a real zero; the Specified flag below carries that difference.
        ''' </summary>
        Private nroCertidaoField As Long

        ''' <summary>
        ''' XmlSerializer pairs this flag with nroCertidao by the "Specified" naming rule. It sets
        ''' the flag to True only when the element is present in the XML it reads, and it writes the
        ''' element only while the flag is True.
        ''' </summary>
        Private nroCertidaoFieldSpecified As Boolean

        Private nroViaField As Integer

        Private nroViaFieldSpecified As Boolean

        Private orgaoIdentField As String

        Private requerenteField As String

        Private ufField As String

        Private ufOrgIdentField As String

        ''' <summary>
        ''' Unqualified form means the element is written and read without a namespace prefix, for
        ''' example a plain &lt;cep&gt; child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set(ByVal value As String)
                Me.cepField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set(ByVal value As String)
                Me.enderecoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property identidade() As String
            Get
                Return Me.identidadeField
            End Get
            Set(ByVal value As String)
                Me.identidadeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set(ByVal value As String)
                Me.municipioField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroCertidao() As Long
            Get
                Return Me.nroCertidaoField
            End Get
            Set(ByVal value As Long)
                Me.nroCertidaoField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether nroCertidao is
        ''' emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCertidaoSpecified() As Boolean
            Get
                Return Me.nroCertidaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroCertidaoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroVia() As Integer
            Get
                Return Me.nroViaField
            End Get
            Set(ByVal value As Integer)
                Me.nroViaField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: a response with no &lt;nroVia&gt; element leaves nroVia at 0 and this flag at
        ''' False, while &lt;nroVia&gt;0&lt;/nroVia&gt; gives 0 and True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroViaSpecified() As Boolean
            Get
                Return Me.nroViaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroViaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property orgaoIdent() As String
            Get
                Return Me.orgaoIdentField
            End Get
            Set(ByVal value As String)
                Me.orgaoIdentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property requerente() As String
            Get
                Return Me.requerenteField
            End Get
            Set(ByVal value As String)
                Me.requerenteField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set(ByVal value As String)
                Me.ufField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ufOrgIdent() As String
            Get
                Return Me.ufOrgIdentField
            End Get
            Set(ByVal value As String)
                Me.ufOrgIdentField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaUltimoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the results array passed to the constructor. The array itself isn't copied, so a
        ''' later change to it through another reference shows here too.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Because the constructor is Friend, only code in this assembly can build these arguments.
        ''' The error, cancellation and state values go to the base class, which Result checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As requisicaoBaixaRetorno
            Get
                ' The base class throws here when the call failed or was cancelled, so a failed
                ' call never reaches the cast below.
                Me.RaiseExceptionIfNecessary()
                ' Only the first array item is used. An empty array throws an index error, a
                ' Nothing item returns Nothing, and an item of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0), requisicaoBaixaRetorno)
            End Get
        End Property
    End Class
End Namespace
