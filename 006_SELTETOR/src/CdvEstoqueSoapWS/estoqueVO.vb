Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' Data record for one stock item, exchanged with the SOAP stock service through XmlSerializer.
    ''' Public properties become child elements in the order set by each Order argument. Every
    ''' setter raises PropertyChanged, so bound Windows Forms controls follow the changes, including
    ''' values set while a response is read.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-type fields come in pairs: the value plus a matching ...FieldSpecified flag. This
        ''' lets "absent" be told apart from the default 0 or Date.MinValue. Strings need no flag,
        ''' because Nothing already means absent.
        ''' </summary>
        Private anoField As Long
        
        ''' <summary>
        ''' Starts False on every new instance, including the one XmlSerializer creates before
        ''' filling it from a response, so ano counts as absent until an element is read or a caller
        ''' sets anoSpecified.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts as Nothing. A response without a codCredenciado element leaves it Nothing, while
        ''' an empty codCredenciado element reads back as an empty string, so callers can tell the
        ''' two cases apart.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Read as an xs:long. A missing element leaves it at 0, and only
        ''' codSitPecaEstoqueFieldSpecified then shows whether that 0 was actually sent.
        ''' </summary>
        Private codSitPecaEstoqueField As Long
        
        ''' <summary>
        ''' Private, so it changes only through codSitPecaEstoqueSpecified, which also raises
        ''' PropertyChanged for bound controls.
        ''' </summary>
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field has no Specified partner, so its value is always written. False cannot be
        ''' told apart from a missing element.
        ''' </summary>
        Private componenteTemFilhosField As Boolean
        
        ''' <summary>
        ''' Holds Date.MinValue until it is set or read from XML. Check dthRecondFieldSpecified
        ''' before treating it as a real date.
        ''' </summary>
        Private dthRecondField As Date
        
        ''' <summary>
        ''' Becomes True when XmlSerializer reads a dthRecond element. A request built in code must
        ''' set dthRecondSpecified itself, because assigning dthRecond leaves this flag as it was.
        ''' </summary>
        Private dthRecondFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at Date.MinValue. If its flag were True with that value, the request would carry
        ''' midnight of 1 January, year 1, as a real date.
        ''' </summary>
        Private dthValidacaoRTField As Date
        
        ''' <summary>
        ''' Independent of dthRecondFieldSpecified, so one date can be sent while the other is left
        ''' out.
        ''' </summary>
        Private dthValidacaoRTFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other ind strings, this holds whatever text is assigned or read, with no check
        ''' on length or allowed values, and it is written whenever it is not Nothing.
        ''' </summary>
        Private indAcopladoField As String
        
        Private indAptaReposicaoField As String
        
        ''' <summary>
        ''' No flag pairs with this string, so presence and value are carried by the one field:
        ''' Nothing for absent, any text otherwise.
        ''' </summary>
        Private indConjuntoField As String
        
        Private indDesmontadoField As String
        
        Private indImpressaoEtiquetaField As String
        
        Private indNotaFiscalInativadaField As String
        
        Private indRecondField As String
        
        Private indReservadoField As String
        
        ''' <summary>
        ''' Text is escaped by the serializer on the way out, so characters such as &amp; or &lt; in
        ''' a name reach the service as entities and come back as the same characters.
        ''' </summary>
        Private nomeComponenteField As String
        
        Private nomeMarcaField As String
        
        Private nomeModeloField As String
        
        Private nomeReduzidoField As String
        
        Private nomeReduzidoPaiField As String
        
        ''' <summary>
        ''' Kept as a String rather than a number, so leading zeros and any punctuation survive a
        ''' round trip unchanged. Nothing here validates its format.
        ''' </summary>
        Private nroCnpjcpfEntradaField As String
        
        Private nroCnpjcpfSaidaField As String
        
        ''' <summary>
        ''' Long holds a signed 64-bit value. Response text that does not parse into that range
        ''' makes deserialization fail rather than clip the number.
        ''' </summary>
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' A record read without this element keeps 0 here and False in
        ''' nroIntEstoqueFieldSpecified.
        ''' </summary>
        Private nroIntEstoqueField As Long
        
        Private nroIntEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Its flag is separate from nroIntNotaFiscalSaidaFieldSpecified, so either of the two
        ''' numbers can be present while the other is omitted.
        ''' </summary>
        Private nroIntNotaFiscalRetornoField As Long
        
        Private nroIntNotaFiscalRetornoFieldSpecified As Boolean
        
        Private nroIntNotaFiscalSaidaField As Long
        
        Private nroIntNotaFiscalSaidaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nroIntPessoa values are Long-plus-flag pairs, while the tpPessoa and nroCnpjcpf
        ''' values are flagless strings, so a record can carry the string values without the
        ''' numbers, or the reverse.
        ''' </summary>
        Private nroIntPessoaEntradaField As Long
        
        Private nroIntPessoaEntradaFieldSpecified As Boolean
        
        Private nroIntPessoaSaidaField As Long
        
        Private nroIntPessoaSaidaFieldSpecified As Boolean
        
        Private nroNumeroEntradaField As Long
        
        Private nroNumeroEntradaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String, unlike nroNumeroEntradaField, so the text is kept exactly as given, including
        ''' non-digit characters or leading zeros that a Long would lose.
        ''' </summary>
        Private nroNumeroInformadoCdvEntradaField As String
        
        Private nroNumeroInformadoCdvSaidaField As String
        
        Private nroNumeroInformadoNfRetornoField As String
        
        ''' <summary>
        ''' Default 0. It is sent only when its flag is True, so a caller must set both to send a
        ''' number, and the two may be set in either order.
        ''' </summary>
        Private nroNumeroNfRetornoField As Long
        
        Private nroNumeroNfRetornoFieldSpecified As Boolean
        
        Private nroNumeroSaidaField As Long
        
        Private nroNumeroSaidaFieldSpecified As Boolean
        
        Private nroRgRTField As String
        
        ''' <summary>
        ''' A separate field from nroSequencialCdvOrigemField. Nothing in this class copies or
        ''' derives one from the other.
        ''' </summary>
        Private nroSequencialCdvField As Long
        
        Private nroSequencialCdvFieldSpecified As Boolean
        
        Private nroSequencialCdvOrigemField As Long
        
        Private nroSequencialCdvOrigemFieldSpecified As Boolean
        
        Private nroSerieEntradaField As String
        
        Private nroSerieNfRetornoField As String
        
        Private nroSerieSaidaField As String
        
        ''' <summary>
        ''' No length limit is applied here. The whole text is passed to the serializer as it
        ''' stands.
        ''' </summary>
        Private observacaoField As String
        
        ''' <summary>
        ''' Defaults to False and has no flag, so that False is written out. A request built without
        ''' touching patioPrincipal still tells the service False.
        ''' </summary>
        Private patioPrincipalField As Boolean
        
        Private tpPessoaEntradaField As String
        
        Private tpPessoaSaidaField As String
        
        ''' <summary>
        ''' Held as free text. Nothing here limits it to a fixed set of codes.
        ''' </summary>
        Private tpSituacaoField As String
        
        Private tpValidacaoRTField As String
        
        Private txtChassiField As String
        
        Private txtMensagemDesmonteField As String
        
        Private txtMontagemField As String
        
        Private txtPatioField As String
        
        ''' <summary>
        ''' Last of the backing fields. Its property carries the highest Order, 49, so txtPlaca is
        ''' the final child element written.
        ''' </summary>
        Private txtPlacaField As String
        
        ''' <summary>
        ''' The Order values must stay unique and must match the element sequence the service
        ''' expects. XmlSerializer also refuses to build a serializer if any serialized member of
        ''' this type lacks an Order once others have one. Unqualified means the child elements are
        ''' written and read without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                ' Returns the stored year whether or not anoSpecified is True, so code reading a
                ' response must check that flag to tell a missing year from 0.
                Return Me.anoField
            End Get
            Set
                ' Assigning a value does not change anoSpecified. Unless that flag is also set to
                ' True, the year is left out of the outgoing XML. For example, ano = 2010 with
                ' anoSpecified = False sends no ano element.
                Me.anoField = value
                ' Raised only after the field is updated, so a handler that reads ano back sees
                ' the new value rather than the old one.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still consults it by name,
        ''' the property name plus "Specified": False omits the ano element when writing, and
        ''' reading sets it to True when the element is present. Renaming either property breaks
        ''' this pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                ' This raises its own PropertyChanged, separate from ano. Setting a value and its
                ' flag therefore notifies listeners twice.
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing string is left out of the XML, while an empty string is sent as an empty
        ''' element. On the receiving side these two cases may be read differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                ' Returns the stored reference unchanged. No trimming or defaulting happens here,
                ' so a Nothing from the service reaches callers as Nothing.
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                ' The literal must match the property name exactly, because data binding matches
                ' PropertyChanged by that string. A rename that misses it leaves bound controls
                ' showing stale values.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this element after codCredenciado and before componenteTemFilhos in the
        ''' written sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                ' Any Long is accepted, including negatives. No range or code check is made before
                ' storing.
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True through the public property while reading, so
                ' the flag change is also announced to any listeners during deserialization.
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This property is always serialized, even when False, because it has no Specified
        ''' partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property componenteTemFilhos() As Boolean
            Get
                ' Returns False both for an explicit false from the service and for a missing
                ' element, since there is no flag to separate them.
                Return Me.componenteTemFilhosField
            End Get
            Set
                Me.componenteTemFilhosField = value
                Me.RaisePropertyChanged("componenteTemFilhos")
            End Set
        End Property
        
        ''' <summary>
        ''' This is written as xs:dateTime. The value's DateTimeKind decides whether an offset is
        ''' included: Local adds the machine offset, Utc adds Z, and Unspecified adds none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthRecond() As Date
            Get
                ' Returns the stored Date with whatever Kind it was given or read with. Nothing
                ' here converts between local time and UTC.
                Return Me.dthRecondField
            End Get
            Set
                ' No check is made here. Date.MinValue or any other value is accepted, and only
                ' dthRecondSpecified decides whether it is written.
                Me.dthRecondField = value
                Me.RaisePropertyChanged("dthRecond")
            End Set
        End Property
        
        ''' <summary>
        ''' Leave this False to send no date, instead of sending Date.MinValue as a real timestamp.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecondSpecified() As Boolean
            Get
                Return Me.dthRecondFieldSpecified
            End Get
            Set
                ' Assigning False leaves a previously set date out of the next serialization
                ' without clearing dthRecond, so its getter still returns the old value.
                Me.dthRecondFieldSpecified = value
                Me.RaisePropertyChanged("dthRecondSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as dthRecond. The value is only sent when dthValidacaoRTSpecified is True, and
        ''' an unset value is Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthValidacaoRT() As Date
            Get
                Return Me.dthValidacaoRTField
            End Get
            Set
                Me.dthValidacaoRTField = value
                Me.RaisePropertyChanged("dthValidacaoRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidacaoRTSpecified() As Boolean
            Get
                ' When False on a freshly read record, dthValidacaoRT still holds Date.MinValue,
                ' because the service sent no element for it.
                Return Me.dthValidacaoRTFieldSpecified
            End Get
            Set
                Me.dthValidacaoRTFieldSpecified = value
                Me.RaisePropertyChanged("dthValidacaoRTSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAcoplado() As String
            Get
                ' Returns Nothing until a value is assigned or read, so comparisons against it
                ' must allow for Nothing first.
                Return Me.indAcopladoField
            End Get
            Set
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAptaReposicao() As String
            Get
                Return Me.indAptaReposicaoField
            End Get
            Set
                Me.indAptaReposicaoField = value
                ' Each flagless string setter raises one notification per assignment. The numeric
                ' fields raise one for the value and another for the flag.
                Me.RaisePropertyChanged("indAptaReposicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indConjunto() As String
            Get
                Return Me.indConjuntoField
            End Get
            Set
                Me.indConjuntoField = value
                Me.RaisePropertyChanged("indConjunto")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 puts indDesmontado between indConjunto at 8 and indImpressaoEtiqueta at 10. A
        ''' new member placed between them needs an Order value that keeps this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indImpressaoEtiqueta() As String
            Get
                Return Me.indImpressaoEtiquetaField
            End Get
            Set
                Me.indImpressaoEtiquetaField = value
                Me.RaisePropertyChanged("indImpressaoEtiqueta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indRecond() As String
            Get
                Return Me.indRecondField
            End Get
            Set
                Me.indRecondField = value
                Me.RaisePropertyChanged("indRecond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indReservado() As String
            Get
                ' Returns whatever text was last assigned or read. Nothing here maps it to a
                ' Boolean.
                Return Me.indReservadoField
            End Get
            Set
                Me.indReservadoField = value
                Me.RaisePropertyChanged("indReservado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nomeComponente() As String
            Get
                ' XmlSerializer also reads this getter when writing, so the value returned here is
                ' exactly what goes into the request.
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomeReduzidoPai() As String
            Get
                Return Me.nomeReduzidoPaiField
            End Get
            Set
                ' A separate property with its own notification. Setting it does not touch
                ' nomeReduzido.
                Me.nomeReduzidoPaiField = value
                Me.RaisePropertyChanged("nomeReduzidoPai")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroCnpjcpfEntrada() As String
            Get
                ' Returns the text exactly as stored. No formatting or removal of separators
                ' happens on the way out.
                Return Me.nroCnpjcpfEntradaField
            End Get
            Set
                Me.nroCnpjcpfEntradaField = value
                Me.RaisePropertyChanged("nroCnpjcpfEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroCnpjcpfSaida() As String
            Get
                Return Me.nroCnpjcpfSaidaField
            End Get
            Set
                Me.nroCnpjcpfSaidaField = value
                Me.RaisePropertyChanged("nroCnpjcpfSaida")
            End Set
        End Property
        
        ''' <summary>
        ''' A value of 0 here is only sent when nroIntComponenteSpecified is True. An incoming
        ''' element that is missing leaves both the value at 0 and the flag at False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
                ' Setting this True without assigning nroIntComponente sends an element with 0,
                ' since the value field starts at 0.
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule as ano. A caller that sets nroIntEstoque = 42 without setting
        ''' nroIntEstoqueSpecified = True sends no nroIntEstoque element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set
                ' The order in which the value and its flag are set makes no difference to the
                ' XML, since both are read only when the record is serialized.
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property
        
        ''' <summary>
        ''' On a deserialized record, this flag shows whether the service actually returned
        ''' nroIntEstoque. Without it, a returned 0 looks the same as an omitted element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroIntNotaFiscalRetorno() As Long
            Get
                Return Me.nroIntNotaFiscalRetornoField
            End Get
            Set
                Me.nroIntNotaFiscalRetornoField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalRetorno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalRetornoSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalRetornoFieldSpecified
            End Get
            Set
                ' Once True, this stays True until something sets it False. Assigning a new
                ' nroIntNotaFiscalRetorno later keeps it True.
                Me.nroIntNotaFiscalRetornoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroIntNotaFiscalSaida() As Long
            Get
                Return Me.nroIntNotaFiscalSaidaField
            End Get
            Set
                ' Stored without any comparison to nroIntNotaFiscalRetorno. The two numbers are
                ' independent values in the record.
                Me.nroIntNotaFiscalSaidaField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalSaidaSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalSaidaFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalSaidaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSaidaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroIntPessoaEntrada() As Long
            Get
                Return Me.nroIntPessoaEntradaField
            End Get
            Set
                Me.nroIntPessoaEntradaField = value
                Me.RaisePropertyChanged("nroIntPessoaEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPessoaEntradaSpecified() As Boolean
            Get
                Return Me.nroIntPessoaEntradaFieldSpecified
            End Get
            Set
                Me.nroIntPessoaEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaEntradaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroIntPessoaSaida() As Long
            Get
                Return Me.nroIntPessoaSaidaField
            End Get
            Set
                Me.nroIntPessoaSaidaField = value
                Me.RaisePropertyChanged("nroIntPessoaSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPessoaSaidaSpecified() As Boolean
            Get
                Return Me.nroIntPessoaSaidaFieldSpecified
            End Get
            Set
                Me.nroIntPessoaSaidaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaSaidaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The entry number travels as a Long with a Specified flag. The entry series and the
        ''' number entered by hand travel as separate strings with no flag, so each one is omitted
        ''' only when it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroNumeroEntrada() As Long
            Get
                ' A Long cannot keep leading zeros, so an element holding 007 reads back as 7 and
                ' is written out again as 7.
                Return Me.nroNumeroEntradaField
            End Get
            Set
                Me.nroNumeroEntradaField = value
                Me.RaisePropertyChanged("nroNumeroEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroEntradaSpecified() As Boolean
            Get
                Return Me.nroNumeroEntradaFieldSpecified
            End Get
            Set
                Me.nroNumeroEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroEntradaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroNumeroInformadoCdvEntrada() As String
            Get
                Return Me.nroNumeroInformadoCdvEntradaField
            End Get
            Set
                ' Stored as given. This string is neither derived from nroNumeroEntrada nor
                ' checked against it.
                Me.nroNumeroInformadoCdvEntradaField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdvEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroNumeroInformadoCdvSaida() As String
            Get
                Return Me.nroNumeroInformadoCdvSaidaField
            End Get
            Set
                Me.nroNumeroInformadoCdvSaidaField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdvSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroNumeroInformadoNfRetorno() As String
            Get
                Return Me.nroNumeroInformadoNfRetornoField
            End Get
            Set
                Me.nroNumeroInformadoNfRetornoField = value
                Me.RaisePropertyChanged("nroNumeroInformadoNfRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Long-plus-flag pairing as the other numeric fields. The value is sent only while
        ''' nroNumeroNfRetornoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroNumeroNfRetorno() As Long
            Get
                Return Me.nroNumeroNfRetornoField
            End Get
            Set
                Me.nroNumeroNfRetornoField = value
                Me.RaisePropertyChanged("nroNumeroNfRetorno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroNfRetornoSpecified() As Boolean
            Get
                Return Me.nroNumeroNfRetornoFieldSpecified
            End Get
            Set
                ' Clearing this flag omits nroNumeroNfRetorno from the next request, while its
                ' getter keeps returning the last number assigned or read.
                Me.nroNumeroNfRetornoFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroNfRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroNumeroSaida() As Long
            Get
                Return Me.nroNumeroSaidaField
            End Get
            Set
                Me.nroNumeroSaidaField = value
                Me.RaisePropertyChanged("nroNumeroSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroSaidaSpecified() As Boolean
            Get
                Return Me.nroNumeroSaidaFieldSpecified
            End Get
            Set
                Me.nroNumeroSaidaFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroSaidaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property nroRgRT() As String
            Get
                Return Me.nroRgRTField
            End Get
            Set
                Me.nroRgRTField = value
                Me.RaisePropertyChanged("nroRgRT")
            End Set
        End Property
        
        ''' <summary>
        ''' nroSequencialCdv and nroSequencialCdvOrigem each have their own Specified flag. Setting
        ''' one does not mark the other as present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property nroSequencialCdv() As Long
            Get
                ' No numbering or incrementing happens in this class, so the value is whatever was
                ' last assigned or read.
                Return Me.nroSequencialCdvField
            End Get
            Set
                Me.nroSequencialCdvField = value
                Me.RaisePropertyChanged("nroSequencialCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvFieldSpecified
            End Get
            Set
                Me.nroSequencialCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property nroSequencialCdvOrigem() As Long
            Get
                Return Me.nroSequencialCdvOrigemField
            End Get
            Set
                Me.nroSequencialCdvOrigemField = value
                Me.RaisePropertyChanged("nroSequencialCdvOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvOrigemSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvOrigemFieldSpecified
            End Get
            Set
                Me.nroSequencialCdvOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvOrigemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property nroSerieEntrada() As String
            Get
                Return Me.nroSerieEntradaField
            End Get
            Set
                ' Stored as any text. Nothing here checks that it belongs with nroNumeroEntrada.
                Me.nroSerieEntradaField = value
                Me.RaisePropertyChanged("nroSerieEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property nroSerieNfRetorno() As String
            Get
                Return Me.nroSerieNfRetornoField
            End Get
            Set
                ' nroSerieNfRetorno and nroNumeroNfRetorno are set separately, and nothing here
                ' keeps them consistent.
                Me.nroSerieNfRetornoField = value
                Me.RaisePropertyChanged("nroSerieNfRetorno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property nroSerieSaida() As String
            Get
                Return Me.nroSerieSaidaField
            End Get
            Set
                Me.nroSerieSaidaField = value
                Me.RaisePropertyChanged("nroSerieSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        ''' <summary>
        ''' This property is always written, because it has no Specified partner. False is sent
        ''' explicitly rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property patioPrincipal() As Boolean
            Get
                ' Returns False for a record whose patioPrincipal element was missing, the same as
                ' for an explicit false.
                Return Me.patioPrincipalField
            End Get
            Set
                Me.patioPrincipalField = value
                Me.RaisePropertyChanged("patioPrincipal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property tpPessoaEntrada() As String
            Get
                Return Me.tpPessoaEntradaField
            End Get
            Set
                ' Stored as any text. Nothing here ties it to nroCnpjcpfEntrada or checks that the
                ' two agree.
                Me.tpPessoaEntradaField = value
                Me.RaisePropertyChanged("tpPessoaEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property tpPessoaSaida() As String
            Get
                Return Me.tpPessoaSaidaField
            End Get
            Set
                Me.tpPessoaSaidaField = value
                Me.RaisePropertyChanged("tpPessoaSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' A change here does not update or clear any of the ind fields. Each property
                ' changes only its own backing field.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property tpValidacaoRT() As String
            Get
                Return Me.tpValidacaoRTField
            End Get
            Set
                Me.tpValidacaoRTField = value
                Me.RaisePropertyChanged("tpValidacaoRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                ' Stored exactly as given. No trimming or case change is applied, so surrounding
                ' spaces are sent as well.
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property txtMensagemDesmonte() As String
            Get
                Return Me.txtMensagemDesmonteField
            End Get
            Set
                Me.txtMensagemDesmonteField = value
                Me.RaisePropertyChanged("txtMensagemDesmonte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property txtMontagem() As String
            Get
                Return Me.txtMontagemField
            End Get
            Set
                Me.txtMontagemField = value
                Me.RaisePropertyChanged("txtMontagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property txtPatio() As String
            Get
                Return Me.txtPatioField
            End Get
            Set
                Me.txtPatioField = value
                Me.RaisePropertyChanged("txtPatio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                ' txtPlaca has the highest Order, 49. A property added after it needs a higher
                ' Order to be written after it.
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners are attached by binding or AddHandler. A field-backed event like this is not
        ''' serialized by XmlSerializer, since it is not a public property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter, whether or not the value actually changed. Assigning the same
        ''' value again still raises the event. Protected, so derived classes can raise
        ''' notifications for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on records that
            ' are not bound to anything. Handlers run synchronously on the thread that performed
            ' the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
