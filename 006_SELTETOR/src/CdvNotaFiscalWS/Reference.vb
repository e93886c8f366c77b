' Declares the data classes that XmlSerializer maps to and from XML for notaFiscalED and pessoaED
' records, together with their base classes baseOrgCdvED and baseOrgED and the nested
' controlePropriedadesOrgVer. notaFiscalED and pessoaED inherit baseOrgCdvED, which inherits
' baseOrgED, so both reuse baseOrgED's three common elements and its protected
' RaisePropertyChanged. Every property setter first stores the value in its private backing field
' and then raises PropertyChanged, so bound consumers see each change. Date and Long members are
' paired with an XML-ignored Boolean ...Specified flag that decides whether their element is
' written; String and object members are left out of the XML when Nothing. XmlElement Order values
' fix element sequence, and XmlInclude lists let a member typed as a base class carry a derived
' instance.
Option Strict On
Option Explicit On


Namespace CdvNotaFiscalWS
    
    ''' <summary>
    ''' notaFiscalED's type name lives in the XmlType namespace here, while its elements are written
    ''' unqualified. The XmlInclude for notaFiscalPesqED lets the serializer accept or emit that
    ''' subtype wherever a notaFiscalED is expected, marked with an xsi:type attribute. Changing the
    ''' namespace string stops the type from matching XML that uses the current one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalPesqED))>  _
    Public Class notaFiscalED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' String members have no Specified companion: a value of Nothing means the element is left
        ''' out on write, and an absent element leaves the field Nothing on read.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset field reads as 0001-01-01 00:00:00 rather than
        ''' Nothing. The companion flag below is what tells "not sent" apart from that default.
        ''' </summary>
        Private dthEmissaoField As Date
        
        ''' <summary>
        ''' Defaults to False, so dthEmissao is not written until a caller sets dthEmissaoSpecified
        ''' to True, even if dthEmissao itself was assigned.
        ''' </summary>
        Private dthEmissaoFieldSpecified As Boolean
        
        Private dthNotaFinalizadaField As Date
        
        Private dthNotaFinalizadaFieldSpecified As Boolean
        
        Private indDigitacaoFinalizadaField As String
        
        Private nomePessoaField As String
        
        Private nroCfopField As String
        
        Private nroChaveAcessoNFeField As String
        
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' Long field that defaults to 0. With nroIntNotaFiscalFieldSpecified False the element is
        ''' omitted, so a receiver cannot confuse "no value" with an explicit 0.
        ''' </summary>
        Private nroIntNotaFiscalField As Long
        
        Private nroIntNotaFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike pessoaED.nroNumero, which is a String, this nroNumero is a Long with a Specified
        ''' flag. Copying between the two classes therefore needs an explicit conversion under
        ''' Option Strict.
        ''' </summary>
        Private nroNumeroField As Long
        
        Private nroNumeroFieldSpecified As Boolean
        
        Private nroNumeroInformadoCdvField As String
        
        Private nroProtocoloNFeField As String
        
        Private nroSerieField As String
        
        Private nroTelefoneField As String
        
        ''' <summary>
        ''' Holds a nested pessoaED that is written as a child element with all of pessoaED's own
        ''' members. Nothing links it to this class's nomePessoa, nroCnpjcpf, nroTelefone or
        ''' txtEmail, so those copies can differ.
        ''' </summary>
        Private pessoaField As pessoaED
        
        Private tpNotaFiscalField As String
        
        Private tpOperacaoField As String
        
        Private tpSituacaoField As String
        
        Private txtEmailField As String
        
        Private txtObsField As String
        
        ''' <summary>
        ''' Order numbering starts at 0 again in each class; the serializer writes the inherited
        ''' baseOrgED elements first. A serialized notaFiscalED therefore runs ctrDthAtu,
        ''' controlePropriedades, dadosSessao, then codCredenciado through txtObs. XmlSerializer
        ''' rejects a type where some serialized members carry Order and others do not, so any new
        ''' element needs an Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                ' Returns the backing field directly; reading a property never raises
                ' PropertyChanged.
                Return Me.codCredenciadoField
            End Get
            Set
                ' The field is assigned before the notification so that handlers reading the
                ' property see the new value.
                Me.codCredenciadoField = value
                ' No equality check precedes this call, so assigning the same value again still
                ' raises PropertyChanged. The literal must match the property name; renaming the
                ' property without updating the string breaks name-based bindings.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthEmissao() As Date
            Get
                Return Me.dthEmissaoField
            End Get
            Set
                ' Assigning the date does not set dthEmissaoSpecified. A caller must set both, or
                ' the element is silently dropped on write.
                Me.dthEmissaoField = value
                Me.RaisePropertyChanged("dthEmissao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself. XmlSerializer reads it when writing to
        ''' decide whether dthEmissao is emitted, and sets it to True when reading XML that contains
        ''' dthEmissao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEmissaoSpecified() As Boolean
            Get
                Return Me.dthEmissaoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the name
                ' "dthEmissaoSpecified", separate from the one for dthEmissao.
                Me.dthEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEmissaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthNotaFinalizada() As Date
            Get
                Return Me.dthNotaFinalizadaField
            End Get
            Set
                ' If dthNotaFinalizadaSpecified stays False, a serialized object goes straight
                ' from dthEmissao (or codCredenciado, if that is also unspecified) to
                ' indDigitacaoFinalizada.
                Me.dthNotaFinalizadaField = value
                Me.RaisePropertyChanged("dthNotaFinalizada")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading XML that lacks dthNotaFinalizada, this flag is False and dthNotaFinalizada
        ''' holds 0001-01-01, so callers should test the flag before using the date.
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
        ''' Stored as free text; the class applies no check to the indicator's content, so any
        ''' string, including an empty one, is written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Plain String with no length or format check in this class; whatever is assigned is
        ''' written verbatim.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroChaveAcessoNFe() As String
            Get
                Return Me.nroChaveAcessoNFeField
            End Get
            Set
                Me.nroChaveAcessoNFeField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        ''' Written only when nroIntNotaFiscalSpecified is True. For example, nroIntNotaFiscal = 42
        ''' with the flag False produces no element at all, while 0 with the flag True produces an
        ''' element holding 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' When reading XML, this becomes True only if the nroIntNotaFiscal element was present;
        ''' otherwise it stays False and nroIntNotaFiscal reads 0.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroNumero() As Long
            Get
                Return Me.nroNumeroField
            End Get
            Set
                ' As with the other Long members, assigning here leaves nroNumeroSpecified
                ' unchanged.
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls emission of nroNumero; the serializer ignores nroNumero's value while this is
        ''' False.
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
        ''' String counterpart that sits between nroNumero and nroProtocoloNFe in element order; it
        ''' is serialized independently of nroNumero and its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroNumeroInformadoCdv() As String
            Get
                Return Me.nroNumeroInformadoCdvField
            End Get
            Set
                Me.nroNumeroInformadoCdvField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProtocoloNFe() As String
            Get
                Return Me.nroProtocoloNFeField
            End Get
            Set
                Me.nroProtocoloNFeField = value
                Me.RaisePropertyChanged("nroProtocoloNFe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroSerie() As String
            Get
                Return Me.nroSerieField
            End Get
            Set
                Me.nroSerieField = value
                Me.RaisePropertyChanged("nroSerie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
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
        ''' Written as a nested element with pessoaED's own element sequence (its inherited base
        ''' elements first). Nothing omits the element; assign Nothing to leave it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property pessoa() As pessoaED
            Get
                Return Me.pessoaField
            End Get
            Set
                ' Only replacing the whole pessoaED reference raises "pessoa" here. Changes made
                ' to the pessoaED's own members raise PropertyChanged on that pessoaED instance,
                ' not on this notaFiscalED.
                Me.pessoaField = value
                Me.RaisePropertyChanged("pessoa")
            End Set
        End Property
        
        ''' <summary>
        ''' tpNotaFiscal, tpOperacao and tpSituacao are plain Strings; no set of allowed values is
        ''' enforced by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpNotaFiscal() As String
            Get
                Return Me.tpNotaFiscalField
            End Get
            Set
                Me.tpNotaFiscalField = value
                Me.RaisePropertyChanged("tpNotaFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpOperacao() As String
            Get
                Return Me.tpOperacaoField
            End Get
            Set
                Me.tpOperacaoField = value
                Me.RaisePropertyChanged("tpOperacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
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
        ''' Order 20 is the last element of notaFiscalED, so a new element would take Order 21 to be
        ''' written after txtObs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' Same store-then-notify pattern as every other setter in this class.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' pessoaED uses the same XmlType namespace as notaFiscalED and has no XmlInclude of its own.
    ''' It appears as a nested element of notaFiscalED and is itself listed in the XmlInclude sets
    ''' of both base classes, so it can also travel where a base type is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pessoaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Shares the name codCredenciado with notaFiscalED but is a separate value; nothing copies
        ''' one to the other.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codCredenciadoCadastroField As String
        
        ''' <summary>
        ''' Long with a Specified companion, so codMunicipio defaults to 0 and is written only when
        ''' codMunicipioSpecified is True.
        ''' </summary>
        Private codMunicipioField As Long
        
        ''' <summary>
        ''' Set to True by the serializer when a codMunicipio element is read; stays False
        ''' otherwise.
        ''' </summary>
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' indCliente, indFornecedor and indNegociador are separate String values; this class does
        ''' not keep them consistent with each other or with tpPessoa.
        ''' </summary>
        Private indClienteField As String
        
        Private indFornecedorField As String
        
        Private indNegociadorField As String
        
        Private nomeBairroField As String
        
        Private nomeFantasiaField As String
        
        Private nomeLogradouroField As String
        
        Private nomePessoaField As String
        
        Private nroCelularField As String
        
        Private nroCepField As String
        
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' Long that defaults to 0 and is emitted only when nroIntPessoaSpecified is True.
        ''' </summary>
        Private nroIntPessoaField As Long
        
        Private nroIntPessoaFieldSpecified As Boolean
        
        ''' <summary>
        ''' String here, whereas notaFiscalED.nroNumero is a Long, so values like text or leading
        ''' zeros survive in pessoaED but not in notaFiscalED.
        ''' </summary>
        Private nroNumeroField As String
        
        Private nroRgField As String
        
        Private nroTelefoneField As String
        
        Private tpIntegradoField As String
        
        Private tpPessoaField As String
        
        Private tpSituacaoField As String
        
        Private txtComplementoField As String
        
        Private txtEmailField As String
        
        Private txtUfField As String
        
        ''' <summary>
        ''' As in notaFiscalED, numbering restarts at 0 after the inherited baseOrgED elements, and
        ''' every serialized member needs an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciadoCadastro() As String
            Get
                Return Me.codCredenciadoCadastroField
            End Get
            Set
                Me.codCredenciadoCadastroField = value
                Me.RaisePropertyChanged("codCredenciadoCadastro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipio() As Long
            Get
                Return Me.codMunicipioField
            End Get
            Set
                ' Setting codMunicipio does not mark it as specified; set codMunicipioSpecified to
                ' True as well, or the element is not written.
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                ' Raises "codMunicipioSpecified", so bindings to the flag update separately from
                ' bindings to codMunicipio.
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indCliente() As String
            Get
                Return Me.indClienteField
            End Get
            Set
                Me.indClienteField = value
                Me.RaisePropertyChanged("indCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indFornecedor() As String
            Get
                Return Me.indFornecedorField
            End Get
            Set
                Me.indFornecedorField = value
                Me.RaisePropertyChanged("indFornecedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indNegociador() As String
            Get
                Return Me.indNegociadorField
            End Get
            Set
                Me.indNegociadorField = value
                Me.RaisePropertyChanged("indNegociador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeBairro() As String
            Get
                Return Me.nomeBairroField
            End Get
            Set
                Me.nomeBairroField = value
                Me.RaisePropertyChanged("nomeBairro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nomeLogradouro() As String
            Get
                Return Me.nomeLogradouroField
            End Get
            Set
                Me.nomeLogradouroField = value
                Me.RaisePropertyChanged("nomeLogradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                ' Handlers attached to this pessoaED see the change; handlers on an owning
                ' notaFiscalED do not.
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroCelular() As String
            Get
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroCep() As String
            Get
                Return Me.nroCepField
            End Get
            Set
                Me.nroCepField = value
                Me.RaisePropertyChanged("nroCep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' Read back as 0 with nroIntPessoaSpecified False when the element is absent from the
        ''' input.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntPessoa() As Long
            Get
                Return Me.nroIntPessoaField
            End Get
            Set
                Me.nroIntPessoaField = value
                Me.RaisePropertyChanged("nroIntPessoa")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for nroIntPessoa to appear in the output, whatever value nroIntPessoa
        ''' holds.
        ''' </summary>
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
        ''' No Specified flag here; a String of Nothing leaves the element out and an empty String
        ''' writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroNumero() As String
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroRg() As String
            Get
                Return Me.nroRgField
            End Get
            Set
                Me.nroRgField = value
                Me.RaisePropertyChanged("nroRg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroTelefone() As String
            Get
                Return Me.nroTelefoneField
            End Get
            Set
                Me.nroTelefoneField = value
                Me.RaisePropertyChanged("nroTelefone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property tpIntegrado() As String
            Get
                Return Me.tpIntegradoField
            End Get
            Set
                Me.tpIntegradoField = value
                Me.RaisePropertyChanged("tpIntegrado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property tpPessoa() As String
            Get
                Return Me.tpPessoaField
            End Get
            Set
                Me.tpPessoaField = value
                Me.RaisePropertyChanged("tpPessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtComplemento() As String
            Get
                Return Me.txtComplementoField
            End Get
            Set
                Me.txtComplementoField = value
                Me.RaisePropertyChanged("txtComplemento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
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
        ''' Order 23 is the last element of pessoaED; the four XML-ignored Specified flags carry no
        ''' Order and take no slot in the numbering.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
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
    
    ''' <summary>
    ''' baseOrgCdvED adds no members; it only inserts a level between baseOrgED and the concrete
    ''' classes and puts its type name in a different namespace from baseOrgED. Its XmlInclude list
    ''' names the derived types so a member declared as baseOrgCdvED can hold any of them. Removing
    ''' an entry stops the serializer from handling that type through a baseOrgCdvED-typed member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(relatorioApoioED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalItemED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalPesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalItemReduzED))>  _
    Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class
    
    ''' <summary>
    ''' Root class of the hierarchy. Its type name uses a different namespace from baseOrgCdvED and
    ''' the concrete classes, while its elements stay unqualified. It implements
    ''' INotifyPropertyChanged once for all subclasses, and its XmlInclude list repeats the derived
    ''' types plus baseOrgCdvED itself so a baseOrgED-typed member can carry any of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(relatorioApoioED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalItemED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalPesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalItemReduzED))>  _
    Public Class baseOrgED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long member written first in every derived object (Order 0), and only when
        ''' ctrDthAtuSpecified is True.
        ''' </summary>
        Private ctrDthAtuField As Long
        
        ''' <summary>
        ''' Defaults to False, so a new object omits ctrDthAtu until this flag is set.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested controlePropriedadesOrgVer written as a child element, or omitted when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrgVer
        
        ''' <summary>
        ''' Nested sessionED written as the third inherited element; Nothing leaves it out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Long
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Because this setter lives in the base class, the notification reaches handlers
                ' attached to the derived instance, such as a notaFiscalED, under the name
                ' "ctrDthAtu".
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrgVer
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replacing the reference raises here; changes inside the
                ' controlePropriedadesOrgVer raise only on that object's own PropertyChanged
                ' event.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Single event shared by the whole hierarchy: notaFiscalED and pessoaED declare no event
        ''' of their own and report through this one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that only this class and its subclasses can raise notifications; every
        ''' setter in notaFiscalED, pessoaED and this class funnels through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, which is the runtime instance, so for a notaFiscalED the
            ' handler receives the notaFiscalED rather than a baseOrgED. VB's RaiseEvent does
            ' nothing when no handler is attached, so setters work without subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Stand-alone class in the same namespace as baseOrgED but outside its hierarchy, used as the
    ''' controlePropriedades element. It carries its own INotifyPropertyChanged implementation with
    ''' the same store-then-notify setters and the same Specified pattern for its Date and Long
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class controlePropriedadesOrgVer
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date that defaults to 0001-01-01; it is written only when ctrDthIncSpecified is True.
        ''' </summary>
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' Set to True by the serializer when ctrDthInc is present in the input; stays False
        ''' otherwise.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrNroIpAtu, ctrNroIpInc, ctrOrgAtu and ctrOrgInc are plain Strings; Nothing omits them
        ''' and no format is checked.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc are Longs that default to 0; each has its own Specified flag
        ''' governing emission.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' Assigning the date leaves ctrDthIncSpecified unchanged, so both must be set for
                ' the element to be written.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' For example, ctrUsuAtu = 7 with ctrUsuAtuSpecified False writes nothing for this
                ' member; setting the flag to True writes the 7.
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 is the last element of this class, following ctrUsuAtu; the Specified flags
        ''' carry no Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from baseOrgED's event, so handlers must subscribe to each
        ''' controlePropriedadesOrgVer instance directly to see its changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in baseOrgED, duplicated here because this class does not inherit
        ''' baseOrgED.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this controlePropriedadesOrgVer instance; when no handler is attached,
            ' RaiseEvent has no effect.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
