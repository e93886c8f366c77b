' Three XML-serializable data classes describe one record tree: veiculoArq3ED holds scalar values,
' two controlePropriedades children, a sessionED child and a repeated list of proprietarioArq3ED.
' XmlSerializer walks each class's public properties in the sequence set by their Order values,
' reading and writing through the private backing fields. Every setter stores the value first and
' then raises PropertyChanged through its class's own RaisePropertyChanged, so bound listeners see
' each assignment. Value-type properties that have a paired Specified flag are written only when
' that flag is True, so callers must set the flag as well as the value before sending.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvVeiculoSoapWS
    
    
    ''' <summary>
    ''' XmlInclude registers veiculoPesqArq3ED with the serializer, so an instance of it held where
    ''' veiculoArq3ED is expected is written with an xsi:type attribute and read back as that type
    ''' instead of being rejected as unknown. XmlType puts the complex type in the given namespace,
    ''' while the Unqualified form on each member writes the child elements without it.
    ''' DebuggerStepThrough makes the debugger step over these accessors, so a breakpoint has to be
    ''' placed inside one to stop there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoPesqArq3ED))>  _
    Public Class veiculoArq3ED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short defaults to 0, so the field alone cannot tell "year not supplied" from an
        ''' explicit zero; the Specified flag below carries that difference.
        ''' </summary>
        Private anoFabricacaoField As Short
        
        ''' <summary>
        ''' False on a new instance, so a freshly built record leaves anoFabricacao out of the XML
        ''' until a caller sets this True.
        ''' </summary>
        Private anoFabricacaoFieldSpecified As Boolean
        
        Private anoModeloField As Short
        
        Private anoModeloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields have no Specified flag: Nothing means the element is left out on
        ''' output, and a missing element on input leaves the field Nothing.
        ''' </summary>
        Private chassiField As String
        
        Private codMarcaField As Integer
        
        Private codMarcaFieldSpecified As Boolean
        
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' controleField and controlePropriedadesField hold the same type but map to separate
        ''' elements at positions 5 and 6; filling one leaves the other untouched.
        ''' </summary>
        Private controleField As controlePropriedades
        
        Private controlePropriedadesField As controlePropriedades
        
        ''' <summary>
        ''' Serialized as a nested child element; when Nothing, the element is omitted.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descCombustivelField As String
        
        Private descCorField As String
        
        Private descMarcaField As String
        
        Private descSituacaoField As String
        
        ''' <summary>
        ''' Filled from repeated listaPessoasPosse elements; the property attribute below sets how
        ''' items and Nothing entries are written.
        ''' </summary>
        Private listaPessoasPosseField() As proprietarioArq3ED
        
        Private motorField As String
        
        Private msgAvisoField As String
        
        Private nroAcessoField As String
        
        Private placaField As String
        
        ''' <summary>
        ''' Long maps to xs:long; like the other value types it travels only when its Specified flag
        ''' is True.
        ''' </summary>
        Private pointerField As Long
        
        Private pointerFieldSpecified As Boolean
        
        Private quantidadeVeiculoField As Integer
        
        Private quantidadeVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' renavamField is an Integer, capped at 2,147,483,647, while renavam2Field is a Long; they
        ''' are independent elements, and setting one never changes the other.
        ''' </summary>
        Private renavamField As Integer
        
        Private renavamFieldSpecified As Boolean
        
        Private renavam2Field As Long
        
        Private renavam2FieldSpecified As Boolean
        
        Private tipoField As Short
        
        Private tipoFieldSpecified As Boolean
        
        Private ufPlacaField As String
        
        ''' <summary>
        ''' Once any member carries Order, XmlSerializer requires every serialized member of the
        ''' class to carry one, so a new property here needs its own Order value or building the
        ''' serializer mapping throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoFabricacao() As Short
            Get
                Return Me.anoFabricacaoField
            End Get
            Set
                Me.anoFabricacaoField = value
                ' The event fires on every assignment with no comparison against the old value, so
                ' assigning 2020 twice produces two notifications.
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer finds it by the
        ''' memberSpecified naming pattern. Example: anoFabricacao = 2019 with this False sends no
        ''' anoFabricacao element, and reading a message that contains the element sets this back to
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFieldSpecified = value
                ' The flag notifies under its own name, so listeners can track whether a value is
                ' present separately from the value itself.
                Me.RaisePropertyChanged("anoFabricacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 1 in the element sequence; on input the elements are expected in Order
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoModelo() As Short
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside anoModelo, or the model year is dropped from the outgoing
        ''' XML.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer element; with codMarcaSpecified False, a value of 0 and a value of 500 are
        ''' equally absent from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        
        ''' <summary>
        ''' Element at position 4; its presence is governed by codSituacaoSpecified just below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        
        ''' <summary>
        ''' Assigning a child here does not subscribe to its PropertyChanged, so later edits inside
        ''' the child notify only on the child, not on this record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property controle() As controlePropriedades
            Get
                Return Me.controleField
            End Get
            Set
                Me.controleField = value
                Me.RaisePropertyChanged("controle")
            End Set
        End Property
        
        ''' <summary>
        ''' Although it has the same type as controle, this is a distinct element written after it;
        ''' each needs its own instance or reference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a sessionED written as a child element; as with controle, changes inside it are
        ''' not relayed through this object's event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' String elements from here to Order 11 are written only when not Nothing; an empty string
        ''' still produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descCombustivel() As String
            Get
                Return Me.descCombustivelField
            End Get
            Set
                Me.descCombustivelField = value
                Me.RaisePropertyChanged("descCombustivel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descCor() As String
            Get
                Return Me.descCorField
            End Get
            Set
                Me.descCorField = value
                Me.RaisePropertyChanged("descCor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property descMarca() As String
            Get
                Return Me.descMarcaField
            End Get
            Set
                Me.descMarcaField = value
                Me.RaisePropertyChanged("descMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        ''' An XmlElement attribute on an array writes one listaPessoasPosse element per item
        ''' directly under this record, with no wrapper. IsNullable makes a Nothing item appear as
        ''' an element marked xsi:nil instead of being dropped, so positions survive a round trip:
        ''' three owners with the middle one Nothing give three elements, the second nil. A Nothing
        ''' array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaPessoasPosse", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property listaPessoasPosse() As proprietarioArq3ED()
            Get
                Return Me.listaPessoasPosseField
            End Get
            Set
                ' Only replacing the whole array notifies; changing an item inside the existing
                ' array raises nothing.
                Me.listaPessoasPosseField = value
                Me.RaisePropertyChanged("listaPessoasPosse")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' String element at position 14, written only when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property msgAviso() As String
            Get
                Return Me.msgAvisoField
            End Get
            Set
                Me.msgAvisoField = value
                Me.RaisePropertyChanged("msgAviso")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15; like the other strings, an absent element on input leaves the property
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroAcesso() As String
            Get
                Return Me.nroAcessoField
            End Get
            Set
                Me.nroAcessoField = value
                Me.RaisePropertyChanged("nroAcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16; read and written independently of ufPlaca at position 22.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' A Long element; set pointerSpecified True, or the value is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pointer() As Long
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
        ''' Written as xs:int when quantidadeVeiculoSpecified is True; the count is never derived
        ''' from listaPessoasPosse or any other member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property quantidadeVeiculo() As Integer
            Get
                Return Me.quantidadeVeiculoField
            End Get
            Set
                Me.quantidadeVeiculoField = value
                Me.RaisePropertyChanged("quantidadeVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantidadeVeiculoSpecified() As Boolean
            Get
                Return Me.quantidadeVeiculoFieldSpecified
            End Get
            Set
                Me.quantidadeVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("quantidadeVeiculoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Values above 2,147,483,647 do not fit this Integer; renavam2 is the Long-typed element
        ''' beside it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property renavam() As Integer
            Get
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        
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
        ''' Separate Long element at position 20 with its own renavam2Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property renavam2() As Long
            Get
                Return Me.renavam2Field
            End Get
            Set
                Me.renavam2Field = value
                Me.RaisePropertyChanged("renavam2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavam2Specified() As Boolean
            Get
                Return Me.renavam2FieldSpecified
            End Get
            Set
                Me.renavam2FieldSpecified = value
                Me.RaisePropertyChanged("renavam2Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short element at position 21, paired with tipoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tipo() As Short
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
                Me.RaisePropertyChanged("tipo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoSpecified() As Boolean
            Get
                Return Me.tipoFieldSpecified
            End Get
            Set
                Me.tipoFieldSpecified = value
                Me.RaisePropertyChanged("tipoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The highest Order (22) in this class, so this element is written last; a new member
        ''' appended after it would take 23.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set
                Me.ufPlacaField = value
                Me.RaisePropertyChanged("ufPlaca")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden PropertyChangedEvent field, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can notify for their own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before testing it means a handler removed on another
            ' thread between the check and the call cannot cause a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the notification is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                ' Calls every subscribed handler in turn with this instance as sender; an
                ' exception from one handler stops the later ones and reaches the setter's caller
                ' after the field has already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds two Date values, two strings and two Long values, with a Specified flag for each Date
    ''' and Long; veiculoArq3ED refers to instances of it through controle and controlePropriedades.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class controlePropriedades
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date defaults to its minimum value; ctrDthAtuFieldSpecified keeps that default from
        ''' being sent as if it were real.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as xs:dateTime; the value's Kind decides the suffix, with Utc giving Z, Local
        ''' giving the machine offset and Unspecified giving none, so set Kind before sending.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True together with ctrDthAtu, otherwise the date is left out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1, holding the second Date; it follows the same Kind and Specified rules as
        ''' ctrDthAtu.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string elements at positions 2 and 3, with no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Long element at position 4; ctrUsuAtuSpecified decides whether it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element (Order 5) of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same local-copy and null-check pattern as veiculoArq3ED uses, kept per class because
        ''' each class owns its own event field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a flat set of values mapped to elements at Order 0 through 20, plus two Object arrays.
    ''' Only SOE_CodRetorno, SOE_NrDiasPrazoOpe, SOE_PrazoSis and SOE_Usuario have Specified flags;
    ''' the other value-type members are always written, even when they hold 0 or False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class sessionED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Untyped array; its runtime item types decide how each item is serialized.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' No Specified flag, so this Integer is sent as 0 even when never assigned.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' A Long with no Specified flag, always present in the output.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Always written: an unassigned instance sends False, not an absent element.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' Each Object item is written with xsi:type naming its runtime type, so items must be
        ''' types the serializer already knows, such as primitives and strings; an unknown type
        ''' makes serialization throw. Nothing items become nil elements because of IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 3, written on every serialization because it has no Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike SOE_CodOrganizacao just above, this Integer is omitted unless
        ''' SOE_CodRetornoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Written like SOE_Acoes: one SOE_Lista element per item, no wrapper, nil for Nothing
        ''' items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' No Specified flag: a matricula of 0 is still written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at position 11, paired with SOE_NrDiasPrazoOpeSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date written as xs:dateTime only when SOE_PrazoSisSpecified is True; its Kind decides
        ''' the offset written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized, since no SOE_TipoAutenticacaoSpecified exists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at position 19, whose presence depends on SOE_UsuarioSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The final element, at Order 20; a Boolean with no Specified flag, so False is sent
        ''' explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each of the three classes has its own copy of this helper because each has its own event
        ''' field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading into a local protects against a concurrent unsubscribe between the test and
            ' the invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this sessionED, not the veiculoArq3ED that holds it in
                ' dadosSessao.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
