Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvNotaFiscalSoapWS
    
    ''' <summary>
    ''' Stock item record exchanged with the invoice service. Its XML type lives in the namespace
    ''' given in XmlTypeAttribute, which must match the service schema exactly. Fields declared in
    ''' appED are written before the elements listed here. Serializable also lets this object go
    ''' through runtime serialization; in that case the private fields, including the Specified
    ''' flags, are copied as they are.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueED
        Inherits appED
        
        ''' <summary>
        ''' Backing store for codCredenciado. XmlSerializer reads and writes the public property,
        ''' not this field. Code inside the class that assigns the field directly therefore still
        ''' changes what is sent, but it skips the change notification that the setter raises.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Holds 0 on a new object. It also keeps whatever it held before when a response is read
        ''' without a codSitPecaEstoque element, because XmlSerializer only touches members it finds
        ''' an element for.
        ''' </summary>
        Private codSitPecaEstoqueField As Long
        
        ''' <summary>
        ''' Each value-type member has a matching Specified flag because Long, Date, Integer and
        ''' Boolean cannot be Nothing. The flag is the only way to tell an absent element from a
        ''' real 0, False or default date.
        ''' </summary>
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference member like this needs no Specified flag, because Nothing already marks it
        ''' as absent. That is why only the Long, Date, Integer and Boolean members of this class
        ''' are paired with a flag.
        ''' </summary>
        Private componenteEDField As componenteED
        
        ''' <summary>
        ''' A nested entity is written by recursing into the members of its own type. Inside this
        ''' element, credenciadoPatioED's own Order numbers and Specified flags apply, not the ones
        ''' declared here.
        ''' </summary>
        Private credenciadoPatioEDField As credenciadoPatioED
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue, the first instant of year 1. If dtEntradaSpecified is
        ''' True while dtEntrada was never assigned, that date is what gets sent.
        ''' </summary>
        Private dtEntradaField As Date
        
        ''' <summary>
        ''' Starts False, so a new estoqueED sends no dtEntrada element even though dtEntradaField
        ''' already holds Date.MinValue.
        ''' </summary>
        Private dtEntradaFieldSpecified As Boolean
        
        ''' <summary>
        ''' dthRecond and dthValidacaoRT use the same value-plus-flag pairing as dtEntrada. Each
        ''' pair is independent, so one date can be sent while the others stay absent.
        ''' </summary>
        Private dthRecondField As Date
        
        Private dthRecondFieldSpecified As Boolean
        
        Private dthValidacaoRTField As Date
        
        Private dthValidacaoRTFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing on a new object. It is filled only when a caller assigns it or when a response
        ''' contains an estoqueEntrada element.
        ''' </summary>
        Private estoqueEntradaField As estoqueEntradaED
        
        ''' <summary>
        ''' estoqueOrigem is another estoqueED, and so are the items of listaFilhos. The graph must
        ''' stay a tree. If an item points back to an ancestor, or to itself, XmlSerializer detects
        ''' the circular reference and throws instead of writing the message.
        ''' </summary>
        Private estoqueOrigemField As estoqueED
        
        ''' <summary>
        ''' The ind fields from here through indReservado are plain strings without flags. Their
        ''' setters store any text, including an empty string, and nothing in this class checks the
        ''' value.
        ''' </summary>
        Private indAcopladoField As String
        
        Private indDesmontadoField As String
        
        Private indEstoqueInicialField As String
        
        Private indEstrangeiroField As String
        
        Private indImpressaoEtiquetaField As String
        
        Private indMontadoField As String
        
        Private indNotaFiscalInativadaField As String
        
        Private indPendenteValidacaoCalmetecField As String
        
        Private indRecondField As String
        
        Private indReservadoField As String
        
        ''' <summary>
        ''' Defaults to False. Whether that False, or a True, is written depends only on
        ''' isRetornaFieldSpecified.
        ''' </summary>
        Private isRetornaField As Boolean
        
        Private isRetornaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each item is a full estoqueED, so children can hold their own listaFilhos and
        ''' estoqueOrigem. The tree can therefore be several levels deep, and each level is written
        ''' in full.
        ''' </summary>
        Private listaFilhosField() As estoqueED
        
        Private modeloAnoField As modeloAnoED
        
        Private modeloEDField As modeloED
        
        Private notaFiscalEntradaEDField As notaFiscalED
        
        Private notaFiscalRetornoEDField As notaFiscalED
        
        Private notaFiscalSaidaEDField As notaFiscalED
        
        ''' <summary>
        ''' Long maps to xs:long, so any value from Long.MinValue to Long.MaxValue is written and
        ''' read back unchanged.
        ''' </summary>
        Private nroIntEstoqueField As Long
        
        Private nroIntEstoqueFieldSpecified As Boolean
        
        Private nroRgRTField As String
        
        ''' <summary>
        ''' nroSequencialCdv follows the same rule as nroIntEstoque. Its value travels only while
        ''' nroSequencialCdvFieldSpecified is True, whatever number it holds.
        ''' </summary>
        Private nroSequencialCdvField As Long
        
        Private nroSequencialCdvFieldSpecified As Boolean
        
        Private pesquisaExataPecaField As String
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Integer rather than Long, so this member is written as xs:int. Its range stops at
        ''' Integer.MaxValue, 2147483647.
        ''' </summary>
        Private tpTelaCadastroField As Integer
        
        Private tpTelaCadastroFieldSpecified As Boolean
        
        Private tpValidacaoRTField As String
        
        ''' <summary>
        ''' The free-text fields from here through txtObs are escaped by the XML writer. Characters
        ''' such as &lt; and &amp; therefore travel as data, not as markup.
        ''' </summary>
        Private txtMensagemBaixaField As String
        
        Private txtMensagemBaixaReduzidaField As String
        
        Private txtMensagemDesmonteField As String
        
        Private txtMontagemField As String
        
        Private txtObsField As String
        
        Private veiculoEDField As veiculoED
        
        ''' <summary>
        ''' Order numbers fix the element sequence the schema expects, whatever order the fields or
        ''' properties appear in here. Once one member of a class has an Order, XmlSerializer
        ''' requires one on every element-mapped member and throws when it builds the serializer if
        ''' one is missing. A new property must take a number that is not already used. Unqualified
        ''' means the child element carries no namespace of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                ' A Nothing string, or a Nothing reference such as componenteED, is left out of
                ' the XML entirely. An empty string is still written, as an empty element.
                Return Me.codCredenciadoField
            End Get
            Set
                ' The setter assigns and notifies with no equality check. Listeners therefore get
                ' a change notification on every assignment, even when the same value is written
                ' again.
                Me.codCredenciadoField = value
                ' The property name is passed as a literal string. If the property is renamed
                ' without editing this text, the notification announces a name that no longer
                ' exists on the class.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                ' Returns the stored value whether or not codSitPecaEstoqueSpecified is True. A 0
                ' read here may be a real 0 from the service or simply an element the response did
                ' not contain.
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                ' Example: setting 7 while the flag is False leaves the request without a
                ' codSitPecaEstoque element. Setting the flag True as well yields
                ' <codSitPecaEstoque>7</codSitPecaEstoque>.
                Me.codSitPecaEstoqueField = value
                ' The value is assigned before the notification, so a handler that reads
                ' codSitPecaEstoque during the event sees the new value, not the old one.
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with codSitPecaEstoque by name and sends that element only
        ''' while the flag is True. Assigning codSitPecaEstoque does not set it, so a caller that
        ''' sets the value but not the flag sends nothing. When a response is read, the flag is set
        ''' to True if the element was present. XmlIgnore keeps the flag itself off the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                ' Setting True while the value is still at its default sends an explicit 0.
                ' Setting False after a value was assigned drops the element from the next
                ' request, but the value itself is kept.
                Me.codSitPecaEstoqueFieldSpecified = value
                ' The flag raises its own notification, separate from the value's. A listener that
                ' watches only codSitPecaEstoque is not told when the element is switched on or
                ' off.
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property componenteED() As componenteED
            Get
                ' Nothing until assigned, or until a response containing componenteED is read.
                ' Callers must check for Nothing before reading its members.
                Return Me.componenteEDField
            End Get
            Set
                ' IsNullable is left False on this element. Assigning Nothing therefore removes
                ' the element from the next request entirely, rather than writing an xsi:nil
                ' marker as listaFilhos entries do.
                Me.componenteEDField = value
                Me.RaisePropertyChanged("componenteED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property credenciadoPatioED() As credenciadoPatioED
            Get
                Return Me.credenciadoPatioEDField
            End Get
            Set
                Me.credenciadoPatioEDField = value
                Me.RaisePropertyChanged("credenciadoPatioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtEntrada() As Date
            Get
                ' Even with the flag False this returns the stored date, which is Date.MinValue on
                ' a new object, rather than any marker of absence.
                Return Me.dtEntradaField
            End Get
            Set
                ' XmlSerializer writes a Date as xs:dateTime and keeps its Kind. A Local date
                ' carries the machine's UTC offset, a Utc date ends in Z, and an Unspecified date
                ' has no offset, so the same clock time can reach the service with different
                ' meanings.
                Me.dtEntradaField = value
                Me.RaisePropertyChanged("dtEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEntradaSpecified() As Boolean
            Get
                Return Me.dtEntradaFieldSpecified
            End Get
            Set
                ' Example: if dtEntrada is assigned and this flag is never set, no date is sent at
                ' all. The request then looks exactly like one for an item with no entry date.
                Me.dtEntradaFieldSpecified = value
                Me.RaisePropertyChanged("dtEntradaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthRecond() As Date
            Get
                Return Me.dthRecondField
            End Get
            Set
                ' The same Kind rule as dtEntrada applies here. dthRecondSpecified must be set
                ' separately; assigning the date does not set it.
                Me.dthRecondField = value
                Me.RaisePropertyChanged("dthRecond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecondSpecified() As Boolean
            Get
                Return Me.dthRecondFieldSpecified
            End Get
            Set
                Me.dthRecondFieldSpecified = value
                Me.RaisePropertyChanged("dthRecondSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthValidacaoRT() As Date
            Get
                Return Me.dthValidacaoRTField
            End Get
            Set
                ' The value and its flag dthValidacaoRTSpecified change independently, and each
                ' raises its own notification.
                Me.dthValidacaoRTField = value
                Me.RaisePropertyChanged("dthValidacaoRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidacaoRTSpecified() As Boolean
            Get
                Return Me.dthValidacaoRTFieldSpecified
            End Get
            Set
                Me.dthValidacaoRTFieldSpecified = value
                Me.RaisePropertyChanged("dthValidacaoRTSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property estoqueEntrada() As estoqueEntradaED
            Get
                ' Nothing unless it is assigned or filled from a response. Nothing writes no
                ' estoqueEntrada element.
                Return Me.estoqueEntradaField
            End Get
            Set
                Me.estoqueEntradaField = value
                Me.RaisePropertyChanged("estoqueEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property estoqueOrigem() As estoqueED
            Get
                ' Returns the origin item as a full estoqueED, which may itself carry an
                ' estoqueOrigem and listaFilhos. Code that walks the origin chain must stop when
                ' it reaches Nothing.
                Return Me.estoqueOrigemField
            End Get
            Set
                ' The setter does no check. If Me or an ancestor is assigned here, the loop is
                ' only rejected later, when the message is serialized, not at this assignment.
                Me.estoqueOrigemField = value
                Me.RaisePropertyChanged("estoqueOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set
                ' The string is stored exactly as given. Case and surrounding spaces are not
                ' normalized, so " S" and "S" are sent as different values.
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indEstoqueInicial() As String
            Get
                Return Me.indEstoqueInicialField
            End Get
            Set
                Me.indEstoqueInicialField = value
                Me.RaisePropertyChanged("indEstoqueInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indEstrangeiro() As String
            Get
                Return Me.indEstrangeiroField
            End Get
            Set
                Me.indEstrangeiroField = value
                Me.RaisePropertyChanged("indEstrangeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indImpressaoEtiqueta() As String
            Get
                Return Me.indImpressaoEtiquetaField
            End Get
            Set
                Me.indImpressaoEtiquetaField = value
                Me.RaisePropertyChanged("indImpressaoEtiqueta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property indMontado() As String
            Get
                Return Me.indMontadoField
            End Get
            Set
                Me.indMontadoField = value
                Me.RaisePropertyChanged("indMontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property indPendenteValidacaoCalmetec() As String
            Get
                Return Me.indPendenteValidacaoCalmetecField
            End Get
            Set
                Me.indPendenteValidacaoCalmetecField = value
                Me.RaisePropertyChanged("indPendenteValidacaoCalmetec")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property indRecond() As String
            Get
                Return Me.indRecondField
            End Get
            Set
                Me.indRecondField = value
                Me.RaisePropertyChanged("indRecond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
        ''' False is also the default of an unset Boolean. With isRetornaSpecified left False, no
        ''' element is sent, so the service never receives an explicit False from this property
        ''' alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property isRetorna() As Boolean
            Get
                ' Read on its own, a False here does not show whether the response contained the
                ' element. Check isRetornaSpecified to tell.
                Return Me.isRetornaField
            End Get
            Set
                ' A True assigned without the flag is dropped as well. When the flag is set, the
                ' Boolean is written in lowercase as true or false.
                Me.isRetornaField = value
                Me.RaisePropertyChanged("isRetorna")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isRetornaSpecified() As Boolean
            Get
                Return Me.isRetornaFieldSpecified
            End Get
            Set
                Me.isRetornaFieldSpecified = value
                Me.RaisePropertyChanged("isRetornaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' There is no wrapper element. Each array item becomes its own repeated listaFilhos
        ''' element directly inside this one. Because IsNullable is True, a Nothing entry inside the
        ''' array is written as an empty element marked xsi:nil, so it is not silently dropped. A
        ''' Nothing or zero-length array writes no listaFilhos elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=20)>  _
        Public Property listaFilhos() As estoqueED()
            Get
                ' Returns the live array, not a copy. Replacing an entry, as in listaFilhos(0) =
                ' item, goes through this getter, so no change notification is raised; only
                ' assigning a whole new array notifies.
                Return Me.listaFilhosField
            End Get
            Set
                ' Example: an array of three items whose middle entry is Nothing produces three
                ' listaFilhos elements, and the second is marked xsi:nil.
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property modeloED() As modeloED
            Get
                Return Me.modeloEDField
            End Get
            Set
                Me.modeloEDField = value
                Me.RaisePropertyChanged("modeloED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property notaFiscalEntradaED() As notaFiscalED
            Get
                ' The entry, return and exit invoices are three separate references, and nothing
                ' here keeps them distinct. If the same notaFiscalED object is assigned to two of
                ' them, it is written out in full under each element; it is not treated as a loop.
                Return Me.notaFiscalEntradaEDField
            End Get
            Set
                Me.notaFiscalEntradaEDField = value
                Me.RaisePropertyChanged("notaFiscalEntradaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property notaFiscalRetornoED() As notaFiscalED
            Get
                Return Me.notaFiscalRetornoEDField
            End Get
            Set
                Me.notaFiscalRetornoEDField = value
                Me.RaisePropertyChanged("notaFiscalRetornoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property notaFiscalSaidaED() As notaFiscalED
            Get
                Return Me.notaFiscalSaidaEDField
            End Get
            Set
                Me.notaFiscalSaidaEDField = value
                Me.RaisePropertyChanged("notaFiscalSaidaED")
            End Set
        End Property
        
        ''' <summary>
        ''' With nroIntEstoqueSpecified False, a value of 0 or any other number is not sent. With
        ''' the flag True, 0 is sent as a real value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set
                ' Assigning nroIntEstoque leaves nroIntEstoqueSpecified unchanged. A caller must
                ' set both, or the request carries no nroIntEstoque element.
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroRgRT() As String
            Get
                Return Me.nroRgRTField
            End Get
            Set
                Me.nroRgRTField = value
                Me.RaisePropertyChanged("nroRgRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroSequencialCdv() As Long
            Get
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property pesquisaExataPeca() As String
            Get
                Return Me.pesquisaExataPecaField
            End Get
            Set
                ' Stored as given. This class attaches no meaning to the text and sends it
                ' unchanged.
                Me.pesquisaExataPecaField = value
                Me.RaisePropertyChanged("pesquisaExataPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property tpTelaCadastro() As Integer
            Get
                Return Me.tpTelaCadastroField
            End Get
            Set
                Me.tpTelaCadastroField = value
                Me.RaisePropertyChanged("tpTelaCadastro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpTelaCadastroSpecified() As Boolean
            Get
                Return Me.tpTelaCadastroFieldSpecified
            End Get
            Set
                Me.tpTelaCadastroFieldSpecified = value
                Me.RaisePropertyChanged("tpTelaCadastroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property tpValidacaoRT() As String
            Get
                Return Me.tpValidacaoRTField
            End Get
            Set
                Me.tpValidacaoRTField = value
                Me.RaisePropertyChanged("tpValidacaoRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property txtMensagemBaixa() As String
            Get
                ' Free text is escaped by the XML writer, so markup characters in a message arrive
                ' as literal characters.
                Return Me.txtMensagemBaixaField
            End Get
            Set
                Me.txtMensagemBaixaField = value
                Me.RaisePropertyChanged("txtMensagemBaixa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property txtMensagemBaixaReduzida() As String
            Get
                Return Me.txtMensagemBaixaReduzidaField
            End Get
            Set
                Me.txtMensagemBaixaReduzidaField = value
                Me.RaisePropertyChanged("txtMensagemBaixaReduzida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property txtMensagemDesmonte() As String
            Get
                Return Me.txtMensagemDesmonteField
            End Get
            Set
                Me.txtMensagemDesmonteField = value
                Me.RaisePropertyChanged("txtMensagemDesmonte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property txtMontagem() As String
            Get
                Return Me.txtMontagemField
            End Get
            Set
                Me.txtMontagemField = value
                Me.RaisePropertyChanged("txtMontagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property veiculoED() As veiculoED
            Get
                Return Me.veiculoEDField
            End Get
            Set
                Me.veiculoEDField = value
                Me.RaisePropertyChanged("veiculoED")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Invoice line item. Some properties here are named componente, modelo and veiculo, not
    ''' componenteED, modeloED and veiculoED as in estoqueED. Element names follow property names,
    ''' so the same kind of object appears under different element names in the two types. Renaming
    ''' any property changes the wire format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class notaFiscalItemED
        Inherits appED
        
        ''' <summary>
        ''' Defaults to 0. It is sent only when codTipoItemFieldSpecified is True.
        ''' </summary>
        Private codTipoItemField As Long
        
        Private codTipoItemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a componenteED under the element name componente. If a response uses any other
        ''' element name for it, XmlSerializer skips that element as unknown, and this field stays
        ''' Nothing.
        ''' </summary>
        Private componenteField As componenteED
        
        Private indAvaliacaoOrigemField As String
        
        Private indEstoqueIncluidoField As String
        
        Private indGenericoField As String
        
        Private modeloField As modeloED
        
        Private modeloAnoField As modeloAnoED
        
        Private notaFiscalCompraField As notaFiscalED
        
        Private nroIntNotaFiscalItemField As Long
        
        Private nroIntNotaFiscalItemFieldSpecified As Boolean
        
        Private nroIntOrdemListaField As Integer
        
        Private nroIntOrdemListaFieldSpecified As Boolean
        
        Private qtdInformadaField As Long
        
        Private qtdInformadaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike modelo and veiculo, this member keeps the ED suffix, so its element is named
        ''' tipoVeiculoED.
        ''' </summary>
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        Private veiculoField As veiculoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoItem() As Long
            Get
                ' Returns 0 both for a real 0 and for an element the response lacked.
                ' codTipoItemSpecified tells the two apart.
                Return Me.codTipoItemField
            End Get
            Set
                ' Example: codTipoItem = 3 with codTipoItemSpecified still False is not sent. Set
                ' both to send <codTipoItem>3</codTipoItem>.
                Me.codTipoItemField = value
                Me.RaisePropertyChanged("codTipoItem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoItemSpecified() As Boolean
            Get
                Return Me.codTipoItemFieldSpecified
            End Get
            Set
                Me.codTipoItemFieldSpecified = value
                Me.RaisePropertyChanged("codTipoItemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property componente() As componenteED
            Get
                Return Me.componenteField
            End Get
            Set
                ' Assigning Nothing drops the componente element from the next request. No flag is
                ' involved for a reference type.
                Me.componenteField = value
                Me.RaisePropertyChanged("componente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAvaliacaoOrigem() As String
            Get
                Return Me.indAvaliacaoOrigemField
            End Get
            Set
                Me.indAvaliacaoOrigemField = value
                Me.RaisePropertyChanged("indAvaliacaoOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indEstoqueIncluido() As String
            Get
                Return Me.indEstoqueIncluidoField
            End Get
            Set
                Me.indEstoqueIncluidoField = value
                Me.RaisePropertyChanged("indEstoqueIncluido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indGenerico() As String
            Get
                Return Me.indGenericoField
            End Get
            Set
                Me.indGenericoField = value
                Me.RaisePropertyChanged("indGenerico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                ' The property name modelo, not the type name, becomes the element name, so this
                ' is sent as <modelo>.
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                ' Same type and element name as estoqueED.modeloAno, so a value can be copied
                ' between the two classes without any renaming.
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property notaFiscalCompra() As notaFiscalED
            Get
                Return Me.notaFiscalCompraField
            End Get
            Set
                Me.notaFiscalCompraField = value
                Me.RaisePropertyChanged("notaFiscalCompra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntNotaFiscalItem() As Long
            Get
                Return Me.nroIntNotaFiscalItemField
            End Get
            Set
                Me.nroIntNotaFiscalItemField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalItemSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalItemFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalItemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntOrdemLista is an Integer, not a Long like the other numeric fields here. Values
        ''' outside the Integer range cannot be held by this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntOrdemLista() As Integer
            Get
                Return Me.nroIntOrdemListaField
            End Get
            Set
                ' With Option Strict Off, a Long assigned here is converted implicitly. Example:
                ' 3000000000 is above Integer.MaxValue, 2147483647, so the conversion throws
                ' OverflowException before this setter runs.
                Me.nroIntOrdemListaField = value
                Me.RaisePropertyChanged("nroIntOrdemLista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOrdemListaSpecified() As Boolean
            Get
                Return Me.nroIntOrdemListaFieldSpecified
            End Get
            Set
                Me.nroIntOrdemListaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrdemListaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdInformada is only sent when qtdInformadaSpecified is True. An item with quantity 0
        ''' must set the flag, or the element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property qtdInformada() As Long
            Get
                Return Me.qtdInformadaField
            End Get
            Set
                ' Negative quantities are accepted; this setter imposes no range.
                Me.qtdInformadaField = value
                Me.RaisePropertyChanged("qtdInformada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInformadaSpecified() As Boolean
            Get
                Return Me.qtdInformadaFieldSpecified
            End Get
            Set
                ' Clearing the flag after a quantity was sent does not reset the quantity. The
                ' value stays, and turning the flag back on sends it again.
                Me.qtdInformadaFieldSpecified = value
                Me.RaisePropertyChanged("qtdInformadaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property veiculo() As veiculoED
            Get
                Return Me.veiculoField
            End Get
            Set
                Me.veiculoField = value
                Me.RaisePropertyChanged("veiculo")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Search filter. It extends notaFiscalED, so the inherited notaFiscalED elements come first,
    ''' and Order starts again at 0 for the members added here. Its XML namespace is not the one
    ''' used by estoqueED and notaFiscalItemED. Each type must keep the namespace its schema
    ''' declares.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class notaFiscalPesqED
        Inherits notaFiscalED
        
        ''' <summary>
        ''' Filter strings start as Nothing, and a Nothing filter writes no element. Filters that
        ''' were never set are simply absent from the request.
        ''' </summary>
        Private avaliadorField As String
        
        Private codCredenciadoFinalField As String
        
        ''' <summary>
        ''' Every date bound in the entry and issue ranges has its own Specified flag. One end of a
        ''' range can be sent without the other. A bound left unflagged is omitted, whatever date it
        ''' holds.
        ''' </summary>
        Private dtDigitacaoFimField As Date
        
        Private dtDigitacaoFimFieldSpecified As Boolean
        
        ''' <summary>
        ''' Example: set dtDigitacaoIni and dtDigitacaoIniSpecified, and leave dtDigitacaoFim
        ''' unflagged. Only dtDigitacaoIni is sent.
        ''' </summary>
        Private dtDigitacaoIniField As Date
        
        Private dtDigitacaoIniFieldSpecified As Boolean
        
        Private dtEmissaoFimField As Date
        
        Private dtEmissaoFimFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing here checks that dtEmissaoIni comes before dtEmissaoFim. A reversed pair is sent
        ''' as given.
        ''' </summary>
        Private dtEmissaoIniField As Date
        
        Private dtEmissaoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' The indicator and origin filters from here through origemSucata are plain strings
        ''' without flags. They are passed through unchecked.
        ''' </summary>
        Private indSemPecasCadastradasField As String
        
        Private origemEstrangeiroField As String
        
        Private origemNfField As String
        
        Private origemSucataField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliador() As String
            Get
                Return Me.avaliadorField
            End Get
            Set
                Me.avaliadorField = value
                Me.RaisePropertyChanged("avaliador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciadoFinal() As String
            Get
                Return Me.codCredenciadoFinalField
            End Get
            Set
                Me.codCredenciadoFinalField = value
                Me.RaisePropertyChanged("codCredenciadoFinal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dtDigitacaoFim() As Date
            Get
                ' Returns Date.MinValue on a new filter. That date is not sent, because the
                ' matching flag starts False.
                Return Me.dtDigitacaoFimField
            End Get
            Set
                ' The Date Kind is kept on the wire, as with the estoqueED dates. Two bounds of
                ' one pair assigned with different Kinds can therefore reach the service with
                ' different offsets.
                Me.dtDigitacaoFimField = value
                Me.RaisePropertyChanged("dtDigitacaoFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoFimSpecified() As Boolean
            Get
                Return Me.dtDigitacaoFimFieldSpecified
            End Get
            Set
                Me.dtDigitacaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dtDigitacaoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtDigitacaoIni() As Date
            Get
                Return Me.dtDigitacaoIniField
            End Get
            Set
                Me.dtDigitacaoIniField = value
                Me.RaisePropertyChanged("dtDigitacaoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoIniSpecified() As Boolean
            Get
                Return Me.dtDigitacaoIniFieldSpecified
            End Get
            Set
                Me.dtDigitacaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dtDigitacaoIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtEmissaoFim() As Date
            Get
                Return Me.dtEmissaoFimField
            End Get
            Set
                Me.dtEmissaoFimField = value
                Me.RaisePropertyChanged("dtEmissaoFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEmissaoFimSpecified() As Boolean
            Get
                Return Me.dtEmissaoFimFieldSpecified
            End Get
            Set
                Me.dtEmissaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dtEmissaoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtEmissaoIni() As Date
            Get
                Return Me.dtEmissaoIniField
            End Get
            Set
                Me.dtEmissaoIniField = value
                Me.RaisePropertyChanged("dtEmissaoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEmissaoIniSpecified() As Boolean
            Get
                Return Me.dtEmissaoIniFieldSpecified
            End Get
            Set
                Me.dtEmissaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dtEmissaoIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indSemPecasCadastradas() As String
            Get
                Return Me.indSemPecasCadastradasField
            End Get
            Set
                Me.indSemPecasCadastradasField = value
                Me.RaisePropertyChanged("indSemPecasCadastradas")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property origemEstrangeiro() As String
            Get
                Return Me.origemEstrangeiroField
            End Get
            Set
                Me.origemEstrangeiroField = value
                Me.RaisePropertyChanged("origemEstrangeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property origemNf() As String
            Get
                Return Me.origemNfField
            End Get
            Set
                Me.origemNfField = value
                Me.RaisePropertyChanged("origemNf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property origemSucata() As String
            Get
                Return Me.origemSucataField
            End Get
            Set
                ' Last added member, at Order 9. The inherited notaFiscalED members keep their own
                ' Order numbers, so a new member here continues from 10.
                Me.origemSucataField = value
                Me.RaisePropertyChanged("origemSucata")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request message for deleting a purchase invoice. IsWrapped puts the body inside one element
    ''' named excluiNotaCompra in the wrapper namespace. The invoice is written inside that element
    ''' as an unqualified child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiNotaCompra", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiNotaCompra
        
        ''' <summary>
        ''' A public field, not a property, so assigning it raises no change notification. It is
        ''' still serialized, because MessageBodyMember marks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public notaFiscalED As notaFiscalED
        
        ''' <summary>
        ''' The parameterless constructor lets the message be created empty and filled afterwards.
        ''' Without it, the message could only be built through the other constructor.
        ''' </summary>
        Public Sub New()
            ' Only calls the base constructor. notaFiscalED stays Nothing until a caller assigns
            ' the field, and it is omitted if the request is sent that way.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The invoice is stored as given, without validation. A Nothing argument leaves the
        ''' notaFiscalED element out of the request.
        ''' </summary>
        Public Sub New(ByVal notaFiscalED As notaFiscalED)
            MyBase.New
            ' Me is needed because the parameter has the same name as the field. Without it the
            ' parameter would be assigned to itself, and the field would stay Nothing.
            Me.notaFiscalED = notaFiscalED
        End Sub
    End Class
    
    ''' <summary>
    ''' Response to the delete call. It declares no body members, so the reply carries only the
    ''' empty wrapper element and returns no data to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiNotaCompraResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiNotaCompraResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
