' Defines the data shapes that a SOAP client exchanges with a remote component service, and that
' XmlSerializer maps to and from XML. componenteHierarquicoVO describes one component and nests
' child components of its own type in listaFilhos, so a whole tree travels in one message.
' componenteExcludenteED pairs two componenteED values under a numeric id, and tipoVeiculoED
' carries vehicle-type data; both build on appED. Every property setter stores its value and then
' raises PropertyChanged, so bound listeners follow each change. The two response classes are
' message contracts that wrap a returned array in repeated elements named return.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvComponenteSoapWS
    
    ''' <summary>
    ''' One node of a component tree, with vehicle-type and part data copied flat into the node. The
    ''' XmlType attribute places it in a different XML namespace from the ED classes below, so
    ''' moving a member between these classes changes the wire format the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class componenteHierarquicoVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Long field cannot be Nothing, so each one is paired with a ...FieldSpecified flag that
        ''' records whether the value is really present. On its own, 0 cannot tell an absent element
        ''' from a real zero.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields need no Specified flag, because Nothing already means absent and
        ''' XmlSerializer writes no element for a Nothing string here.
        ''' </summary>
        Private indComponentePrincipalField As String
        
        Private indConjuntoField As String
        
        Private indDesmonteObrigatorioField As String
        
        Private indDiscriminaComponenteField As String
        
        Private indDiversaPecaField As String
        
        Private indExcludenteField As String
        
        Private indExigeRTField As String
        
        Private indMonitoriaField As String
        
        Private indPrazoInclusaoField As String
        
        Private indRespeitaBloqueioField As String
        
        ''' <summary>
        ''' Child nodes, each holding its own listaFilhos, so the depth is bounded only by the data.
        ''' The default is Nothing, and code that walks the tree must handle that before recursing.
        ''' </summary>
        Private listaFilhosField() As componenteHierarquicoVO
        
        ''' <summary>
        ''' The entries are Nullable so that a missing id can sit in the array. The IsNullable
        ''' setting on the property writes such an entry as an element marked xsi:nil instead of
        ''' dropping it, which keeps the positions of the other ids.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        
        Private nomeCompletoPecaField As String
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        Private nomeReduzidoPaiField As String
        
        Private nomeReduzidoPecaField As String
        
        Private nroAgrupadorComponenteField As Long
        
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        Private nroIntComponentePaiField As Long
        
        Private nroIntComponentePaiFieldSpecified As Boolean
        
        Private nroIntPecaField As Long
        
        Private nroIntPecaFieldSpecified As Boolean
        
        Private nroOrdenacaoComponenteField As Long
        
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        Private qtdMaxPermitidaField As Long
        
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        Private qtdMaxPermitidaPaiField As Long
        
        Private qtdMaxPermitidaPaiFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private tpSituacaoPecaField As String
        
        Private tpSituacaoTpVeiField As String
        
        Private txtAbreviaturaTpVeiField As String
        
        Private txtDescricaoTpVeiField As String
        
        ''' <summary>
        ''' The Order values 0 through 29 fix the sequence of the child elements. Once one member
        ''' uses Order, XmlSerializer requires it on every serialized member, so a new property
        ''' needs its own Order number. The Unqualified form writes the element name without a
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                ' The field is assigned before the event fires, so handlers that read the property
                ' see the new value. The event fires on every set, even when the value is
                ' unchanged.
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this flag through the XSpecified naming pattern. It writes
        ''' codTipoVeiculo only while the flag is True, and it sets the flag to True when the
        ''' element is read. For example, setting codTipoVeiculo to 12 without also setting this
        ''' flag to True sends no codTipoVeiculo element at all. XmlIgnore keeps the flag itself out
        ''' of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The ind... properties are plain strings. Nothing here parses or checks their text, so
        ''' whatever the service sends passes through unchanged.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Like the other ind... values, this is sent only when it is not Nothing, in Order 3,
        ''' between indConjunto and indDiscriminaComponente.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDesmonteObrigatorio() As String
            Get
                Return Me.indDesmonteObrigatorioField
            End Get
            Set
                Me.indDesmonteObrigatorioField = value
                Me.RaisePropertyChanged("indDesmonteObrigatorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indDiscriminaComponente() As String
            Get
                Return Me.indDiscriminaComponenteField
            End Get
            Set
                Me.indDiscriminaComponenteField = value
                Me.RaisePropertyChanged("indDiscriminaComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indDiversaPeca() As String
            Get
                Return Me.indDiversaPecaField
            End Get
            Set
                Me.indDiversaPecaField = value
                Me.RaisePropertyChanged("indDiversaPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indExcludente() As String
            Get
                Return Me.indExcludenteField
            End Get
            Set
                Me.indExcludenteField = value
                Me.RaisePropertyChanged("indExcludente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indExigeRT() As String
            Get
                Return Me.indExigeRTField
            End Get
            Set
                Me.indExigeRTField = value
                Me.RaisePropertyChanged("indExigeRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indMonitoria() As String
            Get
                Return Me.indMonitoriaField
            End Get
            Set
                Me.indMonitoriaField = value
                Me.RaisePropertyChanged("indMonitoria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indPrazoInclusao() As String
            Get
                Return Me.indPrazoInclusaoField
            End Get
            Set
                Me.indPrazoInclusaoField = value
                Me.RaisePropertyChanged("indPrazoInclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' Written as one repeated listaFilhos element per child, with no wrapping element around
        ''' the list, and each element holds a full componenteHierarquicoVO with its own children.
        ''' IsNullable makes a Nothing entry in the array appear as an xsi:nil element rather than
        ''' vanish.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property listaFilhos() As componenteHierarquicoVO()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same repeated-element layout: one listaIdExcludente element per array
        ''' entry, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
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
        ''' Part names sit flat on the component node beside nroIntPeca and tpSituacaoPeca; there is
        ''' no separate part object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nomeCompletoPeca() As String
            Get
                Return Me.nomeCompletoPecaField
            End Get
            Set
                Me.nomeCompletoPecaField = value
                Me.RaisePropertyChanged("nomeCompletoPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeReduzidoPai() As String
            Get
                Return Me.nomeReduzidoPaiField
            End Get
            Set
                Me.nomeReduzidoPaiField = value
                Me.RaisePropertyChanged("nomeReduzidoPai")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeReduzidoPeca() As String
            Get
                Return Me.nomeReduzidoPecaField
            End Get
            Set
                Me.nomeReduzidoPecaField = value
                Me.RaisePropertyChanged("nomeReduzidoPeca")
            End Set
        End Property
        
        ''' <summary>
        ''' This value is emitted only when nroAgrupadorComponenteSpecified is True, following the
        ''' same rule as codTipoVeiculo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' This is the component's own number, and it is written only when
        ''' nroIntComponenteSpecified is True. Leaving the flag False while filling the number sends
        ''' the node without an id.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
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
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The parent's number makes the tree described two ways: by this link upward and by
        ''' listaFilhos downward. Nothing in this class checks that the two agree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntComponentePai() As Long
            Get
                Return Me.nroIntComponentePaiField
            End Get
            Set
                Me.nroIntComponentePaiField = value
                Me.RaisePropertyChanged("nroIntComponentePai")
            End Set
        End Property
        
        ''' <summary>
        ''' If this flag is False, no parent number is sent, and the receiver cannot tell that case
        ''' apart from a node whose parent field is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponentePaiSpecified() As Boolean
            Get
                Return Me.nroIntComponentePaiFieldSpecified
            End Get
            Set
                Me.nroIntComponentePaiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponentePaiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The part number follows the same Specified rule. Its flag is nroIntPecaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' An ordering key carried as data. This class never sorts listaFilhos by it, so any
        ''' ordering is left to the code that reads the tree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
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
        ''' The maximum quantity is a Long paired with qtdMaxPermitidaSpecified. A value of 0 with
        ''' the flag False means the element is not sent at all, not a limit of zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                Return Me.qtdMaxPermitidaField
            End Get
            Set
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
        ''' This is a copy of the parent's limit held on the child node. It is not derived from the
        ''' parent object here, so changing the parent's qtdMaxPermitida does not update it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property qtdMaxPermitidaPai() As Long
            Get
                Return Me.qtdMaxPermitidaPaiField
            End Get
            Set
                Me.qtdMaxPermitidaPaiField = value
                Me.RaisePropertyChanged("qtdMaxPermitidaPai")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last of the seven Specified flags in this class. Each flag is XmlIgnore, so
        ''' none of them takes an Order number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxPermitidaPaiSpecified() As Boolean
            Get
                Return Me.qtdMaxPermitidaPaiFieldSpecified
            End Get
            Set
                Me.qtdMaxPermitidaPaiFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaPaiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Three separate situation strings cover the component, its part and its vehicle type.
        ''' Each is written only when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property tpSituacaoPeca() As String
            Get
                Return Me.tpSituacaoPecaField
            End Get
            Set
                Me.tpSituacaoPecaField = value
                Me.RaisePropertyChanged("tpSituacaoPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property tpSituacaoTpVei() As String
            Get
                Return Me.tpSituacaoTpVeiField
            End Get
            Set
                Me.tpSituacaoTpVeiField = value
                Me.RaisePropertyChanged("tpSituacaoTpVei")
            End Set
        End Property
        
        ''' <summary>
        ''' The vehicle-type abbreviation and description are copied flat onto each node, in Orders
        ''' 28 and 29, the last elements of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property txtAbreviaturaTpVei() As String
            Get
                Return Me.txtAbreviaturaTpVeiField
            End Get
            Set
                Me.txtAbreviaturaTpVeiField = value
                Me.RaisePropertyChanged("txtAbreviaturaTpVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property txtDescricaoTpVei() As String
            Get
                Return Me.txtDescricaoTpVeiField
            End Get
            Set
                Me.txtDescricaoTpVeiField = value
                Me.RaisePropertyChanged("txtDescricaoTpVei")
            End Set
        End Property
        
        ''' <summary>
        ''' No handler is attached by default. In VB, RaiseEvent does nothing when there are no
        ''' handlers, so the setters need no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is Protected, so subclasses can raise the event too. It passes the property
        ''' name exactly as written in each setter, so renaming a property also requires changing
        ''' its string, or listeners bound by name will miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Links two components, A and B, under the number nroIntComponenteExcludente, with a situation
    ''' string. Its setters call RaisePropertyChanged inherited from appED, because this class
    ''' declares no such method of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class componenteExcludenteED
        Inherits appED
        
        ''' <summary>
        ''' Both sides are whole componenteED objects, serialized as nested elements in A-then-B
        ''' order (Order 0, then Order 1).
        ''' </summary>
        Private componenteEDAField As componenteED
        
        Private componenteEDBField As componenteED
        
        ''' <summary>
        ''' The same Long-plus-flag pairing as in componenteHierarquicoVO: the id counts as present
        ''' only when the flag is True.
        ''' </summary>
        Private nroIntComponenteExcludenteField As Long
        
        Private nroIntComponenteExcludenteFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteEDA() As componenteED
            Get
                Return Me.componenteEDAField
            End Get
            Set
                Me.componenteEDAField = value
                Me.RaisePropertyChanged("componenteEDA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property componenteEDB() As componenteED
            Get
                Return Me.componenteEDBField
            End Get
            Set
                Me.componenteEDBField = value
                Me.RaisePropertyChanged("componenteEDB")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntComponenteExcludente() As Long
            Get
                Return Me.nroIntComponenteExcludenteField
            End Get
            Set
                Me.nroIntComponenteExcludenteField = value
                Me.RaisePropertyChanged("nroIntComponenteExcludente")
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this False while setting nroIntComponenteExcludente omits the id from the
        ''' message. Deserializing a message that contains the id sets it to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponenteExcludenteSpecified() As Boolean
            Get
                Return Me.nroIntComponenteExcludenteFieldSpecified
            End Get
            Set
                Me.nroIntComponenteExcludenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteExcludenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing value leaves this last element (Order 3) out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
    ''' A vehicle-type record in the same XML namespace as componenteExcludenteED. Its code,
    ''' abbreviation and description hold the same kinds of values that componenteHierarquicoVO
    ''' copies flat into codTipoVeiculo, txtAbreviaturaTpVei and txtDescricaoTpVei, but nothing here
    ''' converts one shape into the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits appED
        
        ''' <summary>
        ''' This code is a String and comes first in Order. It is written only when it is not
        ''' Nothing.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtAbreviaturaField As String
        
        Private txtDescricaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' The vehicle-type code is emitted only when codTipoVeiculoSpecified is True, as in
        ''' componenteHierarquicoVO.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property txtAbreviatura() As String
            Get
                Return Me.txtAbreviaturaField
            End Get
            Set
                Me.txtAbreviaturaField = value
                Me.RaisePropertyChanged("txtAbreviatura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property txtDescricao() As String
            Get
                Return Me.txtDescricaoField
            End Get
            Set
                Me.txtDescricaoField = value
                Me.RaisePropertyChanged("txtDescricao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A message contract for the listaExcludente operation. IsWrapped puts the body inside one
    ''' listaExcludenteResponse element in the service namespace, and the reply's array is read from
    ''' the return elements inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaExcludenteResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaExcludenteResponse
        
        ''' <summary>
        ''' This is a public field, which message contracts allow. The brackets escape the VB
        ''' keyword so the member can carry the XML name return. Each componenteED in the array
        ''' becomes its own return element, with no wrapping element around the list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteED()
        
        ''' <summary>
        ''' The serializer uses this parameterless constructor to create an empty message before
        ''' filling the return field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor stores the given array reference as is. Because arrays are reference
        ''' types, later changes made through the caller's array are visible in this message.
        ''' </summary>
        Public Sub New(ByVal [return] As componenteED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as listaExcludenteResponse, but its return elements hold componenteVO items, and
    ''' the wrapper element takes this operation's response name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioComponentesObrigatoriosDesmonteResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioComponentesObrigatoriosDesmonteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As componenteVO()
        
        ''' <summary>
        ''' This parameterless constructor is needed so the message can be created empty before
        ''' deserialization fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor keeps the caller's componenteVO array reference in return without
        ''' copying its items.
        ''' </summary>
        Public Sub New(ByVal [return] As componenteVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
