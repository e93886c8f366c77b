' Declares four data classes, all derived from appED, that XmlSerializer writes to and reads from
' the XML elements exchanged with a SOAP service. Every property setter stores its value and then
' calls the inherited RaisePropertyChanged with the property's own name. The Order value on each
' XmlElementAttribute fixes element order on the wire. Every Long, Date or Double element is
' written only when its companion ...Specified flag, which XmlSerializer itself ignores, is True.
' The types nest through reference properties (marcaED holds a tipoVeiculoED, modeloAnoED a
' modeloED, notaFiscalED a pessoaED and another notaFiscalED), so serializing one object writes
' the whole tree under it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' The class attributes mark marcaED as tool-generated, let runtime serialization copy its
    ''' fields (the Specified flags included), make the debugger step over its accessors, and make
    ''' designers open it as code. XmlTypeAttribute puts its XML type in the same namespace as
    ''' modeloGenericoED and notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED
        
        ''' <summary>
        ''' Brand name text; no Specified flag is needed because XmlSerializer leaves out an element
        ''' whose String is Nothing and writes an empty element for an empty String.
        ''' </summary>
        Private nomeMarcaField As String
        
        Private nomeMarcaAgrupadorSiteField As String
        
        ''' <summary>
        ''' Long cannot be Nothing, so on its own it cannot show whether the element was present; it
        ''' starts at 0, and nroIntMarcaFieldSpecified records presence instead.
        ''' </summary>
        Private nroIntMarcaField As Long
        
        ''' <summary>
        ''' Presence flag for nroIntMarcaField; starts False, so a new marcaED writes no nroIntMarca
        ''' element until a caller sets nroIntMarcaSpecified to True.
        ''' </summary>
        Private nroIntMarcaFieldSpecified As Boolean
        
        Private nroIntMarcaAgrupadorSiteField As Long
        
        Private nroIntMarcaAgrupadorSiteFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Order:=0 makes nomeMarca the first child element. XmlSerializer throws if any serialized
        ''' member of a class has an Order and another lacks one, so a new element property needs
        ''' its own Order value. Form Unqualified writes the child element without a namespace
        ''' prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                ' The field is assigned before RaisePropertyChanged runs, so any code reached from
                ' that call that reads nomeMarca already sees the new value; the call is made even
                ' when the value has not changed.
                Me.nomeMarcaField = value
                ' The literal must match the property name exactly; renaming the property without
                ' changing this string would send change notices under the old name.
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeMarcaAgrupadorSite() As String
            Get
                Return Me.nomeMarcaAgrupadorSiteField
            End Get
            Set
                Me.nomeMarcaAgrupadorSiteField = value
                Me.RaisePropertyChanged("nomeMarcaAgrupadorSite")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                ' Assigning nroIntMarca does not set nroIntMarcaSpecified; a caller who sets only
                ' the number, say 42, still gets no nroIntMarca element in the output.
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. By XmlSerializer's naming rule, a Boolean
        ''' property named after another property plus Specified decides whether that element is
        ''' written, and it is set to True on reading when the element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaSpecified() As Boolean
            Get
                Return Me.nroIntMarcaFieldSpecified
            End Get
            Set
                ' Changing the flag leaves the stored number alone, so clearing it hides the value
                ' from serialization without resetting it to 0.
                Me.nroIntMarcaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Fourth element, paired with nroIntMarcaAgrupadorSiteSpecified in the same way as
        ''' nroIntMarca; after reading XML without this element, the property stays 0 and the flag
        ''' stays False, which is the only way to tell absence from a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntMarcaAgrupadorSite() As Long
            Get
                Return Me.nroIntMarcaAgrupadorSiteField
            End Get
            Set
                Me.nroIntMarcaAgrupadorSiteField = value
                Me.RaisePropertyChanged("nroIntMarcaAgrupadorSite")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaAgrupadorSiteSpecified() As Boolean
            Get
                Return Me.nroIntMarcaAgrupadorSiteFieldSpecified
            End Get
            Set
                Me.nroIntMarcaAgrupadorSiteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaAgrupadorSiteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A nested object written as a child element holding all of its own serialized members;
        ''' Nothing leaves the element out, so no Specified flag is required.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of marcaED (Order 5); the same element name also appears in the other three
        ''' classes, each with its own field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same attributes as marcaED and the same XML namespace; serializes three elements in Order 0
    ''' to 2, with one presence flag for its only Long.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloGenericoED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED
        
        Private nomeModeloGenericoField As String
        
        Private nroIntModeloGenericoField As Long
        
        Private nroIntModeloGenericoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeModeloGenerico() As String
            Get
                Return Me.nomeModeloGenericoField
            End Get
            Set
                Me.nomeModeloGenericoField = value
                Me.RaisePropertyChanged("nomeModeloGenerico")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1, between the name and tpSituacao; the value is written only when
        ''' nroIntModeloGenericoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntModeloGenerico() As Long
            Get
                Return Me.nroIntModeloGenericoField
            End Get
            Set
                Me.nroIntModeloGenericoField = value
                Me.RaisePropertyChanged("nroIntModeloGenerico")
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, XmlSerializer sets this to True when nroIntModeloGenerico is present, so
        ''' check it before trusting a value of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloGenericoSpecified() As Boolean
            Get
                Return Me.nroIntModeloGenericoFieldSpecified
            End Get
            Set
                Me.nroIntModeloGenericoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloGenericoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other three classes, XmlTypeAttribute puts modeloAnoED in a different XML
    ''' namespace, so a schema or xsi:type reference to this type must use that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class modeloAnoED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED
        
        ''' <summary>
        ''' Year number; like every Long here it starts at 0 and needs anoFieldSpecified to be
        ''' written.
        ''' </summary>
        Private anoField As Long
        
        ''' <summary>
        ''' Example: ano = 2020 with anoSpecified left False produces no ano element, and a reader
        ''' on the other side sees no year at all.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        Private codCredenciadoField As String
        
        Private indAvaliacaoField As String
        
        ''' <summary>
        ''' Holds a modeloED nested inside this object; Nothing omits the modelo element.
        ''' </summary>
        Private modeloField As modeloED
        
        Private nroIntModeloAnoField As Long
        
        Private nroIntModeloAnoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set
                Me.anoField = value
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAvaliacao() As String
            Get
                Return Me.indAvaliacaoField
            End Get
            Set
                Me.indAvaliacaoField = value
                Me.RaisePropertyChanged("indAvaliacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places the nested modelo element after codCredenciado and indAvaliacao and
        ''' before nroIntModeloAno.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModeloAno() As Long
            Get
                Return Me.nroIntModeloAnoField
            End Get
            Set
                Me.nroIntModeloAnoField = value
                Me.RaisePropertyChanged("nroIntModeloAno")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore excludes the flag itself from the XML; it only decides whether nroIntModeloAno
        ''' is written or was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloAnoSpecified() As Boolean
            Get
                Return Me.nroIntModeloAnoFieldSpecified
            End Get
            Set
                Me.nroIntModeloAnoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloAnoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlIncludeAttribute registers notaFiscalPesqED with XmlSerializer, so an instance of that
    ''' type can appear wherever notaFiscalED is declared, including notaFiscalSaida, and is written
    ''' with an xsi:type marker; without it, serializing such an instance throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalPesqED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class notaFiscalED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Date cannot be Nothing and starts at Date.MinValue, so dthAquisicaoFieldSpecified, not
        ''' the value, tells whether an acquisition date exists.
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
        ''' Same type as its owner, so one invoice can contain another. XmlSerializer writes each
        ''' nested object out in full and keeps no references, so an object graph that points back
        ''' to itself cannot be serialized.
        ''' </summary>
        Private notaFiscalSaidaField As notaFiscalED
        
        Private nroCfopField As String
        
        Private nroChaveAcessoNFeField As String
        
        Private nroChaveAcessoNFeEstornoField As String
        
        Private nroChaveAcessoNFeVinculadaField As String
        
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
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
        
        Private pessoaField As pessoaED
        
        Private tpNotaFiscalField As String
        
        Private tpOperacaoField As String
        
        Private tpSituacaoField As String
        
        Private txtEmailField As String
        
        Private txtObsField As String
        
        ''' <summary>
        ''' Double value, 0 by default; sent only when valorNotaFiscalFieldSpecified is True.
        ''' </summary>
        Private valorNotaFiscalField As Double
        
        Private valorNotaFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' notaFiscalED serializes 28 elements in Order 0 to 27; the Specified flags have no Order
        ''' because XmlIgnore removes them from the sequence.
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
        
        ''' <summary>
        ''' The date is written and read as an xs:dateTime element, and only when
        ''' dthAquisicaoSpecified is True.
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
        ''' Must be set to True with dthAquisicao for the date to be sent; after reading, False
        ''' means the element was absent and dthAquisicao still holds Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAquisicaoSpecified() As Boolean
            Get
                Return Me.dthAquisicaoFieldSpecified
            End Get
            Set
                Me.dthAquisicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthAquisicaoSpecified")
            End Set
        End Property
        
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
        ''' Third date element, with its own flag dthNotaFinalizadaSpecified; each of the three
        ''' dates is checked on its own, never together.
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
        ''' Order 6; when Nothing, no notaFiscalSaida element is written, and a notaFiscalPesqED
        ''' stored here is written with its derived-type marker.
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
        ''' Kept as String, so the value travels as text, leading zeros included, and the class
        ''' applies no length or format check.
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
        ''' Long key paired with nroIntNotaFiscalSpecified; reading XML without this element leaves
        ''' it at 0 with the flag False.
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
        ''' Numeric field kept apart from the text field nroNumeroInformadoCdv (Order 15); the class
        ''' does not copy one into the other, so a caller must set each one.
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
        ''' Controls only nroNumero; nroNumeroInformadoCdv, being a String, is governed by Nothing
        ''' rather than by a flag.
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
        ''' Nested pessoaED object, Order 21; independent of the plain text fields nomePessoa,
        ''' nroCnpjcpf, nroTelefone and txtEmail, which this class never fills from it.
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
        ''' Example: setting valorNotaFiscal = 150.5 on a new object still writes no valorNotaFiscal
        ''' element, because valorNotaFiscalSpecified is still False; both must be set for the value
        ''' to reach the service.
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
        ''' Final presence flag of notaFiscalED; XmlIgnore keeps it out of the 28-element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorNotaFiscalSpecified() As Boolean
            Get
                Return Me.valorNotaFiscalFieldSpecified
            End Get
            Set
                ' As with every flag setter here, the paired value is not touched and
                ' RaisePropertyChanged is called under the flag's own name, not under
                ' valorNotaFiscal.
                Me.valorNotaFiscalFieldSpecified = value
                Me.RaisePropertyChanged("valorNotaFiscalSpecified")
            End Set
        End Property
    End Class
    
End Namespace
