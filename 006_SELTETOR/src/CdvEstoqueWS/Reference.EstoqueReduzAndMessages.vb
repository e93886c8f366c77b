' Defines the data shapes and message wrappers that carry stock records to and from the estoque
' service operations. estoqueReduzED and estoqueReservaED are property bags that inherit from
' baseOrgCdvED. Each setter stores its value and then passes the property name to the inherited
' RaisePropertyChanged. XmlSerializer reads and writes their elements in the declared Order, and
' every Long or Date member is paired with a Specified flag that decides whether its element
' appears at all. The Request and Response1 classes wrap an estoqueED, or an array of them, as the
' single body part of a wrapped message named after the operation, so input travels in arg0 and
' results come back in [return].
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvEstoqueWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class estoqueReduzED
        Inherits SELTETOR.CdvEstoqueWS.baseOrgCdvED

        ''' <summary>
        ''' estoqueReduzED adds these members after whatever baseOrgCdvED already carries, and
        ''' XmlSerializer writes the inherited elements before these, which run from Order 0 to 34.
        ''' Each private field is the only storage behind its public property. Code inside the class
        ''' that assigns a field directly therefore skips the RaisePropertyChanged call the setter
        ''' makes. Serializable marks all of these fields, including the Specified flags, for
        ''' runtime serialization as well.
        ''' </summary>
        Private anoField As Long

        ''' <summary>
        ''' A Boolean field starts False, so a newly built object sends no ano element until
        ''' anoSpecified is set True, even if ano already holds a non-zero value.
        ''' </summary>
        Private anoFieldSpecified As Boolean

        Private codCredenciadoField As String

        Private codSitPecaEstoqueField As Long

        Private codSitPecaEstoqueFieldSpecified As Boolean

        ''' <summary>
        ''' componenteTemFilhos has no Specified partner, so its element is written on every
        ''' serialization, as false when it was never set. A reply that leaves it out therefore
        ''' reads back the same as one that sends false.
        ''' </summary>
        Private componenteTemFilhosField As Boolean

        ''' <summary>
        ''' The ind fields are Strings rather than Booleans, so nothing here limits their content. A
        ''' Nothing value is left out of the XML rather than written as an empty element.
        ''' </summary>
        Private indAcopladoField As String

        Private indDesmontadoField As String

        Private indImpressaoEtiquetaField As String

        Private indNotaFiscalInativadaField As String

        Private indReservadoField As String

        Private nomeComponenteField As String

        Private nomeMarcaField As String

        Private nomeModeloField As String

        Private nomeReduzidoField As String

        Private nomeReduzidoPaiField As String

        ''' <summary>
        ''' CPF/CNPJ numbers are kept as Strings, so whatever text is assigned, leading zeros
        ''' included, is written exactly as given; nothing in this class validates or formats it.
        ''' </summary>
        Private nroCnpjcpfEntradaField As String

        Private nroCnpjcpfSaidaField As String

        ''' <summary>
        ''' Every Long below has a matching Specified field right after it, because a Long cannot be
        ''' Nothing, and 0 would otherwise be indistinguishable from an absent value.
        ''' </summary>
        Private nroIntComponenteField As Long

        Private nroIntComponenteFieldSpecified As Boolean

        Private nroIntEstoqueField As Long

        Private nroIntEstoqueFieldSpecified As Boolean

        Private nroIntNotaFiscalSaidaField As Long

        Private nroIntNotaFiscalSaidaFieldSpecified As Boolean

        Private nroIntPessoaEntradaField As Long

        Private nroIntPessoaEntradaFieldSpecified As Boolean

        Private nroIntPessoaSaidaField As Long

        Private nroIntPessoaSaidaFieldSpecified As Boolean

        Private nroNumeroEntradaField As Long

        Private nroNumeroEntradaFieldSpecified As Boolean

        ''' <summary>
        ''' Unlike nroNumeroEntrada, which is a Long gated by a Specified flag, this number is a
        ''' String and is omitted only when it is Nothing.
        ''' </summary>
        Private nroNumeroInformadoCdvEntradaField As String

        Private nroNumeroInformadoCdvSaidaField As String

        Private nroNumeroSaidaField As Long

        Private nroNumeroSaidaFieldSpecified As Boolean

        Private nroSequencialCdvField As Long

        Private nroSequencialCdvFieldSpecified As Boolean

        Private nroSequencialCdvOrigemField As Long

        Private nroSequencialCdvOrigemFieldSpecified As Boolean

        Private nroSerieEntradaField As String

        Private nroSerieSaidaField As String

        Private observacaoField As String

        Private tpPessoaEntradaField As String

        Private tpPessoaSaidaField As String

        Private tpSituacaoField As String

        Private txtMensagemDesmonteField As String

        Private txtPlacaField As String

        ''' <summary>
        ''' The setter stores the value first and then raises the change with the literal name
        ''' "ano", so whatever RaisePropertyChanged does already sees the new value. The literal
        ''' must be changed along with any rename of the property. No old-versus-new comparison is
        ''' made, so assigning the same number again still makes the call.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set(ByVal value As Long)
                Me.anoField = value
                Me.RaisePropertyChanged("ano")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer instead checks a Boolean
        ''' member named after a property plus Specified to decide whether to write that property,
        ''' and sets the flag True when it reads the element. For example, ano = 5 with anoSpecified
        ''' False sends no ano element, and setting the flag True sends 5.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires an Order on every serialized member
        ''' of the class. A new property therefore needs its own unique number, and existing numbers
        ''' may need shifting to keep this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set(ByVal value As String)
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property

        ''' <summary>
        ''' Form Unqualified writes the child element without a namespace, while the class attribute
        ''' places the type in its namespace. Changing either one changes the element names the
        ''' serializer reads and writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set(ByVal value As Long)
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property

        ''' <summary>
        ''' Reading a message that lacks codSitPecaEstoque leaves the value at 0 and this flag
        ''' False, which is how a caller can tell a missing code from a real code of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written at Order 3 on every serialization, true or false, because no Specified flag can
        ''' suppress it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property componenteTemFilhos() As Boolean
            Get
                Return Me.componenteTemFilhosField
            End Get
            Set(ByVal value As Boolean)
                Me.componenteTemFilhosField = value
                Me.RaisePropertyChanged("componenteTemFilhos")
            End Set
        End Property

        ''' <summary>
        ''' Like the other String indicators, this one is written only when it is not Nothing, and
        ''' its text passes through with no check against a fixed set of codes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set(ByVal value As String)
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set(ByVal value As String)
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indImpressaoEtiqueta() As String
            Get
                Return Me.indImpressaoEtiquetaField
            End Get
            Set(ByVal value As String)
                Me.indImpressaoEtiquetaField = value
                Me.RaisePropertyChanged("indImpressaoEtiqueta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set(ByVal value As String)
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indReservado() As String
            Get
                Return Me.indReservadoField
            End Get
            Set(ByVal value As String)
                Me.indReservadoField = value
                Me.RaisePropertyChanged("indReservado")
            End Set
        End Property

        ''' <summary>
        ''' The descriptive name fields from here to nomeReduzidoPai are plain Strings with no
        ''' Specified partner; leaving any of them Nothing drops its element from the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set(ByVal value As String)
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set(ByVal value As String)
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set(ByVal value As String)
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set(ByVal value As String)
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property

        ''' <summary>
        ''' nomeReduzidoPai sits next to nomeReduzido as a separate value; setting one never touches
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nomeReduzidoPai() As String
            Get
                Return Me.nomeReduzidoPaiField
            End Get
            Set(ByVal value As String)
                Me.nomeReduzidoPaiField = value
                Me.RaisePropertyChanged("nomeReduzidoPai")
            End Set
        End Property

        ''' <summary>
        ''' The Entrada and Saida fields form matching groups (CnpjCpf, IntPessoa, Numero,
        ''' NumeroInformadoCdv, Serie, tpPessoa), each stored in its own field. Filling one side
        ''' leaves the other at its default, so both must be set when both are meant to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroCnpjcpfEntrada() As String
            Get
                Return Me.nroCnpjcpfEntradaField
            End Get
            Set(ByVal value As String)
                Me.nroCnpjcpfEntradaField = value
                Me.RaisePropertyChanged("nroCnpjcpfEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroCnpjcpfSaida() As String
            Get
                Return Me.nroCnpjcpfSaidaField
            End Get
            Set(ByVal value As String)
                Me.nroCnpjcpfSaidaField = value
                Me.RaisePropertyChanged("nroCnpjcpfSaida")
            End Set
        End Property

        ''' <summary>
        ''' The nroInt values are Longs, so they hold 64-bit numbers, and each is sent only when its
        ''' matching Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set(ByVal value As Long)
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property

        ''' <summary>
        ''' Raises its own notification under the name "nroIntComponenteSpecified", separate from
        ''' the value property's notification, so toggling the flag and setting the value are
        ''' reported as two calls.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponenteSpecified() As Boolean
            Get
                Return Me.nroIntComponenteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' For example, after nroIntEstoque = 42 and nroIntEstoqueSpecified = True, the object
        ''' serializes with an nroIntEstoque element holding 42. With the flag False, the 42 stays
        ''' in memory but is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set(ByVal value As Long)
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A received message with this element sets both the value and
        ''' nroIntNotaFiscalSaidaSpecified. Reusing the object for a later request keeps sending the
        ''' value until the flag is cleared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroIntNotaFiscalSaida() As Long
            Get
                Return Me.nroIntNotaFiscalSaidaField
            End Get
            Set(ByVal value As Long)
                Me.nroIntNotaFiscalSaidaField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSaida")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalSaidaSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalSaidaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntNotaFiscalSaidaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSaidaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntPessoaEntrada() As Long
            Get
                Return Me.nroIntPessoaEntradaField
            End Get
            Set(ByVal value As Long)
                Me.nroIntPessoaEntradaField = value
                Me.RaisePropertyChanged("nroIntPessoaEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPessoaEntradaSpecified() As Boolean
            Get
                Return Me.nroIntPessoaEntradaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPessoaEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaEntradaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntPessoaSaida() As Long
            Get
                Return Me.nroIntPessoaSaidaField
            End Get
            Set(ByVal value As Long)
                Me.nroIntPessoaSaidaField = value
                Me.RaisePropertyChanged("nroIntPessoaSaida")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPessoaSaidaSpecified() As Boolean
            Get
                Return Me.nroIntPessoaSaidaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPessoaSaidaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaSaidaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroNumeroEntrada is numeric, so any leading zeros in the source text are lost, unlike
        ''' the String nroNumeroInformadoCdvEntrada next to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroNumeroEntrada() As Long
            Get
                Return Me.nroNumeroEntradaField
            End Get
            Set(ByVal value As Long)
                Me.nroNumeroEntradaField = value
                Me.RaisePropertyChanged("nroNumeroEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroEntradaSpecified() As Boolean
            Get
                Return Me.nroNumeroEntradaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroNumeroEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroEntradaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroNumeroInformadoCdvEntrada() As String
            Get
                Return Me.nroNumeroInformadoCdvEntradaField
            End Get
            Set(ByVal value As String)
                Me.nroNumeroInformadoCdvEntradaField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdvEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroNumeroInformadoCdvSaida() As String
            Get
                Return Me.nroNumeroInformadoCdvSaidaField
            End Get
            Set(ByVal value As String)
                Me.nroNumeroInformadoCdvSaidaField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdvSaida")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroNumeroSaida() As Long
            Get
                Return Me.nroNumeroSaidaField
            End Get
            Set(ByVal value As Long)
                Me.nroNumeroSaidaField = value
                Me.RaisePropertyChanged("nroNumeroSaida")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroSaidaSpecified() As Boolean
            Get
                Return Me.nroNumeroSaidaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroNumeroSaidaFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroSaidaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The sequencial numbers come in two Longs, this one and nroSequencialCdvOrigem, each with
        ''' its own flag, so one can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroSequencialCdv() As Long
            Get
                Return Me.nroSequencialCdvField
            End Get
            Set(ByVal value As Long)
                Me.nroSequencialCdvField = value
                Me.RaisePropertyChanged("nroSequencialCdv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroSequencialCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvSpecified")
            End Set
        End Property

        ''' <summary>
        ''' When nroSequencialCdvOrigemSpecified is False, this value is skipped even if it equals
        ''' nroSequencialCdv.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroSequencialCdvOrigem() As Long
            Get
                Return Me.nroSequencialCdvOrigemField
            End Get
            Set(ByVal value As Long)
                Me.nroSequencialCdvOrigemField = value
                Me.RaisePropertyChanged("nroSequencialCdvOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvOrigemSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvOrigemFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroSequencialCdvOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvOrigemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Series are Strings and carry no Specified flag, so they are omitted only when Nothing;
        ''' an empty String still produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroSerieEntrada() As String
            Get
                Return Me.nroSerieEntradaField
            End Get
            Set(ByVal value As String)
                Me.nroSerieEntradaField = value
                Me.RaisePropertyChanged("nroSerieEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroSerieSaida() As String
            Get
                Return Me.nroSerieSaidaField
            End Get
            Set(ByVal value As String)
                Me.nroSerieSaidaField = value
                Me.RaisePropertyChanged("nroSerieSaida")
            End Set
        End Property

        ''' <summary>
        ''' observacao is free text written as given. XmlSerializer escapes characters such as &lt;
        ''' and &amp; when writing, so callers need not escape them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set(ByVal value As String)
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property tpPessoaEntrada() As String
            Get
                Return Me.tpPessoaEntradaField
            End Get
            Set(ByVal value As String)
                Me.tpPessoaEntradaField = value
                Me.RaisePropertyChanged("tpPessoaEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property tpPessoaSaida() As String
            Get
                Return Me.tpPessoaSaidaField
            End Get
            Set(ByVal value As String)
                Me.tpPessoaSaidaField = value
                Me.RaisePropertyChanged("tpPessoaSaida")
            End Set
        End Property

        ''' <summary>
        ''' tpSituacao here is a String with no check on its value. estoqueReservaED has a member of
        ''' the same name that is stored separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As String)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        ''' <summary>
        ''' Text rides along with the desmontado indicator but is stored on its own; setting
        ''' indDesmontado does not fill or clear it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property txtMensagemDesmonte() As String
            Get
                Return Me.txtMensagemDesmonteField
            End Get
            Set(ByVal value As String)
                Me.txtMensagemDesmonteField = value
                Me.RaisePropertyChanged("txtMensagemDesmonte")
            End Set
        End Property

        ''' <summary>
        ''' txtPlaca is the last element at Order 34, so a member appended after it would take Order
        ''' 35.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set(ByVal value As String)
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class estoqueReservaED
        Inherits SELTETOR.CdvEstoqueWS.baseOrgCdvED

        ''' <summary>
        ''' estoqueReservaED also derives from baseOrgCdvED and serializes Order 0 to 5 after the
        ''' inherited elements. Its Date fields start at Date.MinValue, and the paired Specified
        ''' flags keep that default from being written as a real value.
        ''' </summary>
        Private dthCancelamentoReservaField As Date

        Private dthCancelamentoReservaFieldSpecified As Boolean

        Private dthInclusaoReservaField As Date

        Private dthInclusaoReservaFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a nested estoqueED that is serialized as a child element containing that type's
        ''' own members. A Nothing reference omits the element entirely.
        ''' </summary>
        Private estoqueEDField As SELTETOR.CdvEstoqueWS.estoqueED

        Private nroChaveAcessoNFeField As String

        Private nroIntEstoqueReservaField As Long

        Private nroIntEstoqueReservaFieldSpecified As Boolean

        Private tpSituacaoField As String

        ''' <summary>
        ''' Written in XML date-time form, and only when dthCancelamentoReservaSpecified is True.
        ''' Leaving the flag False sends no cancellation element at all, whatever the field holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dthCancelamentoReserva() As Date
            Get
                Return Me.dthCancelamentoReservaField
            End Get
            Set(ByVal value As Date)
                Me.dthCancelamentoReservaField = value
                Me.RaisePropertyChanged("dthCancelamentoReserva")
            End Set
        End Property

        ''' <summary>
        ''' When a reply without dthCancelamentoReserva is read, this stays False and the date stays
        ''' at Date.MinValue, so the flag, not the date, shows whether a value arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoReservaSpecified() As Boolean
            Get
                Return Me.dthCancelamentoReservaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthCancelamentoReservaFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoReservaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as dthCancelamentoReserva. The inclusion date must have
        ''' dthInclusaoReservaSpecified set True, or it is silently left out of the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthInclusaoReserva() As Date
            Get
                Return Me.dthInclusaoReservaField
            End Get
            Set(ByVal value As Date)
                Me.dthInclusaoReservaField = value
                Me.RaisePropertyChanged("dthInclusaoReserva")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoReservaSpecified() As Boolean
            Get
                Return Me.dthInclusaoReservaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInclusaoReservaFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoReservaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The setter replaces the whole nested object reference and reports the change under
        ''' "estoqueED". Changes made inside the nested object do not go through this setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property estoqueED() As SELTETOR.CdvEstoqueWS.estoqueED
            Get
                Return Me.estoqueEDField
            End Get
            Set(ByVal value As SELTETOR.CdvEstoqueWS.estoqueED)
                Me.estoqueEDField = value
                Me.RaisePropertyChanged("estoqueED")
            End Set
        End Property

        ''' <summary>
        ''' The access key is a String, so every character is sent unchanged; nothing here checks
        ''' its length or digits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroChaveAcessoNFe() As String
            Get
                Return Me.nroChaveAcessoNFeField
            End Get
            Set(ByVal value As String)
                Me.nroChaveAcessoNFeField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFe")
            End Set
        End Property

        ''' <summary>
        ''' This is the reservation's own number, separate from any stock number inside the nested
        ''' estoqueED, and it is sent only with nroIntEstoqueReservaSpecified True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEstoqueReserva() As Long
            Get
                Return Me.nroIntEstoqueReservaField
            End Get
            Set(ByVal value As Long)
                Me.nroIntEstoqueReservaField = value
                Me.RaisePropertyChanged("nroIntEstoqueReserva")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueReservaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueReservaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEstoqueReservaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueReservaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same element name as estoqueReduzED.tpSituacao, but a distinct member of this class at
        ''' Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As String)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request contract for the altera operation. IsWrapped True places the body inside an element
    ''' named altera in the given namespace, with arg0 as its only child. Unlike the ED classes,
    ''' these wrappers do not inherit baseOrgCdvED and raise no change notifications.
    ''' DebuggerStepThrough makes the debugger step over their constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class alteraRequest

        ''' <summary>
        ''' arg0 is a public field rather than a property. MessageBodyMember Order 0 makes it the
        ''' first and only body part, and Unqualified writes the arg0 element without a namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvEstoqueWS.estoqueED

        ''' <summary>
        ''' Lets an instance be created with arg0 left as Nothing, to be filled in afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets arg0 in one step without any null check, so Nothing is accepted and gives a request
        ''' with no estoqueED in it.
        ''' </summary>
        Public Sub New(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply contract for altera. The wrapper element alteraResponse holds one estoqueED in a
    ''' member named after the keyword return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class alteraResponse1

        ''' <summary>
        ''' The brackets escape the keyword return so it can serve as a field name, and the
        ''' serialized element is named return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Me.[return] refers to the field, while the bare [return] is the parameter of the same
        ''' name.
        ''' </summary>
        Public Sub New(ByVal [return] As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as alteraRequest but wrapped as alteraEstoque. The wrapper name, not the class
    ''' name, is what appears in the message, so the two calls differ on the wire only by that
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class alteraEstoqueRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for alteraEstoque, wrapped as alteraEstoqueResponse. As with the other Response1
    ''' classes, the result is read from [return].
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class alteraEstoqueResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for consultaSimples, which sends one estoqueED. Which of its members must be filled
    ''' in is not decided here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaSimplesRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for consultaSimples. It carries one estoqueED, not a list, so the shape allows at most
    ''' one record per reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaSimplesResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for buscaEstoque, wrapped as buscaEstoque, with the same single-arg0 layout as the
    ''' other single-record requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoque", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class buscaEstoqueRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for buscaEstoque. [return] stays Nothing when the reply carries no return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaEstoqueResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class buscaEstoqueResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for consulta, which differs from consultaSimplesRequest only in its wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for consulta, holding one estoqueED in [return].
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' The only request here whose body is an array of estoqueED, wrapped as excluiLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiListaRequest

        ''' <summary>
        ''' XmlElement with the explicit name arg0 on an array makes each item its own arg0 element
        ''' directly inside excluiLista, with no container element. For example, two items give two
        ''' sibling arg0 elements. An empty array and Nothing both give none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the given array as is. A caller that changes the array's items before the call is
        ''' sent changes what will be serialized.
        ''' </summary>
        Public Sub New(ByVal arg0() As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Has no body members, so the reply is just an empty excluiListaResponse wrapper and tells the
    ''' caller only that the operation returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiListaResponse1

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' Request for exclui, carrying a single estoqueED, unlike the array sent by excluiLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://estoque.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvEstoqueWS.estoqueED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Like excluiListaResponse1, this reply has no body members, so only the empty excluiResponse
    ''' wrapper comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://estoque.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiResponse1

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

End Namespace
