' Holds one XML record of 67 child elements, which XmlSerializer reads into and writes from public
' properties, each backed by a private field. Elements go on the wire in the order set by each
' property's Order value, 0 through 66. Every element is unqualified, so only the type itself
' carries the namespace named in its XmlType attribute. Each value-typed element has a companion
' XmlIgnore Boolean whose True value marks the element as present, because a Short, Double or Date
' can never be Nothing. Every setter stores its value and then calls RaisePropertyChanged with the
' property's own name, so bound consumers hear of each change through INotifyPropertyChanged.
Namespace CdvVeiculoSoapWS
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculos.service.example/")>  _
Partial Public Class veiculoResposta
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields hold the raw values, and each public property reads and writes exactly one of
    ''' them with no validation, conversion or trimming. Whatever the serializer or a caller stores
    ''' comes back unchanged. Reference-typed fields start as Nothing and value-typed ones at their
    ''' type's default until something sets them.
    ''' </summary>
    Private chassiField As String
    
    ''' <summary>
    ''' Starts at Date.MinValue on a new instance, and after reading it stays there when the element
    ''' is absent. Only dtAquisicaoFieldSpecified tells that default apart from a value that really
    ''' arrived.
    ''' </summary>
    Private dtAquisicaoField As Date
    
    ''' <summary>
    ''' Presence flag paired with dtAquisicaoField. It is False on a new instance, so a freshly
    ''' built object writes no dtAquisicao element until a caller sets this True.
    ''' </summary>
    Private dtAquisicaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' String fields have no presence flag of their own. Nothing stands for an absent element, both
    ''' after reading and when deciding what to write.
    ''' </summary>
    Private placaField As String
    
    Private ufPlacaField As String
    
    Private lacrePlacaField As String
    
    Private placasAnterioresField As String
    
    ''' <summary>
    ''' Long rather than Integer lets this element hold values above Integer.MaxValue
    ''' (2,147,483,647). For example, the text 12345678901 fits here, while the same text aimed at
    ''' an Integer element would fail to parse.
    ''' </summary>
    Private renavamField As Long
    
    Private renavamFieldSpecified As Boolean
    
    ''' <summary>
    ''' Short limits the element to -32768..32767. Incoming text such as 40000 makes deserialization
    ''' fail with an exception instead of storing a clipped number, and the same limit applies to
    ''' every other Short field below.
    ''' </summary>
    Private anoFabricacaoField As Short
    
    Private anoFabricacaoFieldSpecified As Boolean
    
    Private anoModeloField As Short
    
    Private anoModeloFieldSpecified As Boolean
    
    Private potenciaField As Short
    
    Private potenciaFieldSpecified As Boolean
    
    Private cilindradaField As Short
    
    Private cilindradaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as free text; no length or format is enforced on assignment or on reading.
    ''' </summary>
    Private motorField As String
    
    Private eixosField As Short
    
    Private eixosFieldSpecified As Boolean
    
    ''' <summary>
    ''' Double fields are parsed and written through XmlConvert, which ignores the machine's
    ''' culture. The text 1234.5 reads as 1234.5 on any locale, while 1234,5 is rejected as
    ''' malformed.
    ''' </summary>
    Private cmtField As Double
    
    Private cmtFieldSpecified As Boolean
    
    Private pbtField As Double
    
    Private pbtFieldSpecified As Boolean
    
    Private lotacaoField As Short
    
    Private lotacaoFieldSpecified As Boolean
    
    Private cargaField As Double
    
    Private cargaFieldSpecified As Boolean
    
    Private codCarroceriaField As Short
    
    Private codCarroceriaFieldSpecified As Boolean
    
    Private descCarroceriaField As String
    
    Private codEspecieField As Short
    
    Private codEspecieFieldSpecified As Boolean
    
    Private descEspecieField As String
    
    ''' <summary>
    ''' Integer rather than the Short used by most code fields, so values above 32767, such as
    ''' 50000, are accepted for this element.
    ''' </summary>
    Private codMarcaField As Integer
    
    Private codMarcaFieldSpecified As Boolean
    
    Private descMarcaField As String
    
    Private codCorField As Short
    
    Private codCorFieldSpecified As Boolean
    
    Private descCorField As String
    
    Private codPorteField As Short
    
    Private codPorteFieldSpecified As Boolean
    
    Private descPorteField As String
    
    Private codCategoriaField As Short
    
    Private codCategoriaFieldSpecified As Boolean
    
    Private descCategoriaField As String
    
    Private codTipoField As Short
    
    Private codTipoFieldSpecified As Boolean
    
    Private descTipoField As String
    
    Private codCombustivelField As Short
    
    Private codCombustivelFieldSpecified As Boolean
    
    Private descCombustivelField As String
    
    Private codProcedenciaField As Short
    
    Private codProcedenciaFieldSpecified As Boolean
    
    Private descProcedenciaField As String
    
    Private codSituacaoField As Short
    
    Private codSituacaoFieldSpecified As Boolean
    
    Private descSituacaoField As String
    
    Private codMunicipioField As Integer
    
    Private codMunicipioFieldSpecified As Boolean
    
    Private codMunicipioRenavamField As Integer
    
    Private codMunicipioRenavamFieldSpecified As Boolean
    
    Private descMunicipioField As String
    
    Private codMotivoBaixaField As Integer
    
    Private codMotivoBaixaFieldSpecified As Boolean
    
    Private descrMotivoBaixaField As String
    
    Private chassiRemarcadoField As String
    
    Private codAtualizacaoField As Integer
    
    Private codAtualizacaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Class-typed fields have no Specified flag, because Nothing already means absent. The
    ''' serializer leaves them Nothing when their element is missing and writes no element while
    ''' they are Nothing.
    ''' </summary>
    Private proprietarioField As proprietario
    
    Private irregularidadeField As irregularidade
    
    Private furtoField As furto
    
    Private licenciamentoField As licenciamento
    
    Private depositoField As deposito
    
    Private leilaoField As leilao
    
    Private processoDMIField As processoDMI
    
    Private comunicadoVendaField As comunicadoVenda
    
    Private origemDadosField As String
    
    Private valorIpvaField As Double
    
    Private valorIpvaFieldSpecified As Boolean
    
    Private valorLicenciamentoField As Double
    
    Private valorLicenciamentoFieldSpecified As Boolean
    
    Private valorMultasField As Double
    
    Private valorMultasFieldSpecified As Boolean
    
    Private valorDpvatField As Double
    
    Private valorDpvatFieldSpecified As Boolean
    
    ''' <summary>
    ''' SByte maps to xs:byte, range -128..127, so an element value of 200 cannot be read into this
    ''' field or the other ind* fields.
    ''' </summary>
    Private indMultaRenainfField As SByte
    
    Private indMultaRenainfFieldSpecified As Boolean
    
    Private indComunicacaoVendaField As SByte
    
    Private indComunicacaoVendaFieldSpecified As Boolean
    
    Private indRestricaoRenajudField As SByte
    
    Private indRestricaoRenajudFieldSpecified As Boolean
    
    Private indRestricaoRfbField As SByte
    
    Private indRestricaoRfbFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer presence-paired field like the other numeric ones; a default 0 alone does not show
    ''' whether the element was sent.
    ''' </summary>
    Private pointerField As Integer
    
    Private pointerFieldSpecified As Boolean
    
    Private codUsoField As Short
    
    Private codUsoFieldSpecified As Boolean
    
    Private descUsoField As String
    
    ''' <summary>
    ''' An empty string is written as an empty element, whereas Nothing writes no element at all.
    ''' Code that clears these values must pick one of the two deliberately.
    ''' </summary>
    Private qrCodePlacaDianteiraField As String
    
    Private qrCodePlacaTraseiraField As String
    
    Private qrCodePlacaSegundaTraseiraField As String
    
    ''' <summary>
    ''' The element name comes straight from the property name because the attribute sets no
    ''' ElementName, so renaming chassi changes what is read and written. Once any member carries an
    ''' Order, XmlSerializer insists that every element member has one. A new property here
    ''' therefore needs the next unused number, 67, or building the serializer throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property chassi() As String
        Get
            ' Getters return the stored field directly, with no lazy loading, copying or event.
            Return Me.chassiField
        End Get
        Set
            ' The field is assigned before the event is raised, so a PropertyChanged handler that
            ' reads chassi already sees the new value.
            Me.chassiField = value
            ' The event fires on every set, even when the new value equals the old one. The name
            ' passed is a literal string that must match the property name, or bound listeners
            ' will miss the change.
            Me.RaisePropertyChanged("chassi")
        End Set
    End Property
    
    ''' <summary>
    ''' With no DataType narrowing it to a date only, this is written and read as xs:dateTime text,
    ''' time part included. It is emitted only while dtAquisicaoSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property dtAquisicao() As Date
        Get
            Return Me.dtAquisicaoField
        End Get
        Set
            Me.dtAquisicaoField = value
            Me.RaisePropertyChanged("dtAquisicao")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognizes the name ending in
    ''' Specified, emits dtAquisicao only when this is True on writing, and sets this True once the
    ''' element turns up on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtAquisicaoSpecified() As Boolean
        Get
            Return Me.dtAquisicaoFieldSpecified
        End Get
        Set
            Me.dtAquisicaoFieldSpecified = value
            ' The change is reported as dtAquisicaoSpecified, not dtAquisicao, so a listener
            ' watching only the value property will not notice presence toggling.
            Me.RaisePropertyChanged("dtAquisicaoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Unqualified form means the element is matched in no namespace. An incoming placa element
    ''' that instead carries the type's namespace is treated as unknown and skipped, which leaves
    ''' this property Nothing without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property placa() As String
        Get
            Return Me.placaField
        End Get
        Set
            Me.placaField = value
            Me.RaisePropertyChanged("placa")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other string elements, nothing here checks length or case; the text is stored
    ''' exactly as read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property ufPlaca() As String
        Get
            Return Me.ufPlacaField
        End Get
        Set
            Me.ufPlacaField = value
            Me.RaisePropertyChanged("ufPlaca")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property lacrePlaca() As String
        Get
            Return Me.lacrePlacaField
        End Get
        Set
            Me.lacrePlacaField = value
            Me.RaisePropertyChanged("lacrePlaca")
        End Set
    End Property
    
    ''' <summary>
    ''' A single string, so any grouping or separators inside it are kept as received and not split
    ''' into a list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property placasAnteriores() As String
        Get
            Return Me.placasAnterioresField
        End Get
        Set
            Me.placasAnterioresField = value
            Me.RaisePropertyChanged("placasAnteriores")
        End Set
    End Property
    
    ''' <summary>
    ''' Reading renavam cannot tell an absent element from an explicit zero, since both yield 0.
    ''' Check renavamSpecified to tell them apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property renavam() As Long
        Get
            Return Me.renavamField
        End Get
        Set
            Me.renavamField = value
            Me.RaisePropertyChanged("renavam")
        End Set
    End Property
    
    ''' <summary>
    ''' A caller building an instance to send must set renavam and also set this to True, because
    ''' setting only the value leaves the element out of the output. The two setters are
    ''' independent, so either may be called first.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property renavamSpecified() As Boolean
        Get
            Return Me.renavamFieldSpecified
        End Get
        Set
            Me.renavamFieldSpecified = value
            Me.RaisePropertyChanged("renavamSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: an incoming element holding 1999 sets this to 1999, and the serializer then sets
    ''' anoFabricacaoSpecified to True. With the element missing, the two stay at 0 and False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property anoFabricacao() As Short
        Get
            Return Me.anoFabricacaoField
        End Get
        Set
            Me.anoFabricacaoField = value
            Me.RaisePropertyChanged("anoFabricacao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property anoFabricacaoSpecified() As Boolean
        Get
            Return Me.anoFabricacaoFieldSpecified
        End Get
        Set
            Me.anoFabricacaoFieldSpecified = value
            Me.RaisePropertyChanged("anoFabricacaoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored separately from anoFabricacao; no rule here relates the two values or requires both
    ''' to be present together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property anoModelo() As Short
        Get
            Return Me.anoModeloField
        End Get
        Set
            Me.anoModeloField = value
            Me.RaisePropertyChanged("anoModelo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property anoModeloSpecified() As Boolean
        Get
            Return Me.anoModeloFieldSpecified
        End Get
        Set
            Me.anoModeloFieldSpecified = value
            Me.RaisePropertyChanged("anoModeloSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property potencia() As Short
        Get
            Return Me.potenciaField
        End Get
        Set
            Me.potenciaField = value
            Me.RaisePropertyChanged("potencia")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property potenciaSpecified() As Boolean
        Get
            Return Me.potenciaFieldSpecified
        End Get
        Set
            Me.potenciaFieldSpecified = value
            Me.RaisePropertyChanged("potenciaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' cilindrada 0 with cilindradaSpecified False means the element was missing, while 0 with True
    ''' means the element explicitly said 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
    Public Property cilindrada() As Short
        Get
            Return Me.cilindradaField
        End Get
        Set
            Me.cilindradaField = value
            Me.RaisePropertyChanged("cilindrada")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cilindradaSpecified() As Boolean
        Get
            Return Me.cilindradaFieldSpecified
        End Get
        Set
            Me.cilindradaFieldSpecified = value
            Me.RaisePropertyChanged("cilindradaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' String elements carry no flag, so Nothing both marks an absent element after reading and
    ''' suppresses the element when writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
    Public Property motor() As String
        Get
            Return Me.motorField
        End Get
        Set
            Me.motorField = value
            Me.RaisePropertyChanged("motor")
        End Set
    End Property
    
    ''' <summary>
    ''' Short-typed count, range -32768..32767, with its own presence flag in eixosSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
    Public Property eixos() As Short
        Get
            Return Me.eixosField
        End Get
        Set
            Me.eixosField = value
            Me.RaisePropertyChanged("eixos")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property eixosSpecified() As Boolean
        Get
            Return Me.eixosFieldSpecified
        End Get
        Set
            Me.eixosFieldSpecified = value
            Me.RaisePropertyChanged("eixosSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Special Double values round-trip too: XmlConvert writes PositiveInfinity as INF and NaN as
    ''' NaN, and reads those tokens back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
    Public Property cmt() As Double
        Get
            Return Me.cmtField
        End Get
        Set
            Me.cmtField = value
            Me.RaisePropertyChanged("cmt")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cmtSpecified() As Boolean
        Get
            Return Me.cmtFieldSpecified
        End Get
        Set
            Me.cmtFieldSpecified = value
            Me.RaisePropertyChanged("cmtSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same Double handling as cmt; the element is written only while pbtSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
    Public Property pbt() As Double
        Get
            Return Me.pbtField
        End Get
        Set
            Me.pbtField = value
            Me.RaisePropertyChanged("pbt")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property pbtSpecified() As Boolean
        Get
            Return Me.pbtFieldSpecified
        End Get
        Set
            Me.pbtFieldSpecified = value
            Me.RaisePropertyChanged("pbtSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Short-typed, so negative numbers are accepted as they stand; no range check beyond the
    ''' type's own limits is applied.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
    Public Property lotacao() As Short
        Get
            Return Me.lotacaoField
        End Get
        Set
            Me.lotacaoField = value
            Me.RaisePropertyChanged("lotacao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lotacaoSpecified() As Boolean
        Get
            Return Me.lotacaoFieldSpecified
        End Get
        Set
            Me.lotacaoFieldSpecified = value
            Me.RaisePropertyChanged("lotacaoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Double with its own presence flag; a caller clearing it should reset cargaSpecified to False
    ''' rather than rely on storing 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
    Public Property carga() As Double
        Get
            Return Me.cargaField
        End Get
        Set
            Me.cargaField = value
            Me.RaisePropertyChanged("carga")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cargaSpecified() As Boolean
        Get
            Return Me.cargaFieldSpecified
        End Get
        Set
            Me.cargaFieldSpecified = value
            Me.RaisePropertyChanged("cargaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Code and description travel as separate elements. Nothing ties descCarroceria to
    ''' codCarroceria, so either can arrive without the other, and changing one leaves the other
    ''' untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
    Public Property codCarroceria() As Short
        Get
            Return Me.codCarroceriaField
        End Get
        Set
            Me.codCarroceriaField = value
            Me.RaisePropertyChanged("codCarroceria")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codCarroceriaSpecified() As Boolean
        Get
            Return Me.codCarroceriaFieldSpecified
        End Get
        Set
            Me.codCarroceriaFieldSpecified = value
            Me.RaisePropertyChanged("codCarroceriaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The description is not looked up from the code; it holds only what the XML or a caller
    ''' supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
    Public Property descCarroceria() As String
        Get
            Return Me.descCarroceriaField
        End Get
        Set
            Me.descCarroceriaField = value
            Me.RaisePropertyChanged("descCarroceria")
        End Set
    End Property
    
    ''' <summary>
    ''' Same code/description split as codCarroceria; codEspecie carries a flag, while descEspecie
    ''' relies on Nothing for absence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
    Public Property codEspecie() As Short
        Get
            Return Me.codEspecieField
        End Get
        Set
            Me.codEspecieField = value
            Me.RaisePropertyChanged("codEspecie")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codEspecieSpecified() As Boolean
        Get
            Return Me.codEspecieFieldSpecified
        End Get
        Set
            Me.codEspecieFieldSpecified = value
            Me.RaisePropertyChanged("codEspecieSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
    Public Property descEspecie() As String
        Get
            Return Me.descEspecieField
        End Get
        Set
            Me.descEspecieField = value
            Me.RaisePropertyChanged("descEspecie")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer where most sibling codes are Short, so the range reaches 2,147,483,647 and 32768 is
    ''' a legal value here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
    Public Property codMarca() As Integer
        Get
            Return Me.codMarcaField
        End Get
        Set
            Me.codMarcaField = value
            Me.RaisePropertyChanged("codMarca")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codMarcaSpecified() As Boolean
        Get
            Return Me.codMarcaFieldSpecified
        End Get
        Set
            Me.codMarcaFieldSpecified = value
            Me.RaisePropertyChanged("codMarcaSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
    Public Property descMarca() As String
        Get
            Return Me.descMarcaField
        End Get
        Set
            Me.descMarcaField = value
            Me.RaisePropertyChanged("descMarca")
        End Set
    End Property
    
    ''' <summary>
    ''' Code stored apart from descCor; the two are independent elements at Orders 23 and 24.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
    Public Property codCor() As Short
        Get
            Return Me.codCorField
        End Get
        Set
            Me.codCorField = value
            Me.RaisePropertyChanged("codCor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codCorSpecified() As Boolean
        Get
            Return Me.codCorFieldSpecified
        End Get
        Set
            Me.codCorFieldSpecified = value
            Me.RaisePropertyChanged("codCorSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
    Public Property descCor() As String
        Get
            Return Me.descCorField
        End Get
        Set
            Me.descCorField = value
            Me.RaisePropertyChanged("descCor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
    Public Property codPorte() As Short
        Get
            Return Me.codPorteField
        End Get
        Set
            Me.codPorteField = value
            Me.RaisePropertyChanged("codPorte")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codPorteSpecified() As Boolean
        Get
            Return Me.codPorteFieldSpecified
        End Get
        Set
            Me.codPorteFieldSpecified = value
            Me.RaisePropertyChanged("codPorteSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
    Public Property descPorte() As String
        Get
            Return Me.descPorteField
        End Get
        Set
            Me.descPorteField = value
            Me.RaisePropertyChanged("descPorte")
        End Set
    End Property
    
    ''' <summary>
    ''' Short code with flag, followed by its text counterpart at Order 28.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
    Public Property codCategoria() As Short
        Get
            Return Me.codCategoriaField
        End Get
        Set
            Me.codCategoriaField = value
            Me.RaisePropertyChanged("codCategoria")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codCategoriaSpecified() As Boolean
        Get
            Return Me.codCategoriaFieldSpecified
        End Get
        Set
            Me.codCategoriaFieldSpecified = value
            Me.RaisePropertyChanged("codCategoriaSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
    Public Property descCategoria() As String
        Get
            Return Me.descCategoriaField
        End Get
        Set
            Me.descCategoriaField = value
            Me.RaisePropertyChanged("descCategoria")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
    Public Property codTipo() As Short
        Get
            Return Me.codTipoField
        End Get
        Set
            Me.codTipoField = value
            Me.RaisePropertyChanged("codTipo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codTipoSpecified() As Boolean
        Get
            Return Me.codTipoFieldSpecified
        End Get
        Set
            Me.codTipoFieldSpecified = value
            Me.RaisePropertyChanged("codTipoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
    Public Property descTipo() As String
        Get
            Return Me.descTipoField
        End Get
        Set
            Me.descTipoField = value
            Me.RaisePropertyChanged("descTipo")
        End Set
    End Property
    
    ''' <summary>
    ''' Short code; reading it with codCombustivelSpecified False gives 0, which must not be taken
    ''' as a received value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
    Public Property codCombustivel() As Short
        Get
            Return Me.codCombustivelField
        End Get
        Set
            Me.codCombustivelField = value
            Me.RaisePropertyChanged("codCombustivel")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codCombustivelSpecified() As Boolean
        Get
            Return Me.codCombustivelFieldSpecified
        End Get
        Set
            Me.codCombustivelFieldSpecified = value
            Me.RaisePropertyChanged("codCombustivelSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
    Public Property descCombustivel() As String
        Get
            Return Me.descCombustivelField
        End Get
        Set
            Me.descCombustivelField = value
            Me.RaisePropertyChanged("descCombustivel")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
    Public Property codProcedencia() As Short
        Get
            Return Me.codProcedenciaField
        End Get
        Set
            Me.codProcedenciaField = value
            Me.RaisePropertyChanged("codProcedencia")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codProcedenciaSpecified() As Boolean
        Get
            Return Me.codProcedenciaFieldSpecified
        End Get
        Set
            Me.codProcedenciaFieldSpecified = value
            Me.RaisePropertyChanged("codProcedenciaSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
    Public Property descProcedencia() As String
        Get
            Return Me.descProcedenciaField
        End Get
        Set
            Me.descProcedenciaField = value
            Me.RaisePropertyChanged("descProcedencia")
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with descSituacao at Order 36; updating one never refreshes the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
    Public Property codSituacao() As Short
        Get
            Return Me.codSituacaoField
        End Get
        Set
            Me.codSituacaoField = value
            Me.RaisePropertyChanged("codSituacao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codSituacaoSpecified() As Boolean
        Get
            Return Me.codSituacaoFieldSpecified
        End Get
        Set
            Me.codSituacaoFieldSpecified = value
            Me.RaisePropertyChanged("codSituacaoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
    Public Property descSituacao() As String
        Get
            Return Me.descSituacaoField
        End Get
        Set
            Me.descSituacaoField = value
            Me.RaisePropertyChanged("descSituacao")
        End Set
    End Property
    
    ''' <summary>
    ''' Two separate Integer municipality codes follow, codMunicipio and codMunicipioRenavam, each
    ''' with its own flag, so one can be present while the other is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
    Public Property codMunicipio() As Integer
        Get
            Return Me.codMunicipioField
        End Get
        Set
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
            Me.codMunicipioFieldSpecified = value
            Me.RaisePropertyChanged("codMunicipioSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of codMunicipio: setting one does not copy into or validate the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
    Public Property codMunicipioRenavam() As Integer
        Get
            Return Me.codMunicipioRenavamField
        End Get
        Set
            Me.codMunicipioRenavamField = value
            Me.RaisePropertyChanged("codMunicipioRenavam")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codMunicipioRenavamSpecified() As Boolean
        Get
            Return Me.codMunicipioRenavamFieldSpecified
        End Get
        Set
            Me.codMunicipioRenavamFieldSpecified = value
            Me.RaisePropertyChanged("codMunicipioRenavamSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Single description string; there is no separate description for codMunicipioRenavam among
    ''' these properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
    Public Property descMunicipio() As String
        Get
            Return Me.descMunicipioField
        End Get
        Set
            Me.descMunicipioField = value
            Me.RaisePropertyChanged("descMunicipio")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
    Public Property codMotivoBaixa() As Integer
        Get
            Return Me.codMotivoBaixaField
        End Get
        Set
            Me.codMotivoBaixaField = value
            Me.RaisePropertyChanged("codMotivoBaixa")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codMotivoBaixaSpecified() As Boolean
        Get
            Return Me.codMotivoBaixaFieldSpecified
        End Get
        Set
            Me.codMotivoBaixaFieldSpecified = value
            Me.RaisePropertyChanged("codMotivoBaixaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is descrMotivoBaixa exactly, with the extra letter, because it comes from
    ''' the property name; the description properties above are named desc.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
    Public Property descrMotivoBaixa() As String
        Get
            Return Me.descrMotivoBaixaField
        End Get
        Set
            Me.descrMotivoBaixaField = value
            Me.RaisePropertyChanged("descrMotivoBaixa")
        End Set
    End Property
    
    ''' <summary>
    ''' String, so unlike the numeric fields it needs no presence flag; Nothing means not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
    Public Property chassiRemarcado() As String
        Get
            Return Me.chassiRemarcadoField
        End Get
        Set
            Me.chassiRemarcadoField = value
            Me.RaisePropertyChanged("chassiRemarcado")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer with a flag, placed at Order 43, just before the block of nested objects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
    Public Property codAtualizacao() As Integer
        Get
            Return Me.codAtualizacaoField
        End Get
        Set
            Me.codAtualizacaoField = value
            Me.RaisePropertyChanged("codAtualizacao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codAtualizacaoSpecified() As Boolean
        Get
            Return Me.codAtualizacaoFieldSpecified
        End Get
        Set
            Me.codAtualizacaoFieldSpecified = value
            Me.RaisePropertyChanged("codAtualizacaoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The property shares its name with its type. Assigning a new object raises PropertyChanged
    ''' for proprietario, but later edits made inside that object raise nothing on this instance.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
    Public Property proprietario() As proprietario
        Get
            Return Me.proprietarioField
        End Get
        Set
            Me.proprietarioField = value
            Me.RaisePropertyChanged("proprietario")
        End Set
    End Property
    
    ''' <summary>
    ''' Nested object that stays Nothing when its element is missing, so callers must test for
    ''' Nothing before reading its members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
    Public Property irregularidade() As irregularidade
        Get
            Return Me.irregularidadeField
        End Get
        Set
            Me.irregularidadeField = value
            Me.RaisePropertyChanged("irregularidade")
        End Set
    End Property
    
    ''' <summary>
    ''' Same handling as the other nested objects: the reference is stored as given, and a
    ''' notification fires only when the reference itself is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
    Public Property furto() As furto
        Get
            Return Me.furtoField
        End Get
        Set
            Me.furtoField = value
            Me.RaisePropertyChanged("furto")
        End Set
    End Property
    
    ''' <summary>
    ''' Nested element serialized with its own members inside; its internal ordering is governed by
    ''' its own type, not by this one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
    Public Property licenciamento() As licenciamento
        Get
            Return Me.licenciamentoField
        End Get
        Set
            Me.licenciamentoField = value
            Me.RaisePropertyChanged("licenciamento")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
    Public Property deposito() As deposito
        Get
            Return Me.depositoField
        End Get
        Set
            Me.depositoField = value
            Me.RaisePropertyChanged("deposito")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
    Public Property leilao() As leilao
        Get
            Return Me.leilaoField
        End Get
        Set
            Me.leilaoField = value
            Me.RaisePropertyChanged("leilao")
        End Set
    End Property
    
    ''' <summary>
    ''' Nested object at Order 50; absent element means Nothing, not an empty instance.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
    Public Property processoDMI() As processoDMI
        Get
            Return Me.processoDMIField
        End Get
        Set
            Me.processoDMIField = value
            Me.RaisePropertyChanged("processoDMI")
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the nested objects; origemDados follows at Order 52.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
    Public Property comunicadoVenda() As comunicadoVenda
        Get
            Return Me.comunicadoVendaField
        End Get
        Set
            Me.comunicadoVendaField = value
            Me.RaisePropertyChanged("comunicadoVenda")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text with no flag; Nothing means the element was not supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
    Public Property origemDados() As String
        Get
            Return Me.origemDadosField
        End Get
        Set
            Me.origemDadosField = value
            Me.RaisePropertyChanged("origemDados")
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts are binary Double, so a value like 0.1 is held approximately. Adding 0.1 and 0.2
    ''' from two of these fields gives 0.30000000000000004 rather than exactly 0.3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
    Public Property valorIpva() As Double
        Get
            Return Me.valorIpvaField
        End Get
        Set
            Me.valorIpvaField = value
            Me.RaisePropertyChanged("valorIpva")
        End Set
    End Property
    
    ''' <summary>
    ''' Each amount has its own flag, so valorIpva can be present while valorMultas is absent. Sum
    ''' only the ones whose flag is True to avoid counting default zeros as data.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property valorIpvaSpecified() As Boolean
        Get
            Return Me.valorIpvaFieldSpecified
        End Get
        Set
            Me.valorIpvaFieldSpecified = value
            Me.RaisePropertyChanged("valorIpvaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Double amount written only while valorLicenciamentoSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
    Public Property valorLicenciamento() As Double
        Get
            Return Me.valorLicenciamentoField
        End Get
        Set
            Me.valorLicenciamentoField = value
            Me.RaisePropertyChanged("valorLicenciamento")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property valorLicenciamentoSpecified() As Boolean
        Get
            Return Me.valorLicenciamentoFieldSpecified
        End Get
        Set
            Me.valorLicenciamentoFieldSpecified = value
            Me.RaisePropertyChanged("valorLicenciamentoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same presence rule: 0 with the flag False means the element was not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
    Public Property valorMultas() As Double
        Get
            Return Me.valorMultasField
        End Get
        Set
            Me.valorMultasField = value
            Me.RaisePropertyChanged("valorMultas")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property valorMultasSpecified() As Boolean
        Get
            Return Me.valorMultasFieldSpecified
        End Get
        Set
            Me.valorMultasFieldSpecified = value
            Me.RaisePropertyChanged("valorMultasSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the four Double amounts, Orders 53 through 56, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
    Public Property valorDpvat() As Double
        Get
            Return Me.valorDpvatField
        End Get
        Set
            Me.valorDpvatField = value
            Me.RaisePropertyChanged("valorDpvat")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property valorDpvatSpecified() As Boolean
        Get
            Return Me.valorDpvatFieldSpecified
        End Get
        Set
            Me.valorDpvatFieldSpecified = value
            Me.RaisePropertyChanged("valorDpvatSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Only the number is kept. Any value from -128 to 127 is accepted, and the meaning of
    ''' particular values is not checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
    Public Property indMultaRenainf() As SByte
        Get
            Return Me.indMultaRenainfField
        End Get
        Set
            Me.indMultaRenainfField = value
            Me.RaisePropertyChanged("indMultaRenainf")
        End Set
    End Property
    
    ''' <summary>
    ''' As with the other flags, the serializer sets this True whenever the element is read,
    ''' including when its value is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indMultaRenainfSpecified() As Boolean
        Get
            Return Me.indMultaRenainfFieldSpecified
        End Get
        Set
            Me.indMultaRenainfFieldSpecified = value
            Me.RaisePropertyChanged("indMultaRenainfSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' SByte indicator at Order 58; it shares the -128..127 range of the other ind* properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
    Public Property indComunicacaoVenda() As SByte
        Get
            Return Me.indComunicacaoVendaField
        End Get
        Set
            Me.indComunicacaoVendaField = value
            Me.RaisePropertyChanged("indComunicacaoVenda")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indComunicacaoVendaSpecified() As Boolean
        Get
            Return Me.indComunicacaoVendaFieldSpecified
        End Get
        Set
            Me.indComunicacaoVendaFieldSpecified = value
            Me.RaisePropertyChanged("indComunicacaoVendaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' SByte indicator at Order 59, independent of the other indicators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
    Public Property indRestricaoRenajud() As SByte
        Get
            Return Me.indRestricaoRenajudField
        End Get
        Set
            Me.indRestricaoRenajudField = value
            Me.RaisePropertyChanged("indRestricaoRenajud")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indRestricaoRenajudSpecified() As Boolean
        Get
            Return Me.indRestricaoRenajudFieldSpecified
        End Get
        Set
            Me.indRestricaoRenajudFieldSpecified = value
            Me.RaisePropertyChanged("indRestricaoRenajudSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Last indicator, at Order 60; each of the four ind* values carries its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
    Public Property indRestricaoRfb() As SByte
        Get
            Return Me.indRestricaoRfbField
        End Get
        Set
            Me.indRestricaoRfbField = value
            Me.RaisePropertyChanged("indRestricaoRfb")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indRestricaoRfbSpecified() As Boolean
        Get
            Return Me.indRestricaoRfbFieldSpecified
        End Get
        Set
            Me.indRestricaoRfbFieldSpecified = value
            Me.RaisePropertyChanged("indRestricaoRfbSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer element written in plain decimal form, only while pointerSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
    Public Property pointer() As Integer
        Get
            Return Me.pointerField
        End Get
        Set
            Me.pointerField = value
            Me.RaisePropertyChanged("pointer")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property pointerSpecified() As Boolean
        Get
            Return Me.pointerFieldSpecified
        End Get
        Set
            Me.pointerFieldSpecified = value
            Me.RaisePropertyChanged("pointerSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Short code with flag, paired with descUso at Order 63.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
    Public Property codUso() As Short
        Get
            Return Me.codUsoField
        End Get
        Set
            Me.codUsoField = value
            Me.RaisePropertyChanged("codUso")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codUsoSpecified() As Boolean
        Get
            Return Me.codUsoFieldSpecified
        End Get
        Set
            Me.codUsoFieldSpecified = value
            Me.RaisePropertyChanged("codUsoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Description text stored separately from codUso.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
    Public Property descUso() As String
        Get
            Return Me.descUsoField
        End Get
        Set
            Me.descUsoField = value
            Me.RaisePropertyChanged("descUso")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as plain text and passed through unchanged, with no decoding or validation of its
    ''' contents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
    Public Property qrCodePlacaDianteira() As String
        Get
            Return Me.qrCodePlacaDianteiraField
        End Get
        Set
            Me.qrCodePlacaDianteiraField = value
            Me.RaisePropertyChanged("qrCodePlacaDianteira")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent string element at Order 65; it may be present while the front one is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
    Public Property qrCodePlacaTraseira() As String
        Get
            Return Me.qrCodePlacaTraseiraField
        End Get
        Set
            Me.qrCodePlacaTraseiraField = value
            Me.RaisePropertyChanged("qrCodePlacaTraseira")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 66, the highest in use, so a new element added after it takes 67.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>  _
    Public Property qrCodePlacaSegundaTraseira() As String
        Get
            Return Me.qrCodePlacaSegundaTraseiraField
        End Get
        Set
            Me.qrCodePlacaSegundaTraseiraField = value
            Me.RaisePropertyChanged("qrCodePlacaSegundaTraseira")
        End Set
    End Property
    
    ''' <summary>
    ''' Standard INotifyPropertyChanged event. Objects created by the deserializer have no
    ''' subscribers while being read, so the notifications raised during reading reach nobody.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that other partial declarations or derived classes can raise notifications. It
    ''' always sends Me as the sender and builds a fresh PropertyChangedEventArgs on each call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
        ' Handlers run synchronously before the setter returns, and an exception thrown in one
        ' propagates out of the property assignment.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
