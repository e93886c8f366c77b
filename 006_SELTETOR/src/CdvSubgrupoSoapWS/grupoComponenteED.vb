Imports System.Xml.Serialization

Namespace CdvSubgrupoSoapWS


''' <summary>
''' Links one group to one component. Do not point grupoED at a group whose listaComponentes holds
''' this record: XmlSerializer throws InvalidOperationException on a circular reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
Public Class grupoComponenteED
    Inherits appED
    
    ''' <summary>
    ''' Holds the full componenteED, which is serialized with all its nested children, lists and
    ''' part, not just an id.
    ''' </summary>
    Private componenteEDField As componenteED
    
    ''' <summary>
    ''' Nothing omits the grupoED element; otherwise the referenced group is serialized in full
    ''' inside this record.
    ''' </summary>
    Private grupoEDField As grupoED
    
    Private nroIntGrupoComponenteField As Long
    
    ''' <summary>
    ''' False on a new instance, which keeps nroIntGrupoComponente out of the XML until it is set.
    ''' </summary>
    Private nroIntGrupoComponenteFieldSpecified As Boolean
    
    Private tpSituacaoField As String
    
    ''' <summary>
    ''' Order 0 through 3 set the child sequence as component, group, id and then situation;
    ''' Unqualified form writes these child names without a namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property componenteED() As componenteED
        Get
            Return Me.componenteEDField
        End Get
        Set
            ' Assignment stores the reference, not a copy, and the change notification runs even
            ' when the same object is assigned again.
            Me.componenteEDField = value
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
    ''' Written only while nroIntGrupoComponenteSpecified is True, so set both. A value of 0 with
    ''' the flag False is never sent.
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
    ''' XmlIgnore keeps the flag out of the XML; the serializer pairs it with nroIntGrupoComponente
    ''' only through its name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntGrupoComponenteSpecified() As Boolean
        Get
            Return Me.nroIntGrupoComponenteFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this True on reading only when the nroIntGrupoComponente element
            ' was present.
            Me.nroIntGrupoComponenteFieldSpecified = value
            Me.RaisePropertyChanged("nroIntGrupoComponenteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string stored unchecked; Nothing leaves the element out.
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
End Namespace
