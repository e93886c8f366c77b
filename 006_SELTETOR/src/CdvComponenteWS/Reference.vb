' Defines the classes that XmlSerializer uses to turn component, part and audit data into XML and
' back again. Every class raises PropertyChanged from each setter, so that bound views and other
' listeners see each change. baseOrgED is the root: it holds the shared audit and session members,
' owns the PropertyChanged event and supplies RaisePropertyChanged to all subclasses.
' baseOrgCdvED, componenteED and pecaED extend that root. listaExcludente,
' listaDemaisComponentesReduzido and listaHierarquicaComponentesResponse each wrap a single value
' under one element. Numeric members come paired with a Specified flag, which controls whether the
' value appears in the XML at all.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CdvComponenteWS
    
    ''' <summary>
    ''' A component record that can nest other components in three places: componenteED1,
    ''' listaFilhos and listaComponenteExcludentes. XmlSerializer walks these references recursively
    ''' and has no support for shared or circular references. An instance must therefore never reach
    ''' itself through them, or serialization fails. A component that appears twice in the graph is
    ''' written twice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com")>  _
    Public Class componenteED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Its property writes this under the element name componenteED rather than componenteED1.
        ''' Renaming the property therefore leaves the XML unchanged, but any listener that matches
        ''' on the name "componenteED1" would stop matching.
        ''' </summary>
        Private componenteED1Field As componenteED
        
        ''' <summary>
        ''' The ind* flags, the names and tpSituacao are plain strings with no validation here.
        ''' Whatever text a caller sets is written as-is, and a Nothing value makes its element
        ''' disappear from the output.
        ''' </summary>
        Private indComponentePrincipalField As String
        
        Private indDesmonteObrigatorioField As String
        
        Private indDiscriminaComponenteField As String
        
        Private indExcludenteField As String
        
        Private indMonitoriaField As String
        
        ''' <summary>
        ''' Arrays marked with XmlElementAttribute are written without a wrapper element. Each item
        ''' becomes a repeated sibling element carrying the array's element name. On reading, the
        ''' serializer rebuilds the array from those siblings.
        ''' </summary>
        Private listaComponenteExcludentesField() As componenteED
        
        Private listaFilhosField() As componenteED
        
        ''' <summary>
        ''' Items are Nullable(Of Long), so a gap in the list can be represented. Combined with
        ''' IsNullable on the property, a Nothing item is written as an empty element flagged
        ''' xsi:nil rather than being skipped, which keeps the position of each item.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        Private nroAgrupadorComponenteField As Long
        
        ''' <summary>
        ''' Each *Specified flag tells XmlSerializer whether to emit the matching Long element. If
        ''' the flag is False, the element is left out even when the value is nonzero. When reading,
        ''' the serializer sets the flag to True only if the element was present in the input.
        ''' </summary>
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        Private nroOrdenacaoComponenteField As Long
        
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        Private pecaEDField As pecaED
        
        Private qtdMaxPermitidaField As Long
        
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Order values 0 to 17 fix the sequence of elements inside this type. XmlSerializer
        ''' requires that either every serialized member of a type carries an Order or none does, so
        ''' any new member here needs the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("componenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED1() As componenteED
            Get
                Return Me.componenteED1Field
            End Get
            Set
                Me.componenteED1Field = value
                ' The event is raised on every assignment, including one that stores the same
                ' value again. Listeners should not assume that the value actually changed.
                Me.RaisePropertyChanged("componenteED1")
            End Set
        End Property
        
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
        ''' IsNullable:=true affects the items, not the array as a whole. A Nothing array produces
        ''' no elements at all, while a Nothing item inside the array is written as an xsi:nil
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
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
        ''' Child components are nested elements of the same type, so each child can carry its own
        ''' listaFilhos, making the tree as deep as the data. Reading the XML back creates new,
        ''' separate instances for every level.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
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
        ''' For example, the items {5, Nothing, 9} are written as three listaIdExcludente elements,
        ''' with the middle one marked xsi:nil. Reading them back yields {5, Nothing, 9} again.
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
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' A Long defaults to 0, so 0 cannot by itself mean "absent". For example, setting this to
        ''' 7 while nroAgrupadorComponenteSpecified stays False sends nothing; setting the flag to
        ''' True sends 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        ''' XmlIgnoreAttribute keeps the flag itself out of the XML. The serializer still reads and
        ''' writes it by its name to decide about the matching element, so the flag's name must stay
        ''' tied to its property's name.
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
        
        ''' <summary>
        ''' This is sent only when nroIntComponenteSpecified is True. After reading, a value of 0
        ''' with the flag still False means the element was missing from the input.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' The property shares the name of its type. In VB the name refers to the member inside
        ''' this class, and the element name pecaED comes from the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property pecaED() As pecaED
            Get
                Return Me.pecaEDField
            End Get
            Set
                Me.pecaEDField = value
                Me.RaisePropertyChanged("pecaED")
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same Specified rule: a quantity of 0 reaches the XML only if
        ''' qtdMaxPermitidaSpecified is True. Otherwise the receiver sees no limit element at all,
        ''' which differs from an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
    ''' A part record that componenteED holds through its pecaED member. It uses the same element
    ''' rules as componenteED. Its own Order sequence, 0 to 5, is placed after the inherited
    ''' baseOrgED members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com")>  _
    Public Class pecaED
        Inherits baseOrgCdvED
        
        Private indDiversaField As String
        
        Private nomeCompletoField As String
        
        Private nomeReduzidoField As String
        
        Private nroIntPecaField As Long
        
        ''' <summary>
        ''' This controls whether nroIntPeca is written. Without setting it to True, a part's number
        ''' is dropped even when it has been assigned.
        ''' </summary>
        Private nroIntPecaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
    
    ''' <summary>
    ''' This adds no members and exists to carry the cdv type namespace. The XmlInclude list lets
    ''' the serializer accept the listed subclasses wherever baseOrgCdvED is the declared type,
    ''' marking each with xsi:type. Any new subclass must be added here, or serializing it through a
    ''' base-typed reference fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteReduzED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com")>  _
    Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class
    
    ''' <summary>
    ''' The root of the hierarchy. It owns the PropertyChanged event and the shared audit members.
    ''' Its XmlInclude list repeats every subclass, baseOrgCdvED included, so that a member typed as
    ''' baseOrgED can hold any of them. Its type namespace differs from that of baseOrgCdvED, so the
    ''' xsi:type names written for the two levels carry different namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://componente.cdv.teltalix.com/")>  _
    Public Class baseOrgED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Long sent only when ctrDthAtuSpecified is True. Because this sits on the base class,
        ''' every subclass carries it.
        ''' </summary>
        Private ctrDthAtuField As Long
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrgVer
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' XmlSerializer writes base-class members before derived ones. So in a componenteED, the
        ''' elements ctrDthAtu, controlePropriedades and dadosSessao come before componenteED, even
        ''' though both levels start their own Order at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Long
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrgVer
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' There is a single event for the whole hierarchy. Subclasses cannot raise it directly in
        ''' VB, so they go through RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that called the setter, before the setter
        ''' returns. With no subscribers, RaiseEvent does nothing, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Audit data attached to every baseOrgED through controlePropriedades. It keeps its own
    ''' PropertyChanged event, so changes inside this object do not reach listeners of the owning
    ''' record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://componente.cdv.teltalix.com/")>  _
    Public Class controlePropriedadesOrgVer
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date is written as an xs:dateTime element. Like the Long members, it appears only when
        ''' ctrDthIncSpecified is True, because a Date default value cannot mean "absent".
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The string members have no Specified flag: a Nothing value omits the element, and an
        ''' empty string writes an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Both user numbers follow the Specified rule. A record whose ctrUsuAtuSpecified or
        ''' ctrUsuIncSpecified stays False sends no element for that number.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one componenteED under the element arg0 in the componente type namespace. The whole
    ''' component tree below arg0 is serialized with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaExcludente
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
    ''' Has the same shape as listaExcludente: a single componenteED under arg0. The two stay
    ''' separate types, so the XML of each is validated against its own type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaDemaisComponentesReduzido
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
    ''' Carries one result value under the element return. Its type, componenteHierarquicoReduzED,
    ''' is declared outside this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaComponentesResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As componenteHierarquicoReduzED
        
        ''' <summary>
        ''' The brackets let the VB keyword Return serve as the property name, and the element is
        ''' also named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As componenteHierarquicoReduzED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name passed here is "return", without brackets, which matches the property
                ' name that listeners see through reflection and data binding.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
