Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SisRestricaoSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricaoOldPesqED))>  _
    Partial Public Class restricaoOldED
        Inherits appED
        
        ''' <summary>
        ''' Each value-type member below has a Boolean partner named with the suffix Specified. The
        ''' pair is the only way this record tells "element absent" from "element present with value
        ''' 0". String members and the listaCampos array have no partner, because Nothing already
        ''' means absent for them.
        ''' </summary>
        Private nroRestrField As Long
        
        ''' <summary>
        ''' All Specified flags start as False. So a freshly created instance writes none of its
        ''' numeric elements until each flag is set to True, even if the matching value has been
        ''' assigned.
        ''' </summary>
        Private nroRestrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts as Nothing, so a new record writes no placa element until a value is assigned.
        ''' Strings cannot be changed in place, so handing this reference out from the getter gives
        ''' callers no way to alter the record.
        ''' </summary>
        Private placaField As String
        
        ''' <summary>
        ''' No length or content check is made anywhere in this class, so any text is stored and
        ''' sent exactly as given. Characters such as &lt; and &amp; are escaped by the serializer
        ''' as the element is written, not rejected.
        ''' </summary>
        Private ufPlacaAtualField As String
        
        ''' <summary>
        ''' Held as a 64-bit signed number and written as xs:long text. Its default of 0 reaches the
        ''' wire only after renavamFieldSpecified becomes True, so a new record never sends a
        ''' renavam of 0 by accident.
        ''' </summary>
        Private renavamField As Long
        
        ''' <summary>
        ''' Changes only through renavamSpecified or when the serializer reads a renavam element.
        ''' Assigning renavam, even a nonzero value, leaves this flag as it was, so the two fields
        ''' can drift apart unless the caller sets both.
        ''' </summary>
        Private renavamFieldSpecified As Boolean
        
        ''' <summary>
        ''' Negative values are stored and sent unchanged, so -1 becomes the element text -1. No
        ''' range narrower than the Integer limits is enforced by this class.
        ''' </summary>
        Private anoFabrField As Integer
        
        Private anoFabrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept apart from anoFabrField with no rule tying the two together, so any pair of values
        ''' is accepted, stored and sent as given. Each also has its own flag.
        ''' </summary>
        Private anoModeloField As Integer
        
        Private anoModeloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Under Option Strict Off a Double assigned through tipoReg is rounded to the nearest
        ''' whole number, with halves going to the even neighbour. So 2.5 stores 2, 3.5 stores 4 and
        ''' 2.7 stores 3, with no error raised.
        ''' </summary>
        Private tipoRegField As Integer
        
        Private tipoRegFieldSpecified As Boolean
        
        ''' <summary>
        ''' A signed byte, written as xs:byte text, so -1 appears on the wire as -1 and never as
        ''' 255. Its range is the narrowest of any numeric member here except the other SByte
        ''' members.
        ''' </summary>
        Private tipoOperField As SByte
        
        Private tipoOperFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as xs:short text. With codRestrFieldSpecified True and this field left at 0, the
        ''' element is still sent, carrying the text 0.
        ''' </summary>
        Private codRestrField As Short
        
        Private codRestrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text from a response is stored without any format check, unlike the numeric members, so
        ''' whatever content the service sends for descRestr lands here as is and cannot make the
        ''' read fail.
        ''' </summary>
        Private descRestrField As String
        
        ''' <summary>
        ''' Has the same SByte limits as tipoOperField. Both start at 0 with their flags False, so
        ''' neither is sent by a new record.
        ''' </summary>
        Private tipoRestrField As SByte
        
        Private tipoRestrFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer, narrower than the Long nroRestrField. Copying nroRestr into nroRestrSng
        ''' under Option Strict Off compiles without a cast but throws OverflowException once the
        ''' Long exceeds 2147483647, for example at 3000000000.
        ''' </summary>
        Private nroRestrSngField As Integer
        
        Private nroRestrSngFieldSpecified As Boolean
        
        ''' <summary>
        ''' A 64-bit field, so a whole number of up to 19 digits fits. Text with a decimal point,
        ''' such as 12.0, is not a whole number and cannot be read into it.
        ''' </summary>
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts as Nothing. A response without a ufIdent element leaves it Nothing, because the
        ''' serializer only assigns members whose elements it actually finds.
        ''' </summary>
        Private ufIdentField As String
        
        ''' <summary>
        ''' SByte with tipoDocIdentFieldSpecified as its partner. Assigning 128 or more through
        ''' tipoDocIdent under Option Strict Off throws OverflowException before the store, so the
        ''' field keeps its previous value.
        ''' </summary>
        Private tipoDocIdentField As SByte
        
        Private tipoDocIdentFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as text, unlike Long members such as cpfCnpjField, so leading zeros and separators
        ''' in the value survive being read and written back unchanged.
        ''' </summary>
        Private docIdentField As String
        
        ''' <summary>
        ''' No link to docIdentField or tipoDocIdentField is checked here; any of them can be set,
        ''' sent or left empty on its own.
        ''' </summary>
        Private orgaoIdentField As String
        
        ''' <summary>
        ''' Text rather than a number, so a value such as 00123 keeps its leading zeros through a
        ''' read and a write, which the Long and Integer members cannot do.
        ''' </summary>
        Private nroContratoField As String
        
        ''' <summary>
        ''' Under Option Strict Off a String such as "20" assigned through samdContr is converted to
        ''' 20, while text that is not a number, such as "abc", throws InvalidCastException at the
        ''' assignment.
        ''' </summary>
        Private samdContrField As Integer
        
        Private samdContrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at 0 with codCoopFieldSpecified False, so a new record omits codCoop entirely
        ''' until both are set.
        ''' </summary>
        Private codCoopField As Integer
        
        Private codCoopFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class ties it to nomeAgenteField, tpAgenteField or cpfCnpjAgeField. Each
        ''' of them is assigned, flagged where needed and sent on its own, so keeping them
        ''' consistent is left to the caller.
        ''' </summary>
        Private codAgenteField As Integer
        
        Private codAgenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other strings, its element keeps the default IsNullable of False, so a Nothing
        ''' value produces no element at all rather than an element marked xsi:nil.
        ''' </summary>
        Private abrevMotivoField As String
        
        ''' <summary>
        ''' Stored exactly as assigned. No trimming or case change happens in this class, so a value
        ''' with spaces around it is sent with those spaces.
        ''' </summary>
        Private autoridadeField As String
        
        ''' <summary>
        ''' Integer with codVinculoFieldSpecified as partner. A value of 0 with the flag True is
        ''' sent; the same 0 with the flag False is not.
        ''' </summary>
        Private codVinculoField As Integer
        
        Private codVinculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' No size limit is applied here, so a long text is stored and sent in full.
        ''' </summary>
        Private descrMotivoField As String
        
        ''' <summary>
        ''' 64-bit, like nroProcessoField. The Long and Integer members differ only in range; their
        ''' flags work the same way.
        ''' </summary>
        Private nroOficioField As Long
        
        Private nroOficioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text, while nroProcessoField is a Long. The two are separate members, written as
        ''' separate elements, and this class never copies one into the other.
        ''' </summary>
        Private nroProcJudField As String
        
        ''' <summary>
        ''' Integer starting at 0. A read leaves it at 0 and its flag False when the response
        ''' carries no samdOficio element, so check the flag before trusting the 0.
        ''' </summary>
        Private samdOficioField As Integer
        
        Private samdOficioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts a run of five Integer members and one String, ending with ufBoIniField. Each
        ''' Integer has its own flag, so sending all five values takes five separate flag
        ''' assignments as well as the five values.
        ''' </summary>
        Private hmsBoIniField As Integer
        
        Private hmsBoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' Negative numbers pass through unchanged, so -7 is written as the text -7. Nothing here
        ''' rejects them.
        ''' </summary>
        Private nroBoIniField As Integer
        
        Private nroBoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with flag orgaoBoIniFieldSpecified. The two are kept in step only by the caller,
        ''' or by the serializer when it reads a response.
        ''' </summary>
        Private orgaoBoIniField As Integer
        
        Private orgaoBoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, so its element text must be a whole number from -128 to 127. Text such as true or
        ''' false is not a number, and the whole read fails on it.
        ''' </summary>
        Private recuperadoField As SByte
        
        Private recuperadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer whose default of 0 and flag of False mean a new record sends no saBoIni element.
        ''' </summary>
        Private saBoIniField As Integer
        
        Private saBoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Double assigned through samdBoIni under Option Strict Off is rounded, halves going to
        ''' the even neighbour, so 9.5 stores 10 and 8.5 stores 8.
        ''' </summary>
        Private samdBoIniField As Integer
        
        Private samdBoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only String in this run of members. It needs no flag and is sent whenever it is not
        ''' Nothing.
        ''' </summary>
        Private ufBoIniField As String
        
        ''' <summary>
        ''' samdInicio, samdVenc and samdAtu are three separate Integers, each with its own flag.
        ''' The class does not compare them or require any order among their values.
        ''' </summary>
        Private samdInicioField As Integer
        
        Private samdInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Accepts any Integer, including one smaller than samdInicioField, since no check relates
        ''' the two.
        ''' </summary>
        Private samdVencField As Integer
        
        Private samdVencFieldSpecified As Boolean
        
        ''' <summary>
        ''' Read from a response, it reflects only that response. A record reused for another
        ''' request still sends it for as long as samdAtuFieldSpecified stays True.
        ''' </summary>
        Private samdAtuField As Integer
        
        Private samdAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as plain text and sent unchanged. This class neither computes nor verifies its
        ''' content.
        ''' </summary>
        Private assinaturaField As String
        
        ''' <summary>
        ''' Element name matching is case-sensitive, so a response element spelled Adquirente would
        ''' not fill this member; the serializer skips elements it does not recognise.
        ''' </summary>
        Private adquirenteField As String
        
        ''' <summary>
        ''' Integer with its own flag. Assigning a Long above 2147483647 through samdVenda under
        ''' Option Strict Off throws OverflowException.
        ''' </summary>
        Private samdVendaField As Integer
        
        Private samdVendaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A hyphen or any other separator in the response text cannot be parsed into this Integer,
        ''' and the whole read fails on it.
        ''' </summary>
        Private cepField As Integer
        
        Private cepFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with codMunicFieldSpecified as partner. Both start at their defaults, 0 and
        ''' False.
        ''' </summary>
        Private codMunicField As Integer
        
        Private codMunicFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text with no flag. Whitespace inside the value is written as given.
        ''' </summary>
        Private complEndField As String
        
        ''' <summary>
        ''' An Integer placed between complEndField and nroEndField. Its element text must be a
        ''' whole number, or reading the response fails.
        ''' </summary>
        Private logradouroField As Integer
        
        Private logradouroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with its own flag. A 0 with the flag True is sent as the text 0.
        ''' </summary>
        Private nroEndField As Integer
        
        Private nroEndFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings have no flag, so on a reused record the only way to stop an old value from being
        ''' sent again is to set it back to Nothing.
        ''' </summary>
        Private responsavelField As String
        
        ''' <summary>
        ''' cpfCnpjField, cpfCnpjAgeField, cpfCnpj3GField and cpfCnpjFinField are four 64-bit
        ''' numbers with four flags. Filling one implies nothing about the other three.
        ''' </summary>
        Private cpfCnpjField As Long
        
        Private cpfCnpjFieldSpecified As Boolean
        
        ''' <summary>
        ''' Read from xs:long text. Whitespace around the digits is tolerated, but a dot, slash or
        ''' dash among them makes the read fail.
        ''' </summary>
        Private cpfCnpjAgeField As Long
        
        Private cpfCnpjAgeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Separate from nome3GField and tpPes3GField. The three are set, flagged and sent
        ''' independently.
        ''' </summary>
        Private cpfCnpj3GField As Long
        
        Private cpfCnpj3GFieldSpecified As Boolean
        
        ''' <summary>
        ''' 64-bit with its own flag. A value of 0 cannot be told apart from an absent element
        ''' unless the flag is checked.
        ''' </summary>
        Private cpfCnpjFinField As Long
        
        Private cpfCnpjFinFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text with no flag, so it is sent whenever it holds anything other than Nothing.
        ''' </summary>
        Private arrendatarioField As String
        
        ''' <summary>
        ''' Stored as assigned; this class does not trim it or change its case.
        ''' </summary>
        Private nomeAgenteField As String
        
        ''' <summary>
        ''' String starting as Nothing. A response without this element leaves it Nothing.
        ''' </summary>
        Private financiadoField As String
        
        ''' <summary>
        ''' String with no flag. Nothing links it to cpfCnpj3GField beyond its place in the
        ''' declaration order.
        ''' </summary>
        Private nome3GField As String
        
        ''' <summary>
        ''' SByte. Under Option Strict Off an Integer of 200 assigned through tipoPessoa throws
        ''' OverflowException, and the field keeps its previous value.
        ''' </summary>
        Private tipoPessoaField As SByte
        
        Private tipoPessoaFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte with tpAgenteFieldSpecified as partner, starting at 0 and False.
        ''' </summary>
        Private tpAgenteField As SByte
        
        Private tpAgenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte whose element text must be a whole number from -128 to 127 when read.
        ''' </summary>
        Private tpPes3GField As SByte
        
        Private tpPes3GFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte with its own flag. Like the others, it starts at 0 and is left out until the flag
        ''' is set.
        ''' </summary>
        Private tpFinField As SByte
        
        Private tpFinFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts a block of SByte, Integer and String members sharing the rjud prefix. Only the
        ''' SByte and Integer ones have flags.
        ''' </summary>
        Private rjudAtivaField As SByte
        
        Private rjudAtivaFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, so text such as S or N cannot be read into it; only a whole number is accepted.
        ''' </summary>
        Private rjudCircuaField As SByte
        
        Private rjudCircuaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only Integer in the rjud block, so its range is far wider than that of the SByte
        ''' members around it.
        ''' </summary>
        Private rjudCodOrgField As Integer
        
        Private rjudCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte flagged by rjudInativFieldSpecified. Setting rjudAtiva or its flag has no effect
        ''' on it.
        ''' </summary>
        Private rjudInativField As SByte
        
        Private rjudInativFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte starting at 0 and left out of requests until its flag is True.
        ''' </summary>
        Private rjudLicencField As SByte
        
        Private rjudLicencFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text, so unlike rjudCodOrgField it needs no flag and is left out only when Nothing.
        ''' </summary>
        Private rjudNomOrgField As String
        
        ''' <summary>
        ''' SByte, and signed, so a value of -1 is written as -1.
        ''' </summary>
        Private rjudPenhoraField As SByte
        
        Private rjudPenhoraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text member of the rjud block, sent whenever it is not Nothing.
        ''' </summary>
        Private rjudProcField As String
        
        ''' <summary>
        ''' SByte with its own flag. 127 is the largest value it can hold or read.
        ''' </summary>
        Private rjudTransfField As SByte
        
        Private rjudTransfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last String of the rjud block. The class applies no format to it.
        ''' </summary>
        Private rjudTribField As String
        
        ''' <summary>
        ''' An Integer, not a Boolean, so the wire text must be a whole number such as 1. The text
        ''' true would fail to read.
        ''' </summary>
        Private indComunicadoVendaBINField As Integer
        
        Private indComunicadoVendaBINFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with its own flag, independent of indComunicadoVendaBINField.
        ''' </summary>
        Private indRenajudBINField As Integer
        
        Private indRenajudBINFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short, the same type as codRestrField but a separate member with a separate flag.
        ''' </summary>
        Private codigoField As Short
        
        Private codigoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no flag. Its element is written after codigo and before any listaCampos
        ''' elements.
        ''' </summary>
        Private nomeField As String
        
        ''' <summary>
        ''' Array of campoED items. Nothing and a zero-length array both write no listaCampos
        ''' elements, so a receiver cannot tell them apart.
        ''' </summary>
        Private listaCamposField() As campoED
        
        ''' <summary>
        ''' XmlSerializer writes the elements in the order the properties are declared here, after
        ''' the members inherited from appED. Moving a property changes the element order on the
        ''' wire. Unqualified form writes the child element names with no namespace prefix, even
        ''' though the type itself sits in the namespace set on the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroRestr() As Long
            Get
                ' The getter and setter do no checks; any Long, including a negative one, is
                ' returned and sent exactly as stored.
                Return Me.nroRestrField
            End Get
            Set
                Me.nroRestrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from becoming an element of its own. The serializer reads it
        ''' only to decide whether to write nroRestr. When reading a response, it sets the flag to
        ''' True only if a nroRestr element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestrSpecified() As Boolean
            Get
                Return Me.nroRestrFieldSpecified
            End Get
            Set
                ' Setting nroRestr does not touch this flag. Callers must set both, or the value
                ' is silently left out of the request.
                Me.nroRestrFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string set to Nothing is left out of the output. An empty string is written as an
        ''' empty element. When reading, an absent element leaves Nothing and an empty element gives
        ''' an empty string, so code reading the response must handle both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placa() As String
            Get
                ' Returns whatever was last assigned or read, with no trimming or conversion.
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the property name, since none is given in the attribute.
        ''' Renaming this property changes the element written and the element looked for when
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ufPlacaAtual() As String
            Get
                Return Me.ufPlacaAtualField
            End Get
            Set
                Me.ufPlacaAtualField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is held as a Long, so any leading zeros in the text are lost. For example, an
        ''' element reading 000123 comes back as 123 and is written out again as 123.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property renavam() As Long
            Get
                ' Returns the stored value even when renavamSpecified is False, so a 0 here may
                ' mean the element was never received.
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, no renavam element is sent even when renavam holds a nonzero value. A
        ''' response without the element leaves renavam at 0 and this flag False, so check the flag
        ''' before treating 0 as a real value.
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
        
        ''' <summary>
        ''' An empty or non-numeric anoFabr element in a response cannot be parsed into an Integer.
        ''' The whole Deserialize call then fails with an InvalidOperationException instead of
        ''' leaving this member at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoFabr() As Integer
            Get
                ' A successful read of this element also sets anoFabrSpecified to True, so after a
                ' read the pair is consistent.
                Return Me.anoFabrField
            End Get
            Set
                Me.anoFabrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting anoFabr to 2015 with this flag False sends no anoFabr element. Setting the flag
        ''' to True as well sends the element with 2015 as its text.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabrSpecified() As Boolean
            Get
                Return Me.anoFabrFieldSpecified
            End Get
            Set
                Me.anoFabrFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unqualified form means the element must carry no namespace. A response element bound to
        ''' a namespace would not match this member and would be skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoModelo() As Integer
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the element order, so its position after anoModelo has
        ''' no effect on the output.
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
        ''' Written as xs:int text. Reading accepts leading zeros, so the text 007 comes back as 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoReg() As Integer
            Get
                Return Me.tipoRegField
            End Get
            Set
                Me.tipoRegField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A record built from a response keeps this flag as read, so sending that same record back
        ''' repeats tipoReg only if it was received.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRegSpecified() As Boolean
            Get
                Return Me.tipoRegFieldSpecified
            End Get
            Set
                Me.tipoRegFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' SByte only holds -128 to 127. A response carrying a larger number here, such as 200,
        ''' cannot be read, and the whole Deserialize call fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoOper() As SByte
            Get
                Return Me.tipoOperField
            End Get
            Set
                ' With Option Strict Off, a wider number can be assigned here without a cast. The
                ' narrowing is checked at run time, so a value outside -128 to 127 throws
                ' OverflowException at the assignment.
                Me.tipoOperField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting tipoOper to 0 and this flag to True sends the element with the text 0. The flag
        ''' is what separates that case from sending nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoOperSpecified() As Boolean
            Get
                Return Me.tipoOperFieldSpecified
            End Get
            Set
                Me.tipoOperFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short only holds -32768 to 32767. A response value outside that range makes the whole
        ''' Deserialize call fail, and so does an assignment outside that range under Option Strict
        ''' Off.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codRestr() As Short
            Get
                Return Me.codRestrField
            End Get
            Set
                Me.codRestrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing this flag drops codRestr from the output but leaves the stored number in place,
        ''' so setting the flag True again sends the old value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRestrSpecified() As Boolean
            Get
                Return Me.codRestrFieldSpecified
            End Get
            Set
                Me.codRestrFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' This member has no Specified partner, so leaving it Nothing is the only way to omit it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descRestr() As String
            Get
                Return Me.descRestrField
            End Get
            Set
                Me.descRestrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every SByte member here, a value of 0 is only sent when tipoRestrSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoRestr() As SByte
            Get
                Return Me.tipoRestrField
            End Get
            Set
                Me.tipoRestrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On a reused record this flag stays True from an earlier use. Set it False to drop
        ''' tipoRestr from the next request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRestrSpecified() As Boolean
            Get
                Return Me.tipoRestrFieldSpecified
            End Get
            Set
                Me.tipoRestrFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' nroRestrSng is also separate from nroRestr on the wire, with its own element name and
        ''' its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroRestrSng() As Integer
            Get
                Return Me.nroRestrSngField
            End Get
            Set
                Me.nroRestrSngField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestrSngSpecified() As Boolean
            Get
                Return Me.nroRestrSngFieldSpecified
            End Get
            Set
                Me.nroRestrSngFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long covers up to 9223372036854775807. Text with more digits, or with separators such as
        ''' dots or dashes, cannot be parsed into this member, and the Deserialize call fails.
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
        ''' Flag for nroProcesso only. It is not affected by nroProcJud, which is a String and needs
        ''' none.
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
        
        ''' <summary>
        ''' Case must match exactly: an element named UfIdent in a response is not read into this
        ''' member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ufIdent() As String
            Get
                Return Me.ufIdentField
            End Get
            Set
                Me.ufIdentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:byte text. Pair it with tipoDocIdentSpecified to have it sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoDocIdent() As SByte
            Get
                Return Me.tipoDocIdentField
            End Get
            Set
                Me.tipoDocIdentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDocIdentSpecified() As Boolean
            Get
                Return Me.tipoDocIdentFieldSpecified
            End Get
            Set
                Me.tipoDocIdentFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written after tipoDocIdent and before orgaoIdent, following the declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property docIdent() As String
            Get
                Return Me.docIdentField
            End Get
            Set
                Me.docIdentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property orgaoIdent() As String
            Get
                Return Me.orgaoIdentField
            End Get
            Set
                Me.orgaoIdentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroContrato() As String
            Get
                Return Me.nroContratoField
            End Get
            Set
                Me.nroContratoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer only holds -2147483648 to 2147483647. A response number outside that range, or
        ''' an empty element, makes the Deserialize call fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdContr() As Integer
            Get
                Return Me.samdContrField
            End Get
            Set
                Me.samdContrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stays False after a read when samdContr was absent, even though samdContr then reads 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdContrSpecified() As Boolean
            Get
                Return Me.samdContrFieldSpecified
            End Get
            Set
                Me.samdContrFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCoop() As Integer
            Get
                Return Me.codCoopField
            End Get
            Set
                Me.codCoopField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCoopSpecified() As Boolean
            Get
                Return Me.codCoopFieldSpecified
            End Get
            Set
                Me.codCoopFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codAgente() As Integer
            Get
                Return Me.codAgenteField
            End Get
            Set
                Me.codAgenteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value and its flag live in separate fields, so copying only codAgente from another
        ''' record leaves this record's flag unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codAgenteSpecified() As Boolean
            Get
                Return Me.codAgenteFieldSpecified
            End Get
            Set
                Me.codAgenteFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property abrevMotivo() As String
            Get
                Return Me.abrevMotivoField
            End Get
            Set
                Me.abrevMotivoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property autoridade() As String
            Get
                Return Me.autoridadeField
            End Get
            Set
                Me.autoridadeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codVinculo() As Integer
            Get
                Return Me.codVinculoField
            End Get
            Set
                Me.codVinculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codVinculoSpecified() As Boolean
            Get
                Return Me.codVinculoFieldSpecified
            End Get
            Set
                Me.codVinculoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descrMotivo() As String
            Get
                Return Me.descrMotivoField
            End Get
            Set
                Me.descrMotivoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:long text. A response value beyond the Long range makes the whole read
        ''' fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroOficio() As Long
            Get
                Return Me.nroOficioField
            End Get
            Set
                Me.nroOficioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroOficioSpecified() As Boolean
            Get
                Return Me.nroOficioFieldSpecified
            End Get
            Set
                Me.nroOficioFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroProcJud() As String
            Get
                Return Me.nroProcJudField
            End Get
            Set
                Me.nroProcJudField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdOficio() As Integer
            Get
                Return Me.samdOficioField
            End Get
            Set
                Me.samdOficioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set samdOficio and this flag together when building a request. The value alone is not
        ''' sent, and the flag alone sends the default 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdOficioSpecified() As Boolean
            Get
                Return Me.samdOficioFieldSpecified
            End Get
            Set
                Me.samdOficioFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A colon or a dot in the element text is not part of a whole number, so such text cannot
        ''' be read into this Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hmsBoIni() As Integer
            Get
                Return Me.hmsBoIniField
            End Get
            Set
                Me.hmsBoIniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsBoIniSpecified() As Boolean
            Get
                Return Me.hmsBoIniFieldSpecified
            End Get
            Set
                Me.hmsBoIniFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroBoIni() As Integer
            Get
                Return Me.nroBoIniField
            End Get
            Set
                Me.nroBoIniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroBoIniSpecified() As Boolean
            Get
                Return Me.nroBoIniFieldSpecified
            End Get
            Set
                Me.nroBoIniFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property orgaoBoIni() As Integer
            Get
                Return Me.orgaoBoIniField
            End Get
            Set
                Me.orgaoBoIniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orgaoBoIniSpecified() As Boolean
            Get
                Return Me.orgaoBoIniFieldSpecified
            End Get
            Set
                Me.orgaoBoIniFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property recuperado() As SByte
            Get
                Return Me.recuperadoField
            End Get
            Set
                Me.recuperadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property recuperadoSpecified() As Boolean
            Get
                Return Me.recuperadoFieldSpecified
            End Get
            Set
                Me.recuperadoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property saBoIni() As Integer
            Get
                Return Me.saBoIniField
            End Get
            Set
                Me.saBoIniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property saBoIniSpecified() As Boolean
            Get
                Return Me.saBoIniFieldSpecified
            End Get
            Set
                Me.saBoIniFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdBoIni() As Integer
            Get
                Return Me.samdBoIniField
            End Get
            Set
                Me.samdBoIniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdBoIniSpecified() As Boolean
            Get
                Return Me.samdBoIniFieldSpecified
            End Get
            Set
                Me.samdBoIniFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ufBoIni() As String
            Get
                Return Me.ufBoIniField
            End Get
            Set
                Me.ufBoIniField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as plain xs:int text with no grouping or formatting, so 12345 is sent exactly as
        ''' those digits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdInicio() As Integer
            Get
                Return Me.samdInicioField
            End Get
            Set
                Me.samdInicioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInicioSpecified() As Boolean
            Get
                Return Me.samdInicioFieldSpecified
            End Get
            Set
                Me.samdInicioFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdVenc() As Integer
            Get
                Return Me.samdVencField
            End Get
            Set
                Me.samdVencField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdVencSpecified() As Boolean
            Get
                Return Me.samdVencFieldSpecified
            End Get
            Set
                Me.samdVencFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdAtu() As Integer
            Get
                Return Me.samdAtuField
            End Get
            Set
                Me.samdAtuField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdAtuSpecified() As Boolean
            Get
                Return Me.samdAtuFieldSpecified
            End Get
            Set
                Me.samdAtuFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent as element text. The serializer escapes markup characters, so a value containing
        ''' &lt; is never written as raw markup.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property assinatura() As String
            Get
                Return Me.assinaturaField
            End Get
            Set
                Me.assinaturaField = value
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Integer members, leading zeros in the text are not kept. For example,
        ''' 01234 is read as 1234 and written back as 1234.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                Me.cepFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codMunic() As Integer
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property complEnd() As String
            Get
                Return Me.complEndField
            End Get
            Set
                Me.complEndField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property logradouro() As Integer
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property logradouroSpecified() As Boolean
            Get
                Return Me.logradouroFieldSpecified
            End Get
            Set
                Me.logradouroFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroEnd() As Integer
            Get
                Return Me.nroEndField
            End Get
            Set
                Me.nroEndField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroEndSpecified() As Boolean
            Get
                Return Me.nroEndFieldSpecified
            End Get
            Set
                Me.nroEndFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property responsavel() As String
            Get
                Return Me.responsavelField
            End Get
            Set
                Me.responsavelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Leading zeros in the text are not kept, so 00012345678 is read as 12345678 and written
        ''' back that way. Any code that compares or displays this value against a fixed-width
        ''' string must pad it itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cpfCnpj() As Long
            Get
                Return Me.cpfCnpjField
            End Get
            Set
                Me.cpfCnpjField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only True causes cpfCnpj to be written. A response without the element leaves cpfCnpj at
        ''' 0 and this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjSpecified() As Boolean
            Get
                Return Me.cpfCnpjFieldSpecified
            End Get
            Set
                Me.cpfCnpjFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Long rules as cpfCnpj, with its own element and its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cpfCnpjAge() As Long
            Get
                Return Me.cpfCnpjAgeField
            End Get
            Set
                Me.cpfCnpjAgeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjAgeSpecified() As Boolean
            Get
                Return Me.cpfCnpjAgeFieldSpecified
            End Get
            Set
                Me.cpfCnpjAgeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cpfCnpj3G() As Long
            Get
                Return Me.cpfCnpj3GField
            End Get
            Set
                Me.cpfCnpj3GField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpj3GSpecified() As Boolean
            Get
                Return Me.cpfCnpj3GFieldSpecified
            End Get
            Set
                Me.cpfCnpj3GFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The fourth 64-bit number of the cpfCnpj group. Its flag must be set separately from the
        ''' other three.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cpfCnpjFin() As Long
            Get
                Return Me.cpfCnpjFinField
            End Get
            Set
                Me.cpfCnpjFinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjFinSpecified() As Boolean
            Get
                Return Me.cpfCnpjFinFieldSpecified
            End Get
            Set
                Me.cpfCnpjFinFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arrendatario() As String
            Get
                Return Me.arrendatarioField
            End Get
            Set
                Me.arrendatarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeAgente() As String
            Get
                Return Me.nomeAgenteField
            End Get
            Set
                Me.nomeAgenteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property financiado() As String
            Get
                Return Me.financiadoField
            End Get
            Set
                Me.financiadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nome3G() As String
            Get
                Return Me.nome3GField
            End Get
            Set
                Me.nome3GField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zero is a valid SByte value, so only tipoPessoaSpecified tells whether the response
        ''' actually carried this element.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpAgente() As SByte
            Get
                Return Me.tpAgenteField
            End Get
            Set
                Me.tpAgenteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpAgenteSpecified() As Boolean
            Get
                Return Me.tpAgenteFieldSpecified
            End Get
            Set
                Me.tpAgenteFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpPes3G() As SByte
            Get
                Return Me.tpPes3GField
            End Get
            Set
                Me.tpPes3GField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpPes3GSpecified() As Boolean
            Get
                Return Me.tpPes3GFieldSpecified
            End Get
            Set
                Me.tpPes3GFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpFin() As SByte
            Get
                Return Me.tpFinField
            End Get
            Set
                Me.tpFinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFinSpecified() As Boolean
            Get
                Return Me.tpFinFieldSpecified
            End Get
            Set
                Me.tpFinFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' This and the other rjud SByte members each have their own Specified flag. Each flag must
        ''' be set on its own, and none of them follows from another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudAtiva() As SByte
            Get
                Return Me.rjudAtivaField
            End Get
            Set
                Me.rjudAtivaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudAtivaSpecified() As Boolean
            Get
                Return Me.rjudAtivaFieldSpecified
            End Get
            Set
                Me.rjudAtivaFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudCircua() As SByte
            Get
                Return Me.rjudCircuaField
            End Get
            Set
                Me.rjudCircuaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudCircuaSpecified() As Boolean
            Get
                Return Me.rjudCircuaFieldSpecified
            End Get
            Set
                Me.rjudCircuaFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' rjudCodOrg is an Integer, so it accepts numbers up to 2147483647, far above the SByte
        ''' rjud members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudCodOrg() As Integer
            Get
                Return Me.rjudCodOrgField
            End Get
            Set
                Me.rjudCodOrgField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudCodOrgSpecified() As Boolean
            Get
                Return Me.rjudCodOrgFieldSpecified
            End Get
            Set
                Me.rjudCodOrgFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudInativ() As SByte
            Get
                Return Me.rjudInativField
            End Get
            Set
                Me.rjudInativField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudInativSpecified() As Boolean
            Get
                Return Me.rjudInativFieldSpecified
            End Get
            Set
                Me.rjudInativFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudLicenc() As SByte
            Get
                Return Me.rjudLicencField
            End Get
            Set
                Me.rjudLicencField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudLicencSpecified() As Boolean
            Get
                Return Me.rjudLicencFieldSpecified
            End Get
            Set
                Me.rjudLicencFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudNomOrg() As String
            Get
                Return Me.rjudNomOrgField
            End Get
            Set
                Me.rjudNomOrgField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudPenhora() As SByte
            Get
                Return Me.rjudPenhoraField
            End Get
            Set
                Me.rjudPenhoraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudPenhoraSpecified() As Boolean
            Get
                Return Me.rjudPenhoraFieldSpecified
            End Get
            Set
                Me.rjudPenhoraFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudProc() As String
            Get
                Return Me.rjudProcField
            End Get
            Set
                Me.rjudProcField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudTransf() As SByte
            Get
                Return Me.rjudTransfField
            End Get
            Set
                Me.rjudTransfField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudTransfSpecified() As Boolean
            Get
                Return Me.rjudTransfFieldSpecified
            End Get
            Set
                Me.rjudTransfFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rjudTrib() As String
            Get
                Return Me.rjudTribField
            End Get
            Set
                Me.rjudTribField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indComunicadoVendaBIN() As Integer
            Get
                Return Me.indComunicadoVendaBINField
            End Get
            Set
                Me.indComunicadoVendaBINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No element is written for indComunicadoVendaBIN while this flag is False, whatever the
        ''' Integer value holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indComunicadoVendaBINSpecified() As Boolean
            Get
                Return Me.indComunicadoVendaBINFieldSpecified
            End Get
            Set
                Me.indComunicadoVendaBINFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written after indComunicadoVendaBIN and before codigo. Like it, it needs its own flag
        ''' set to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indRenajudBIN() As Integer
            Get
                Return Me.indRenajudBINField
            End Get
            Set
                Me.indRenajudBINField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRenajudBINSpecified() As Boolean
            Get
                Return Me.indRenajudBINFieldSpecified
            End Get
            Set
                Me.indRenajudBINFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short range rule as codRestr: a value outside -32768 to 32767 cannot be read or
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codigo() As Short
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only True causes codigo to be written. A response without the element leaves codigo at 0
        ''' and this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoSpecified() As Boolean
            Get
                Return Me.codigoFieldSpecified
            End Get
            Set
                Me.codigoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With XmlElement on an array, each item is written as its own repeated listaCampos
        ''' element, with no wrapping parent element. IsNullable True means a Nothing item inside
        ''' the array is written as an element marked xsi:nil, so it is not dropped. A Nothing array
        ''' writes no listaCampos elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaCampos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property listaCampos() As campoED()
            Get
                ' This returns the stored array itself, not a copy. Changing its items through the
                ' returned reference changes this record.
                Return Me.listaCamposField
            End Get
            Set
                ' This keeps a reference to the caller's array. Later changes the caller makes to
                ' that array's items show up in this record and in anything serialized from it.
                Me.listaCamposField = value
            End Set
        End Property
    End Class
    
End Namespace
