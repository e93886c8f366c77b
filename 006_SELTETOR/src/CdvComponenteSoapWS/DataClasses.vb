Option Strict Off
Option Explicit On

Namespace CdvComponenteSoapWS
    ''' <summary>
    ''' Serializable data class that XmlSerializer maps to a type in the service's XML namespace. It
    ''' can contain itself through componenteED1, listaComponenteExcludentes and listaFilhos, so one
    ''' component can arrive as a tree of components. The object graph must stay acyclic.
    ''' XmlSerializer follows references without tracking object identity, so a component that
    ''' reaches itself again fails to serialize, for example a child whose listaFilhos holds its
    ''' parent. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute()>  _
    Public Class componenteED
        Inherits appED
        ''' <summary>
        ''' Backing field for componenteED1. It holds a single nested component, kept apart from the
        ''' two component arrays declared further down.
        ''' </summary>
        Private componenteED1Field As componenteED
        Private indComponentePrincipalField As String
        Private indDesmonteObrigatorioField As String
        Private indDiscriminaComponenteField As String
        Private indExcludenteField As String
        Private indExigeRTField As String
        Private indMonitoriaField As String
        Private indPrazoInclusaoField As String
        Private indRespeitaBloqueioField As String
        Private listaComponenteExcludentesField() As componenteED
        Private listaFilhosField() As componenteED
        ''' <summary>
        ''' Entries are Nullable(Of Long), so the array can hold missing IDs next to real ones. The
        ''' property's IsNullable setting makes a Nothing entry serialize as an element marked
        ''' xsi:nil instead of being dropped, so the positions of the other IDs survive a round
        ''' trip.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        Private nomeComponenteField As String
        Private nomeReduzidoField As String
        Private nroAgrupadorComponenteField As Long
        ''' <summary>
        ''' Each ...FieldSpecified flag pairs with the Long field just above it and decides whether
        ''' that number is written at all. A Long cannot be Nothing and starts at 0, so without the
        ''' flag an unset number and a real 0 could not be told apart.
        ''' </summary>
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        Private nroIntComponenteField As Long
        Private nroIntComponenteFieldSpecified As Boolean
        Private nroOrdenacaoComponenteField As Long
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        Private pecaEDField As pecaED
        ''' <summary>
        ''' Unlike the Long fields, this Boolean has no Specified companion. It is therefore written
        ''' on every serialization, as false when never assigned, and a missing element on input
        ''' leaves it false.
        ''' </summary>
        Private permitePecasLiberadasManualField As Boolean
        Private qtdMaxPermitidaField As Long
        Private qtdMaxPermitidaFieldSpecified As Boolean
        Private tipoVeiculoEDField As tipoVeiculoED
        Private tpSituacaoField As String
        ''' <summary>
        ''' The Order values 0 to 21 fix the sequence in which elements are written and expected on
        ''' input. Once any member uses Order, XmlSerializer requires it on every serialized member,
        ''' so a new property needs an Order of its own. The element is named componenteED while the
        ''' property is componenteED1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("componenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED1() As componenteED
            Get
                Return Me.componenteED1Field
            End Get
            Set
                Me.componenteED1Field = value
                ' Every setter in both classes works the same way. It assigns first and then calls
                ' the inherited RaisePropertyChanged with the property name as a string literal.
                ' There is no check for an unchanged value, so assigning the same value again
                ' still notifies. The literal here is "componenteED1", the property name rather
                ' than the element name, and it must be updated by hand if the property is
                ' renamed.
                Me.RaisePropertyChanged("componenteED1")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                ' The ind... values are plain strings with no validation or allowed set enforced
                ' here. Whatever the caller or the XML supplies is stored and passed along
                ' unchanged.
                Me.indComponentePrincipalField = value
                Me.RaisePropertyChanged("indComponentePrincipal")
            End Set
        End Property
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
        ''' XmlElementAttribute on an array, instead of XmlArrayAttribute, writes each item as a
        ''' repeated listaComponenteExcludentes sibling element with no wrapping element. IsNullable
        ''' lets a Nothing item appear as a nil element. A Nothing array writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaComponenteExcludentes() As componenteED()
            Get
                Return Me.listaComponenteExcludentesField
            End Get
            Set
                Me.listaComponenteExcludentesField = value
                Me.RaisePropertyChanged("listaComponenteExcludentes")
            End Set
        End Property
        ''' <summary>
        ''' The items are full componenteED objects. Each child can carry its own children,
        ''' exclusions, pecaED and vehicle type, so the depth of the tree is bounded only by the
        ''' data.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaFilhos() As componenteED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        ''' <summary>
        ''' Holds exclusion IDs as numbers, while listaComponenteExcludentes holds whole component
        ''' objects. Nothing in this class keeps the two arrays consistent with each other, and each
        ''' is serialized independently.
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
        ''' A Nothing string is left out of the output entirely, while an empty string is written as
        ''' an empty element. The two cases can therefore differ on the wire.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer still reads and sets it through
        ''' the Name-plus-Specified naming convention. Example: if nroAgrupadorComponente is 7 and
        ''' the flag is False, no element is written. Deserializing XML that contains the element
        ''' with 7 sets the value to 7 and the flag to True, while a missing element leaves 0 and
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAgrupadorComponenteSpecified() As Boolean
            Get
                Return Me.nroAgrupadorComponenteFieldSpecified
            End Get
            Set
                Me.nroAgrupadorComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroAgrupadorComponenteSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                ' Assigning the value does not touch nroIntComponenteSpecified. A caller that sets
                ' nroIntComponente = 42 must also set nroIntComponenteSpecified = True, or the 42
                ' is silently left out of the request.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
                Me.nroOrdenacaoComponenteField = value
                Me.RaisePropertyChanged("nroOrdenacaoComponente")
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as the other flags. With the flag False, nroOrdenacaoComponente is not
        ''' written even when it is nonzero, and a reader that ignores the flag sees 0 for a missing
        ''' element.
        ''' </summary>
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
        ''' Serialized as a nested pecaED element at position 17, using pecaED's own element order
        ''' inside it. A Nothing reference writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pecaED() As pecaED
            Get
                Return Me.pecaEDField
            End Get
            Set
                Me.pecaEDField = value
                Me.RaisePropertyChanged("pecaED")
            End Set
        End Property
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                ' With qtdMaxPermitidaSpecified False, a value of 0 and a missing element look the
                ' same to code that reads only qtdMaxPermitida. Only the flag tells them apart.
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
                Me.qtdMaxPermitidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
            End Set
        End Property
        ''' <summary>
        ''' Written as a nested element at position 20. A Nothing value is omitted, like the other
        ''' object-typed members.
        ''' </summary>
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
        ''' Last element in the sequence. A member appended after it needs an Order greater than 21
        ''' to keep the existing element order.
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
    ''' <summary>
    ''' Flat serializable record carried inside componenteED.pecaED, using the same attributes,
    ''' unqualified elements and notifying setters as componenteED. It holds no nested objects, only
    ''' strings and two optional Longs, each with its own Specified flag. The base class is written
    ''' with its full namespace path but resolves to the same appED that componenteED inherits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pecaED
        Inherits SELTETOR.CdvComponenteSoapWS.appED
        Private indAptaReposicaoField As String
        Private indConjuntoField As String
        Private indDiversaField As String
        Private nomeCompletoField As String
        ''' <summary>
        ''' Separate from componenteED.nomeReduzido. The two share an element name but live inside
        ''' different parent elements, so setting one never affects the other.
        ''' </summary>
        Private nomeReduzidoField As String
        Private nroIntPecaField As Long
        ''' <summary>
        ''' Pairs with nroIntPecaField. While it is False, nroIntPeca is not serialized, whatever
        ''' value it holds.
        ''' </summary>
        Private nroIntPecaFieldSpecified As Boolean
        ''' <summary>
        ''' A second optional identifier with its own flag. No code here relates it to nroIntPeca or
        ''' checks that the two differ.
        ''' </summary>
        Private nroIntPecaOrigemField As Long
        Private nroIntPecaOrigemFieldSpecified As Boolean
        Private tpSituacaoField As String
        Private txtObsField As String
        ''' <summary>
        ''' Order numbering restarts at 0 because each type has its own element sequence. These
        ''' values only fix the order of elements inside a pecaED element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indAptaReposicao() As String
            Get
                Return Me.indAptaReposicaoField
            End Get
            Set
                Me.indAptaReposicaoField = value
                Me.RaisePropertyChanged("indAptaReposicao")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indConjunto() As String
            Get
                Return Me.indConjuntoField
            End Get
            Set
                Me.indConjuntoField = value
                Me.RaisePropertyChanged("indConjunto")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        ''' <summary>
        ''' Example: setting nroIntPeca = 15 alone writes nothing for it. Setting
        ''' nroIntPecaSpecified = True as well writes the element with 15. Reading XML that contains
        ''' the element sets both the value and the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                Me.nroIntPecaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntPecaOrigem() As Long
            Get
                Return Me.nroIntPecaOrigemField
            End Get
            Set
                Me.nroIntPecaOrigemField = value
                Me.RaisePropertyChanged("nroIntPecaOrigem")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaOrigemSpecified() As Boolean
            Get
                Return Me.nroIntPecaOrigemFieldSpecified
            End Get
            Set
                Me.nroIntPecaOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaOrigemSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        ''' <summary>
        ''' Last element of pecaED at Order 8. Like the other strings, a Nothing value is omitted
        ''' from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
End Namespace
