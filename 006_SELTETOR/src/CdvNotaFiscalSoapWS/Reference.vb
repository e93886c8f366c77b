' Defines two XML data classes for a SOAP service: notaFiscalED holds one note's header values and
' can nest a second notaFiscalED and a pessoaED, and pessoaED holds one party's registration
' values. Both inherit appED. Every value is exposed through a property whose setter first stores
' the backing field and then passes the property's own name to appED's RaisePropertyChanged.
' XmlSerializer writes the elements unqualified, in the sequence fixed by each Order argument.
' Each Date, Long and Double member is paired with an ignored Specified flag that decides whether
' its element is written at all, so callers must set the value and its flag together.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvNotaFiscalSoapWS
    
    ''' <summary>
    ''' XmlInclude registers notaFiscalPesqED as a type the serializer must recognise when it sits
    ''' in a member declared as notaFiscalED, notaFiscalSaida included, and such an instance is then
    ''' written with an xsi:type marker. Serializable also allows runtime serialization of the same
    ''' fields. DebuggerStepThrough makes the debugger step over these accessors rather than into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalPesqED))>  _
    Public Class notaFiscalED
        Inherits appED
        
        ''' <summary>
        ''' String backing fields need no companion flag: Nothing leaves the element out entirely,
        ''' while an empty string is written as an empty element.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' A Date cannot be Nothing, so presence is tracked separately: a new object starts with
        ''' Date.MinValue here and False in the flag below, and therefore sends no dthAquisicao
        ''' element.
        ''' </summary>
        Private dthAquisicaoField As Date
        
        Private dthAquisicaoFieldSpecified As Boolean
        
        Private dthEmissaoField As Date
        
        Private dthEmissaoFieldSpecified As Boolean
        
        Private dthNotaFinalizadaField As Date
        
        Private dthNotaFinalizadaFieldSpecified As Boolean
        
        Private indDigitacaoFinalizadaField As String
        
        Private nomePessoaField As String
        
        ''' <summary>
        ''' Self-typed reference: a note can carry another notaFiscalED, which can carry another, to
        ''' any depth. Nothing is simply not written, but a chain that loops back to an object
        ''' already being written makes XmlSerializer fail with a circular-reference error.
        ''' </summary>
        Private notaFiscalSaidaField As notaFiscalED
        
        Private nroCfopField As String
        
        Private nroChaveAcessoNFeField As String
        
        Private nroChaveAcessoNFeEstornoField As String
        
        Private nroChaveAcessoNFeVinculadaField As String
        
        ''' <summary>
        ''' The same party values also exist on pessoaED (nroCnpjcpf, nroInscEstadual, nroTelefone,
        ''' txtEmail, nomePessoa); nothing in either class copies one into the other or keeps them
        ''' in step.
        ''' </summary>
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' Only the flag below separates "not sent" from "sent": with the flag False even a nonzero
        ''' number is left out, and with it True a zero is written as 0.
        ''' </summary>
        Private nroIntNotaFiscalField As Long
        
        Private nroIntNotaFiscalFieldSpecified As Boolean
        
        Private nroNumeroField As Long
        
        Private nroNumeroFieldSpecified As Boolean
        
        Private nroNumeroInformadoCdvField As String
        
        Private nroProtocoloCancelamentoField As String
        
        Private nroProtocoloNFeField As String
        
        Private nroProtocoloNFeEstornoField As String
        
        Private nroSerieField As String
        
        Private nroTelefoneField As String
        
        ''' <summary>
        ''' Holds a full pessoaED block, owned by reference; assigning the same pessoaED to two
        ''' notes makes both serialize the same data.
        ''' </summary>
        Private pessoaField As pessoaED
        
        Private tpNotaFiscalField As String
        
        Private tpOperacaoField As String
        
        Private tpSituacaoField As String
        
        Private txtEmailField As String
        
        Private txtObsField As String
        
        ''' <summary>
        ''' Double, not Decimal, so amounts are binary floating point and a value such as 0.1 is
        ''' held only approximately.
        ''' </summary>
        Private valorNotaFiscalField As Double
        
        Private valorNotaFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes this the first of this class's own elements, after any elements appED
        ''' contributes. XmlSerializer rejects a class in which some serialized members have an
        ''' Order and others do not, so a new property needs one too, and renumbering changes the
        ''' element sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                ' Notifies only after storing, so a handler that reads codCredenciado already sees
                ' the new value. No comparison with the old value is made, so assigning the same
                ' string again still raises the notification.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property alone does not put the date in the message; dthAquisicaoSpecified
        ''' must also be True. On reading, the serializer sets that flag when the element is
        ''' present, and leaves the date at Date.MinValue and the flag False when it is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthAquisicao() As Date
            Get
                Return Me.dthAquisicaoField
            End Get
            Set
                Me.dthAquisicaoField = value
                Me.RaisePropertyChanged("dthAquisicao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer recognises the
        ''' member-name-plus-Specified pattern and consults it instead. Example: dthAquisicao holds
        ''' a real date but this is False, so no dthAquisicao element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAquisicaoSpecified() As Boolean
            Get
                Return Me.dthAquisicaoFieldSpecified
            End Get
            Set
                Me.dthAquisicaoFieldSpecified = value
                ' Changing a flag raises its own notification under the Specified name, separate
                ' from the one raised by the value's setter, so listeners tracking both must
                ' handle both names.
                Me.RaisePropertyChanged("dthAquisicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer writes Date as xs:dateTime, so the time part is sent as well; a Utc Kind
        ''' adds Z, a Local Kind adds the machine's offset, and Unspecified adds no zone at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthEmissao() As Date
            Get
                Return Me.dthEmissaoField
            End Get
            Set
                Me.dthEmissaoField = value
                Me.RaisePropertyChanged("dthEmissao")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as dthAquisicaoSpecified: leaving this False after setting dthEmissao
        ''' silently drops the date from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEmissaoSpecified() As Boolean
            Get
                Return Me.dthEmissaoFieldSpecified
            End Get
            Set
                Me.dthEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEmissaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here ties this date to indDigitacaoFinalizada; the two are stored and sent
        ''' independently, so keeping them consistent is up to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthNotaFinalizada() As Date
            Get
                Return Me.dthNotaFinalizadaField
            End Get
            Set
                Me.dthNotaFinalizadaField = value
                Me.RaisePropertyChanged("dthNotaFinalizada")
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a freshly built note never sends dthNotaFinalizada until both
        ''' value and flag are set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNotaFinalizadaSpecified() As Boolean
            Get
                Return Me.dthNotaFinalizadaFieldSpecified
            End Get
            Set
                Me.dthNotaFinalizadaFieldSpecified = value
                Me.RaisePropertyChanged("dthNotaFinalizadaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Carried as free text with no set of allowed values enforced; whatever string is assigned
        ''' reaches the service unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indDigitacaoFinalizada() As String
            Get
                Return Me.indDigitacaoFinalizadaField
            End Get
            Set
                Me.indDigitacaoFinalizadaField = value
                Me.RaisePropertyChanged("indDigitacaoFinalizada")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of pessoa.nomePessoa; setting one leaves the other untouched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a complete nested notaFiscalED element in position 6. Changes made inside the
        ''' nested note raise notifications on that nested object only, not on this one; only
        ''' replacing the reference raises notaFiscalSaida here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property notaFiscalSaida() As notaFiscalED
            Get
                Return Me.notaFiscalSaidaField
            End Get
            Set
                Me.notaFiscalSaidaField = value
                Me.RaisePropertyChanged("notaFiscalSaida")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so leading zeros survive and no format or length check happens in this
        ''' setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroCfop() As String
            Get
                Return Me.nroCfopField
            End Get
            Set
                Me.nroCfopField = value
                Me.RaisePropertyChanged("nroCfop")
            End Set
        End Property
        
        ''' <summary>
        ''' No validation of length or digits is done here; the key is stored and serialized exactly
        ''' as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroChaveAcessoNFe() As String
            Get
                Return Me.nroChaveAcessoNFeField
            End Get
            Set
                Me.nroChaveAcessoNFeField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFe")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and sent independently of nroChaveAcessoNFe; nothing checks that the two differ
        ''' or relate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroChaveAcessoNFeEstorno() As String
            Get
                Return Me.nroChaveAcessoNFeEstornoField
            End Get
            Set
                Me.nroChaveAcessoNFeEstornoField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFeEstorno")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other key strings, Nothing omits the element and an empty string sends an empty
        ''' one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroChaveAcessoNFeVinculada() As String
            Get
                Return Me.nroChaveAcessoNFeVinculadaField
            End Get
            Set
                Me.nroChaveAcessoNFeVinculadaField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFeVinculada")
            End Set
        End Property
        
        ''' <summary>
        ''' Text rather than a number, so punctuation or leading zeros pass through as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroInscEstadual() As String
            Get
                Return Me.nroInscEstadualField
            End Get
            Set
                Me.nroInscEstadualField = value
                Me.RaisePropertyChanged("nroInscEstadual")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: nroIntNotaFiscal = 1500 with nroIntNotaFiscalSpecified False sends nothing;
        ''' setting the flag True writes the element with 1500.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntNotaFiscal() As Long
            Get
                Return Me.nroIntNotaFiscalField
            End Get
            Set
                Me.nroIntNotaFiscalField = value
                Me.RaisePropertyChanged("nroIntNotaFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' When a response omits the element, the serializer leaves this False and nroIntNotaFiscal
        ''' at 0, so read the flag before trusting a zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long here, while pessoaED.nroNumero is a String; the two share a name but not a type or
        ''' meaning in this code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroNumero() As Long
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True for nroNumero to be written; on reading it reports whether the element
        ''' was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroSpecified() As Boolean
            Get
                Return Me.nroNumeroFieldSpecified
            End Get
            Set
                Me.nroNumeroFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String beside the numeric nroNumero; neither is derived from or converted into
        ''' the other here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroNumeroInformadoCdv() As String
            Get
                Return Me.nroNumeroInformadoCdvField
            End Get
            Set
                Me.nroNumeroInformadoCdvField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdv")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text with no checks; Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroProtocoloCancelamento() As String
            Get
                Return Me.nroProtocoloCancelamentoField
            End Get
            Set
                Me.nroProtocoloCancelamentoField = value
                Me.RaisePropertyChanged("nroProtocoloCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of nroProtocoloNFeEstorno and nroProtocoloCancelamento; the class
        ''' enforces no relation among the three.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroProtocoloNFe() As String
            Get
                Return Me.nroProtocoloNFeField
            End Get
            Set
                Me.nroProtocoloNFeField = value
                Me.RaisePropertyChanged("nroProtocoloNFe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroProtocoloNFeEstorno() As String
            Get
                Return Me.nroProtocoloNFeEstornoField
            End Get
            Set
                Me.nroProtocoloNFeEstornoField = value
                Me.RaisePropertyChanged("nroProtocoloNFeEstorno")
            End Set
        End Property
        
        ''' <summary>
        ''' String, so a series such as "001" keeps its leading zeros.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroSerie() As String
            Get
                Return Me.nroSerieField
            End Get
            Set
                Me.nroSerieField = value
                Me.RaisePropertyChanged("nroSerie")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from pessoa.nroTelefone; the serializer sends both when both are set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroTelefone() As String
            Get
                Return Me.nroTelefoneField
            End Get
            Set
                Me.nroTelefoneField = value
                Me.RaisePropertyChanged("nroTelefone")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 21 places the whole party block between nroTelefone and tpNotaFiscal; Nothing
        ''' leaves the block out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property pessoa() As pessoaED
            Get
                Return Me.pessoaField
            End Get
            Set
                Me.pessoaField = value
                Me.RaisePropertyChanged("pessoa")
            End Set
        End Property
        
        ''' <summary>
        ''' Free string with no enumeration behind it, so an unexpected code is not caught before it
        ''' reaches the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpNotaFiscal() As String
            Get
                Return Me.tpNotaFiscalField
            End Get
            Set
                Me.tpNotaFiscalField = value
                Me.RaisePropertyChanged("tpNotaFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Same free-string rule as tpNotaFiscal; no value list is checked on assignment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property tpOperacao() As String
            Get
                Return Me.tpOperacaoField
            End Get
            Set
                Me.tpOperacaoField = value
                Me.RaisePropertyChanged("tpOperacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its name with pessoaED.tpSituacao, but the two are separate elements in separate
        ''' blocks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Not checked for format; any text is accepted and sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property txtEmail() As String
            Get
                Return Me.txtEmailField
            End Get
            Set
                Me.txtEmailField = value
                Me.RaisePropertyChanged("txtEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Last text element before the amount; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: valorNotaFiscal = 1234.5 with valorNotaFiscalSpecified False sends no amount at
        ''' all; with the flag True the element is written as 1234.5. Order 27 makes it the last of
        ''' this class's elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property valorNotaFiscal() As Double
            Get
                Return Me.valorNotaFiscalField
            End Get
            Set
                Me.valorNotaFiscalField = value
                Me.RaisePropertyChanged("valorNotaFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored by the serializer as XML, but it is the switch that decides whether
        ''' valorNotaFiscal is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorNotaFiscalSpecified() As Boolean
            Get
                Return Me.valorNotaFiscalFieldSpecified
            End Get
            Set
                Me.valorNotaFiscalFieldSpecified = value
                Me.RaisePropertyChanged("valorNotaFiscalSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Party record with the same shape as notaFiscalED: string members omitted when Nothing, Date
    ''' and Long members gated by Specified flags, and Order numbers running from 0 to 34.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pessoaED
        Inherits appED
        
        Private codAtividadeGepField As String
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Separate from codCredenciado; the class neither copies nor compares the two codes.
        ''' </summary>
        Private codCredenciadoCadastroField As String
        
        ''' <summary>
        ''' Numeric code kept apart from nomeMunicipio; nothing keeps the code and the name in
        ''' agreement.
        ''' </summary>
        Private codMunicipioField As Long
        
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each of the four Date members below is paired with its own flag and starts at
        ''' Date.MinValue with the flag False.
        ''' </summary>
        Private dthExigeCertidaoField As Date
        
        Private dthExigeCertidaoFieldSpecified As Boolean
        
        Private dthExigePlacaField As Date
        
        Private dthExigePlacaFieldSpecified As Boolean
        
        Private dthIntegracaoField As Date
        
        Private dthIntegracaoFieldSpecified As Boolean
        
        Private dthLimiteLegadoField As Date
        
        Private dthLimiteLegadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind... fields are plain strings, so no single true/false representation is enforced
        ''' by this class.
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
        
        Private nomeMunicipioField As String
        
        Private nomePessoaField As String
        
        Private nroCelularField As String
        
        Private nroCepField As String
        
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' Long identifier gated by nroIntPessoaFieldSpecified; 0 with the flag False means the
        ''' element is absent.
        ''' </summary>
        Private nroIntPessoaField As Long
        
        Private nroIntPessoaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String here, unlike the Long nroNumero on notaFiscalED, so it needs no Specified flag
        ''' and can hold non-digit text.
        ''' </summary>
        Private nroNumeroField As String
        
        Private nroRgField As String
        
        Private nroTelefoneField As String
        
        ''' <summary>
        ''' The two counters below are independent Longs, each with its own presence flag.
        ''' </summary>
        Private nroUltimoNsuNFCeField As Long
        
        Private nroUltimoNsuNFCeFieldSpecified As Boolean
        
        Private nroUltimoNsuNFeField As Long
        
        Private nroUltimoNsuNFeFieldSpecified As Boolean
        
        Private tpIntegradoField As String
        
        Private tpPessoaField As String
        
        Private tpSituacaoField As String
        
        Private txtComplementoField As String
        
        Private txtEmailField As String
        
        Private txtUfField As String
        
        ''' <summary>
        ''' Order 0 starts this class's element sequence; as in notaFiscalED, every serialized
        ''' member must keep an Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codAtividadeGep() As String
            Get
                Return Me.codAtividadeGepField
            End Get
            Set
                Me.codAtividadeGepField = value
                Me.RaisePropertyChanged("codAtividadeGep")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Written right after codCredenciado because of Order 2; swapping the numbers swaps the
        ''' elements in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCredenciadoCadastro() As String
            Get
                Return Me.codCredenciadoCadastroField
            End Get
            Set
                Me.codCredenciadoCadastroField = value
                Me.RaisePropertyChanged("codCredenciadoCadastro")
            End Set
        End Property
        
        ''' <summary>
        ''' codMunicipio is written only when codMunicipioSpecified is True; 0 alone does not mean
        ''' absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunicipio() As Long
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, True only when the codMunicipio element was present in the response.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date gated by dthExigeCertidaoSpecified; its time part and zone marker are serialized as
        ''' for the other Date members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthExigeCertidao() As Date
            Get
                Return Me.dthExigeCertidaoField
            End Get
            Set
                Me.dthExigeCertidaoField = value
                Me.RaisePropertyChanged("dthExigeCertidao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthExigeCertidaoSpecified() As Boolean
            Get
                Return Me.dthExigeCertidaoFieldSpecified
            End Get
            Set
                Me.dthExigeCertidaoFieldSpecified = value
                Me.RaisePropertyChanged("dthExigeCertidaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of dthExigeCertidao; each date has its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthExigePlaca() As Date
            Get
                Return Me.dthExigePlacaField
            End Get
            Set
                Me.dthExigePlacaField = value
                Me.RaisePropertyChanged("dthExigePlaca")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Read the flag below before using this date; an absent element leaves Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthIntegracao() As Date
            Get
                Return Me.dthIntegracaoField
            End Get
            Set
                Me.dthIntegracaoField = value
                Me.RaisePropertyChanged("dthIntegracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthIntegracaoSpecified() As Boolean
            Get
                Return Me.dthIntegracaoFieldSpecified
            End Get
            Set
                Me.dthIntegracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthIntegracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same value-and-flag pairing; setting only one of the two has no effect on the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthLimiteLegado() As Date
            Get
                Return Me.dthLimiteLegadoField
            End Get
            Set
                Me.dthLimiteLegadoField = value
                Me.RaisePropertyChanged("dthLimiteLegado")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Text indicator like the other ind... properties; its allowed values are not checked
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indBloqueadoPortal() As String
            Get
                Return Me.indBloqueadoPortalField
            End Get
            Set
                Me.indBloqueadoPortalField = value
                Me.RaisePropertyChanged("indBloqueadoPortal")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Address text fields are plain strings with no validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nomeBairro() As String
            Get
                Return Me.nomeBairroField
            End Get
            Set
                Me.nomeBairroField = value
                Me.RaisePropertyChanged("nomeBairro")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from notaFiscalED.nomePessoa even when this object sits inside that note.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroCelular() As String
            Get
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroCep() As String
            Get
                Return Me.nroCepField
            End Get
            Set
                Me.nroCepField = value
                Me.RaisePropertyChanged("nroCep")
            End Set
        End Property
        
        ''' <summary>
        ''' Text, so any formatting characters are kept exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroInscEstadual() As String
            Get
                Return Me.nroInscEstadualField
            End Get
            Set
                Me.nroInscEstadualField = value
                Me.RaisePropertyChanged("nroInscEstadual")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: nroIntPessoa = 42 with nroIntPessoaSpecified True writes the element with 42;
        ''' with the flag False nothing is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroIntPessoa() As Long
            Get
                Return Me.nroIntPessoaField
            End Get
            Set
                Me.nroIntPessoaField = value
                Me.RaisePropertyChanged("nroIntPessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPessoaSpecified() As Boolean
            Get
                Return Me.nroIntPessoaFieldSpecified
            End Get
            Set
                Me.nroIntPessoaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 24 in the sequence; because it is a String, Nothing is enough to omit it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroNumero() As String
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroRg() As String
            Get
                Return Me.nroRgField
            End Get
            Set
                Me.nroRgField = value
                Me.RaisePropertyChanged("nroRg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroTelefone() As String
            Get
                Return Me.nroTelefoneField
            End Get
            Set
                Me.nroTelefoneField = value
                Me.RaisePropertyChanged("nroTelefone")
            End Set
        End Property
        
        ''' <summary>
        ''' Gated by nroUltimoNsuNFCeSpecified; after a read, a 0 here with the flag False means the
        ''' response did not include it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroUltimoNsuNFCe() As Long
            Get
                Return Me.nroUltimoNsuNFCeField
            End Get
            Set
                Me.nroUltimoNsuNFCeField = value
                Me.RaisePropertyChanged("nroUltimoNsuNFCe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroUltimoNsuNFCeSpecified() As Boolean
            Get
                Return Me.nroUltimoNsuNFCeFieldSpecified
            End Get
            Set
                Me.nroUltimoNsuNFCeFieldSpecified = value
                Me.RaisePropertyChanged("nroUltimoNsuNFCeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from nroUltimoNsuNFCe; updating one does not touch the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroUltimoNsuNFe() As Long
            Get
                Return Me.nroUltimoNsuNFeField
            End Get
            Set
                Me.nroUltimoNsuNFeField = value
                Me.RaisePropertyChanged("nroUltimoNsuNFe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroUltimoNsuNFeSpecified() As Boolean
            Get
                Return Me.nroUltimoNsuNFeFieldSpecified
            End Get
            Set
                Me.nroUltimoNsuNFeFieldSpecified = value
                Me.RaisePropertyChanged("nroUltimoNsuNFeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free string; no list of allowed codes is enforced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property tpIntegrado() As String
            Get
                Return Me.tpIntegradoField
            End Get
            Set
                Me.tpIntegradoField = value
                Me.RaisePropertyChanged("tpIntegrado")
            End Set
        End Property
        
        ''' <summary>
        ''' Free string, like tpIntegrado and tpSituacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property tpPessoa() As String
            Get
                Return Me.tpPessoaField
            End Get
            Set
                Me.tpPessoaField = value
                Me.RaisePropertyChanged("tpPessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property txtComplemento() As String
            Get
                Return Me.txtComplementoField
            End Get
            Set
                Me.txtComplementoField = value
                Me.RaisePropertyChanged("txtComplemento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property txtEmail() As String
            Get
                Return Me.txtEmailField
            End Get
            Set
                Me.txtEmailField = value
                Me.RaisePropertyChanged("txtEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 34 makes this the last element of the party block; a property added after it needs
        ''' the next Order number to keep the sequence valid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property txtUf() As String
            Get
                Return Me.txtUfField
            End Get
            Set
                Me.txtUfField = value
                Me.RaisePropertyChanged("txtUf")
            End Set
        End Property
    End Class
End Namespace
