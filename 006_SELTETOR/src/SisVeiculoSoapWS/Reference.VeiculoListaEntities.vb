' Declares plain data classes that XmlSerializer maps to and from the elements of SOAP messages in
' one XML namespace; each keeps private backing fields behind public get/set properties that hold
' no logic. String members drop out of the XML when Nothing. Each value-typed member (Short,
' Integer, Long, SByte, Date) is paired with a Boolean ...Specified property: the serializer reads
' it to decide whether to write the element, and sets it when it reads one. A caller building a
' message must set both a value and its flag, and a caller reading one must test the flag before
' trusting a zero or default date. The classes share no state and need no particular call order.
Option Explicit On
Option Strict On

Imports System.Xml.Serialization

Namespace SisVeiculoSoapWS
    ''' <summary>
    ''' Serializable lets runtime serializers copy the private fields, Specified flags included.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps the designer from opening the class as a component. XmlType
    ''' puts the type into the service namespace, which incoming elements must match to bind to this
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoListaResposta
        
        Inherits Object
        
        ''' <summary>
        ''' Every backing field is exposed unchanged by one property. String fields stay Nothing
        ''' until assigned or read from XML, and while Nothing their element is left out of
        ''' serialized output.
        ''' </summary>
        Private placaField As String
        
        Private chassiField As String
        
        Private descrMarcaField As String
        
        Private descrCorField As String
        
        ''' <summary>
        ''' Defaults to 0 when the anoFabricacao element is absent, so only the paired flag tells a
        ''' missing year from a literal zero.
        ''' </summary>
        Private anoFabricacaoField As Short
        
        ''' <summary>
        ''' The serializer sets this to True when it reads an anoFabricacao element. When writing,
        ''' False suppresses the element even if the year holds a nonzero value such as 2010.
        ''' </summary>
        Private anoFabricacaoFieldSpecified As Boolean
        
        Private anoModeloField As Short
        
        Private anoModeloFieldSpecified As Boolean
        
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private descrSituacaoField As String
        
        Private nomeProprietarioField As String
        
        Private descrIrregularidadeField As String
        
        ''' <summary>
        ''' Long accepts values up to 9,223,372,036,854,775,807. A larger number in the XML makes
        ''' deserialization throw rather than truncate.
        ''' </summary>
        Private renavamField As Long
        
        Private renavamFieldSpecified As Boolean
        
        Private descrTipoField As String
        
        Private descrEspecieField As String
        
        Private descrMunicipioField As String
        
        ''' <summary>
        ''' Integer here, while the similar exercise member in licenciamento is Short, so values
        ''' copied between the two classes must fit in -32768 to 32767.
        ''' </summary>
        Private exercUltLicenciamentoField As Integer
        
        Private exercUltLicenciamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date fields default to Date.MinValue when their element is missing, so a MinValue
        ''' reading together with a False flag means no date was sent.
        ''' </summary>
        Private dtUltLicenciamentoField As Date
        
        Private dtUltLicenciamentoFieldSpecified As Boolean
        
        Private dtVencLicenciamentoField As Date
        
        Private dtVencLicenciamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unqualified form writes this child element as a bare local name without the type's
        ''' namespace. The property name is the element name, so renaming the property changes what
        ''' is sent and what is matched on reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrMarca() As String
            Get
                Return Me.descrMarcaField
            End Get
            Set
                Me.descrMarcaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrCor() As String
            Get
                Return Me.descrCorField
            End Get
            Set
                Me.descrCorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short limits the value to -32768 through 32767. Assigning this property alone does not
        ''' put it on the wire; anoFabricacaoSpecified must also be True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoFabricacao() As Short
            Get
                Return Me.anoFabricacaoField
            End Get
            Set
                Me.anoFabricacaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer still finds it by the pattern
        ''' member name plus "Specified", so renaming either half silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: anoModelo = 2011 with anoModeloSpecified left False produces no anoModelo
        ''' element, so the receiver sees the model year as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoModelo() As Short
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, this flag is False whenever anoModelo was missing, and anoModelo then holds
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                Me.anoModeloFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A code carried as Short. A received 0 is meaningful only when codSituacaoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for codSituacao to be written. It is cleared only by the caller, not by
        ''' assigning codSituacao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Strings have no Specified flag. Nothing omits the element, while an empty string is
        ''' written as an empty element, so the two reach the receiver differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrSituacao() As String
            Get
                Return Me.descrSituacaoField
            End Get
            Set
                Me.descrSituacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeProprietario() As String
            Get
                Return Me.nomeProprietarioField
            End Get
            Set
                Me.nomeProprietarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrIrregularidade() As String
            Get
                Return Me.descrIrregularidadeField
            End Get
            Set
                Me.descrIrregularidadeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' renavam travels as a number, so any leading zeros in a textual form are lost: text
        ''' 0012345 reads back as 12345 and is written back without the zeros.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property renavam() As Long
            Get
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unflagged renavam values are neither sent nor distinguishable from 0 after reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrTipo() As String
            Get
                Return Me.descrTipoField
            End Get
            Set
                Me.descrTipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrEspecie() As String
            Get
                Return Me.descrEspecieField
            End Get
            Set
                Me.descrEspecieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrMunicipio() As String
            Get
                Return Me.descrMunicipioField
            End Get
            Set
                Me.descrMunicipioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer exercise value with its own flag. A missing element leaves 0 here and False in
        ''' the flag below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property exercUltLicenciamento() As Integer
            Get
                Return Me.exercUltLicenciamentoField
            End Get
            Set
                Me.exercUltLicenciamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with exercUltLicenciamento; both must be set by a caller that builds this object
        ''' for sending.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exercUltLicenciamentoSpecified() As Boolean
            Get
                Return Me.exercUltLicenciamentoFieldSpecified
            End Get
            Set
                Me.exercUltLicenciamentoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' No DataType argument is given, so the serializer treats this as a full date-time and the
        ''' time of day travels with the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dtUltLicenciamento() As Date
            Get
                Return Me.dtUltLicenciamentoField
            End Get
            Set
                Me.dtUltLicenciamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set, dtUltLicenciamento is neither written nor trustworthy after
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtUltLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtUltLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtUltLicenciamentoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read like dtUltLicenciamento: Date.MinValue plus a False flag means the element was
        ''' absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dtVencLicenciamento() As Date
            Get
                Return Me.dtVencLicenciamentoField
            End Get
            Set
                Me.dtVencLicenciamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last flag of the class. Every value-typed member above has exactly one such companion,
        ''' and each of the string members has none.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtVencLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtVencLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtVencLicenciamentoFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same serializer attributes as the other types. This class reuses element names such as
    ''' placa, chassi and codSituacao, but it is a separate XML type, so its instances are not
    ''' interchangeable with veiculoListaResposta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoCaracteristicaPedido
        
        Inherits Object
        
        ''' <summary>
        ''' Only placa, chassi and descrMarca are strings. Every other member is a value type with
        ''' its own flag, so any member the caller leaves unflagged is not sent at all.
        ''' </summary>
        Private placaField As String
        
        Private chassiField As String
        
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private codTipoField As Short
        
        Private codTipoFieldSpecified As Boolean
        
        Private codCategoriaField As Short
        
        Private codCategoriaFieldSpecified As Boolean
        
        Private codCorField As Short
        
        Private codCorFieldSpecified As Boolean
        
        Private codEspecieField As Short
        
        Private codEspecieFieldSpecified As Boolean
        
        Private codCombustivelField As Short
        
        Private codCombustivelFieldSpecified As Boolean
        
        Private descrMarcaField As String
        
        ''' <summary>
        ''' The Ini and Fim members are independent fields. Nothing here checks that Ini is not
        ''' above Fim or that both flags are set together, so a range 2005 to 2010 needs all four
        ''' members assigned: both values and both flags.
        ''' </summary>
        Private anoFabricacaoIniField As Short
        
        Private anoFabricacaoIniFieldSpecified As Boolean
        
        Private anoFabricacaoFimField As Short
        
        Private anoFabricacaoFimFieldSpecified As Boolean
        
        Private anoModeloIniField As Short
        
        Private anoModeloIniFieldSpecified As Boolean
        
        Private anoModeloFimField As Short
        
        Private anoModeloFimFieldSpecified As Boolean
        
        ''' <summary>
        ''' placa is sent as text when non-Nothing. No format or length is enforced by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: codSituacao = 3 with codSituacaoSpecified True sends the element with text 3.
        ''' With the flag False, the 3 stays local and is never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer rather than Short, so codes above 32767 are accepted here. The value is sent
        ''' only when codMunicipioSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short code. Leaving codTipoSpecified False omits it from the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codTipo() As Short
            Get
                Return Me.codTipoField
            End Get
            Set
                Me.codTipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoSpecified() As Boolean
            Get
                Return Me.codTipoFieldSpecified
            End Get
            Set
                Me.codTipoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short code; sent only when codCategoriaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCategoria() As Short
            Get
                Return Me.codCategoriaField
            End Get
            Set
                Me.codCategoriaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCategoriaSpecified() As Boolean
            Get
                Return Me.codCategoriaFieldSpecified
            End Get
            Set
                Me.codCategoriaFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short code for codCor. Its flag follows.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCor() As Short
            Get
                Return Me.codCorField
            End Get
            Set
                Me.codCorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCorSpecified() As Boolean
            Get
                Return Me.codCorFieldSpecified
            End Get
            Set
                Me.codCorFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short code. codEspecieSpecified controls whether it appears in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codEspecie() As Short
            Get
                Return Me.codEspecieField
            End Get
            Set
                Me.codEspecieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEspecieSpecified() As Boolean
            Get
                Return Me.codEspecieFieldSpecified
            End Get
            Set
                Me.codEspecieFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short code; omitted unless codCombustivelSpecified is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCombustivel() As Short
            Get
                Return Me.codCombustivelField
            End Get
            Set
                Me.codCombustivelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCombustivelSpecified() As Boolean
            Get
                Return Me.codCombustivelFieldSpecified
            End Get
            Set
                Me.codCombustivelFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' descrMarca is passed as free text rather than a code, so no flag exists: Nothing omits
        ''' it and an empty string sends an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrMarca() As String
            Get
                Return Me.descrMarcaField
            End Get
            Set
                Me.descrMarcaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start of the manufacture-year pair. Setting only this and its flag sends a range with no
        ''' upper bound element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoFabricacaoIni() As Short
            Get
                Return Me.anoFabricacaoIniField
            End Get
            Set
                Me.anoFabricacaoIniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoIniSpecified() As Boolean
            Get
                Return Me.anoFabricacaoIniFieldSpecified
            End Get
            Set
                Me.anoFabricacaoIniFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' End of the manufacture-year pair. It is independent of anoFabricacaoIni and has its own
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoFabricacaoFim() As Short
            Get
                Return Me.anoFabricacaoFimField
            End Get
            Set
                Me.anoFabricacaoFimField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoFimSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFimFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFimFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start of the model-year pair, with the same independent flag rules as the
        ''' manufacture-year pair.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoModeloIni() As Short
            Get
                Return Me.anoModeloIniField
            End Get
            Set
                Me.anoModeloIniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloIniSpecified() As Boolean
            Get
                Return Me.anoModeloIniFieldSpecified
            End Get
            Set
                Me.anoModeloIniFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' End of the model-year pair. Short caps it at 32767, and a larger Integer needs CShort,
        ''' which throws on overflow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoModeloFim() As Short
            Get
                Return Me.anoModeloFimField
            End Get
            Set
                Me.anoModeloFimField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last flag of the class. An object built with only placa set and every flag False
        ''' serializes to just the placa element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloFimSpecified() As Boolean
            Get
                Return Me.anoModeloFimFieldSpecified
            End Get
            Set
                Me.anoModeloFimFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same serializer attributes as the other types. Free-text members and numeric members are
    ''' mixed here, and only the numeric ones carry Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class comunicadoVenda
        
        Inherits Object
        
        Private adquirenteField As String
        
        ''' <summary>
        ''' Kept as String, so leading zeros and punctuation are written exactly as assigned, unlike
        ''' the Long members of this class.
        ''' </summary>
        Private cepField As String
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long number with a flag. Leading zeros do not survive the round trip: text 0123 reads
        ''' back as 123.
        ''' </summary>
        Private cpfCgcAdquirenteField As Long
        
        Private cpfCgcAdquirenteFieldSpecified As Boolean
        
        Private enderecoField As String
        
        ''' <summary>
        ''' Plain Integer with a flag. The serializer carries the number as is and converts it to no
        ''' Date or time type.
        ''' </summary>
        Private hmsRegComunicadoVendaField As Integer
        
        Private hmsRegComunicadoVendaFieldSpecified As Boolean
        
        Private msgField As String
        
        Private municipioField As String
        
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        Private nroRestricaoField As Long
        
        Private nroRestricaoFieldSpecified As Boolean
        
        Private samdRegComunicadoVendaField As Integer
        
        Private samdRegComunicadoVendaFieldSpecified As Boolean
        
        Private samdVendaField As Integer
        
        Private samdVendaFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 through 127, so an element with text 200 makes deserialization
        ''' throw. Assigning from an Integer needs CSByte under Option Strict.
        ''' </summary>
        Private tipoPessoaField As SByte
        
        Private tipoPessoaFieldSpecified As Boolean
        
        Private ufField As String
        
        ''' <summary>
        ''' String member with no flag. Nothing leaves it out of the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property adquirente() As String
            Get
                Return Me.adquirenteField
            End Get
            Set
                Me.adquirenteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when cpfCgcAdquirenteSpecified is also True. A 0 read back with the flag False
        ''' means the element was missing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cpfCgcAdquirente() As Long
            Get
                Return Me.cpfCgcAdquirenteField
            End Get
            Set
                Me.cpfCgcAdquirenteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCgcAdquirenteSpecified() As Boolean
            Get
                Return Me.cpfCgcAdquirenteFieldSpecified
            End Get
            Set
                Me.cpfCgcAdquirenteFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hmsRegComunicadoVenda() As Integer
            Get
                Return Me.hmsRegComunicadoVendaField
            End Get
            Set
                Me.hmsRegComunicadoVendaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsRegComunicadoVendaSpecified() As Boolean
            Get
                Return Me.hmsRegComunicadoVendaFieldSpecified
            End Get
            Set
                Me.hmsRegComunicadoVendaFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' An ordinary string element. Nothing in this class reads or interprets it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long with a flag. The same element name appears in deposito, where it is also Long.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroProcesso() As Long
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoSpecified() As Boolean
            Get
                Return Me.nroProcessoFieldSpecified
            End Get
            Set
                Me.nroProcessoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long with a flag. It is omitted from output unless nroRestricaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroRestricao() As Long
            Get
                Return Me.nroRestricaoField
            End Get
            Set
                Me.nroRestricaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestricaoSpecified() As Boolean
            Get
                Return Me.nroRestricaoFieldSpecified
            End Get
            Set
                Me.nroRestricaoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer carried verbatim, with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdRegComunicadoVenda() As Integer
            Get
                Return Me.samdRegComunicadoVendaField
            End Get
            Set
                Me.samdRegComunicadoVendaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRegComunicadoVendaSpecified() As Boolean
            Get
                Return Me.samdRegComunicadoVendaFieldSpecified
            End Get
            Set
                Me.samdRegComunicadoVendaFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with its own flag. It is independent of samdRegComunicadoVenda, and nothing ties
        ''' the two together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdVenda() As Integer
            Get
                Return Me.samdVendaField
            End Get
            Set
                Me.samdVendaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdVendaSpecified() As Boolean
            Get
                Return Me.samdVendaFieldSpecified
            End Get
            Set
                Me.samdVendaFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when tipoPessoaSpecified is True. Values outside the SByte range cannot be
        ''' assigned without an overflow exception from CSByte.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoPessoa() As SByte
            Get
                Return Me.tipoPessoaField
            End Get
            Set
                Me.tipoPessoaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoPessoaSpecified() As Boolean
            Get
                Return Me.tipoPessoaFieldSpecified
            End Get
            Set
                Me.tipoPessoaFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last member; a String with no length or format check, so whatever text is assigned is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds only strings, so it needs no Specified flags. Each member is omitted when Nothing and
    ''' written when set, even to an empty string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class processoDMI
        
        Inherits Object
        
        Private descProcessoDMIField As String
        
        Private msgField As String
        
        ''' <summary>
        ''' Kept as String here, unlike the Long nroProcesso in deposito and comunicadoVenda, so
        ''' leading zeros and non-digit characters are preserved.
        ''' </summary>
        Private nroProcessoDMIField As String
        
        ''' <summary>
        ''' Unqualified element; written when non-Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descProcessoDMI() As String
            Get
                Return Me.descProcessoDMIField
            End Get
            Set
                Me.descProcessoDMIField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text member; no numeric parsing happens on reading, so any content is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroProcessoDMI() As String
            Get
                Return Me.nroProcessoDMIField
            End Get
            Set
                Me.nroProcessoDMIField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two string members and no flags. An instance with both left Nothing serializes to an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class leilao
        
        Inherits Object
        
        ''' <summary>
        ''' Backing fields start as Nothing and stay so unless set or read from XML.
        ''' </summary>
        Private descLeilaoField As String
        
        Private msgField As String
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descLeilao() As String
            Get
                Return Me.descLeilaoField
            End Get
            Set
                Me.descLeilaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mixes two strings with one Long that carries a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class deposito
        
        Inherits Object
        
        Private descProcessoField As String
        
        Private msgField As String
        
        ''' <summary>
        ''' nroProcesso reads as 0 when absent, so check nroProcessoSpecified before using it.
        ''' </summary>
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text member. Nothing omits it from output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descProcesso() As String
            Get
                Return Me.descProcessoField
            End Get
            Set
                Me.descProcessoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long; sent only when nroProcessoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroProcesso() As Long
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set by the serializer when nroProcesso was present in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoSpecified() As Boolean
            Get
                Return Me.nroProcessoFieldSpecified
            End Get
            Set
                Me.nroProcessoFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two dates and a Short exercise, each with its flag, plus a string message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class licenciamento
        
        Inherits Object
        
        ''' <summary>
        ''' Defaults to Date.MinValue and a False flag when the element is missing.
        ''' </summary>
        Private dtLicenciamentoField As Date
        
        Private dtLicenciamentoFieldSpecified As Boolean
        
        Private dtVencLicenciamentoField As Date
        
        Private dtVencLicenciamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short here, while exercUltLicenciamento in veiculoListaResposta is Integer. Copying from
        ''' that one into this needs CShort and throws for values above 32767.
        ''' </summary>
        Private exercLicenciamentoField As Short
        
        Private exercLicenciamentoFieldSpecified As Boolean
        
        Private msgField As String
        
        ''' <summary>
        ''' Full date-time element; the time of day is sent along with the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dtLicenciamento() As Date
            Get
                Return Me.dtLicenciamentoField
            End Get
            Set
                Me.dtLicenciamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for dtLicenciamento to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtLicenciamentoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of dtLicenciamento. Nothing here orders the two dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dtVencLicenciamento() As Date
            Get
                Return Me.dtVencLicenciamentoField
            End Get
            Set
                Me.dtVencLicenciamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False after reading means no dtVencLicenciamento element arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtVencLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtVencLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtVencLicenciamentoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when exercLicenciamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property exercLicenciamento() As Short
            Get
                Return Me.exercLicenciamentoField
            End Get
            Set
                Me.exercLicenciamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with exercLicenciamento by the name pattern, so both names must stay as spelled.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exercLicenciamentoSpecified() As Boolean
            Get
                Return Me.exercLicenciamentoFieldSpecified
            End Get
            Set
                Me.exercLicenciamentoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' String member without a flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A text description, a small signed numeric indicator with its flag, and a message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class furto
        
        Inherits Object
        
        Private descFurtoField As String
        
        ''' <summary>
        ''' SByte range -128 through 127. The indicator reads as 0 when absent, so only the flag
        ''' separates 0 from missing.
        ''' </summary>
        Private indFurtoField As SByte
        
        Private indFurtoFieldSpecified As Boolean
        
        Private msgField As String
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descFurto() As String
            Get
                Return Me.descFurtoField
            End Get
            Set
                Me.descFurtoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when indFurtoSpecified is True. Assigning from an Integer needs CSByte.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indFurto() As SByte
            Get
                Return Me.indFurtoField
            End Get
            Set
                Me.indFurtoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set by the serializer when indFurto was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indFurtoSpecified() As Boolean
            Get
                Return Me.indFurtoFieldSpecified
            End Get
            Set
                Me.indFurtoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinary string element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A Short code with its flag, a description and a message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class irregularidade
        
        Inherits Object
        
        ''' <summary>
        ''' Reads as 0 when absent; check codIrregularidadeSpecified first.
        ''' </summary>
        Private codIrregularidadeField As Short
        
        Private codIrregularidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The element name here is descIrregularidade, while veiculoListaResposta uses
        ''' descrIrregularidade. The names are the XML names, so each must stay as spelled.
        ''' </summary>
        Private descIrregularidadeField As String
        
        Private msgField As String
        
        ''' <summary>
        ''' Short code; written only with its flag set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codIrregularidade() As Short
            Get
                Return Me.codIrregularidadeField
            End Get
            Set
                Me.codIrregularidadeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last Specified flag in the file; it follows the same pattern as all the others.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIrregularidadeSpecified() As Boolean
            Get
                Return Me.codIrregularidadeFieldSpecified
            End Get
            Set
                Me.codIrregularidadeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted when Nothing; an empty string sends an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descIrregularidade() As String
            Get
                Return Me.descIrregularidadeField
            End Get
            Set
                Me.descIrregularidadeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Final member; a string with no flag or check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
    End Class
    
End Namespace
