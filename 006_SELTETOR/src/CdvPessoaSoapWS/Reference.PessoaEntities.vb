' Defines the XML shapes used to exchange person records with a remote SOAP service. pessoaED
' carries one record as flat string, Long and Date values, and three response classes each wrap an
' array of records under repeated return elements. Every pessoaED setter stores the new value and
' then calls RaisePropertyChanged, inherited from appED, with the property's name. Each Long and
' Date member is paired with a Specified flag, so code that builds an outgoing record must set
' both the value and its flag for the value to be sent. Option Strict Off allows implicit
' narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic

Namespace CdvPessoaSoapWS
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the record, and DebuggerStepThrough makes the
    ''' debugger step over these accessors. XmlType places the complex type in the service's
    ''' namespace, while every child element below is declared Unqualified, so child element names
    ''' carry no namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pessoaED
        Inherits appED
        
        ''' <summary>
        ''' String fields start as Nothing, and XmlSerializer writes no element for a string member
        ''' that is Nothing, so an unset text member does not appear in the outgoing message.
        ''' </summary>
        Private codAtividadeGepField As String
        
        Private codCredenciadoField As String
        
        Private codCredenciadoCadastroField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so this field holds 0 until it is set; whether that 0 or any
        ''' other value is written depends on codMunicipioFieldSpecified, not on the value itself.
        ''' </summary>
        Private codMunicipioField As Long
        
        ''' <summary>
        ''' Backing flag for codMunicipioSpecified. It starts False, which makes XmlSerializer skip
        ''' the codMunicipio element on output even when the code is non-zero. It becomes True when
        ''' a parsed message contains that element.
        ''' </summary>
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the Date type's default until it is assigned. As with the Long members, its paired
        ''' Specified flag, not the date value, decides whether the element is written.
        ''' </summary>
        Private dthExigeCertidaoField As Date
        
        ''' <summary>
        ''' Follows the same XmlSerializer rule as codMunicipioFieldSpecified: False keeps
        ''' dthExigeCertidao out of the output, and reading a message that includes the element sets
        ''' it True.
        ''' </summary>
        Private dthExigeCertidaoFieldSpecified As Boolean
        
        Private dthExigePlacaField As Date
        
        ''' <summary>
        ''' Controls output of dthExigePlaca. Leaving it False while assigning a date still sends
        ''' the record without that date.
        ''' </summary>
        Private dthExigePlacaFieldSpecified As Boolean
        
        Private dthIntegracaoField As Date
        
        ''' <summary>
        ''' Controls output of dthIntegracao and reports whether a received record carried one. This
        ''' lets a reader tell a missing date apart from a date that happens to equal the default.
        ''' </summary>
        Private dthIntegracaoFieldSpecified As Boolean
        
        Private dthLimiteLegadoField As Date
        
        ''' <summary>
        ''' Controls output of dthLimiteLegado under the same Specified convention as the other date
        ''' members.
        ''' </summary>
        Private dthLimiteLegadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Indicator members are strings rather than Booleans, so whatever text the service sends
        ''' is kept without conversion. Nothing in this class checks their values.
        ''' </summary>
        Private indBloqueadoPortalField As String
        
        Private indClienteField As String
        
        Private indCredenciadoField As String
        
        Private indExigeRTField As String
        
        Private indFornecedorField As String
        
        Private indNegociadorField As String
        
        Private nomeBairroField As String
        
        Private nomeFantasiaField As String
        
        Private nomeLogradouroField As String
        
        Private nomePessoaField As String
        
        Private nroCelularField As String
        
        Private nroCepField As String
        
        ''' <summary>
        ''' Kept as plain text with no formatting or validation, so leading zeros and punctuation
        ''' survive exactly as supplied.
        ''' </summary>
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' Like codMunicipioField, this Long defaults to 0, and whether it is written depends on
        ''' nroIntPessoaFieldSpecified.
        ''' </summary>
        Private nroIntPessoaField As Long
        
        ''' <summary>
        ''' Backing flag for nroIntPessoaSpecified. While it is False the nroIntPessoa element is
        ''' omitted, which also keeps a 0 from being sent as if it were a real number.
        ''' </summary>
        Private nroIntPessoaFieldSpecified As Boolean
        
        Private nroNumeroField As String
        
        Private nroRgField As String
        
        Private nroTelefoneField As String
        
        Private tpIntegradoField As String
        
        Private tpPessoaField As String
        
        Private tpSituacaoField As String
        
        Private txtComplementoField As String
        
        Private txtEmailField As String
        
        Private txtUfField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codAtividadeGep() As String
            Get
                ' The attribute above gives this element Order 0. XmlSerializer writes the
                ' record's elements in ascending Order, 0 through 31 in this class, so a new
                ' element needs its own Order number that fits the expected sequence.
                Return Me.codAtividadeGepField
            End Get
            Set
                ' The field is assigned before the notification call, so a handler that reads
                ' codAtividadeGep sees the new value.
                Me.codAtividadeGepField = value
                ' No equality check is made, so the notification fires on every assignment,
                ' including one that repeats the current value and each one XmlSerializer makes
                ' while parsing a message.
                Me.RaisePropertyChanged("codAtividadeGep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCredenciadoCadastro() As String
            Get
                Return Me.codCredenciadoCadastroField
            End Get
            Set
                Me.codCredenciadoCadastroField = value
                ' The name passed here must match the property name exactly, because listeners
                ' identify the changed member by this string.
                Me.RaisePropertyChanged("codCredenciadoCadastro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunicipio() As Long
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                ' Assigning codMunicipio leaves codMunicipioSpecified untouched. Code that builds
                ' an outgoing record must also set that flag to True, or the municipality code is
                ' dropped from the message.
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                ' XmlSerializer reads this getter when writing the record to decide whether
                ' codMunicipio is emitted. XmlIgnore on the property keeps the flag itself out of
                ' the XML.
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                ' Changes to the flag raise their own notification under the Specified name,
                ' separate from the one raised for the value.
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthExigeCertidao() As Date
            Get
                Return Me.dthExigeCertidaoField
            End Get
            Set
                ' Setting the date does not mark it as present, so dthExigeCertidaoSpecified must
                ' be set separately for the date to reach the service.
                Me.dthExigeCertidaoField = value
                Me.RaisePropertyChanged("dthExigeCertidao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthExigeCertidaoSpecified() As Boolean
            Get
                Return Me.dthExigeCertidaoFieldSpecified
            End Get
            Set
                ' On parsing, XmlSerializer sets this to True when the dthExigeCertidao element
                ' was found, and leaves it False otherwise.
                Me.dthExigeCertidaoFieldSpecified = value
                Me.RaisePropertyChanged("dthExigeCertidaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthExigePlaca() As Date
            Get
                Return Me.dthExigePlacaField
            End Get
            Set
                ' Like the other dates, this value is only sent when dthExigePlacaSpecified is
                ' True.
                Me.dthExigePlacaField = value
                Me.RaisePropertyChanged("dthExigePlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthExigePlacaSpecified() As Boolean
            Get
                Return Me.dthExigePlacaFieldSpecified
            End Get
            Set
                Me.dthExigePlacaFieldSpecified = value
                Me.RaisePropertyChanged("dthExigePlacaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthIntegracao() As Date
            Get
                Return Me.dthIntegracaoField
            End Get
            Set
                ' Assigning dthIntegracao alone does not send it; dthIntegracaoSpecified must also
                ' be True.
                Me.dthIntegracaoField = value
                Me.RaisePropertyChanged("dthIntegracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthIntegracaoSpecified() As Boolean
            Get
                Return Me.dthIntegracaoFieldSpecified
            End Get
            Set
                ' Setting this flag to False and writing the record omits dthIntegracao even if a
                ' date is still stored in the field.
                Me.dthIntegracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthIntegracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthLimiteLegado() As Date
            Get
                Return Me.dthLimiteLegadoField
            End Get
            Set
                ' dthLimiteLegado follows the same pairing: the value is sent only when
                ' dthLimiteLegadoSpecified is True.
                Me.dthLimiteLegadoField = value
                Me.RaisePropertyChanged("dthLimiteLegado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimiteLegadoSpecified() As Boolean
            Get
                Return Me.dthLimiteLegadoFieldSpecified
            End Get
            Set
                Me.dthLimiteLegadoFieldSpecified = value
                Me.RaisePropertyChanged("dthLimiteLegadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indBloqueadoPortal() As String
            Get
                Return Me.indBloqueadoPortalField
            End Get
            Set
                ' Strings are stored as given, so an empty string and Nothing produce different
                ' output: an empty element versus no element.
                Me.indBloqueadoPortalField = value
                Me.RaisePropertyChanged("indBloqueadoPortal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indCliente() As String
            Get
                Return Me.indClienteField
            End Get
            Set
                Me.indClienteField = value
                Me.RaisePropertyChanged("indCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indCredenciado() As String
            Get
                Return Me.indCredenciadoField
            End Get
            Set
                Me.indCredenciadoField = value
                Me.RaisePropertyChanged("indCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indExigeRT() As String
            Get
                Return Me.indExigeRTField
            End Get
            Set
                Me.indExigeRTField = value
                Me.RaisePropertyChanged("indExigeRT")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indFornecedor() As String
            Get
                Return Me.indFornecedorField
            End Get
            Set
                Me.indFornecedorField = value
                Me.RaisePropertyChanged("indFornecedor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indNegociador() As String
            Get
                Return Me.indNegociadorField
            End Get
            Set
                Me.indNegociadorField = value
                Me.RaisePropertyChanged("indNegociador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nomeBairro() As String
            Get
                Return Me.nomeBairroField
            End Get
            Set
                ' Address members are independent strings, and nothing here ties neighbourhood,
                ' street, number and postal code together.
                Me.nomeBairroField = value
                Me.RaisePropertyChanged("nomeBairro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeLogradouro() As String
            Get
                Return Me.nomeLogradouroField
            End Get
            Set
                Me.nomeLogradouroField = value
                Me.RaisePropertyChanged("nomeLogradouro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroCelular() As String
            Get
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroCep() As String
            Get
                Return Me.nroCepField
            End Get
            Set
                Me.nroCepField = value
                Me.RaisePropertyChanged("nroCep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                ' No normalisation happens here, so comparing records by this value compares the
                ' raw text.
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroInscEstadual() As String
            Get
                Return Me.nroInscEstadualField
            End Get
            Set
                Me.nroInscEstadualField = value
                Me.RaisePropertyChanged("nroInscEstadual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroIntPessoa() As Long
            Get
                Return Me.nroIntPessoaField
            End Get
            Set
                ' nroIntPessoa is only written when nroIntPessoaSpecified is True, so a record
                ' built locally without that flag reaches the service with no internal number.
                Me.nroIntPessoaField = value
                Me.RaisePropertyChanged("nroIntPessoa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPessoaSpecified() As Boolean
            Get
                Return Me.nroIntPessoaFieldSpecified
            End Get
            Set
                ' Records built from a parsed message keep this True whenever the element was
                ' present, so resending such a record includes the number without extra steps.
                Me.nroIntPessoaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroNumero() As String
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroRg() As String
            Get
                Return Me.nroRgField
            End Get
            Set
                Me.nroRgField = value
                Me.RaisePropertyChanged("nroRg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroTelefone() As String
            Get
                Return Me.nroTelefoneField
            End Get
            Set
                Me.nroTelefoneField = value
                Me.RaisePropertyChanged("nroTelefone")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property tpIntegrado() As String
            Get
                Return Me.tpIntegradoField
            End Get
            Set
                ' Like the indicator members, the type codes are free text that the service
                ' interprets, not enumerations checked by this class.
                Me.tpIntegradoField = value
                Me.RaisePropertyChanged("tpIntegrado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property tpPessoa() As String
            Get
                Return Me.tpPessoaField
            End Get
            Set
                Me.tpPessoaField = value
                Me.RaisePropertyChanged("tpPessoa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Every remaining member follows the same store-then-notify pattern, so the
                ' property order here has no effect on notification order beyond the order in
                ' which callers assign them.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property txtComplemento() As String
            Get
                Return Me.txtComplementoField
            End Get
            Set
                Me.txtComplementoField = value
                Me.RaisePropertyChanged("txtComplemento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property txtEmail() As String
            Get
                Return Me.txtEmailField
            End Get
            Set
                Me.txtEmailField = value
                Me.RaisePropertyChanged("txtEmail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property txtUf() As String
            Get
                Return Me.txtUfField
            End Get
            Set
                ' txtUf is the last element in the sequence with Order 31; an element added after
                ' it should take the next Order number.
                Me.txtUfField = value
                Me.RaisePropertyChanged("txtUf")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoLiberacaoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTipoLiberacaoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoLiberacaoED
        
        '''<remarks/>
        Public Sub New()
            ' IsWrapped True makes the body a single element named by WrapperName in
            ' WrapperNamespace. XmlElement on the array writes one unqualified return element per
            ' item, with no container element around them. This parameterless constructor leaves
            ' [return] as Nothing until the message reader fills it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As tipoLiberacaoED())
            ' Used to build a response from existing items, whose type comes from a declaration
            ' not shown in this file.
            MyBase.New
            ' Only the array reference is stored, not a copy, so later changes to the caller's
            ' array items show up through this response.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedoresCredenciadoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFornecedoresCredenciadoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pessoaED
        
        '''<remarks/>
        Public Sub New()
            ' Same wrapped shape as listaTipoLiberacaoResponse, but each repeated return element
            ' is read as a pessoaED record under this response's own wrapper name.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As pessoaED())
            MyBase.New
            ' The response shares the caller's pessoaED array, so callers should not reuse that
            ' array for other data while this response is in use.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pessoaED
        
        '''<remarks/>
        Public Sub New()
            ' Carries the same pessoaED array shape as listaFornecedoresCredenciadoResponse. Only
            ' the wrapper element name differs, and that name is what selects this class when a
            ' reply is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As pessoaED())
            MyBase.New
            ' As in the other responses, the passed array is kept by reference, and passing
            ' Nothing leaves the response with no return elements to write.
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
