' These classes define the XML shapes of messages exchanged with a component service: several
' request wrappers carry one componenteED in an arg0 element, listaReduzida adds a
' propriedadesLista holding paging values and a list of ordem sort entries,
' consultaHierarquicaComponenteResponse carries the reply, and componenteHierarquicoReduzED is a
' tree node that nests copies of itself. XmlSerializer maps each public property to an unqualified
' child element, in the sequence given by its Order number. For the Long members of the tree node,
' a companion Boolean ending in Specified decides whether the element is written. Every setter
' stores the value and then raises PropertyChanged with the property's name, and no setter
' validates anything.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CdvComponenteWS
    
    ''' <summary>
    ''' A node of a component tree. listaFilhos holds nodes of this same class, so a hierarchy of
    ''' any depth is carried as nested listaFilhos elements. The XmlType namespace applies to the
    ''' schema type, while each member is written as an unqualified element. The indicator and name
    ''' members are plain strings with no checks on their content.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class componenteHierarquicoReduzED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long is a value type and cannot be Nothing, so whether this value was sent or received
        ''' is tracked separately by codTipoVeiculoFieldSpecified.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        ''' <summary>
        ''' XmlSerializer uses the xxxSpecified naming pattern: when this flag is False,
        ''' codTipoVeiculo is left out on write, and on read the flag is set to True when the
        ''' element is present. The flag starts as False, so setting codTipoVeiculo = 5 alone writes
        ''' nothing; codTipoVeiculoSpecified must also be set to True.
        ''' </summary>
        Private codTipoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members need no Specified flag. When one of them is Nothing, its element is
        ''' omitted because these elements are not marked IsNullable.
        ''' </summary>
        Private indComponentePrincipalField As String
        
        Private indDesmonteObrigatorioField As String
        
        Private indDiscriminaComponenteField As String
        
        Private indDiversaPecaField As String
        
        Private indExcludenteField As String
        
        Private indMonitoriaField As String
        
        ''' <summary>
        ''' Holds the child nodes of this node. Each child can hold its own array, which is what
        ''' makes the structure recursive.
        ''' </summary>
        Private listaFilhosField() As componenteHierarquicoReduzED
        
        ''' <summary>
        ''' Each entry may be Nothing on its own. The IsNullable setting on the property decides how
        ''' such an entry is written.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        
        Private nomeCompletoPecaField As String
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        Private nomeReduzidoPaiField As String
        
        Private nomeReduzidoPecaField As String
        
        ''' <summary>
        ''' This field and the other Long fields below each pair with a Specified flag, and that
        ''' flag follows the same omit-when-False rule as codTipoVeiculo.
        ''' </summary>
        Private nroAgrupadorComponenteField As Long
        
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' This value shares the Pai suffix with nomeReduzidoPai and qtdMaxPermitidaPai. Nothing in
        ''' this class keeps these three members consistent with the node that holds this one in its
        ''' listaFilhos.
        ''' </summary>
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
        ''' Order values 0 to 25 fix the sequence in which elements are written. Once any serialized
        ''' member uses Order, XmlSerializer requires every serialized member of the class to use
        ''' it, or it throws InvalidOperationException when the serializer is built. A new property
        ''' needs its own Order value that fits this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property sees the new value. The event fires even when the new value equals the
                ' old one.
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still reads and sets it
        ''' through the Specified naming convention.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                ' Changing the flag is itself announced under its own name. A binding that listens
                ' for codTipoVeiculo alone does not learn that the element's presence changed.
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                ' Whatever string is given is stored as it is. No list of allowed indicator values
                ' is enforced here.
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
        Public Property indDiversaPeca() As String
            Get
                Return Me.indDiversaPecaField
            End Get
            Set
                Me.indDiversaPecaField = value
                Me.RaisePropertyChanged("indDiversaPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indExcludente() As String
            Get
                Return Me.indExcludenteField
            End Get
            Set
                Me.indExcludenteField = value
                Me.RaisePropertyChanged("indExcludente")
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
        
        ''' <summary>
        ''' An XmlElement attribute on an array writes the array without a container element. Each
        ''' child becomes a sibling listaFilhos element directly inside this node, in array order. A
        ''' node with two children produces two listaFilhos elements, and each of those holds its
        ''' own children the same way. With IsNullable true, a Nothing entry is written as an empty
        ''' element marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property listaFilhos() As componenteHierarquicoReduzED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same flattened layout as listaFilhos. The array {3, Nothing, 7} is written
        ''' as three listaIdExcludente elements, and the middle one carries xsi:nil="true" instead
        ''' of a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaIdExcludente() As System.Nullable(Of Long)()
            Get
                Return Me.listaIdExcludenteField
            End Get
            Set
                Me.listaIdExcludenteField = value
                Me.RaisePropertyChanged("listaIdExcludente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeCompletoPeca() As String
            Get
                Return Me.nomeCompletoPecaField
            End Get
            Set
                Me.nomeCompletoPecaField = value
                Me.RaisePropertyChanged("nomeCompletoPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nomeReduzidoPai() As String
            Get
                Return Me.nomeReduzidoPaiField
            End Get
            Set
                Me.nomeReduzidoPaiField = value
                Me.RaisePropertyChanged("nomeReduzidoPai")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' Like the other Long members, this value reaches the XML only when
        ''' nroAgrupadorComponenteSpecified is True.
        ''' </summary>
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
        ''' Whatever is held here is written only when nroIntComponenteSpecified is True. The class
        ''' never checks it against nroIntComponentePai or against the values in the children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        ''' Setting this value does not change listaFilhos on any node. The nesting written to XML
        ''' comes only from the listaFilhos arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntComponentePai() As Long
            Get
                Return Me.nroIntComponentePaiField
            End Get
            Set
                Me.nroIntComponentePaiField = value
                Me.RaisePropertyChanged("nroIntComponentePai")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
        ''' This value is stored and serialized only. This class never sorts listaFilhos by it, so
        ''' the children keep the order of the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
        ''' A limit stored here is not enforced anywhere in this class. For example, the length of
        ''' listaFilhos may exceed it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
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
        ''' This value is independent of the qtdMaxPermitida of any other node. The two are not
        ''' compared or synchronized here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property qtdMaxPermitidaPai() As Long
            Get
                Return Me.qtdMaxPermitidaPaiField
            End Get
            Set
                Me.qtdMaxPermitidaPaiField = value
                Me.RaisePropertyChanged("qtdMaxPermitidaPai")
            End Set
        End Property
        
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
        ''' Like the other strings, a Nothing value here means no element is written.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpSituacaoPeca() As String
            Get
                Return Me.tpSituacaoPecaField
            End Get
            Set
                Me.tpSituacaoPecaField = value
                Me.RaisePropertyChanged("tpSituacaoPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property tpSituacaoTpVei() As String
            Get
                Return Me.tpSituacaoTpVeiField
            End Get
            Set
                Me.tpSituacaoTpVeiField = value
                Me.RaisePropertyChanged("tpSituacaoTpVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property txtAbreviaturaTpVei() As String
            Get
                Return Me.txtAbreviaturaTpVeiField
            End Get
            Set
                Me.txtAbreviaturaTpVeiField = value
                Me.RaisePropertyChanged("txtAbreviaturaTpVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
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
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so the setters
        ''' work the same with or without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All setters route through this method with a hard-coded name string. A misspelled name
        ''' compiles but notifies listeners about a property that does not exist. Protected access
        ''' lets derived classes raise the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A request wrapper whose only child element, arg0, carries a componenteED. Its shape matches
    ''' consultaHierarquicaComponente and the other single-argument wrappers below, but each is a
    ''' distinct type so it maps to its own element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaComponentes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When this is Nothing, no arg0 element is written, because the element is not marked
        ''' IsNullable.
        ''' </summary>
        Private arg0Field As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper for the reply, whose single element is named return.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaHierarquicaComponenteResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As componenteED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A request wrapper with the same single arg0 layout as listaHierarquicaComponentes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaHierarquicaComponente
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Another single-argument wrapper; only its type name differs from the wrappers above.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class gerarRelatorioComponentesObrigatoriosDesmonte
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Another single-argument wrapper with the same arg0 element and Order 0.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaComponenteCredenciado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request wrapper here with two arguments: arg0 carries the componenteED and arg1
    ''' carries a propriedadesLista. Their Order values place arg0 before arg1 in the XML.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaReduzida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As componenteED
        
        ''' <summary>
        ''' When this is Nothing, no arg1 element is written, so the message carries only arg0.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the paging and sorting values for listaReduzida. primeiro and quantidade are Integer
    ''' values with no Specified companion, so they are always written; an object that was never
    ''' filled in sends 0 for both. For example, primeiro = 20 and quantidade = 10 are written as
    ''' two elements after any ordenacao elements.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The sort entries, kept in array order. The order in which they are applied is the order
        ''' they appear in the array.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' Like listaFilhos, the array is flattened into sibling ordenacao elements. Two ordem
        ''' entries become two ordenacao elements in array order, and a Nothing entry becomes an
        ''' xsi:nil element. A Nothing array writes no ordenacao elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized, because there is no primeiroSpecified flag. The value 0 cannot be
        ''' told apart from "not set".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized, with the same rule as primeiro. No check here stops this value from
        ''' being zero or negative.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One sort key: propriedade names a property as free text, and crescente chooses the
    ''' direction.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean has no Specified companion here, so it is always written. An entry whose
        ''' direction was never set goes out as false.
        ''' </summary>
        Private crescenteField As Boolean
        
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        ''' <summary>
        ''' The text is sent as it is, with no check that it names a real property. When it is
        ''' Nothing, the element is omitted while crescente is still written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
