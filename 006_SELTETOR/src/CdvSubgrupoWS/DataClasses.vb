Option Strict Off
Option Explicit On

Namespace CdvSubgrupoWS
    ''' <summary>
    ''' XmlSerializer type that links a componenteED to a grupoED, with elements written in Order 0
    ''' to 3 inside the type's XML namespace. RaisePropertyChanged is not declared here, so every
    ''' setter relies on getting it through baseOrgCdvED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class grupoComponenteED
        Inherits baseOrgCdvED
        Private componenteEDField As componenteED
        Private grupoEDField As grupoED
        ''' <summary>
        ''' A Long cannot be absent, so XmlSerializer pairs it with the matching Specified flag
        ''' below. The element is written only when that flag is True, and on reading the flag is
        ''' set True when the element is present.
        ''' </summary>
        Private nroIntGrupoComponenteField As Long
        Private nroIntGrupoComponenteFieldSpecified As Boolean
        Private tpSituacaoField As String
        ''' <summary>
        ''' Order fixes the element sequence. XmlSerializer requires Order on every serialized
        ''' member once any member has it, so a new property needs the next free Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED() As componenteED
            Get
                Return Me.componenteEDField
            End Get
            Set
                Me.componenteEDField = value
                ' Each setter stores the value first and then passes the property's name as a
                ' string. That string must be changed along with the property when renaming,
                ' because nothing ties the two together.
                Me.RaisePropertyChanged("componenteED")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property grupoED() As grupoED
            Get
                Return Me.grupoEDField
            End Get
            Set
                Me.grupoEDField = value
                Me.RaisePropertyChanged("grupoED")
            End Set
        End Property
        ''' <summary>
        ''' Example: setting nroIntGrupoComponente to 42 while nroIntGrupoComponenteSpecified stays
        ''' False sends no element, and the receiver reads 0. Callers set both, as the request
        ''' builders in the cell code do with codTipoVeiculoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntGrupoComponente() As Long
            Get
                Return Me.nroIntGrupoComponenteField
            End Get
            Set
                Me.nroIntGrupoComponenteField = value
                Me.RaisePropertyChanged("nroIntGrupoComponente")
            End Set
        End Property
        ''' <summary>
        ''' XmlIgnore stops the flag from being written as an element of its own. XmlSerializer
        ''' still finds it through the name pattern of the member plus Specified.
        ''' </summary>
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
        ''' <summary>
        ''' String members need no Specified flag, because a Nothing value is simply left out of the
        ''' XML.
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
    ''' Group record with its components and subgroups nested as arrays. subgrupoED and
    ''' grupoComponenteED both refer back to grupoED. If a child in these arrays points back to the
    ''' group that contains it, XmlSerializer rejects the graph as a circular reference, so only
    ''' tree-shaped graphs can be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class grupoED
        Inherits baseOrgCdvED
        Private codCredenciadoField As String
        ''' <summary>
        ''' The array fields hold whatever array reference is assigned. Only replacing the whole
        ''' array runs the setter, so changing an element in place raises no notification.
        ''' </summary>
        Private listaComponentesField() As grupoComponenteED
        Private listaSubgrupoField() As subgrupoED
        Private nroIntGrupoField As Long
        Private nroIntGrupoFieldSpecified As Boolean
        Private nroSequencialGrupoField As Long
        Private nroSequencialGrupoFieldSpecified As Boolean
        Private tpSituacaoField As String
        Private txtNomeGrupoField As String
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
        ''' With XmlElement on an array and no XmlArray attribute, items are written as repeated
        ''' listaComponentes elements directly inside the group, with no wrapper element. IsNullable
        ''' makes a Nothing entry appear as an xsi:nil element instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaComponentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property listaComponentes() As grupoComponenteED()
            Get
                Return Me.listaComponentesField
            End Get
            Set
                Me.listaComponentesField = value
                Me.RaisePropertyChanged("listaComponentes")
            End Set
        End Property
        ''' <summary>
        ''' Same flat layout for subgroups: each item becomes a listaSubgrupo element placed after
        ''' all the component elements, as Order 2 follows Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaSubgrupo", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property listaSubgrupo() As subgrupoED()
            Get
                Return Me.listaSubgrupoField
            End Get
            Set
                Me.listaSubgrupoField = value
                Me.RaisePropertyChanged("listaSubgrupo")
            End Set
        End Property
        ''' <summary>
        ''' nroIntGrupo and nroSequencialGrupo each have their own flag. Setting one flag has no
        ''' effect on the other, so each Long must be flagged separately to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntGrupo() As Long
            Get
                Return Me.nroIntGrupoField
            End Get
            Set
                Me.nroIntGrupoField = value
                Me.RaisePropertyChanged("nroIntGrupo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoSpecified")
            End Set
        End Property
        ''' <summary>
        ''' Example: a group with nroIntGrupo 7 sent with only nroIntGrupoSpecified True carries
        ''' element 3 but not element 4. The receiver then sees nroSequencialGrupo as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroSequencialGrupo() As Long
            Get
                Return Me.nroSequencialGrupoField
            End Get
            Set
                Me.nroSequencialGrupoField = value
                Me.RaisePropertyChanged("nroSequencialGrupo")
            End Set
        End Property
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Order 6 is the last element of grupoED. Members added after it must use 7 or above to
        ''' keep the sequence unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property txtNomeGrupo() As String
            Get
                Return Me.txtNomeGrupoField
            End Get
            Set
                Me.txtNomeGrupoField = value
                Me.RaisePropertyChanged("txtNomeGrupo")
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Subgroup record with an optional reference to its grupoED, written as a nested element at
    ''' Order 1. Its two Long members follow the same Specified rule as in grupoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class subgrupoED
        Inherits baseOrgCdvED
        Private codCredenciadoField As String
        ''' <summary>
        ''' This is a single nested element. If that group's listaSubgrupo contains this same
        ''' subgroup, serialization fails as described for grupoED.
        ''' </summary>
        Private grupoEDField As grupoED
        Private nroIntSubgrupoField As Long
        Private nroIntSubgrupoFieldSpecified As Boolean
        Private nroSequencialSubgrupoField As Long
        Private nroSequencialSubgrupoFieldSpecified As Boolean
        Private tpSituacaoField As String
        Private txtNomeSubgrupoField As String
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property grupoED() As grupoED
            Get
                Return Me.grupoEDField
            End Get
            Set
                Me.grupoEDField = value
                Me.RaisePropertyChanged("grupoED")
            End Set
        End Property
        ''' <summary>
        ''' nroIntSubgrupo is written only when nroIntSubgrupoSpecified is True. Leaving the flag
        ''' False while setting the number sends no element, and the receiver reads 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntSubgrupo() As Long
            Get
                Return Me.nroIntSubgrupoField
            End Get
            Set
                Me.nroIntSubgrupoField = value
                Me.RaisePropertyChanged("nroIntSubgrupo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubgrupoSpecified() As Boolean
            Get
                Return Me.nroIntSubgrupoFieldSpecified
            End Get
            Set
                Me.nroIntSubgrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubgrupoSpecified")
            End Set
        End Property
        ''' <summary>
        ''' The sequence number has its own Specified flag, independent of the one for
        ''' nroIntSubgrupo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroSequencialSubgrupo() As Long
            Get
                Return Me.nroSequencialSubgrupoField
            End Get
            Set
                Me.nroSequencialSubgrupoField = value
                Me.RaisePropertyChanged("nroSequencialSubgrupo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialSubgrupoSpecified() As Boolean
            Get
                Return Me.nroSequencialSubgrupoFieldSpecified
            End Get
            Set
                Me.nroSequencialSubgrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialSubgrupoSpecified")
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
        ''' <summary>
        ''' Order 5 closes the subgroup's element sequence, and codCredenciado at Order 0 opens it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtNomeSubgrupo() As String
            Get
                Return Me.txtNomeSubgrupoField
            End Get
            Set
                Me.txtNomeSubgrupoField = value
                Me.RaisePropertyChanged("txtNomeSubgrupo")
            End Set
        End Property
    End Class
End Namespace
