Imports System.Web
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Windows.Forms
Imports Microsoft.Web.Services3
Imports System.Reflection

Namespace SisVeiculoSoapWS

    ''' <summary>
    ''' One record of the vehicle query reply, read and written by XmlSerializer. Every value-type
    ''' element has a companion ...Specified flag, because a Short, Integer, Double or Date can
    ''' never be Nothing. Strings and nested records have no flag and are Nothing when their element
    ''' is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")> _
    Public Class veiculoResposta

        ''' <summary>
        ''' XML names come from the property names below. The private field names matter only to
        ''' field-based serialization.
        ''' </summary>
        Private chassiField As String

        ''' <summary>
        ''' Holds Date's default value when the element was absent, so read dtAquisicaoSpecified
        ''' before trusting it.
        ''' </summary>
        Private dtAquisicaoField As Date

        ''' <summary>
        ''' XmlSerializer sets this to True on read when the element is present. On write, a False
        ''' flag drops the element even if the value is nonzero.
        ''' </summary>
        Private dtAquisicaoFieldSpecified As Boolean

        ''' <summary>
        ''' placa is a String, so an absent element leaves Nothing, while an empty element reads
        ''' back as an empty string. On write it works the other way round: Nothing drops the
        ''' element and an empty string sends an empty one, so the two cases stay distinct end to
        ''' end.
        ''' </summary>
        Private placaField As String

        ''' <summary>
        ''' ufPlaca is stored exactly as the reply text gave it, with no length limit, trimming or
        ''' case change. Code that compares it against a fixed value has to deal with case and stray
        ''' spaces itself.
        ''' </summary>
        Private ufPlacaField As String

        ''' <summary>
        ''' lacrePlaca has no ...Specified companion, like every String member of this class.
        ''' Testing for Nothing is the only way to learn whether the element came back at all.
        ''' </summary>
        Private lacrePlacaField As String

        ''' <summary>
        ''' placasAnteriores is one string, not a list. If the reply puts several values in it,
        ''' splitting them is up to the caller, because nothing in this class parses the text.
        ''' </summary>
        Private placasAnterioresField As String

        ''' <summary>
        ''' Long here, but Integer in VeiculoCaixaCambioType. A value above 2,147,483,647 fits here
        ''' and not there.
        ''' </summary>
        Private renavamField As Long

        ''' <summary>
        ''' Starts False on each new instance. An object built in code must set renavamSpecified to
        ''' True next to renavam before serializing, or the number never reaches the XML.
        ''' </summary>
        Private renavamFieldSpecified As Boolean

        ''' <summary>
        ''' Short spans -32768 to 32767. An absent element leaves 0, which only
        ''' anoFabricacaoSpecified tells apart from a sent 0.
        ''' </summary>
        Private anoFabricacaoField As Short

        ''' <summary>
        ''' Code that copies anoFabricacao into another structure should carry this flag along or
        ''' check it first. Otherwise an absent year turns into a plain 0 that looks like real data.
        ''' </summary>
        Private anoFabricacaoFieldSpecified As Boolean

        ''' <summary>
        ''' anoModelo is a separate Short with its own flag. Nothing here checks that it agrees with
        ''' anoFabricacao or falls in a sensible range, so both years hold whatever the reply sent.
        ''' </summary>
        Private anoModeloField As Short

        Private anoModeloFieldSpecified As Boolean

        ''' <summary>
        ''' Because potencia is a Short, a reply element such as 40000 does not fit xs:short.
        ''' XmlConvert then throws during the read, and that failure stops the whole reply from
        ''' being deserialized, not just this one member.
        ''' </summary>
        Private potenciaField As Short

        Private potenciaFieldSpecified As Boolean

        ''' <summary>
        ''' cilindrada has the same Short ceiling of 32767 as potencia. The number passes through
        ''' untouched, in whatever unit the service used.
        ''' </summary>
        Private cilindradaField As Short

        Private cilindradaFieldSpecified As Boolean

        Private motorField As String

        ''' <summary>
        ''' eixos accepts any Short, negatives included. No check beyond the type's own bounds is
        ''' made on read or on write.
        ''' </summary>
        Private eixosField As Short

        Private eixosFieldSpecified As Boolean

        ''' <summary>
        ''' cmt, pbt and carga are Double and are read as sent, with no unit conversion here.
        ''' </summary>
        Private cmtField As Double

        ''' <summary>
        ''' This field only backs the public cmtSpecified property. XmlSerializer works through
        ''' public properties, so renaming the private field changes nothing on the wire.
        ''' </summary>
        Private cmtFieldSpecified As Boolean

        ''' <summary>
        ''' pbt is parsed by XmlConvert as xs:double, which always uses a period as the decimal mark
        ''' whatever the machine's culture. So a reply text of 3500.5 reads as 3500.5, while 3500,5
        ''' makes the read fail.
        ''' </summary>
        Private pbtField As Double

        Private pbtFieldSpecified As Boolean

        Private lotacaoField As Short

        Private lotacaoFieldSpecified As Boolean

        ''' <summary>
        ''' carga sits next to cmt and pbt, each with its own Specified flag, so one of the three
        ''' can be present while another is missing. Any sum or comparison among them has to check
        ''' every flag involved.
        ''' </summary>
        Private cargaField As Double

        Private cargaFieldSpecified As Boolean

        ''' <summary>
        ''' Each cod... and desc... pair is two independent members. The code is a value type with a
        ''' Specified flag, the description is a String without one, and nothing keeps them
        ''' consistent. A reply may therefore carry a code with no text, or text with no code.
        ''' </summary>
        Private codCarroceriaField As Short

        Private codCarroceriaFieldSpecified As Boolean

        Private descCarroceriaField As String

        ''' <summary>
        ''' codEspecie is a Short, so it holds codes from -32768 to 32767. A larger code in the
        ''' reply fails the read in the same way as an oversized potencia.
        ''' </summary>
        Private codEspecieField As Short

        Private codEspecieFieldSpecified As Boolean

        Private descEspecieField As String

        ''' <summary>
        ''' codMarca is an Integer, as are codMunicipio, codMunicipioRenavam, codMotivoBaixa and
        ''' codAtualizacao, while the other cod... members are Short. A codMarca of 50000 therefore
        ''' fits here, but the same number in a Short code would fail the read.
        ''' </summary>
        Private codMarcaField As Integer

        Private codMarcaFieldSpecified As Boolean

        Private descMarcaField As String

        ''' <summary>
        ''' codCor holds a numeric code only. Any readable text arrives separately in descCor and
        ''' may be absent even when the code is present.
        ''' </summary>
        Private codCorField As Short

        Private codCorFieldSpecified As Boolean

        Private descCorField As String

        Private codPorteField As Short

        Private codPorteFieldSpecified As Boolean

        Private descPorteField As String

        ''' <summary>
        ''' codCategoria follows the usual pattern: a Short value, a flag that says whether it was
        ''' sent, and a separate descCategoria text with no flag.
        ''' </summary>
        Private codCategoriaField As Short

        Private codCategoriaFieldSpecified As Boolean

        Private descCategoriaField As String

        ''' <summary>
        ''' codTipo and codCategoria are separate Short codes with separate flags. No rule linking
        ''' one to the other is enforced in this class.
        ''' </summary>
        Private codTipoField As Short

        Private codTipoFieldSpecified As Boolean

        Private descTipoField As String

        Private codCombustivelField As Short

        Private codCombustivelFieldSpecified As Boolean

        Private descCombustivelField As String

        Private codProcedenciaField As Short

        Private codProcedenciaFieldSpecified As Boolean

        Private descProcedenciaField As String

        ''' <summary>
        ''' After a read, codSituacao with its flag False means the element was absent, which is
        ''' different from a sent code of 0. Logic that branches on this code should test the flag
        ''' first.
        ''' </summary>
        Private codSituacaoField As Short

        Private codSituacaoFieldSpecified As Boolean

        Private descSituacaoField As String

        ''' <summary>
        ''' codMunicipio and codMunicipioRenavam are two separate Integer codes with separate flags.
        ''' The class does not map one onto the other, and descMunicipio is a single String tied to
        ''' neither of them by any code here.
        ''' </summary>
        Private codMunicipioField As Integer

        Private codMunicipioFieldSpecified As Boolean

        Private codMunicipioRenavamField As Integer

        Private codMunicipioRenavamFieldSpecified As Boolean

        Private descMunicipioField As String

        ''' <summary>
        ''' codMotivoBaixa pairs with descrMotivoBaixa, whose name starts with descr rather than the
        ''' desc used by every other description. The element name must match that spelling exactly,
        ''' so it should not be brought in line with the rest.
        ''' </summary>
        Private codMotivoBaixaField As Integer

        Private codMotivoBaixaFieldSpecified As Boolean

        Private descrMotivoBaixaField As String

        ''' <summary>
        ''' chassiRemarcado is its own String, kept apart from chassi. Nothing compares the two or
        ''' checks the length or characters of either.
        ''' </summary>
        Private chassiRemarcadoField As String

        ''' <summary>
        ''' codAtualizacao is an Integer with its own flag, so a value above 32767 fits here, unlike
        ''' in the Short codes.
        ''' </summary>
        Private codAtualizacaoField As Integer

        Private codAtualizacaoFieldSpecified As Boolean

        Private caixaCambioField As String

        ''' <summary>
        ''' These nested records are Nothing when the reply omits them, so check each one before
        ''' reaching into its members.
        ''' </summary>
        Private proprietarioField As proprietario

        ''' <summary>
        ''' On read, XmlSerializer builds a new object of the nested type when the element appears
        ''' and stores it here. When the element is missing, this reference simply keeps its
        ''' starting value of Nothing.
        ''' </summary>
        Private irregularidadeField As irregularidade

        Private furtoField As furto

        ''' <summary>
        ''' licenciamento holds at most one nested record, since the member is a single reference
        ''' and not an array.
        ''' </summary>
        Private licenciamentoField As licenciamento

        Private depositoField As deposito

        Private leilaoField As leilao

        Private processoDMIField As processoDMI

        ''' <summary>
        ''' comunicadoVenda is a nested record, separate from the indComunicacaoVenda SByte further
        ''' down. The two are filled independently, so one can be present without the other.
        ''' </summary>
        Private comunicadoVendaField As comunicadoVenda

        ''' <summary>
        ''' origemDados is a plain String with no flag, and its content is stored as sent.
        ''' </summary>
        Private origemDadosField As String

        ''' <summary>
        ''' The four valor amounts are Double. With its Specified flag False, a 0 means the amount
        ''' was not sent; with the flag True, it is a reported zero.
        ''' </summary>
        Private valorIpvaField As Double

        Private valorIpvaFieldSpecified As Boolean

        ''' <summary>
        ''' valorLicenciamento is parsed as xs:double by XmlConvert. The reply must use a period as
        ''' the decimal mark, and texts like INF or NaN are accepted as valid numbers.
        ''' </summary>
        Private valorLicenciamentoField As Double

        Private valorLicenciamentoFieldSpecified As Boolean

        Private valorMultasField As Double

        Private valorMultasFieldSpecified As Boolean

        Private valorDpvatField As Double

        Private valorDpvatFieldSpecified As Boolean

        ''' <summary>
        ''' The ind... members are SByte, spanning -128 to 127. Each one defaults to 0 when absent,
        ''' just like the other value types.
        ''' </summary>
        Private indMultaRenainfField As SByte

        ''' <summary>
        ''' Each ind... flag follows the same rule as the other flags: on read, XmlSerializer sets
        ''' it True only when the matching element was in the reply.
        ''' </summary>
        Private indMultaRenainfFieldSpecified As Boolean

        Private indComunicacaoVendaField As SByte

        Private indComunicacaoVendaFieldSpecified As Boolean

        Private indRestricaoRenajudField As SByte

        Private indRestricaoRenajudFieldSpecified As Boolean

        Private indRestricaoRfbField As SByte

        Private indRestricaoRfbFieldSpecified As Boolean

        ''' <summary>
        ''' pointer is an Integer element with a Specified flag, like the other numbers. This class
        ''' only stores it and gives it no meaning of its own.
        ''' </summary>
        Private pointerField As Integer

        Private pointerFieldSpecified As Boolean

        ''' <summary>
        ''' codUso is a Short with its own flag and a separate descUso text, following the same
        ''' pattern as the other code and description pairs.
        ''' </summary>
        Private codUsoField As Short

        Private codUsoFieldSpecified As Boolean

        Private descUsoField As String

        ''' <summary>
        ''' The three QR code values are kept as plain strings and are not parsed or checked here.
        ''' </summary>
        Private qrCodePlacaDianteiraField As String

        ''' <summary>
        ''' qrCodePlacaTraseira follows qrCodePlacaDianteira: a String stored as received, Nothing
        ''' when its element is absent.
        ''' </summary>
        Private qrCodePlacaTraseiraField As String

        ''' <summary>
        ''' qrCodePlacaSegundaTraseira is a third, independent String. A reply that carries only the
        ''' first two leaves this one at Nothing without any error.
        ''' </summary>
        Private qrCodePlacaSegundaTraseiraField As String

        ''' <summary>
        ''' Each element name equals the property name, and matching is case-sensitive.
        ''' XmlSerializer skips unknown elements by default. So if a property name drifts from the
        ''' service's element name, the value silently stays at its default and no error is raised.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property chassi() As String
            Get
                ' The getter hands back the stored reference with no trimming or conversion, so
                ' callers see exactly the text XmlSerializer placed there.
                Return Me.chassiField
            End Get
            Set(ByVal value As String)
                ' The setter accepts Nothing as well as any text. After Nothing is set, the next
                ' serialization leaves the chassi element out instead of writing an empty one.
                Me.chassiField = value
            End Set
        End Property

        ''' <summary>
        ''' Unqualified form means the element is matched with no namespace, even though the type
        ''' itself sits in a namespace. A dtAquisicao element qualified with that namespace counts
        ''' as a different name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dtAquisicao() As Date
            Get
                ' No DataType is set on the element, so XmlSerializer treats it as xs:dateTime.
                ' How any time zone in the text is handled comes from its rules, not from code in
                ' this class.
                Return Me.dtAquisicaoField
            End Get
            Set(ByVal value As Date)
                ' Setting a date here does not touch dtAquisicaoSpecified. Both must be set for
                ' the date to be written, and setting only the flag writes the default Date value.
                Me.dtAquisicaoField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still pairs it with
        ''' dtAquisicao through the ...Specified naming rule, so the suffix must not be renamed.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtAquisicaoSpecified() As Boolean
            Get
                ' Test this getter before reading dtAquisicao; it is the only signal that the date
                ' came from the reply.
                Return Me.dtAquisicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtAquisicaoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set(ByVal value As String)
                Me.placaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set(ByVal value As String)
                Me.ufPlacaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property lacrePlaca() As String
            Get
                Return Me.lacrePlacaField
            End Get
            Set(ByVal value As String)
                Me.lacrePlacaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property placasAnteriores() As String
            Get
                Return Me.placasAnterioresField
            End Get
            Set(ByVal value As String)
                Me.placasAnterioresField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property renavam() As Long
            Get
                ' The Long is returned as a number, so any leading zeros in the reply text are
                ' gone. A text of 00012345 reads back as 12345, and rebuilding a fixed-width
                ' string needs explicit padding.
                Return Me.renavamField
            End Get
            Set(ByVal value As Long)
                Me.renavamField = value
            End Set
        End Property

        ''' <summary>
        ''' When this is False on write, no renavam element is sent at all. When it is False after a
        ''' read, the 0 in renavam did not come from the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting True while renavam is still 0 writes a renavam element of 0 on the next
                ' serialization.
                Me.renavamFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property anoFabricacao() As Short
            Get
                ' The getter never consults anoFabricacaoSpecified. Pairing the value with its
                ' flag is left entirely to the caller.
                Return Me.anoFabricacaoField
            End Get
            Set(ByVal value As Short)
                Me.anoFabricacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.anoFabricacaoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property anoModelo() As Short
            Get
                Return Me.anoModeloField
            End Get
            Set(ByVal value As Short)
                Me.anoModeloField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.anoModeloFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property potencia() As Short
            Get
                Return Me.potenciaField
            End Get
            Set(ByVal value As Short)
                ' Assigning potencia alone leaves potenciaSpecified as it was. On a fresh object
                ' that flag is False, so the new value is not written.
                Me.potenciaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property potenciaSpecified() As Boolean
            Get
                Return Me.potenciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.potenciaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property cilindrada() As Short
            Get
                Return Me.cilindradaField
            End Get
            Set(ByVal value As Short)
                Me.cilindradaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cilindradaSpecified() As Boolean
            Get
                Return Me.cilindradaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cilindradaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property motor() As String
            Get
                Return Me.motorField
            End Get
            Set(ByVal value As String)
                Me.motorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property eixos() As Short
            Get
                Return Me.eixosField
            End Get
            Set(ByVal value As Short)
                Me.eixosField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property eixosSpecified() As Boolean
            Get
                Return Me.eixosFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.eixosFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property cmt() As Double
            Get
                ' cmt is returned as a raw Double. XmlConvert accepts INF, -INF and NaN in the
                ' reply, so a caller doing arithmetic may meet those values as well as ordinary
                ' numbers.
                Return Me.cmtField
            End Get
            Set(ByVal value As Double)
                Me.cmtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cmtSpecified() As Boolean
            Get
                Return Me.cmtFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cmtFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pbt() As Double
            Get
                Return Me.pbtField
            End Get
            Set(ByVal value As Double)
                Me.pbtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pbtSpecified() As Boolean
            Get
                Return Me.pbtFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pbtFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property lotacao() As Short
            Get
                Return Me.lotacaoField
            End Get
            Set(ByVal value As Short)
                Me.lotacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property lotacaoSpecified() As Boolean
            Get
                Return Me.lotacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.lotacaoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property carga() As Double
            Get
                Return Me.cargaField
            End Get
            Set(ByVal value As Double)
                Me.cargaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cargaSpecified() As Boolean
            Get
                Return Me.cargaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cargaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codCarroceria() As Short
            Get
                Return Me.codCarroceriaField
            End Get
            Set(ByVal value As Short)
                Me.codCarroceriaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codCarroceriaSpecified() As Boolean
            Get
                Return Me.codCarroceriaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codCarroceriaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descCarroceria() As String
            Get
                ' descCarroceria returns Nothing when its element was absent, even if
                ' codCarroceriaSpecified is True. Code that shows the description should handle
                ' that case.
                Return Me.descCarroceriaField
            End Get
            Set(ByVal value As String)
                Me.descCarroceriaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codEspecie() As Short
            Get
                Return Me.codEspecieField
            End Get
            Set(ByVal value As Short)
                Me.codEspecieField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEspecieSpecified() As Boolean
            Get
                Return Me.codEspecieFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codEspecieFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descEspecie() As String
            Get
                Return Me.descEspecieField
            End Get
            Set(ByVal value As String)
                Me.descEspecieField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codMarca() As Integer
            Get
                Return Me.codMarcaField
            End Get
            Set(ByVal value As Integer)
                Me.codMarcaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codMarcaSpecified() As Boolean
            Get
                Return Me.codMarcaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codMarcaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descMarca() As String
            Get
                Return Me.descMarcaField
            End Get
            Set(ByVal value As String)
                Me.descMarcaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codCor() As Short
            Get
                Return Me.codCorField
            End Get
            Set(ByVal value As Short)
                Me.codCorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codCorSpecified() As Boolean
            Get
                Return Me.codCorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codCorFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descCor() As String
            Get
                Return Me.descCorField
            End Get
            Set(ByVal value As String)
                Me.descCorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codPorte() As Short
            Get
                Return Me.codPorteField
            End Get
            Set(ByVal value As Short)
                Me.codPorteField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codPorteSpecified() As Boolean
            Get
                Return Me.codPorteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codPorteFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descPorte() As String
            Get
                Return Me.descPorteField
            End Get
            Set(ByVal value As String)
                Me.descPorteField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codCategoria() As Short
            Get
                Return Me.codCategoriaField
            End Get
            Set(ByVal value As Short)
                Me.codCategoriaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codCategoriaSpecified() As Boolean
            Get
                Return Me.codCategoriaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codCategoriaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descCategoria() As String
            Get
                Return Me.descCategoriaField
            End Get
            Set(ByVal value As String)
                Me.descCategoriaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codTipo() As Short
            Get
                Return Me.codTipoField
            End Get
            Set(ByVal value As Short)
                Me.codTipoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTipoSpecified() As Boolean
            Get
                Return Me.codTipoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTipoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descTipo() As String
            Get
                Return Me.descTipoField
            End Get
            Set(ByVal value As String)
                Me.descTipoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codCombustivel() As Short
            Get
                Return Me.codCombustivelField
            End Get
            Set(ByVal value As Short)
                Me.codCombustivelField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codCombustivelSpecified() As Boolean
            Get
                Return Me.codCombustivelFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codCombustivelFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descCombustivel() As String
            Get
                Return Me.descCombustivelField
            End Get
            Set(ByVal value As String)
                Me.descCombustivelField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codProcedencia() As Short
            Get
                Return Me.codProcedenciaField
            End Get
            Set(ByVal value As Short)
                Me.codProcedenciaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcedenciaSpecified() As Boolean
            Get
                Return Me.codProcedenciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcedenciaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descProcedencia() As String
            Get
                Return Me.descProcedenciaField
            End Get
            Set(ByVal value As String)
                Me.descProcedenciaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set(ByVal value As Short)
                Me.codSituacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codSituacaoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descSituacao() As String
            Get
                Return Me.descSituacaoField
            End Get
            Set(ByVal value As String)
                Me.descSituacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codMunicipio() As Integer
            Get
                ' codMunicipio is returned as stored. It is not checked against
                ' codMunicipioRenavam or descMunicipio.
                Return Me.codMunicipioField
            End Get
            Set(ByVal value As Integer)
                Me.codMunicipioField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codMunicipioFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codMunicipioRenavam() As Integer
            Get
                Return Me.codMunicipioRenavamField
            End Get
            Set(ByVal value As Integer)
                Me.codMunicipioRenavamField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codMunicipioRenavamSpecified() As Boolean
            Get
                Return Me.codMunicipioRenavamFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codMunicipioRenavamFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descMunicipio() As String
            Get
                Return Me.descMunicipioField
            End Get
            Set(ByVal value As String)
                Me.descMunicipioField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codMotivoBaixa() As Integer
            Get
                Return Me.codMotivoBaixaField
            End Get
            Set(ByVal value As Integer)
                Me.codMotivoBaixaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codMotivoBaixaSpecified() As Boolean
            Get
                Return Me.codMotivoBaixaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codMotivoBaixaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descrMotivoBaixa() As String
            Get
                Return Me.descrMotivoBaixaField
            End Get
            Set(ByVal value As String)
                Me.descrMotivoBaixaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property chassiRemarcado() As String
            Get
                Return Me.chassiRemarcadoField
            End Get
            Set(ByVal value As String)
                Me.chassiRemarcadoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codAtualizacao() As Integer
            Get
                Return Me.codAtualizacaoField
            End Get
            Set(ByVal value As Integer)
                Me.codAtualizacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codAtualizacaoSpecified() As Boolean
            Get
                Return Me.codAtualizacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codAtualizacaoFieldSpecified = value
            End Set
        End Property


        ''' <summary>
        ''' caixaCambio is a string, so it has no Specified flag. An empty element and a missing
        ''' element are not told apart by a flag here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property caixaCambio() As String
            Get
                Return Me.caixaCambioField
            End Get
            Set(ByVal value As String)
                Me.caixaCambioField = value
            End Set
        End Property

        ''' <summary>
        ''' The property type shares the property's name. Inside this class, the bare name
        ''' proprietario resolves to the property, so refer to the type with its namespace when that
        ''' matters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property proprietario() As proprietario
            Get
                Return Me.proprietarioField
            End Get
            Set(ByVal value As proprietario)
                ' Assigning Nothing here makes the next serialization omit the proprietario
                ' element, since XmlSerializer skips Nothing references for elements not marked
                ' nullable.
                Me.proprietarioField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property irregularidade() As irregularidade
            Get
                Return Me.irregularidadeField
            End Get
            Set(ByVal value As irregularidade)
                Me.irregularidadeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property furto() As furto
            Get
                Return Me.furtoField
            End Get
            Set(ByVal value As furto)
                Me.furtoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property licenciamento() As licenciamento
            Get
                Return Me.licenciamentoField
            End Get
            Set(ByVal value As licenciamento)
                Me.licenciamentoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property deposito() As deposito
            Get
                Return Me.depositoField
            End Get
            Set(ByVal value As deposito)
                Me.depositoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property leilao() As leilao
            Get
                Return Me.leilaoField
            End Get
            Set(ByVal value As leilao)
                Me.leilaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property processoDMI() As processoDMI
            Get
                Return Me.processoDMIField
            End Get
            Set(ByVal value As processoDMI)
                Me.processoDMIField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property comunicadoVenda() As comunicadoVenda
            Get
                Return Me.comunicadoVendaField
            End Get
            Set(ByVal value As comunicadoVenda)
                Me.comunicadoVendaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property origemDados() As String
            Get
                Return Me.origemDadosField
            End Get
            Set(ByVal value As String)
                Me.origemDadosField = value
            End Set
        End Property

        ''' <summary>
        ''' A money amount is held as Double, so values like 0.1 are not stored exactly. Sums of
        ''' several amounts can show small rounding differences.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property valorIpva() As Double
            Get
                ' Turning the amount into display text with ToString uses the current culture, so
                ' the decimal mark can differ from the period used in the XML.
                Return Me.valorIpvaField
            End Get
            Set(ByVal value As Double)
                ' Setting an amount leaves valorIpvaSpecified unchanged. On a new object that flag
                ' is False, so the amount is not written until the flag is also set.
                Me.valorIpvaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorIpvaSpecified() As Boolean
            Get
                Return Me.valorIpvaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorIpvaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property valorLicenciamento() As Double
            Get
                Return Me.valorLicenciamentoField
            End Get
            Set(ByVal value As Double)
                Me.valorLicenciamentoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorLicenciamentoSpecified() As Boolean
            Get
                Return Me.valorLicenciamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorLicenciamentoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property valorMultas() As Double
            Get
                Return Me.valorMultasField
            End Get
            Set(ByVal value As Double)
                Me.valorMultasField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorMultasSpecified() As Boolean
            Get
                Return Me.valorMultasFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorMultasFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property valorDpvat() As Double
            Get
                Return Me.valorDpvatField
            End Get
            Set(ByVal value As Double)
                Me.valorDpvatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorDpvatSpecified() As Boolean
            Get
                Return Me.valorDpvatFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorDpvatFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The SByte is written as an XML byte element. Any value outside -128 to 127 fails on
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indMultaRenainf() As SByte
            Get
                ' Any value from -128 to 127 is stored. Nothing here limits an ind... member to 0
                ' and 1, so code treating it as yes or no must decide how to read other values.
                Return Me.indMultaRenainfField
            End Get
            Set(ByVal value As SByte)
                Me.indMultaRenainfField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indMultaRenainfSpecified() As Boolean
            Get
                Return Me.indMultaRenainfFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indMultaRenainfFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indComunicacaoVenda() As SByte
            Get
                Return Me.indComunicacaoVendaField
            End Get
            Set(ByVal value As SByte)
                Me.indComunicacaoVendaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indComunicacaoVendaSpecified() As Boolean
            Get
                Return Me.indComunicacaoVendaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indComunicacaoVendaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indRestricaoRenajud() As SByte
            Get
                Return Me.indRestricaoRenajudField
            End Get
            Set(ByVal value As SByte)
                Me.indRestricaoRenajudField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indRestricaoRenajudSpecified() As Boolean
            Get
                Return Me.indRestricaoRenajudFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indRestricaoRenajudFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indRestricaoRfb() As SByte
            Get
                Return Me.indRestricaoRfbField
            End Get
            Set(ByVal value As SByte)
                Me.indRestricaoRfbField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indRestricaoRfbSpecified() As Boolean
            Get
                Return Me.indRestricaoRfbFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indRestricaoRfbFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pointer() As Integer
            Get
                Return Me.pointerField
            End Get
            Set(ByVal value As Integer)
                Me.pointerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pointerSpecified() As Boolean
            Get
                Return Me.pointerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pointerFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codUso() As Short
            Get
                Return Me.codUsoField
            End Get
            Set(ByVal value As Short)
                Me.codUsoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codUsoSpecified() As Boolean
            Get
                Return Me.codUsoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codUsoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descUso() As String
            Get
                Return Me.descUsoField
            End Get
            Set(ByVal value As String)
                Me.descUsoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property qrCodePlacaDianteira() As String
            Get
                Return Me.qrCodePlacaDianteiraField
            End Get
            Set(ByVal value As String)
                Me.qrCodePlacaDianteiraField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property qrCodePlacaTraseira() As String
            Get
                Return Me.qrCodePlacaTraseiraField
            End Get
            Set(ByVal value As String)
                Me.qrCodePlacaTraseiraField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property qrCodePlacaSegundaTraseira() As String
            Get
                Return Me.qrCodePlacaSegundaTraseiraField
            End Get
            Set(ByVal value As String)
                Me.qrCodePlacaSegundaTraseiraField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Handed to the completion handler of the asynchronous consultaVeiculo call. Check Error and
    ''' Cancelled before reading Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class consultaVeiculoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The array reference is kept as given; only element 0 is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend means only code in this assembly builds these arguments. A non-Nothing exception
        ''' marks a failed call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New stores the exception, the cancelled flag and the user state. They back
            ' Error, Cancelled and UserState, and the first two drive RaiseExceptionIfNecessary in
            ' Result.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored after the base call. Result reads it only when Error is Nothing
            ' and Cancelled is False.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result does no caching: every read repeats the check and the cast. For a failed or
        ''' cancelled call, each access throws again.
        ''' </summary>
        Public ReadOnly Property Result() As veiculoResposta
            Get
                ' AsyncCompletedEventArgs throws a TargetInvocationException wrapping Error when
                ' Error is set. Otherwise it throws an InvalidOperationException when Cancelled is
                ' True. So Result throws instead of returning for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary()
                ' A Nothing element stays Nothing. An element of another type throws
                ' InvalidCastException. An empty array throws IndexOutOfRangeException, and a
                ' Nothing array throws NullReferenceException.
                Return CType(Me.results(0), veiculoResposta)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous pesquisaCaracteristicas call. It follows the same
    ''' Error and Cancelled rules as consultaVeiculoCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class pesquisaCaracteristicasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same layout as in consultaVeiculoCompletedEventArgs, except that element 0 is expected
        ''' to be an array of veiculoListaResposta.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' UserState is handed to the base class untouched, so a completion handler can match this
        ''' result to the call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Element 0 is cast and returned as one array reference. Callers that change its items
        ''' change what later reads of Result return too.
        ''' </summary>
        Public ReadOnly Property Result() As veiculoListaResposta()
            Get
                ' A set Error or a True Cancelled throws here, before the array is touched, so the
                ' cast below only runs for a completed call.
                Me.RaiseExceptionIfNecessary()
                ' The returned array may be Nothing, so callers should test for that as well as
                ' for zero length.
                Return CType(Me.results(0), veiculoListaResposta())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous listaVeiculo call. It follows the same Error and
    ''' Cancelled rules as the other completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class listaVeiculoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the raw results for listaVeiculo in the same shape as
        ''' pesquisaCaracteristicasCompletedEventArgs.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs first, so Error, Cancelled and UserState are set before
            ' the results array is stored.
            MyBase.New(exception, cancelled, userState)
            ' The reference is stored as given, and Result reads it without changing it.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result has the same element type as in pesquisaCaracteristicasCompletedEventArgs, so one
        ''' handler routine can process the arrays from both calls.
        ''' </summary>
        Public ReadOnly Property Result() As veiculoListaResposta()
            Get
                ' As in the other Result getters, an error or cancellation throws here, before
                ' results is touched.
                Me.RaiseExceptionIfNecessary()
                ' The same cast rules as in consultaVeiculoCompletedEventArgs apply, and the
                ' result may be Nothing or empty.
                Return CType(Me.results(0), veiculoListaResposta())
            End Get
        End Property
    End Class

End Namespace

''' <summary>
''' Serialized by DataContractSerializer, which writes only members marked DataMember. The
''' private m_ fields are not marked and travel only through their properties. No namespace is
''' given, so the contract namespace is derived from the CLR namespace SELTETOR; moving the class
''' changes it. No Order is set, so members go out in alphabetical order, not declaration order:
''' anoFabricacao, chassi, codMarca, placa, renavam, uf.
''' </summary>
<DataContract()> _
Friend Class VeiculoCaixaCambioType
    ''' <summary>
    ''' None of these members has a Specified flag. Integer members are always written, as 0
    ''' when unset, and a Nothing string is written as a nil element.
    ''' </summary>
    <DataMember()> _
    Public Property uf() As String
        Get
            ' DataContractSerializer calls this getter when writing, so the stored text goes out
            ' exactly as set.
            Return m_uf
        End Get
        Set(ByVal value As String)
            ' DataContractSerializer calls this setter on read. DataMember is not marked
            ' IsRequired, so an absent uf element leaves m_uf at Nothing instead of raising an
            ' error.
            m_uf = value
        End Set
    End Property
    ''' <summary>
    ''' Renaming m_uf changes nothing in the contract, since only the marked property is serialized.
    ''' Renaming the uf property changes the element name.
    ''' </summary>
    Private m_uf As String
    ''' <summary>
    ''' Integer here and in veiculoResposta.codMarca. Copying from there loses
    ''' codMarcaSpecified, so an absent code arrives as 0.
    ''' </summary>
    <DataMember()> _
    Public Property codMarca() As Integer
        Get
            Return m_codMarca
        End Get
        Set(ByVal value As Integer)
            m_codMarca = value
        End Set
    End Property
    ''' <summary>
    ''' m_codMarca starts at 0 on a new instance, and a read that lacks the codMarca element leaves
    ''' that 0 in place.
    ''' </summary>
    Private m_codMarca As Integer
    ''' <summary>
    ''' Integer tops out at 2,147,483,647. Converting a larger veiculoResposta.renavam with CInt
    ''' throws an OverflowException.
    ''' </summary>
    <DataMember()> _
    Public Property renavam() As Integer
        Get
            ' The value is returned as an Integer. Going back into veiculoResposta.renavam, which
            ' is Long, widens without loss.
            Return m_renavam
        End Get
        Set(ByVal value As Integer)
            m_renavam = value
        End Set
    End Property
    ''' <summary>
    ''' m_renavam starts at 0. An absent element on read leaves it at 0, with no flag to mark the
    ''' difference.
    ''' </summary>
    Private m_renavam As Integer
    ''' <summary>
    ''' Integer here versus Short in veiculoResposta, so copying in from there always fits.
    ''' Copying back out needs a value within -32768 to 32767.
    ''' </summary>
    <DataMember()> _
    Public Property anoFabricacao() As Integer
        Get
            ' Copying the value back into the Short veiculoResposta.anoFabricacao needs CShort or
            ' a similar conversion. For example, CShort(40000) throws OverflowException.
            Return m_anoFabricacao
        End Get
        Set(ByVal value As Integer)
            m_anoFabricacao = value
        End Set
    End Property
    ''' <summary>
    ''' m_anoFabricacao starts at 0, so a read without the anoFabricacao element yields a year of 0.
    ''' </summary>
    Private m_anoFabricacao As Integer
    ''' <summary>
    ''' No Name is given, so the element name is the property name chassi, matched case-sensitively.
    ''' Renaming the property changes the contract.
    ''' </summary>
    <DataMember()> _
    Public Property chassi() As String
        Get
            Return m_chassi
        End Get
        Set(ByVal value As String)
            m_chassi = value
        End Set
    End Property
    ''' <summary>
    ''' m_chassi gets no length or format check on either the read or the write path.
    ''' </summary>
    Private m_chassi As String
    ''' <summary>
    ''' This is a plain string with no format check here. Any text the caller sets is written as
    ''' is.
    ''' </summary>
    <DataMember()> _
    Public Property placa() As String
        Get
            ' Returns the stored text unchanged. DataContractSerializer reads it through this
            ' getter when writing placa.
            Return m_placa
        End Get
        Set(ByVal value As String)
            ' DataContractSerializer calls this setter on read, and Nothing stays Nothing.
            m_placa = value
        End Set
    End Property
    ''' <summary>
    ''' m_placa starts as Nothing, and a read without the placa element leaves it that way.
    ''' </summary>
    Private m_placa As String
End Class
