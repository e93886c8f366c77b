' Holds one flat record of 69 XML child elements, each kept in a private field behind a property
' whose setter stores the value and then calls the inherited RaisePropertyChanged with the
' property's own name. XmlSerializer maps each element property to an unqualified child element,
' in Order 0 through 68, inside the namespace set on the class. XmlInclude lets the serializer
' accept restricaoPesqED instances wherever this type is declared. Every value-typed element has a
' companion Specified flag that is not itself an element; the flag decides whether the element is
' written and records whether it was read. String elements have no flag, and no setter validates
' anything.
Option Strict Off
Option Explicit On


Namespace VeiRestricaoSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricaoPesqED))>  _
    Partial Public Class restricaoED
        Inherits appED
        
        ''' <summary>
        ''' Backing store for nroRestr. It holds 0 until it is assigned or read, and that 0 is not
        ''' written out unless nroRestrFieldSpecified is True.
        ''' </summary>
        Private nroRestrField As Long
        
        ''' <summary>
        ''' Presence flag for nroRestrField. It starts False, so a new instance leaves out the
        ''' nroRestr element even though the field already holds 0.
        ''' </summary>
        Private nroRestrFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields carry no presence flag. When the field is Nothing the element is left out
        ''' on write, and the field stays Nothing when the element is absent on read.
        ''' </summary>
        Private placaField As String
        
        Private ufPlacaAtualField As String
        
        ''' <summary>
        ''' This field is a Long, so element text read with leading zeros, such as 00123, is stored
        ''' as 123 and written back as 123.
        ''' </summary>
        Private renavamField As Long
        
        Private renavamFieldSpecified As Boolean
        
        ''' <summary>
        ''' anoFabrField and anoModeloField are separate Integers, each with its own flag. Nothing
        ''' in this class compares them or bounds them.
        ''' </summary>
        Private anoFabrField As Integer
        
        Private anoFabrFieldSpecified As Boolean
        
        Private anoModeloField As Integer
        
        Private anoModeloFieldSpecified As Boolean
        
        Private tipoRegField As Integer
        
        Private tipoRegFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds -128 through 127, and XmlSerializer treats it as xs:byte. Element text such
        ''' as 200 therefore cannot be loaded into this field.
        ''' </summary>
        Private tipoOperField As SByte
        
        Private tipoOperFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32768 through 32767, which is narrower than the Integer and Long fields
        ''' around it.
        ''' </summary>
        Private codRestrField As Short
        
        Private codRestrFieldSpecified As Boolean
        
        Private descRestrField As String
        
        Private tipoRestrField As SByte
        
        Private tipoRestrFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field is an Integer, while nroRestrField is a Long. The two share no code and each
        ''' is set on its own.
        ''' </summary>
        Private nroRestrSngField As Integer
        
        Private nroRestrSngFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroProcessoField is a Long, whereas nroProcJudField further down is a String. Only the
        ''' String keeps leading zeros or non-digit characters.
        ''' </summary>
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        Private ufIdentField As String
        
        Private tipoDocIdentField As SByte
        
        Private tipoDocIdentFieldSpecified As Boolean
        
        Private docIdentField As String
        
        Private orgaoIdentField As String
        
        Private nroContratoField As String
        
        ''' <summary>
        ''' The fields whose names start with samd are plain Integers with their own flags. Nothing
        ''' here parses or checks their digits.
        ''' </summary>
        Private samdContrField As Integer
        
        Private samdContrFieldSpecified As Boolean
        
        Private codCoopField As Integer
        
        Private codCoopFieldSpecified As Boolean
        
        Private codAgenteField As Integer
        
        Private codAgenteFieldSpecified As Boolean
        
        Private abrevMotivoField As String
        
        Private autoridadeField As String
        
        Private codVinculoField As Integer
        
        Private codVinculoFieldSpecified As Boolean
        
        Private descrMotivoField As String
        
        Private nroOficioField As Long
        
        Private nroOficioFieldSpecified As Boolean
        
        Private nroProcJudField As String
        
        Private samdOficioField As Integer
        
        Private samdOficioFieldSpecified As Boolean
        
        ''' <summary>
        ''' hmsBoIniField has its own flag. Nothing in this class ties its presence to
        ''' samdBoIniField or to the other BoIni fields.
        ''' </summary>
        Private hmsBoIniField As Integer
        
        Private hmsBoIniFieldSpecified As Boolean
        
        Private nroBoIniField As Integer
        
        Private nroBoIniFieldSpecified As Boolean
        
        Private orgaoBoIniField As Integer
        
        Private orgaoBoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' Although this field is stored as an SByte, nothing limits it to two values. Any value
        ''' from -128 through 127 survives a round trip.
        ''' </summary>
        Private recuperadoField As SByte
        
        Private recuperadoFieldSpecified As Boolean
        
        Private saBoIniField As Integer
        
        Private saBoIniFieldSpecified As Boolean
        
        Private samdBoIniField As Integer
        
        Private samdBoIniFieldSpecified As Boolean
        
        Private ufBoIniField As String
        
        Private samdInicioField As Integer
        
        Private samdInicioFieldSpecified As Boolean
        
        Private samdVencField As Integer
        
        Private samdVencFieldSpecified As Boolean
        
        Private samdAtuField As Integer
        
        Private samdAtuFieldSpecified As Boolean
        
        Private assinaturaField As String
        
        Private adquirenteField As String
        
        Private samdVendaField As Integer
        
        Private samdVendaFieldSpecified As Boolean
        
        ''' <summary>
        ''' cepField is an Integer, so leading zeros in the element text are dropped. For example,
        ''' 01234 is read back as 1234.
        ''' </summary>
        Private cepField As Integer
        
        Private cepFieldSpecified As Boolean
        
        Private codMunicField As Integer
        
        Private codMunicFieldSpecified As Boolean
        
        Private complEndField As String
        
        Private logradouroField As Integer
        
        Private logradouroFieldSpecified As Boolean
        
        Private nroEndField As Integer
        
        Private nroEndFieldSpecified As Boolean
        
        Private responsavelField As String
        
        ''' <summary>
        ''' cpfCnpjField, cpfCnpjAgeField, cpfCnpj3GField and cpfCnpjFinField each carry their own
        ''' flag. Setting one does not mark any of the others as present.
        ''' </summary>
        Private cpfCnpjField As Long
        
        Private cpfCnpjFieldSpecified As Boolean
        
        Private cpfCnpjAgeField As Long
        
        Private cpfCnpjAgeFieldSpecified As Boolean
        
        Private cpfCnpj3GField As Long
        
        Private cpfCnpj3GFieldSpecified As Boolean
        
        Private cpfCnpjFinField As Long
        
        Private cpfCnpjFinFieldSpecified As Boolean
        
        Private arrendatarioField As String
        
        Private nomeAgenteField As String
        
        Private financiadoField As String
        
        Private nome3GField As String
        
        ''' <summary>
        ''' The tipoPessoa and tp SByte fields are flagged one by one, so one of them can be present
        ''' in the XML while another is left out.
        ''' </summary>
        Private tipoPessoaField As SByte
        
        Private tipoPessoaFieldSpecified As Boolean
        
        Private tpAgenteField As SByte
        
        Private tpAgenteFieldSpecified As Boolean
        
        Private tpPes3GField As SByte
        
        Private tpPes3GFieldSpecified As Boolean
        
        Private tpFinField As SByte
        
        Private tpFinFieldSpecified As Boolean
        
        ''' <summary>
        ''' The rjud group mixes SByte, Integer and String fields. Only the non-string ones have
        ''' flags, so rjudNomOrgField, rjudProcField and rjudTribField are controlled by Nothing
        ''' alone.
        ''' </summary>
        Private rjudAtivaField As SByte
        
        Private rjudAtivaFieldSpecified As Boolean
        
        Private rjudCircuaField As SByte
        
        Private rjudCircuaFieldSpecified As Boolean
        
        Private rjudCodOrgField As Integer
        
        Private rjudCodOrgFieldSpecified As Boolean
        
        Private rjudInativField As SByte
        
        Private rjudInativFieldSpecified As Boolean
        
        Private rjudLicencField As SByte
        
        Private rjudLicencFieldSpecified As Boolean
        
        Private rjudNomOrgField As String
        
        Private rjudPenhoraField As SByte
        
        Private rjudPenhoraFieldSpecified As Boolean
        
        Private rjudProcField As String
        
        Private rjudTransfField As SByte
        
        Private rjudTransfFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the last backing field. Its property carries Order 68, the highest value in the
        ''' class.
        ''' </summary>
        Private rjudTribField As String
        
        ''' <summary>
        ''' Order 0 makes this the first of this class's child elements. Once any member of a class
        ''' has an Order, XmlSerializer requires every serialized member of that class to have one,
        ''' so any new element also needs a unique Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nroRestr() As Long
            Get
                ' The getter returns the stored value even when nroRestrSpecified is False. A
                ' caller who reads 0 cannot tell an absent element from an explicit 0 without
                ' checking the flag.
                Return Me.nroRestrField
            End Get
            Set
                ' The field is written before the notification, so any handler that reads nroRestr
                ' during RaisePropertyChanged sees the new value.
                Me.nroRestrField = value
                ' The name is passed as a plain literal that the compiler does not check. Renaming
                ' the property leaves the literal unchanged unless it is edited as well.
                Me.RaisePropertyChanged("nroRestr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer still uses it through the
        ''' Specified naming pattern: False leaves out the nroRestr element, and reading that
        ''' element sets the flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestrSpecified() As Boolean
            Get
                ' This value is only meaningful alongside nroRestr. Callers consuming deserialized
                ' data should check it before trusting a 0.
                Return Me.nroRestrFieldSpecified
            End Get
            Set
                ' Assigning nroRestr does not touch this flag. A caller who sets nroRestr = 5 must
                ' also set nroRestrSpecified = True, or the 5 is never written.
                Me.nroRestrFieldSpecified = value
                ' A change to the flag raises its own notification under the Specified name,
                ' separate from the notification for the value.
                Me.RaisePropertyChanged("nroRestrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. Because this is a String, its presence depends only on the reference: Nothing
        ''' leaves out the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                ' No trimming, length check or format check is applied. Whatever string is
                ' assigned is written as the element text.
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2. This string is independent of placa, and nothing requires both to be set
        ''' together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ufPlacaAtual() As String
            Get
                Return Me.ufPlacaAtualField
            End Get
            Set
                Me.ufPlacaAtualField = value
                Me.RaisePropertyChanged("ufPlacaAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3. This Long element is written only when renavamSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property renavam() As Long
            Get
                Return Me.renavamField
            End Get
            Set
                ' The setter never compares the new value with the old one, so assigning the same
                ' value twice still raises the notification twice.
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the same presence pattern as nroRestrSpecified, with its own field and its own
        ''' notification name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                ' Clearing this flag keeps the stored number. Setting the flag back to True later
                ' writes that earlier value.
                Me.renavamFieldSpecified = value
                Me.RaisePropertyChanged("renavamSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4, with anoModelo following at 5. The element sequence in the XML comes from the
        ''' Order values, not from where the members sit in the file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property anoFabr() As Integer
            Get
                Return Me.anoFabrField
            End Get
            Set
                ' Any Integer is accepted here, including 0 or negative values. There is no bounds
                ' check.
                Me.anoFabrField = value
                Me.RaisePropertyChanged("anoFabr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabrSpecified() As Boolean
            Get
                Return Me.anoFabrFieldSpecified
            End Get
            Set
                Me.anoFabrFieldSpecified = value
                Me.RaisePropertyChanged("anoFabrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property anoModelo() As Integer
            Get
                Return Me.anoModeloField
            End Get
            Set
                ' This setter is independent of anoFabr, so the two values can be changed in
                ' either order without either one affecting the other.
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
        
        ''' <summary>
        ''' Order 6. This is an Integer with a flag, unlike tipoOper at Order 7, which is an SByte.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tipoReg() As Integer
            Get
                Return Me.tipoRegField
            End Get
            Set
                Me.tipoRegField = value
                Me.RaisePropertyChanged("tipoReg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRegSpecified() As Boolean
            Get
                Return Me.tipoRegFieldSpecified
            End Get
            Set
                Me.tipoRegFieldSpecified = value
                Me.RaisePropertyChanged("tipoRegSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, code such as tipoOper = someInteger compiles. A value of 200
        ''' throws OverflowException at the conversion, before this setter runs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoOper() As SByte
            Get
                Return Me.tipoOperField
            End Get
            Set
                Me.tipoOperField = value
                Me.RaisePropertyChanged("tipoOper")
            End Set
        End Property
        
        ''' <summary>
        ''' A missing tipoOper element on read leaves this flag False and the value at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoOperSpecified() As Boolean
            Get
                Return Me.tipoOperFieldSpecified
            End Get
            Set
                Me.tipoOperFieldSpecified = value
                Me.RaisePropertyChanged("tipoOperSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8. Element text outside the Short range, such as 40000, makes deserialization
        ''' throw rather than truncate the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codRestr() As Short
            Get
                Return Me.codRestrField
            End Get
            Set
                ' Only Short values reach this setter. Narrowing from Integer is checked by the
                ' language at the call site.
                Me.codRestrField = value
                Me.RaisePropertyChanged("codRestr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRestrSpecified() As Boolean
            Get
                Return Me.codRestrFieldSpecified
            End Get
            Set
                Me.codRestrFieldSpecified = value
                Me.RaisePropertyChanged("codRestrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. This string sits between two flagged numeric elements, so it can appear while
        ''' codRestr and tipoRestr are left out, or the other way round.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descRestr() As String
            Get
                Return Me.descRestrField
            End Get
            Set
                Me.descRestrField = value
                Me.RaisePropertyChanged("descRestr")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10. Like every SByte element here, it is read and written as xs:byte.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tipoRestr() As SByte
            Get
                Return Me.tipoRestrField
            End Get
            Set
                Me.tipoRestrField = value
                Me.RaisePropertyChanged("tipoRestr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRestrSpecified() As Boolean
            Get
                Return Me.tipoRestrFieldSpecified
            End Get
            Set
                Me.tipoRestrFieldSpecified = value
                Me.RaisePropertyChanged("tipoRestrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11. Because this is an Integer, a value above 2147483647 in the XML cannot be
        ''' read, whereas nroRestr at Order 0 is a Long.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroRestrSng() As Integer
            Get
                Return Me.nroRestrSngField
            End Get
            Set
                Me.nroRestrSngField = value
                Me.RaisePropertyChanged("nroRestrSng")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestrSngSpecified() As Boolean
            Get
                Return Me.nroRestrSngFieldSpecified
            End Get
            Set
                Me.nroRestrSngFieldSpecified = value
                Me.RaisePropertyChanged("nroRestrSngSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. This Long element is independent of nroProcJud at Order 26, which is a String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProcesso() As Long
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag follows the same rule as the others: it must be True for nroProcesso to be
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoSpecified() As Boolean
            Get
                Return Me.nroProcessoFieldSpecified
            End Get
            Set
                Me.nroProcessoFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13. This is a string with no flag; any value, including a long one, is written as
        ''' is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property ufIdent() As String
            Get
                Return Me.ufIdentField
            End Get
            Set
                Me.ufIdentField = value
                Me.RaisePropertyChanged("ufIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14. The SByte tipoDocIdent is separate from docIdent at Order 15, and nothing
        ''' checks that both are present together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoDocIdent() As SByte
            Get
                Return Me.tipoDocIdentField
            End Get
            Set
                Me.tipoDocIdentField = value
                Me.RaisePropertyChanged("tipoDocIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDocIdentSpecified() As Boolean
            Get
                Return Me.tipoDocIdentFieldSpecified
            End Get
            Set
                Me.tipoDocIdentFieldSpecified = value
                Me.RaisePropertyChanged("tipoDocIdentSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15. Because it is stored as a String, leading zeros and punctuation survive a
        ''' round trip, unlike the Long cpfCnpj elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property docIdent() As String
            Get
                Return Me.docIdentField
            End Get
            Set
                Me.docIdentField = value
                Me.RaisePropertyChanged("docIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16. This is a string with no flag and no checks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property orgaoIdent() As String
            Get
                Return Me.orgaoIdentField
            End Get
            Set
                Me.orgaoIdentField = value
                Me.RaisePropertyChanged("orgaoIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17. This is kept as a String, unlike nroOficio and nroProcesso, so its text is
        ''' never converted to a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroContrato() As String
            Get
                Return Me.nroContratoField
            End Get
            Set
                Me.nroContratoField = value
                Me.RaisePropertyChanged("nroContrato")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18. This is a flagged Integer; any Integer is accepted, with no format check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property samdContr() As Integer
            Get
                Return Me.samdContrField
            End Get
            Set
                Me.samdContrField = value
                Me.RaisePropertyChanged("samdContr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdContrSpecified() As Boolean
            Get
                Return Me.samdContrFieldSpecified
            End Get
            Set
                Me.samdContrFieldSpecified = value
                Me.RaisePropertyChanged("samdContrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 19. codCoop and codAgente at Order 20 are independent flagged Integers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property codCoop() As Integer
            Get
                Return Me.codCoopField
            End Get
            Set
                Me.codCoopField = value
                Me.RaisePropertyChanged("codCoop")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCoopSpecified() As Boolean
            Get
                Return Me.codCoopFieldSpecified
            End Get
            Set
                Me.codCoopFieldSpecified = value
                Me.RaisePropertyChanged("codCoopSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20. This is unrelated in code to nomeAgente at Order 52; setting one never fills
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property codAgente() As Integer
            Get
                Return Me.codAgenteField
            End Get
            Set
                Me.codAgenteField = value
                Me.RaisePropertyChanged("codAgente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codAgenteSpecified() As Boolean
            Get
                Return Me.codAgenteFieldSpecified
            End Get
            Set
                Me.codAgenteFieldSpecified = value
                Me.RaisePropertyChanged("codAgenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' abrevMotivo at Order 21 and descrMotivo at Order 24 are independent strings. Setting one
        ''' does not fill or clear the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property abrevMotivo() As String
            Get
                Return Me.abrevMotivoField
            End Get
            Set
                Me.abrevMotivoField = value
                Me.RaisePropertyChanged("abrevMotivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 22. This is a string element with no flag; Nothing leaves it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property autoridade() As String
            Get
                Return Me.autoridadeField
            End Get
            Set
                Me.autoridadeField = value
                Me.RaisePropertyChanged("autoridade")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 23. This is a flagged Integer placed between the two motive strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property codVinculo() As Integer
            Get
                Return Me.codVinculoField
            End Get
            Set
                Me.codVinculoField = value
                Me.RaisePropertyChanged("codVinculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codVinculoSpecified() As Boolean
            Get
                Return Me.codVinculoFieldSpecified
            End Get
            Set
                Me.codVinculoFieldSpecified = value
                Me.RaisePropertyChanged("codVinculoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 24. This is a string with no flag; it is written only when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property descrMotivo() As String
            Get
                Return Me.descrMotivoField
            End Get
            Set
                Me.descrMotivoField = value
                Me.RaisePropertyChanged("descrMotivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 25. This is a Long, so element text above the Integer range still reads correctly,
        ''' unlike samdOficio at Order 27.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroOficio() As Long
            Get
                Return Me.nroOficioField
            End Get
            Set
                Me.nroOficioField = value
                Me.RaisePropertyChanged("nroOficio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroOficioSpecified() As Boolean
            Get
                Return Me.nroOficioFieldSpecified
            End Get
            Set
                Me.nroOficioFieldSpecified = value
                Me.RaisePropertyChanged("nroOficioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26. Stored as a String, so its text is kept exactly as read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroProcJud() As String
            Get
                Return Me.nroProcJudField
            End Get
            Set
                Me.nroProcJudField = value
                Me.RaisePropertyChanged("nroProcJud")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 27. This is a flagged Integer; it is written only when samdOficioSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property samdOficio() As Integer
            Get
                Return Me.samdOficioField
            End Get
            Set
                Me.samdOficioField = value
                Me.RaisePropertyChanged("samdOficio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdOficioSpecified() As Boolean
            Get
                Return Me.samdOficioFieldSpecified
            End Get
            Set
                Me.samdOficioFieldSpecified = value
                Me.RaisePropertyChanged("samdOficioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 28 through 34 hold the BoIni group. ufBoIni at Order 34 is the only String among
        ''' them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property hmsBoIni() As Integer
            Get
                Return Me.hmsBoIniField
            End Get
            Set
                Me.hmsBoIniField = value
                Me.RaisePropertyChanged("hmsBoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsBoIniSpecified() As Boolean
            Get
                Return Me.hmsBoIniFieldSpecified
            End Get
            Set
                Me.hmsBoIniFieldSpecified = value
                Me.RaisePropertyChanged("hmsBoIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 29. This flag and value pair works the same way as hmsBoIni's but is stored
        ''' separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroBoIni() As Integer
            Get
                Return Me.nroBoIniField
            End Get
            Set
                Me.nroBoIniField = value
                Me.RaisePropertyChanged("nroBoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroBoIniSpecified() As Boolean
            Get
                Return Me.nroBoIniFieldSpecified
            End Get
            Set
                Me.nroBoIniFieldSpecified = value
                Me.RaisePropertyChanged("nroBoIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 30. This is an Integer, while ufBoIni holds its text counterpart as a String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property orgaoBoIni() As Integer
            Get
                Return Me.orgaoBoIniField
            End Get
            Set
                Me.orgaoBoIniField = value
                Me.RaisePropertyChanged("orgaoBoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orgaoBoIniSpecified() As Boolean
            Get
                Return Me.orgaoBoIniFieldSpecified
            End Get
            Set
                Me.orgaoBoIniFieldSpecified = value
                Me.RaisePropertyChanged("orgaoBoIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 31. A missing element leaves recuperado at 0 with recuperadoSpecified False. An
        ''' element containing 0 gives 0 with the flag True, so the flag is the only difference
        ''' between the two cases.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property recuperado() As SByte
            Get
                Return Me.recuperadoField
            End Get
            Set
                Me.recuperadoField = value
                Me.RaisePropertyChanged("recuperado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property recuperadoSpecified() As Boolean
            Get
                Return Me.recuperadoFieldSpecified
            End Get
            Set
                Me.recuperadoFieldSpecified = value
                Me.RaisePropertyChanged("recuperadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 32. This is a flagged Integer in the BoIni group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property saBoIni() As Integer
            Get
                Return Me.saBoIniField
            End Get
            Set
                Me.saBoIniField = value
                Me.RaisePropertyChanged("saBoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property saBoIniSpecified() As Boolean
            Get
                Return Me.saBoIniFieldSpecified
            End Get
            Set
                Me.saBoIniFieldSpecified = value
                Me.RaisePropertyChanged("saBoIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 33. Like the other samd fields, it carries no format check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property samdBoIni() As Integer
            Get
                Return Me.samdBoIniField
            End Get
            Set
                Me.samdBoIniField = value
                Me.RaisePropertyChanged("samdBoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdBoIniSpecified() As Boolean
            Get
                Return Me.samdBoIniFieldSpecified
            End Get
            Set
                Me.samdBoIniFieldSpecified = value
                Me.RaisePropertyChanged("samdBoIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 34. This is a string with no flag, closing the BoIni group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property ufBoIni() As String
            Get
                Return Me.ufBoIniField
            End Get
            Set
                Me.ufBoIniField = value
                Me.RaisePropertyChanged("ufBoIni")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 35 to 37 are three flagged Integers. Nothing in this class compares samdInicio
        ''' with samdVenc or samdAtu.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property samdInicio() As Integer
            Get
                Return Me.samdInicioField
            End Get
            Set
                Me.samdInicioField = value
                Me.RaisePropertyChanged("samdInicio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInicioSpecified() As Boolean
            Get
                Return Me.samdInicioFieldSpecified
            End Get
            Set
                Me.samdInicioFieldSpecified = value
                Me.RaisePropertyChanged("samdInicioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 36. This value is written only when its own flag is True, regardless of the flags
        ''' on the neighbouring elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property samdVenc() As Integer
            Get
                Return Me.samdVencField
            End Get
            Set
                Me.samdVencField = value
                Me.RaisePropertyChanged("samdVenc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdVencSpecified() As Boolean
            Get
                Return Me.samdVencFieldSpecified
            End Get
            Set
                Me.samdVencFieldSpecified = value
                Me.RaisePropertyChanged("samdVencSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 37. This is a flagged Integer; it keeps its last value even after its flag is
        ''' cleared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property samdAtu() As Integer
            Get
                Return Me.samdAtuField
            End Get
            Set
                Me.samdAtuField = value
                Me.RaisePropertyChanged("samdAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdAtuSpecified() As Boolean
            Get
                Return Me.samdAtuFieldSpecified
            End Get
            Set
                Me.samdAtuFieldSpecified = value
                Me.RaisePropertyChanged("samdAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 38. The string is written verbatim as element text, and this class applies no
        ''' encoding or verification to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property assinatura() As String
            Get
                Return Me.assinaturaField
            End Get
            Set
                Me.assinaturaField = value
                Me.RaisePropertyChanged("assinatura")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 39. This is a string element with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property adquirente() As String
            Get
                Return Me.adquirenteField
            End Get
            Set
                Me.adquirenteField = value
                Me.RaisePropertyChanged("adquirente")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 40. This is a flagged Integer with no link to adquirente at Order 39.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property samdVenda() As Integer
            Get
                Return Me.samdVendaField
            End Get
            Set
                Me.samdVendaField = value
                Me.RaisePropertyChanged("samdVenda")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdVendaSpecified() As Boolean
            Get
                Return Me.samdVendaFieldSpecified
            End Get
            Set
                Me.samdVendaFieldSpecified = value
                Me.RaisePropertyChanged("samdVendaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 41. Because the flag defaults to False, a cep that is assigned without also
        ''' setting cepSpecified is silently dropped on write.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 42. This is a flagged Integer read and written as xs:int.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property codMunic() As Integer
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 43. This string sits between the flagged Integers codMunic and logradouro.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property complEnd() As String
            Get
                Return Me.complEndField
            End Get
            Set
                Me.complEndField = value
                Me.RaisePropertyChanged("complEnd")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 44. This is stored as an Integer, so element text that is not numeric cannot be
        ''' read into it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property logradouro() As Integer
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property logradouroSpecified() As Boolean
            Get
                Return Me.logradouroFieldSpecified
            End Get
            Set
                Me.logradouroFieldSpecified = value
                Me.RaisePropertyChanged("logradouroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 45. This is a flagged Integer, and leading zeros are lost on a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property nroEnd() As Integer
            Get
                Return Me.nroEndField
            End Get
            Set
                Me.nroEndField = value
                Me.RaisePropertyChanged("nroEnd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroEndSpecified() As Boolean
            Get
                Return Me.nroEndFieldSpecified
            End Get
            Set
                Me.nroEndFieldSpecified = value
                Me.RaisePropertyChanged("nroEndSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 46. This is a string with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property responsavel() As String
            Get
                Return Me.responsavelField
            End Get
            Set
                Me.responsavelField = value
                Me.RaisePropertyChanged("responsavel")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 47 to 50 hold four Long values. A Long holds up to 19 digits, and leading zeros
        ''' in the element text are lost: for example, 0012 becomes 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property cpfCnpj() As Long
            Get
                Return Me.cpfCnpjField
            End Get
            Set
                Me.cpfCnpjField = value
                Me.RaisePropertyChanged("cpfCnpj")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjSpecified() As Boolean
            Get
                Return Me.cpfCnpjFieldSpecified
            End Get
            Set
                Me.cpfCnpjFieldSpecified = value
                Me.RaisePropertyChanged("cpfCnpjSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 48. Its flag is independent of cpfCnpjSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property cpfCnpjAge() As Long
            Get
                Return Me.cpfCnpjAgeField
            End Get
            Set
                Me.cpfCnpjAgeField = value
                Me.RaisePropertyChanged("cpfCnpjAge")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjAgeSpecified() As Boolean
            Get
                Return Me.cpfCnpjAgeFieldSpecified
            End Get
            Set
                Me.cpfCnpjAgeFieldSpecified = value
                Me.RaisePropertyChanged("cpfCnpjAgeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 49. This is a Long with its own flag, paired by name with nome3G at Order 54 but
        ''' not linked in code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property cpfCnpj3G() As Long
            Get
                Return Me.cpfCnpj3GField
            End Get
            Set
                Me.cpfCnpj3GField = value
                Me.RaisePropertyChanged("cpfCnpj3G")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpj3GSpecified() As Boolean
            Get
                Return Me.cpfCnpj3GFieldSpecified
            End Get
            Set
                Me.cpfCnpj3GFieldSpecified = value
                Me.RaisePropertyChanged("cpfCnpj3GSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 50. This is the last of the four Long elements; it too is written only when its
        ''' own flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property cpfCnpjFin() As Long
            Get
                Return Me.cpfCnpjFinField
            End Get
            Set
                Me.cpfCnpjFinField = value
                Me.RaisePropertyChanged("cpfCnpjFin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjFinSpecified() As Boolean
            Get
                Return Me.cpfCnpjFinFieldSpecified
            End Get
            Set
                Me.cpfCnpjFinFieldSpecified = value
                Me.RaisePropertyChanged("cpfCnpjFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 51 to 54 are plain strings, each left out only when it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property arrendatario() As String
            Get
                Return Me.arrendatarioField
            End Get
            Set
                Me.arrendatarioField = value
                Me.RaisePropertyChanged("arrendatario")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 52. This is a string with no link in code to codAgente or cpfCnpjAge.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property nomeAgente() As String
            Get
                Return Me.nomeAgenteField
            End Get
            Set
                Me.nomeAgenteField = value
                Me.RaisePropertyChanged("nomeAgente")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 53. This is a string element with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
        Public Property financiado() As String
            Get
                Return Me.financiadoField
            End Get
            Set
                Me.financiadoField = value
                Me.RaisePropertyChanged("financiado")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 54. This is a string element with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property nome3G() As String
            Get
                Return Me.nome3GField
            End Get
            Set
                Me.nome3GField = value
                Me.RaisePropertyChanged("nome3G")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 55. This is an SByte with a flag, read and written as xs:byte.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property tipoPessoa() As SByte
            Get
                Return Me.tipoPessoaField
            End Get
            Set
                Me.tipoPessoaField = value
                Me.RaisePropertyChanged("tipoPessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoPessoaSpecified() As Boolean
            Get
                Return Me.tipoPessoaFieldSpecified
            End Get
            Set
                Me.tipoPessoaFieldSpecified = value
                Me.RaisePropertyChanged("tipoPessoaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 56. This is a separate SByte with its own flag, independent of tipoPessoa.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property tpAgente() As SByte
            Get
                Return Me.tpAgenteField
            End Get
            Set
                Me.tpAgenteField = value
                Me.RaisePropertyChanged("tpAgente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpAgenteSpecified() As Boolean
            Get
                Return Me.tpAgenteFieldSpecified
            End Get
            Set
                Me.tpAgenteFieldSpecified = value
                Me.RaisePropertyChanged("tpAgenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 57. This is an SByte element with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
        Public Property tpPes3G() As SByte
            Get
                Return Me.tpPes3GField
            End Get
            Set
                Me.tpPes3GField = value
                Me.RaisePropertyChanged("tpPes3G")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpPes3GSpecified() As Boolean
            Get
                Return Me.tpPes3GFieldSpecified
            End Get
            Set
                Me.tpPes3GFieldSpecified = value
                Me.RaisePropertyChanged("tpPes3GSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 58. This is an SByte element with its own flag, ending the run of person and agent
        ''' kinds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
        Public Property tpFin() As SByte
            Get
                Return Me.tpFinField
            End Get
            Set
                Me.tpFinField = value
                Me.RaisePropertyChanged("tpFin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFinSpecified() As Boolean
            Get
                Return Me.tpFinFieldSpecified
            End Get
            Set
                Me.tpFinFieldSpecified = value
                Me.RaisePropertyChanged("tpFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 59 to 68 form the rjud group. Each flagged member is written independently, so a
        ''' record can carry rjudAtiva without rjudCodOrg.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
        Public Property rjudAtiva() As SByte
            Get
                Return Me.rjudAtivaField
            End Get
            Set
                Me.rjudAtivaField = value
                Me.RaisePropertyChanged("rjudAtiva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudAtivaSpecified() As Boolean
            Get
                Return Me.rjudAtivaFieldSpecified
            End Get
            Set
                Me.rjudAtivaFieldSpecified = value
                Me.RaisePropertyChanged("rjudAtivaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 60. This is an SByte; element text outside -128 through 127 makes deserialization
        ''' throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
        Public Property rjudCircua() As SByte
            Get
                Return Me.rjudCircuaField
            End Get
            Set
                Me.rjudCircuaField = value
                Me.RaisePropertyChanged("rjudCircua")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudCircuaSpecified() As Boolean
            Get
                Return Me.rjudCircuaFieldSpecified
            End Get
            Set
                Me.rjudCircuaFieldSpecified = value
                Me.RaisePropertyChanged("rjudCircuaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 61. This is the only Integer in the rjud group; the others are SBytes or Strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property rjudCodOrg() As Integer
            Get
                Return Me.rjudCodOrgField
            End Get
            Set
                Me.rjudCodOrgField = value
                Me.RaisePropertyChanged("rjudCodOrg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudCodOrgSpecified() As Boolean
            Get
                Return Me.rjudCodOrgFieldSpecified
            End Get
            Set
                Me.rjudCodOrgFieldSpecified = value
                Me.RaisePropertyChanged("rjudCodOrgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 62. This is an SByte with its own flag; nothing here makes it exclusive with
        ''' rjudAtiva.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
        Public Property rjudInativ() As SByte
            Get
                Return Me.rjudInativField
            End Get
            Set
                Me.rjudInativField = value
                Me.RaisePropertyChanged("rjudInativ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudInativSpecified() As Boolean
            Get
                Return Me.rjudInativFieldSpecified
            End Get
            Set
                Me.rjudInativFieldSpecified = value
                Me.RaisePropertyChanged("rjudInativSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 63. This is an SByte with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
        Public Property rjudLicenc() As SByte
            Get
                Return Me.rjudLicencField
            End Get
            Set
                Me.rjudLicencField = value
                Me.RaisePropertyChanged("rjudLicenc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudLicencSpecified() As Boolean
            Get
                Return Me.rjudLicencFieldSpecified
            End Get
            Set
                Me.rjudLicencFieldSpecified = value
                Me.RaisePropertyChanged("rjudLicencSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 64. This is a string with no flag, written whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
        Public Property rjudNomOrg() As String
            Get
                Return Me.rjudNomOrgField
            End Get
            Set
                Me.rjudNomOrgField = value
                Me.RaisePropertyChanged("rjudNomOrg")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 65. This is an SByte with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
        Public Property rjudPenhora() As SByte
            Get
                Return Me.rjudPenhoraField
            End Get
            Set
                Me.rjudPenhoraField = value
                Me.RaisePropertyChanged("rjudPenhora")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudPenhoraSpecified() As Boolean
            Get
                Return Me.rjudPenhoraFieldSpecified
            End Get
            Set
                Me.rjudPenhoraFieldSpecified = value
                Me.RaisePropertyChanged("rjudPenhoraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 66. This is a string, so its text is kept exactly as read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>  _
        Public Property rjudProc() As String
            Get
                Return Me.rjudProcField
            End Get
            Set
                Me.rjudProcField = value
                Me.RaisePropertyChanged("rjudProc")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 67. This is the last flagged element in the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)>  _
        Public Property rjudTransf() As SByte
            Get
                Return Me.rjudTransfField
            End Get
            Set
                Me.rjudTransfField = value
                Me.RaisePropertyChanged("rjudTransf")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every flag here, reading the element sets this to True, and a new instance
        ''' starts with it False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rjudTransfSpecified() As Boolean
            Get
                Return Me.rjudTransfFieldSpecified
            End Get
            Set
                Me.rjudTransfFieldSpecified = value
                Me.RaisePropertyChanged("rjudTransfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As the highest Order, rjudTrib is written last among this class's elements. Serialized
        ''' members inherited from appED are written before Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=68)>  _
        Public Property rjudTrib() As String
            Get
                Return Me.rjudTribField
            End Get
            Set
                Me.rjudTribField = value
                ' Like every setter here, this notifies after storing the value, using the literal
                ' property name.
                Me.RaisePropertyChanged("rjudTrib")
            End Set
        End Property
    End Class
End Namespace
