' Holds one stock-entry record as a bag of values that an XML serializer maps to and from the
' child elements of a SOAP message, and tells listeners whenever any value is assigned. Each
' public property reads or writes one private backing field, and its setter then calls
' RaisePropertyChanged with the property's own name, which fires PropertyChanged. Every Long and
' Date value is paired with a Boolean "Specified" property that the serializer consults to decide
' whether that element appears at all. String values have no flag and signal absence by being
' Nothing. Element order on the wire comes from the Order numbers 0 through 34, not from the order
' in which callers assign properties, and no member validates or converts any value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' XmlType puts this type in the namespace it names, while every element below is marked
    ''' Unqualified, so child elements are written in no namespace. DebuggerStepThrough makes the
    ''' debugger step over these accessors instead of stopping inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueEntradaVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Long defaults to 0 until assigned, so this field alone cannot tell "sent as zero" from
        ''' "never sent". The flag declared next carries that difference, and every Long field in
        ''' the class has such a partner.
        ''' </summary>
        Private anoField As Long
        
        ''' <summary>
        ''' Starts False, so a new instance serializes without an ano element even after anoField is
        ''' assigned, unless this flag is also set True.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields start as Nothing. No element here sets IsNullable, so a Nothing value is
        ''' left out of the XML entirely rather than written as a nil element.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codSitPecaEstoqueField As Long
        
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue. Its Specified flag keeps that default off the wire
        ''' until a caller sets the flag.
        ''' </summary>
        Private dthEmissaoField As Date
        
        Private dthEmissaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind… fields are kept as free text; nothing in this class restricts which characters
        ''' or lengths they may hold.
        ''' </summary>
        Private indAcopladaField As String
        
        Private indAcopladoEstoqueField As String
        
        Private indComponentePrincipalField As String
        
        Private indDesmontadoField As String
        
        Private indDigitacaoFinalizadaField As String
        
        Private indReservadoField As String
        
        Private nomeCompletoComponenteField As String
        
        Private nomeMarcaField As String
        
        Private nomeModeloField As String
        
        Private nomeReduzidoField As String
        
        Private nomeReduzidoOrigemField As String
        
        Private nroCnpjcpfField As String
        
        ''' <summary>
        ''' As with ano, each Long field from here on is followed by its own flag field, and the
        ''' property pair built over them is what the serializer links by name.
        ''' </summary>
        Private nroGrupoComponenteField As Long
        
        Private nroGrupoComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        Private nroIntEstoqueEntradaField As Long
        
        Private nroIntEstoqueEntradaFieldSpecified As Boolean
        
        Private nroIntEstoqueEntradaOrigemField As Long
        
        Private nroIntEstoqueEntradaOrigemFieldSpecified As Boolean
        
        Private nroIntNFEntradaField As Long
        
        Private nroIntNFEntradaFieldSpecified As Boolean
        
        Private nroIntNFSaidaField As Long
        
        Private nroIntNFSaidaFieldSpecified As Boolean
        
        Private nroNumeroInformadoCdvField As String
        
        ''' <summary>
        ''' Numeric, so unlike the text field declared just above it, any leading zeros in the value
        ''' do not survive a round trip.
        ''' </summary>
        Private nroNumeroNFField As Long
        
        Private nroNumeroNFFieldSpecified As Boolean
        
        Private nroSerieNFField As String
        
        Private qtdInformadaField As Long
        
        Private qtdInformadaFieldSpecified As Boolean
        
        Private qtdSaidaField As Long
        
        Private qtdSaidaFieldSpecified As Boolean
        
        Private tpPessoaNFField As String
        
        Private tpSituacaoField As String
        
        Private tpSituacaoNFField As String
        
        Private txtChassiField As String
        
        Private txtObsField As String
        
        Private txtObsNFField As String
        
        Private txtPlacaField As String
        
        ''' <summary>
        ''' Order 0 makes this the first child element. Once any serialized member carries an Order,
        ''' the serializer requires one on all of them, so a new property needs its own Order value.
        ''' Assigning ano does not touch anoSpecified; callers must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set
                Me.anoField = value
                ' Raised after the field is stored, so handlers that read ano see the new value.
                ' It fires on every assignment, including one that repeats the current value.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the
        ''' "Specified" name suffix, reads it to decide whether to write ano, and sets it True when
        ''' an incoming document contains ano. Example: ano = 0 with the flag False gives no
        ''' element, and with the flag True it gives &lt;ano&gt;0&lt;/ano&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                Me.anoFieldSpecified = value
                ' The flag raises its own notification, separate from ano's. A caller that sets
                ' the value and then the flag produces two events, in that order.
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text value with no flag: setting Nothing drops the element, and any other string is
        ''' written as given.
        ''' </summary>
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
        ''' When an incoming document lacks this element, the property keeps 0 and its flag stays
        ''' False. Readers should check codSitPecaEstoqueSpecified before treating 0 as a real code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired by name with codSitPecaEstoque. Renaming either property without the other breaks
        ''' the link, and the element would then always be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same value-plus-flag pattern as codSitPecaEstoque, at position 3 in the element
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML dateTime. The Kind of the assigned Date decides whether an offset, a Z
        ''' suffix or no zone marker follows the time, so the Kind matters as much as the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Without this flag set True, dthEmissao is omitted, which keeps the Date.MinValue default
        ''' from being sent by accident.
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
        ''' The indicator strings at Order 5 through 10 have no flag. Each one appears in the XML
        ''' only when it is not Nothing, and any text passes through unchecked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAcoplada() As String
            Get
                Return Me.indAcopladaField
            End Get
            Set
                Me.indAcopladaField = value
                Me.RaisePropertyChanged("indAcoplada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAcopladoEstoque() As String
            Get
                Return Me.indAcopladoEstoqueField
            End Get
            Set
                Me.indAcopladoEstoqueField = value
                Me.RaisePropertyChanged("indAcopladoEstoque")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                Me.indComponentePrincipalField = value
                Me.RaisePropertyChanged("indComponentePrincipal")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 8 among the elements; setting Nothing here drops the element without affecting
        ''' its neighbours.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' Last of the indicator strings, at Order 10; the nome… text values follow from Order 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indReservado() As String
            Get
                Return Me.indReservadoField
            End Get
            Set
                Me.indReservadoField = value
                Me.RaisePropertyChanged("indReservado")
            End Set
        End Property
        
        ''' <summary>
        ''' The name strings at Order 11 through 15 follow the same rule as the indicators: Nothing
        ''' omits the element, and nothing here trims or validates the text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nomeCompletoComponente() As String
            Get
                Return Me.nomeCompletoComponenteField
            End Get
            Set
                Me.nomeCompletoComponenteField = value
                Me.RaisePropertyChanged("nomeCompletoComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        ''' <summary>
        ''' Sits at Order 15, right after nomeReduzido; the two values are stored independently and
        ''' never copied between each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nomeReduzidoOrigem() As String
            Get
                Return Me.nomeReduzidoOrigemField
            End Get
            Set
                Me.nomeReduzidoOrigemField = value
                Me.RaisePropertyChanged("nomeReduzidoOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so any leading zeros or punctuation survive unchanged; no digit count or
        ''' format is checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long at Order 17 between text elements. Its position comes from Order, not from its
        ''' type, and its flag decides whether it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroGrupoComponente() As Long
            Get
                Return Me.nroGrupoComponenteField
            End Get
            Set
                Me.nroGrupoComponenteField = value
                Me.RaisePropertyChanged("nroGrupoComponente")
            End Set
        End Property
        
        ''' <summary>
        ''' The name must stay exactly "nroGrupoComponent" plus "Specified" for the serializer to
        ''' pair it with nroGrupoComponente.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroGrupoComponenteSpecified() As Boolean
            Get
                Return Me.nroGrupoComponenteFieldSpecified
            End Get
            Set
                Me.nroGrupoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroGrupoComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18. Like every Long here, 0 plus a False flag means "absent" and 0 plus a True
        ''' flag means an explicit zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponenteSpecified() As Boolean
            Get
                Return Me.nroIntComponenteFieldSpecified
            End Get
            Set
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 19. Nothing ties this value to nroIntEstoqueEntradaOrigem at Order 20; each keeps
        ''' its own value and flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntEstoqueEntrada() As Long
            Get
                Return Me.nroIntEstoqueEntradaField
            End Get
            Set
                Me.nroIntEstoqueEntradaField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntrada")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True automatically when a received document contains nroIntEstoqueEntrada. A caller
        ''' building a request must set it by hand.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueEntradaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueEntradaFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20, separate from nroIntEstoqueEntrada above; setting one never changes the other
        ''' or its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntEstoqueEntradaOrigem() As Long
            Get
                Return Me.nroIntEstoqueEntradaOrigemField
            End Get
            Set
                Me.nroIntEstoqueEntradaOrigemField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueEntradaOrigemSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueEntradaOrigemFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueEntradaOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The pair at Orders 21 and 22 works independently. Either one, both or neither may be
        ''' present in a message, depending on their flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntNFEntrada() As Long
            Get
                Return Me.nroIntNFEntradaField
            End Get
            Set
                Me.nroIntNFEntradaField = value
                Me.RaisePropertyChanged("nroIntNFEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNFEntradaSpecified() As Boolean
            Get
                Return Me.nroIntNFEntradaFieldSpecified
            End Get
            Set
                Me.nroIntNFEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNFEntradaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 22; omitted from the XML unless nroIntNFSaidaSpecified is True, whatever value is
        ''' stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroIntNFSaida() As Long
            Get
                Return Me.nroIntNFSaidaField
            End Get
            Set
                Me.nroIntNFSaidaField = value
                Me.RaisePropertyChanged("nroIntNFSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNFSaidaSpecified() As Boolean
            Get
                Return Me.nroIntNFSaidaFieldSpecified
            End Get
            Set
                Me.nroIntNFSaidaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNFSaidaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text despite the nro prefix, so it has no flag and is never parsed as a number here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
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
        ''' Order 24. A Long, so a value such as 007 is held and sent as 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroNumeroNF() As Long
            Get
                Return Me.nroNumeroNFField
            End Get
            Set
                Me.nroNumeroNFField = value
                Me.RaisePropertyChanged("nroNumeroNF")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroNFSpecified() As Boolean
            Get
                Return Me.nroNumeroNFFieldSpecified
            End Get
            Set
                Me.nroNumeroNFFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroNFSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text at Order 25; whatever string is assigned is sent as given, with no padding or
        ''' trimming.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroSerieNF() As String
            Get
                Return Me.nroSerieNFField
            End Get
            Set
                Me.nroSerieNFField = value
                Me.RaisePropertyChanged("nroSerieNF")
            End Set
        End Property
        
        ''' <summary>
        ''' Any Long is accepted, including negatives and 0, since no range is checked. Example:
        ''' qtdInformada = 5 with the flag False sends nothing, and setting the flag True sends
        ''' &lt;qtdInformada&gt;5&lt;/qtdInformada&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property qtdInformada() As Long
            Get
                Return Me.qtdInformadaField
            End Get
            Set
                Me.qtdInformadaField = value
                Me.RaisePropertyChanged("qtdInformada")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every flag here, assigning qtdInformada does not set this. Code that fills the
        ''' quantity must also set the flag or the quantity is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInformadaSpecified() As Boolean
            Get
                Return Me.qtdInformadaFieldSpecified
            End Get
            Set
                Me.qtdInformadaFieldSpecified = value
                Me.RaisePropertyChanged("qtdInformadaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No rule here ties qtdSaida to qtdInformada. Any relation between them is left to the
        ''' service reading the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property qtdSaida() As Long
            Get
                Return Me.qtdSaidaField
            End Get
            Set
                Me.qtdSaidaField = value
                Me.RaisePropertyChanged("qtdSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdSaidaSpecified() As Boolean
            Get
                Return Me.qtdSaidaFieldSpecified
            End Get
            Set
                Me.qtdSaidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdSaidaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The tp… and txt… strings at Order 28 through 34 close the sequence. Each is omitted when
        ''' Nothing and written verbatim otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property tpPessoaNF() As String
            Get
                Return Me.tpPessoaNFField
            End Get
            Set
                Me.tpPessoaNFField = value
                Me.RaisePropertyChanged("tpPessoaNF")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property tpSituacaoNF() As String
            Get
                Return Me.tpSituacaoNFField
            End Get
            Set
                Me.tpSituacaoNFField = value
                Me.RaisePropertyChanged("tpSituacaoNF")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text at Order 31; no length or character rule is applied to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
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
        ''' Kept separate from txtObs at Order 32; the two values are stored independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property txtObsNF() As String
            Get
                Return Me.txtObsNFField
            End Get
            Set
                Me.txtObsNFField = value
                Me.RaisePropertyChanged("txtObsNF")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 34 is the highest in use, so an element added after this one needs Order 35 or
        ''' more to keep its place at the end.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        ''' <summary>
        ''' Only the setters above raise this event, and every one of them does; the sender is
        ''' always this instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived types can raise notifications too. Each setter passes its property
        ''' name as a string literal, so renaming a property also means changing that literal, or
        ''' listeners receive a name that matches nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. When handlers are attached,
            ' they run at once on the caller's thread, so an exception in one propagates out of
            ' the property setter that triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
