' Defines the data classes for group, group-component, component and part records, plus two shared
' base classes and an audit-control class, all read and written as XML by XmlSerializer. Each
' property keeps its value in a private field, and its setter stores the value and then calls
' RaisePropertyChanged; every class except controlePropriedadesOrgVer uses the copy of that method
' in baseOrgED, reached through baseOrgCdvED. Element order is fixed by the Order settings, and
' Long or Date values are written only when their paired Specified flag is True. XmlInclude lists
' let a property typed as a base class hold a derived instance. Objects nest, so one instance
' serializes as a single XML tree: a group holds component links, a link holds a component, and a
' component holds a part and child components.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvGrupoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoPesqED))>  _
    Partial Public Class grupoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Holds the codCredenciado text; when it is Nothing, XmlSerializer leaves the element out,
        ''' because this element is not marked nullable.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Backing array for listaComponentes. The XmlElement mapping writes each item as its own
        ''' repeated listaComponentes element with no wrapper element, and a Nothing item becomes an
        ''' empty element marked xsi:nil because IsNullable is True.
        ''' </summary>
        Private listaComponentesField() As grupoComponenteED
        
        ''' <summary>
        ''' Uses the same repeated-element mapping as listaComponentesField, here for the
        ''' listaSubgrupo items.
        ''' </summary>
        Private listaSubgrupoField() As subgrupoED
        
        ''' <summary>
        ''' A Long cannot be Nothing, so whether the number is absent is carried by the flag below,
        ''' not by the value; 0 is both the default and a value that can really be sent.
        ''' </summary>
        Private nroIntGrupoField As Long
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with nroIntGrupo by the XxxSpecified naming pattern. When
        ''' False, the nroIntGrupo element is not written; when reading, the serializer sets it True
        ''' only if the element was present.
        ''' </summary>
        Private nroIntGrupoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written only when nroSequencialGrupoFieldSpecified is True, through the same pairing as
        ''' nroIntGrupoField.
        ''' </summary>
        Private nroSequencialGrupoField As Long
        
        ''' <summary>
        ''' Renaming the nroSequencialGrupoSpecified property would break the pairing, and the
        ''' number would then always be written.
        ''' </summary>
        Private nroSequencialGrupoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text, sent as is; nothing in this class checks its contents.
        ''' </summary>
        Private tpSituacaoField As String
        
        Private txtNomeGrupoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                ' Order 0 puts codCredenciado first among grupoED's own elements. Every serialized
                ' member of the class carries an Order, which XmlSerializer requires once any
                ' member uses one, so a newly added property needs an Order too.
                Return Me.codCredenciadoField
            End Get
            Set
                ' Any string is accepted, including Nothing and the empty string.
                Me.codCredenciadoField = value
                ' Raised on every assignment, even when the new value equals the old one.
                ' Listeners that match on the name rely on this string being spelled exactly like
                ' the property.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaComponentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property listaComponentes() As grupoComponenteED()
            Get
                ' Returns the stored array itself, so changing an item through it alters this
                ' group without raising PropertyChanged.
                Return Me.listaComponentesField
            End Get
            Set
                Me.listaComponentesField = value
                ' Only replacing the whole array raises the notification; edits to the items
                ' inside it do not.
                Me.RaisePropertyChanged("listaComponentes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaSubgrupo", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property listaSubgrupo() As subgrupoED()
            Get
                ' Items of the returned array may be Nothing where the XML carried a nil
                ' listaSubgrupo element.
                Return Me.listaSubgrupoField
            End Get
            Set
                Me.listaSubgrupoField = value
                Me.RaisePropertyChanged("listaSubgrupo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntGrupo() As Long
            Get
                ' Returns 0 both when the XML carried 0 and when the element was missing; check
                ' nroIntGrupoSpecified to tell the two apart.
                Return Me.nroIntGrupoField
            End Get
            Set
                ' Setting the number does not set nroIntGrupoSpecified. For example, assigning 42
                ' while the flag stays False sends no nroIntGrupo element at all, so callers must
                ' set both.
                Me.nroIntGrupoField = value
                ' While XmlSerializer fills a freshly created object it calls these setters, but
                ' that object has no subscribers yet, so those notifications reach no one.
                Me.RaisePropertyChanged("nroIntGrupo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; it only decides whether
                ' nroIntGrupo is written.
                Return Me.nroIntGrupoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFieldSpecified = value
                ' A change to the flag raises its own notification under the name
                ' nroIntGrupoSpecified, separate from the notification for the value.
                Me.RaisePropertyChanged("nroIntGrupoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroSequencialGrupo() As Long
            Get
                ' As with nroIntGrupo, a 0 here may only mean the element was missing from the
                ' XML.
                Return Me.nroSequencialGrupoField
            End Get
            Set
                ' Reaches the XML only when nroSequencialGrupoSpecified is also set to True.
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
                ' Setting this to True while the value is still 0 sends an explicit 0 element,
                ' rather than leaving the element out.
                Me.nroSequencialGrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialGrupoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                ' The text is stored and returned unchanged; no set of allowed values is enforced
                ' here.
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property txtNomeGrupo() As String
            Get
                ' Order 6 makes txtNomeGrupo the last element grupoED writes, after tpSituacao.
                Return Me.txtNomeGrupoField
            End Get
            Set
                Me.txtNomeGrupoField = value
                Me.RaisePropertyChanged("txtNomeGrupo")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class grupoComponenteED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' The linked component is written as a nested element together with its whole subtree: its
        ''' part, its nested component and its child lists.
        ''' </summary>
        Private componenteEDField As componenteED
        
        ''' <summary>
        ''' Back-reference to a group. XmlSerializer writes objects as nested trees and does not
        ''' track references, so this must not point to a group whose listaComponentes contains this
        ''' same link, or writing fails with a circular-reference error.
        ''' </summary>
        Private grupoEDField As grupoED
        
        ''' <summary>
        ''' Identifier number for the link; it is sent only when nroIntGrupoComponenteFieldSpecified
        ''' is True.
        ''' </summary>
        Private nroIntGrupoComponenteField As Long
        
        ''' <summary>
        ''' Follows the same XxxSpecified pairing rule as the flags in grupoED.
        ''' </summary>
        Private nroIntGrupoComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text, stored and sent unchanged.
        ''' </summary>
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED() As componenteED
            Get
                ' The same componenteED instance may be shared by several links in memory, but
                ' each link writes its own full copy, and reading back yields separate instances.
                Return Me.componenteEDField
            End Get
            Set
                Me.componenteEDField = value
                Me.RaisePropertyChanged("componenteED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property grupoED() As grupoED
            Get
                ' grupoED lists grupoPesqED in its XmlInclude, so this property may hold a
                ' grupoPesqED; the serializer then adds an xsi:type attribute naming the derived
                ' type.
                Return Me.grupoEDField
            End Get
            Set
                Me.grupoEDField = value
                Me.RaisePropertyChanged("grupoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntGrupoComponente() As Long
            Get
                ' Returns 0 whenever the element was absent from the XML.
                Return Me.nroIntGrupoComponenteField
            End Get
            Set
                ' Leaves nroIntGrupoComponenteSpecified untouched; set that flag too, or this
                ' number is not sent.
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
                ' The notification names the flag property, not the number it controls.
                Me.nroIntGrupoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Raised even if the same text is assigned again.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class componenteED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' A nested component of this same type, so components can nest to any depth; the chain
        ''' must end with Nothing, since a component that reaches itself again cannot be written.
        ''' </summary>
        Private componenteED1Field As componenteED
        
        ''' <summary>
        ''' The five ind… fields are free strings; this class neither checks nor interprets their
        ''' contents.
        ''' </summary>
        Private indComponentePrincipalField As String
        
        Private indDesmonteObrigatorioField As String
        
        Private indDiscriminaComponenteField As String
        
        Private indExcludenteField As String
        
        Private indMonitoriaField As String
        
        ''' <summary>
        ''' Array of full component trees, written as repeated listaComponenteExcludentes elements;
        ''' a Nothing item is written as a nil element.
        ''' </summary>
        Private listaComponenteExcludentesField() As componenteED
        
        ''' <summary>
        ''' Child components, each of which can carry its own listaFilhos. A component must not
        ''' appear among its own descendants, or serialization recurses back into it.
        ''' </summary>
        Private listaFilhosField() As componenteED
        
        ''' <summary>
        ''' Array of nullable numbers. With IsNullable, a Nothing entry is written as a nil element
        ''' and read back as Nothing, so positions are kept; for example, {5, Nothing, 9} travels as
        ''' three listaIdExcludente elements, the middle one nil.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Stored and sent without length or content checks.
        ''' </summary>
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Sent only when nroAgrupadorComponenteFieldSpecified is True; 0 is the unset default.
        ''' </summary>
        Private nroAgrupadorComponenteField As Long
        
        ''' <summary>
        ''' Serializer pairing flag for nroAgrupadorComponente, following the XxxSpecified rule.
        ''' </summary>
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only when nroIntComponenteFieldSpecified is True.
        ''' </summary>
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only when nroOrdenacaoComponenteFieldSpecified is True; nothing in this class sorts
        ''' by it.
        ''' </summary>
        Private nroOrdenacaoComponenteField As Long
        
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested part record; Nothing leaves the pecaED element out.
        ''' </summary>
        Private pecaEDField As pecaED
        
        ''' <summary>
        ''' Sent only when qtdMaxPermitidaFieldSpecified is True. Nothing in this class compares any
        ''' list length against it.
        ''' </summary>
        Private qtdMaxPermitidaField As Long
        
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as a nested tipoVeiculoED element; Nothing omits it.
        ''' </summary>
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("componenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED1() As componenteED
            Get
                ' The property is componenteED1, but its XmlElement name maps it to an element
                ' called componenteED, so the XML uses the class name.
                Return Me.componenteED1Field
            End Get
            Set
                Me.componenteED1Field = value
                ' The notification uses the property name componenteED1, not the XML element name
                ' componenteED.
                Me.RaisePropertyChanged("componenteED1")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaComponenteExcludentes() As componenteED()
            Get
                ' Returns the stored array itself; in-place edits bypass the notification.
                Return Me.listaComponenteExcludentesField
            End Get
            Set
                Me.listaComponenteExcludentesField = value
                Me.RaisePropertyChanged("listaComponenteExcludentes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property listaFilhos() As componenteED()
            Get
                ' May be Nothing when no listaFilhos elements were read or none were assigned.
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaIdExcludente() As System.Nullable(Of Long)()
            Get
                ' Entries may be Nothing; test HasValue before reading Value.
                Return Me.listaIdExcludenteField
            End Get
            Set
                ' Replacing the array raises the notification; changing one entry inside it does
                ' not.
                Me.listaIdExcludenteField = value
                Me.RaisePropertyChanged("listaIdExcludente")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                ' Returns 0 when the element was absent; check nroAgrupadorComponenteSpecified.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                ' Set nroIntComponenteSpecified to True as well, or this number is not written.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
                ' Leaves nroOrdenacaoComponenteSpecified unchanged.
                Me.nroOrdenacaoComponenteField = value
                Me.RaisePropertyChanged("nroOrdenacaoComponente")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                ' Any Long is accepted, including negatives; no range is enforced here.
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                Me.qtdMaxPermitidaField = value
                Me.RaisePropertyChanged("qtdMaxPermitida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxPermitidaSpecified() As Boolean
            Get
                ' True after reading only when the qtdMaxPermitida element was present.
                Return Me.qtdMaxPermitidaFieldSpecified
            End Get
            Set
                Me.qtdMaxPermitidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class pecaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Free string, stored and sent as is.
        ''' </summary>
        Private indDiversaField As String
        
        Private nomeCompletoField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Sent only when nroIntPecaFieldSpecified is True.
        ''' </summary>
        Private nroIntPecaField As Long
        
        ''' <summary>
        ''' Serializer pairing flag for nroIntPeca, following the XxxSpecified rule.
        ''' </summary>
        Private nroIntPecaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPeca() As Long
            Get
                ' Returns 0 when the element was absent; check nroIntPecaSpecified.
                Return Me.nroIntPecaField
            End Get
            Set
                ' Does not set nroIntPecaSpecified; set it to True to send the number.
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' Raised on every assignment, equal value or not.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoComponenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoPesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(subgrupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoComponenteReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaED))>  _
    Partial Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoComponenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoPesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(subgrupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoComponenteReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaED))>  _
    Partial Public Class baseOrgED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each derived record carries this number. XmlSerializer writes base-class elements before
        ''' derived ones, so it comes first in a grupoED, componenteED or pecaED element, and only
        ''' when ctrDthAtuFieldSpecified is True.
        ''' </summary>
        Private ctrDthAtuField As Long
        
        ''' <summary>
        ''' Serializer pairing flag for ctrDthAtu, following the XxxSpecified rule.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object with its own PropertyChanged event; changes made inside it do not raise
        ''' this object's event.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrgVer
        
        ''' <summary>
        ''' Written as a nested sessionED element; Nothing omits it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Long
            Get
                ' Returns 0 when the element was absent; check ctrDthAtuSpecified.
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Set ctrDthAtuSpecified to True as well, or the number is not written.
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
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrgVer
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Only assigning a different object raises the notification; property changes
                ' inside controlePropriedades reach only that object's own listeners.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that setters in every derived class can call it; the notification sender is
        ''' always the concrete object, so a listener on a grupoED also hears about inherited
        ''' properties such as ctrDthAtu.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so a handler removed on another thread
            ' between the check and the call cannot leave Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, nothing happens; this is the normal case while the serializer
            ' fills a new object.
            If (Not (propertyChanged) Is Nothing) Then
                ' Each call creates new event arguments carrying only the property name, not the
                ' old or new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Partial Public Class controlePropriedadesOrgVer
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date cannot be Nothing, so the default Date value is sent only if
        ''' ctrDthIncFieldSpecified is True.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ctrNroIp and ctrOrg strings are stored and sent without format checks.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Sent only when ctrUsuAtuFieldSpecified is True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only when ctrUsuIncFieldSpecified is True.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthInc() As Date
            Get
                ' Returns the default Date when the element was absent; check ctrDthIncSpecified.
                Return Me.ctrDthIncField
            End Get
            Set
                ' Does not set ctrDthIncSpecified; set it to True to send the date.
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                ' Raised even if the same number is assigned again.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                ' Leaves ctrUsuIncSpecified unchanged.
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
        
        ''' <summary>
        ''' Declared here again because this class does not inherit from baseOrgED, so it needs its
        ''' own event and raiser.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Works the same way as baseOrgED.RaisePropertyChanged; a change to one copy is not picked
        ''' up by the other.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a local copy of the handler so that it cannot turn to Nothing between the
            ' check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this control object, not the record that holds it in
                ' controlePropriedades.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
