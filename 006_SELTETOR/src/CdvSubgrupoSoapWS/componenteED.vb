Imports System.Xml.Serialization

Namespace CdvSubgrupoSoapWS


''' <summary>
''' Component record. It nests its own type through componenteED1, listaFilhos and
''' listaComponenteExcludentes, so the object graph must contain no cycle, or serialization throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
Public Class componenteED
    Inherits appED
    
    ''' <summary>
    ''' Backing field for componenteED1, Nothing on a new instance; because its XmlElement has no
    ''' IsNullable setting, a Nothing value writes no element at all rather than a nil one.
    ''' </summary>
    Private componenteED1Field As componenteED
    
    ''' <summary>
    ''' This field and the seven after it back the eight ind string properties, which serialize at
    ''' Order 1 through 8 in the sequence declared below.
    ''' </summary>
    Private indComponentePrincipalField As String
    
    Private indDesmonteObrigatorioField As String
    
    Private indDiscriminaComponenteField As String
    
    Private indExcludenteField As String
    
    Private indExigeRTField As String
    
    Private indMonitoriaField As String
    
    Private indPrazoInclusaoField As String
    
    Private indRespeitaBloqueioField As String
    
    ''' <summary>
    ''' Holds the array the caller assigned, not a copy, so replacing an entry of that array later
    ''' changes what gets serialized without raising any property change.
    ''' </summary>
    Private listaComponenteExcludentesField() As componenteED
    
    ''' <summary>
    ''' Like listaComponenteExcludentesField, this is a reference to the caller's array, and each
    ''' entry is itself a componenteED, so the tree can nest to any depth.
    ''' </summary>
    Private listaFilhosField() As componenteED
    
    ''' <summary>
    ''' Entries are Nullable(Of Long) so that a single id can be left empty; a plain Long array
    ''' could not carry the nil entries that the property's IsNullable setting produces.
    ''' </summary>
    Private listaIdExcludenteField() As System.Nullable(Of Long)
    
    Private nomeComponenteField As String
    
    Private nomeReduzidoField As String
    
    ''' <summary>
    ''' Value and companion flag work as a pair: on a new instance the value is 0 and
    ''' nroAgrupadorComponenteFieldSpecified is False, so no element is sent until the flag is set.
    ''' </summary>
    Private nroAgrupadorComponenteField As Long
    
    Private nroAgrupadorComponenteFieldSpecified As Boolean
    
    ''' <summary>
    ''' Uses the same value-plus-flag pairing as the agrupador field, with the flag stored in
    ''' nroIntComponenteFieldSpecified below.
    ''' </summary>
    Private nroIntComponenteField As Long
    
    Private nroIntComponenteFieldSpecified As Boolean
    
    Private nroOrdenacaoComponenteField As Long
    
    Private nroOrdenacaoComponenteFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing on a new instance, and in that case the pecaED element is left out of the XML.
    ''' </summary>
    Private pecaEDField As pecaED
    
    Private permitePecasLiberadasManualField As Boolean
    
    ''' <summary>
    ''' Defaults to 0, but that 0 is not sent while qtdMaxPermitidaFieldSpecified stays False.
    ''' </summary>
    Private qtdMaxPermitidaField As Long
    
    Private qtdMaxPermitidaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference to a tipoVeiculoED record; Nothing omits its element, as with the other
    ''' object-valued members here.
    ''' </summary>
    Private tipoVeiculoEDField As tipoVeiculoED
    
    ''' <summary>
    ''' Plain string with no check on its contents; Nothing omits the element.
    ''' </summary>
    Private tpSituacaoField As String
    
    ''' <summary>
    ''' The XML element keeps the name componenteED, while the property is componenteED1.
    ''' PropertyChanged reports "componenteED1", so bindings and handlers must use the property
    ''' name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("componenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property componenteED1() As componenteED
        Get
            ' Returns the stored reference, so changes made through it alter this record's nested
            ' component directly and raise no notification on this record.
            Return Me.componenteED1Field
        End Get
        Set
            ' The field is assigned before RaisePropertyChanged is called, so anything that reads
            ' the property back during that call already sees the new value.
            Me.componenteED1Field = value
            ' Called on every assignment, including one that repeats the current value, because
            ' the setter makes no comparison.
            Me.RaisePropertyChanged("componenteED1")
        End Set
    End Property
    
    ''' <summary>
    ''' The ind flags are plain strings that this class does not check. A Nothing value omits the
    ''' element, because these members are not nullable in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
    ''' With XmlSerializer, once any member carries an Order value every serialized member must
    ''' carry one, so a property added to this class needs its own Order too; Order 2 places this
    ''' element right after indComponentePrincipal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property indDesmonteObrigatorio() As String
        Get
            Return Me.indDesmonteObrigatorioField
        End Get
        Set
            Me.indDesmonteObrigatorioField = value
            Me.RaisePropertyChanged("indDesmonteObrigatorio")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property indDiscriminaComponente() As String
        Get
            Return Me.indDiscriminaComponenteField
        End Get
        Set
            Me.indDiscriminaComponenteField = value
            Me.RaisePropertyChanged("indDiscriminaComponente")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property indExcludente() As String
        Get
            Return Me.indExcludenteField
        End Get
        Set
            Me.indExcludenteField = value
            Me.RaisePropertyChanged("indExcludente")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property indExigeRT() As String
        Get
            Return Me.indExigeRTField
        End Get
        Set
            Me.indExigeRTField = value
            Me.RaisePropertyChanged("indExigeRT")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property indMonitoria() As String
        Get
            Return Me.indMonitoriaField
        End Get
        Set
            Me.indMonitoriaField = value
            Me.RaisePropertyChanged("indMonitoria")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property indPrazoInclusao() As String
        Get
            Return Me.indPrazoInclusaoField
        End Get
        Set
            Me.indPrazoInclusaoField = value
            Me.RaisePropertyChanged("indPrazoInclusao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property indRespeitaBloqueio() As String
        Get
            Return Me.indRespeitaBloqueioField
        End Get
        Set
            Me.indRespeitaBloqueioField = value
            Me.RaisePropertyChanged("indRespeitaBloqueio")
        End Set
    End Property
    
    ''' <summary>
    ''' One repeated element per excluded component, with nil for a Nothing entry. Each entry is
    ''' serialized in full, nested children included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
    Public Property listaComponenteExcludentes() As componenteED()
        Get
            ' Returns the stored array itself, so code that changes an entry through it changes
            ' this record's excluded components.
            Return Me.listaComponenteExcludentesField
        End Get
        Set
            ' Setting Nothing and setting an empty array both produce zero
            ' listaComponenteExcludentes elements, so the receiver cannot tell the two apart.
            Me.listaComponenteExcludentesField = value
            Me.RaisePropertyChanged("listaComponenteExcludentes")
        End Set
    End Property
    
    ''' <summary>
    ''' Child components nest recursively. A child that contains this component, directly or deeper,
    ''' forms a cycle.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
    Public Property listaFilhos() As componenteED()
        Get
            Return Me.listaFilhosField
        End Get
        Set
            ' No cycle check happens here; a circular child is found only when XmlSerializer walks
            ' the graph and throws.
            Me.listaFilhosField = value
            Me.RaisePropertyChanged("listaFilhos")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing entries are written as nil elements, so the receiver gets a placeholder rather than
    ''' a shorter list. Nothing here keeps these ids in step with listaComponenteExcludentes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
    Public Property listaIdExcludente() As System.Nullable(Of Long)()
        Get
            Return Me.listaIdExcludenteField
        End Get
        Set
            Me.listaIdExcludenteField = value
            Me.RaisePropertyChanged("listaIdExcludente")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 12 puts the name after the three repeated list elements; the string is stored as
    ''' given, with no trimming or length check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
    Public Property nomeComponente() As String
        Get
            Return Me.nomeComponenteField
        End Get
        Set
            Me.nomeComponenteField = value
            Me.RaisePropertyChanged("nomeComponente")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 13; Nothing leaves the element out, like the other plain strings in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
    ''' Sent only while nroAgrupadorComponenteSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
    Public Property nroAgrupadorComponente() As Long
        Get
            Return Me.nroAgrupadorComponenteField
        End Get
        Set
            ' Assigning the value does not touch nroAgrupadorComponenteSpecified; for example,
            ' setting 5 while the flag stays False sends no agrupador element at all.
            Me.nroAgrupadorComponenteField = value
            Me.RaisePropertyChanged("nroAgrupadorComponente")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer finds it by the name pattern
    ''' of member name plus Specified, so renaming either member breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroAgrupadorComponenteSpecified() As Boolean
        Get
            Return Me.nroAgrupadorComponenteFieldSpecified
        End Get
        Set
            ' Setting the flag True while the value is still 0 sends an explicit 0 element.
            Me.nroAgrupadorComponenteFieldSpecified = value
            Me.RaisePropertyChanged("nroAgrupadorComponenteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Sent only while nroIntComponenteSpecified is True. A deserialized 0 with the flag False
    ''' means the element was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
    Public Property nroIntComponente() As Long
        Get
            Return Me.nroIntComponenteField
        End Get
        Set
            ' Set nroIntComponenteSpecified as well when assigning a real id, or the id stays
            ' local; for instance, 42 with the flag False is never sent.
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
    ''' Sent only while nroOrdenacaoComponenteSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
    Public Property nroOrdenacaoComponente() As Long
        Get
            Return Me.nroOrdenacaoComponenteField
        End Get
        Set
            ' As with the other numeric members, a value of 7 goes out only when
            ' nroOrdenacaoComponenteSpecified is also True.
            Me.nroOrdenacaoComponenteField = value
            Me.RaisePropertyChanged("nroOrdenacaoComponente")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroOrdenacaoComponenteSpecified() As Boolean
        Get
            Return Me.nroOrdenacaoComponenteFieldSpecified
        End Get
        Set
            Me.nroOrdenacaoComponenteFieldSpecified = value
            Me.RaisePropertyChanged("nroOrdenacaoComponenteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The part is written as a full nested pecaED element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
    Public Property pecaED() As pecaED
        Get
            Return Me.pecaEDField
        End Get
        Set
            ' Assigning Nothing drops the whole pecaED element from the output, since this member
            ' has no nil form.
            Me.pecaEDField = value
            Me.RaisePropertyChanged("pecaED")
        End Set
    End Property
    
    ''' <summary>
    ''' There is no Specified companion, so this is always written, as False when never set. The
    ''' receiver cannot tell unset from False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
    Public Property permitePecasLiberadasManual() As Boolean
        Get
            Return Me.permitePecasLiberadasManualField
        End Get
        Set
            Me.permitePecasLiberadasManualField = value
            Me.RaisePropertyChanged("permitePecasLiberadasManual")
        End Set
    End Property
    
    ''' <summary>
    ''' Sent only while qtdMaxPermitidaSpecified is True. Without the flag, no limit travels at all,
    ''' not even 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
    Public Property qtdMaxPermitida() As Long
        Get
            Return Me.qtdMaxPermitidaField
        End Get
        Set
            ' Example: 10 with qtdMaxPermitidaSpecified True is written as a qtdMaxPermitida
            ' element holding 10, while the same 10 with the flag False is not written.
            Me.qtdMaxPermitidaField = value
            Me.RaisePropertyChanged("qtdMaxPermitida")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property qtdMaxPermitidaSpecified() As Boolean
        Get
            Return Me.qtdMaxPermitidaFieldSpecified
        End Get
        Set
            ' On deserialization XmlSerializer sets this flag True when the qtdMaxPermitida
            ' element was present, which is how a received limit of 0 is told apart from no limit.
            Me.qtdMaxPermitidaFieldSpecified = value
            Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
    Public Property tipoVeiculoED() As tipoVeiculoED
        Get
            Return Me.tipoVeiculoEDField
        End Get
        Set
            Me.tipoVeiculoEDField = value
            Me.RaisePropertyChanged("tipoVeiculoED")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 21 makes tpSituacao the last child element of a componenteED, so anything added after
    ''' it needs a higher Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
    Public Property tpSituacao() As String
        Get
            Return Me.tpSituacaoField
        End Get
        Set
            Me.tpSituacaoField = value
            Me.RaisePropertyChanged("tpSituacao")
        End Set
    End Property
End Class
End Namespace
