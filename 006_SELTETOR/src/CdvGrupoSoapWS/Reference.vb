' Defines the data objects exchanged with a SOAP service: groups, the links between groups and
' components, components and pieces, all mapped to XML by XmlSerializer through the attributes on
' each property. Every class derives from appED, which adds shared control fields and the single
' PropertyChanged event, and every setter stores its value in a private field and then calls
' RaisePropertyChanged with its own property name. Optional Long and Date values each have a
' Boolean Specified partner that decides whether the element is written, and the serializer sets
' that partner when it reads the element. Objects nest: a grupoED holds arrays of
' grupoComponenteED and subgrupoED, each grupoComponenteED points to a componenteED and to a
' grupoED, and a componenteED can hold further componenteED objects, a pecaED and a tipoVeiculoED.
' Option Strict Off lets implicit narrowing conversions and late binding compile anywhere in this
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvGrupoSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoPesqED))>  _
    Partial Public Class grupoED
        Inherits appED
        
        ''' <summary>
        ''' Backing fields for grupoED. Each is written only by its property's setter, so every
        ''' change in this class raises PropertyChanged. A Nothing string is left out of the XML
        ''' altogether, while an empty string is written as an empty element. The XmlInclude of
        ''' grupoPesqED on this class lets a member declared as grupoED, such as
        ''' grupoComponenteED.grupoED, hold a grupoPesqED, which is then written with an xsi:type
        ''' attribute naming the derived type.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' With XmlElement on an array, each item becomes a listaComponentes element placed
        ''' directly inside the group element, with no wrapper. An empty or Nothing array writes no
        ''' elements at all. On reading, a group with no such elements leaves this field Nothing
        ''' rather than a zero-length array, so callers must check for Nothing before looping.
        ''' </summary>
        Private listaComponentesField() As grupoComponenteED
        
        Private listaSubgrupoField() As subgrupoED
        
        ''' <summary>
        ''' nroIntGrupo is a Long and can't be Nothing, so nroIntGrupoFieldSpecified records whether
        ''' the value is really present. Example: after reading a group that has no nroIntGrupo
        ''' element, nroIntGrupo is 0 and nroIntGrupoSpecified is False. Seen alone, that 0 does not
        ''' show that the id was absent.
        ''' </summary>
        Private nroIntGrupoField As Long
        
        Private nroIntGrupoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pair as nroIntGrupo. Assign nroSequencialGrupo and set
        ''' nroSequencialGrupoSpecified to True together, or the number is dropped when the object
        ''' is serialized.
        ''' </summary>
        Private nroSequencialGrupoField As Long
        
        Private nroSequencialGrupoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtNomeGrupoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCredenciado() As String
            Get
                ' The getter returns the stored reference itself, not a copy, so a caller that
                ' changes a returned array or nested object changes this object's data without any
                ' PropertyChanged event.
                Return Me.codCredenciadoField
            End Get
            Set
                ' Each setter stores the value first and notifies second, so a handler that reads
                ' the property back sees the new value. No comparison with the old value is made:
                ' assigning the same string again still raises PropertyChanged.
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaComponentes", Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property listaComponentes() As grupoComponenteED()
            Get
                Return Me.listaComponentesField
            End Get
            Set
                ' Replacing the whole array raises PropertyChanged for listaComponentes. Assigning
                ' into one of its slots does not, because no setter runs.
                Me.listaComponentesField = value
                Me.RaisePropertyChanged("listaComponentes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaSubgrupo", Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property listaSubgrupo() As subgrupoED()
            Get
                Return Me.listaSubgrupoField
            End Get
            Set
                Me.listaSubgrupoField = value
                ' The literal passed matches the property name exactly, so listeners keyed on the
                ' name find it. Renaming the property means updating this string too, or the
                ' notification names a property that no longer exists.
                Me.RaisePropertyChanged("listaSubgrupo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntGrupo() As Long
            Get
                Return Me.nroIntGrupoField
            End Get
            Set
                ' Assigning nroIntGrupo leaves nroIntGrupoSpecified unchanged; the two are
                ' independent.
                Me.nroIntGrupoField = value
                Me.RaisePropertyChanged("nroIntGrupo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the
                ' name pattern member name plus Specified, writes nroIntGrupo only while it is
                ' True, and sets it to True when it reads a nroIntGrupo element.
                Return Me.nroIntGrupoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroSequencialGrupo() As Long
            Get
                Return Me.nroSequencialGrupoField
            End Get
            Set
                Me.nroSequencialGrupoField = value
                Me.RaisePropertyChanged("nroSequencialGrupo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialGrupoSpecified() As Boolean
            Get
                Return Me.nroSequencialGrupoFieldSpecified
            End Get
            Set
                Me.nroSequencialGrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialGrupoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' No values are checked before tpSituacao is stored; any string, Nothing included,
                ' is accepted and sent as given.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property txtNomeGrupo() As String
            Get
                Return Me.txtNomeGrupoField
            End Get
            Set
                ' txtNomeGrupo has Order 6 and is the last grupoED element written, after appED's
                ' elements and the other grupoED elements.
                Me.txtNomeGrupoField = value
                Me.RaisePropertyChanged("txtNomeGrupo")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute()>  _
    Partial Public Class grupoComponenteED
        Inherits appED
        
        ''' <summary>
        ''' grupoComponenteED links one componenteED with one grupoED. A grupoED also holds
        ''' grupoComponenteED items in listaComponentes, so pointing grupoED here back at the group
        ''' that contains this item forms a cycle. XmlSerializer stops with an error on a circular
        ''' reference, so such a graph can only be sent while this back-reference is Nothing or a
        ''' separate object.
        ''' </summary>
        Private componenteEDField As componenteED
        
        Private grupoEDField As grupoED
        
        ''' <summary>
        ''' nroIntGrupoComponente follows the Long-plus-Specified pattern: the default 0 with the
        ''' flag False produces no element at all.
        ''' </summary>
        Private nroIntGrupoComponenteField As Long
        
        Private nroIntGrupoComponenteFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property componenteED() As componenteED
            Get
                ' No name is given in this XmlElement, so the element name comes from the property
                ' name componenteED. Renaming this property changes the XML the service receives.
                Return Me.componenteEDField
            End Get
            Set
                Me.componenteEDField = value
                Me.RaisePropertyChanged("componenteED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property grupoED() As grupoED
            Get
                Return Me.grupoEDField
            End Get
            Set
                Me.grupoEDField = value
                Me.RaisePropertyChanged("grupoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntGrupoComponente() As Long
            Get
                ' Check nroIntGrupoComponenteSpecified before relying on this value; an explicit 0
                ' and an absent element both read as 0.
                Return Me.nroIntGrupoComponenteField
            End Get
            Set
                Me.nroIntGrupoComponenteField = value
                Me.RaisePropertyChanged("nroIntGrupoComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoComponenteSpecified() As Boolean
            Get
                Return Me.nroIntGrupoComponenteFieldSpecified
            End Get
            Set
                Me.nroIntGrupoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao here is separate from the tpSituacao of the grupoED and componenteED
                ' it links; setting one changes none of the others.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute()>  _
    Partial Public Class componenteED
        Inherits appED
        
        ''' <summary>
        ''' componenteED refers to itself: componenteED1, listaComponenteExcludentes and listaFilhos
        ''' all hold further componenteED objects, so a component tree can nest to any depth.
        ''' XmlSerializer walks it recursively, so a component that can be reached again from inside
        ''' itself cannot be written.
        ''' </summary>
        Private componenteED1Field As componenteED
        
        ''' <summary>
        ''' The ind fields are plain strings. This class stores whatever text arrives and attaches
        ''' no meaning or validation to it.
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
        ''' listaComponenteExcludentes holds whole component objects, while listaIdExcludente holds
        ''' only ids. Nothing in this class keeps the two lists consistent.
        ''' </summary>
        Private listaComponenteExcludentesField() As componenteED
        
        Private listaFilhosField() As componenteED
        
        ''' <summary>
        ''' Each item is a Nullable(Of Long) and the element is marked IsNullable, so a single id
        ''' may be Nothing. It is written as a listaIdExcludente element with xsi:nil set and read
        ''' back as Nothing in the same slot. The array length therefore survives the round trip.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' nroAgrupadorComponente, nroIntComponente, nroOrdenacaoComponente and qtdMaxPermitida
        ''' each carry a Specified flag. permitePecasLiberadasManual has no flag.
        ''' </summary>
        Private nroAgrupadorComponenteField As Long
        
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        Private nroOrdenacaoComponenteField As Long
        
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        Private pecaEDField As pecaED
        
        ''' <summary>
        ''' With no Specified partner, this Boolean is always serialized, as false when never set. A
        ''' missing element on reading also leaves it False, so an explicit false and an absent one
        ''' look the same.
        ''' </summary>
        Private permitePecasLiberadasManualField As Boolean
        
        Private qtdMaxPermitidaField As Long
        
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("componenteED", Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property componenteED1() As componenteED
            Get
                ' The property is named componenteED1, but its XmlElement attribute names the
                ' element componenteED. Renaming the property leaves the XML unchanged; changing
                ' the name in the attribute does not.
                Return Me.componenteED1Field
            End Get
            Set
                Me.componenteED1Field = value
                ' The notification uses the member name componenteED1, not the XML element name,
                ' because listeners bind to the .NET property.
                Me.RaisePropertyChanged("componenteED1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                Me.indComponentePrincipalField = value
                Me.RaisePropertyChanged("indComponentePrincipal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indDesmonteObrigatorio() As String
            Get
                Return Me.indDesmonteObrigatorioField
            End Get
            Set
                Me.indDesmonteObrigatorioField = value
                Me.RaisePropertyChanged("indDesmonteObrigatorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indDiscriminaComponente() As String
            Get
                Return Me.indDiscriminaComponenteField
            End Get
            Set
                Me.indDiscriminaComponenteField = value
                Me.RaisePropertyChanged("indDiscriminaComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indExcludente() As String
            Get
                Return Me.indExcludenteField
            End Get
            Set
                Me.indExcludenteField = value
                Me.RaisePropertyChanged("indExcludente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indExigeRT() As String
            Get
                Return Me.indExigeRTField
            End Get
            Set
                Me.indExigeRTField = value
                Me.RaisePropertyChanged("indExigeRT")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indMonitoria() As String
            Get
                Return Me.indMonitoriaField
            End Get
            Set
                Me.indMonitoriaField = value
                Me.RaisePropertyChanged("indMonitoria")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indPrazoInclusao() As String
            Get
                Return Me.indPrazoInclusaoField
            End Get
            Set
                Me.indPrazoInclusaoField = value
                Me.RaisePropertyChanged("indPrazoInclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indRespeitaBloqueio() As String
            Get
                Return Me.indRespeitaBloqueioField
            End Get
            Set
                Me.indRespeitaBloqueioField = value
                Me.RaisePropertyChanged("indRespeitaBloqueio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property listaComponenteExcludentes() As componenteED()
            Get
                Return Me.listaComponenteExcludentesField
            End Get
            Set
                ' Replacing this array raises the event, but editing a component inside it raises
                ' only that component's own PropertyChanged, if any.
                Me.listaComponenteExcludentesField = value
                Me.RaisePropertyChanged("listaComponenteExcludentes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property listaFilhos() As componenteED()
            Get
                ' Each child in listaFilhos may have its own listaFilhos. An absent list reads
                ' back as Nothing, so code that walks the tree has to allow for Nothing at every
                ' level.
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property listaIdExcludente() As System.Nullable(Of Long)()
            Get
                Return Me.listaIdExcludenteField
            End Get
            Set
                Me.listaIdExcludenteField = value
                Me.RaisePropertyChanged("listaIdExcludente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                ' nroIntComponente is sent only while nroIntComponenteSpecified is True, so a new
                ' component built in code and assigned an id without the flag goes out with no id.
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
                Me.nroOrdenacaoComponenteField = value
                Me.RaisePropertyChanged("nroOrdenacaoComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroOrdenacaoComponenteSpecified() As Boolean
            Get
                ' Example: reading a component with nroOrdenacaoComponente 3 gives the value 3
                ' with the flag True. Reading one without that element gives 0 with the flag
                ' False.
                Return Me.nroOrdenacaoComponenteFieldSpecified
            End Get
            Set
                Me.nroOrdenacaoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroOrdenacaoComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pecaED() As pecaED
            Get
                ' pecaED is written as a nested element holding appED's control elements followed
                ' by the piece's own elements.
                Return Me.pecaEDField
            End Get
            Set
                Me.pecaEDField = value
                Me.RaisePropertyChanged("pecaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property permitePecasLiberadasManual() As Boolean
            Get
                Return Me.permitePecasLiberadasManualField
            End Get
            Set
                Me.permitePecasLiberadasManualField = value
                Me.RaisePropertyChanged("permitePecasLiberadasManual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                ' qtdMaxPermitida has no range check; zero or a negative value is stored and sent
                ' unchanged.
                Me.qtdMaxPermitidaField = value
                Me.RaisePropertyChanged("qtdMaxPermitida")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                ' tipoVeiculoED is one of the types named in appED's XmlInclude list and
                ' serializes as a nested element at Order 20.
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao closes componenteED at Order 21. Adding a new element means giving it
                ' a distinct Order, since XmlSerializer requires Order on every element of a class
                ' once any element has one.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute()>  _
    Partial Public Class pecaED
        Inherits appED
        
        ''' <summary>
        ''' pecaED's own fields are strings plus one Long with its flag, so it has no self-reference
        ''' and serializing it does not recurse.
        ''' </summary>
        Private indAptaReposicaoField As String
        
        Private indConjuntoField As String
        
        Private indDiversaField As String
        
        Private nomeCompletoField As String
        
        Private nomeReduzidoField As String
        
        Private nroIntPecaField As Long
        
        ''' <summary>
        ''' nroIntPeca uses the same value-plus-Specified pairing; leaving the flag False sends the
        ''' piece without its id.
        ''' </summary>
        Private nroIntPecaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indAptaReposicao() As String
            Get
                Return Me.indAptaReposicaoField
            End Get
            Set
                Me.indAptaReposicaoField = value
                Me.RaisePropertyChanged("indAptaReposicao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indConjunto() As String
            Get
                Return Me.indConjuntoField
            End Get
            Set
                Me.indConjuntoField = value
                Me.RaisePropertyChanged("indConjunto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' txtObs, at Order 7, is the last pecaED element written.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(subgrupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoComponenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoPesqED))>  _
    Partial Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' appED is MustInherit, so XmlSerializer never creates one directly; it builds one of the
        ''' subclasses named in the XmlInclude attributes above, writing xsi:type when a member's
        ''' declared type differs from the object's type. Another subclass would need its own
        ''' XmlInclude entry here. appED declares a different XML type namespace from its
        ''' subclasses. Because every element is Unqualified, that affects type names, not element
        ''' names. ctrDthAtu holds a Date, written as xs:dateTime while ctrDthAtuFieldSpecified is
        ''' True. An unset Date is Date.MinValue.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrDthInc follows the same Date-plus-flag pattern as ctrDthAtu.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The IP and org strings have no Specified partners: Nothing omits them, and any other
        ''' value, an empty string included, is written.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc are Long values with flags, the same pattern as the subclasses'
        ''' numeric ids.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrVersao is sent only while ctrVersaoSpecified is True; setting ctrVersao alone has no
        ''' effect on the XML.
        ''' </summary>
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' delete has no Specified flag, so every object sent carries a delete element, false
        ''' unless set.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' propLista is a nested object at Order 10, the last of appED's elements and still ahead
        ''' of every subclass element.
        ''' </summary>
        Private propListaField As propLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' appED's Order numbers run from 0 to 10, and each subclass restarts at 0.
                ' XmlSerializer writes base class elements before derived ones, so a serialized
                ' grupoED starts with ctrDthAtu, runs through propLista, then codCredenciado, and
                ' ends with txtNomeGrupo.
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' Setting the flag to True with ctrDthAtu never assigned sends Date.MinValue as
                ' the timestamp.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrVersao() As Long
            Get
                Return Me.ctrVersaoField
            End Get
            Set
                Me.ctrVersaoField = value
                Me.RaisePropertyChanged("ctrVersao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrVersaoSpecified() As Boolean
            Get
                Return Me.ctrVersaoFieldSpecified
            End Get
            Set
                Me.ctrVersaoFieldSpecified = value
                Me.RaisePropertyChanged("ctrVersaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                ' Like every setter, this one raises PropertyChanged even when delete already
                ' holds the same value.
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' A single event, declared here, serves every subclass. VB gives it a hidden backing field
        ''' named PropertyChangedEvent, which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only appED and its subclasses can raise the event. Each setter in this
        ''' namespace calls it right after storing its field, passing its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means the Nothing check and the call use the same
            ' value. A handler removed on another thread between those two steps therefore cannot
            ' leave the call running on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing happens. That is always the
            ' case while XmlSerializer fills a new object, since no handler can be attached to an
            ' object that does not yet exist.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is Me, which for an inherited property is the subclass instance, such
                ' as a grupoED, not a bare appED. A new PropertyChangedEventArgs is created on
                ' each raise.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
