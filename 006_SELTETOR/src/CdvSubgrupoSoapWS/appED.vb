' Defines the abstract base for the service's data entities: a set of ctr-prefixed control values,
' a delete flag and a propLista object, all read and written by XmlSerializer. Each property
' setter stores its backing field and then raises PropertyChanged with the property's own name.
' Value-type control fields are paired with Specified flags. Each flag decides whether its element
' is written, and the reader sets it when that element arrives. Subclasses raise their own changes
' through the protected RaisePropertyChanged, so one event covers the base and derived members.
Imports System.Xml.Serialization

Namespace CdvSubgrupoSoapWS


''' <summary>
''' The XmlInclude list registers the six listed subclasses, so a serializer built for appED can
''' read and write them, marked by xsi:type. A new subclass missing from this list fails when it is
''' serialized through an appED-typed member. Because the class is MustInherit, only subclasses are
''' ever instantiated.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoComponenteED)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoED)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(subgrupoED))>  _
Public MustInherit Class appED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ctrDthAtuField As Date
    
    ''' <summary>
    ''' Specified flags start as False, so an assigned date, user or version is not sent until its
    ''' flag is also set True. On reading, XmlSerializer sets the flag True only when the element is
    ''' present.
    ''' </summary>
    Private ctrDthAtuFieldSpecified As Boolean
    
    Private ctrDthIncField As Date
    
    Private ctrDthIncFieldSpecified As Boolean
    
    ''' <summary>
    ''' String and reference members need no Specified flag, because a Nothing value simply leaves
    ''' the element out.
    ''' </summary>
    Private ctrNroIpAtuField As String
    
    Private ctrNroIpIncField As String
    
    Private ctrOrgAtuField As String
    
    Private ctrOrgIncField As String
    
    Private ctrUsuAtuField As Long
    
    Private ctrUsuAtuFieldSpecified As Boolean
    
    Private ctrUsuIncField As Long
    
    Private ctrUsuIncFieldSpecified As Boolean
    
    Private ctrVersaoField As Long
    
    Private ctrVersaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' delete has no Specified partner, so it is always written, as false if it was never set.
    ''' </summary>
    Private deleteField As Boolean
    
    Private propListaField As propLista
    
    ''' <summary>
    ''' Order values 0 through 10 fix the element sequence. Once any member carries Order,
    ''' XmlSerializer requires it on every serialized member, so a new element here needs the next
    ''' number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property ctrDthAtu() As Date
        Get
            Return Me.ctrDthAtuField
        End Get
        Set
            ' Setters raise PropertyChanged even when the new value equals the old one, so
            ' handlers can run on repeated identical assignments.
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
            ' Value and flag are independent: assigning ctrDthInc does not set this flag, and
            ' setting the flag does not change the date. A date assigned while the flag stays
            ' False is not written to the XML.
            Me.ctrDthIncFieldSpecified = value
            Me.RaisePropertyChanged("ctrDthIncSpecified")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property ctrOrgAtu() As String
        Get
            Return Me.ctrOrgAtuField
        End Get
        Set
            Me.ctrOrgAtuField = value
            Me.RaisePropertyChanged("ctrOrgAtu")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property ctrOrgInc() As String
        Get
            Return Me.ctrOrgIncField
        End Get
        Set
            Me.ctrOrgIncField = value
            Me.RaisePropertyChanged("ctrOrgInc")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property ctrVersao() As Long
        Get
            Return Me.ctrVersaoField
        End Get
        Set
            Me.ctrVersaoField = value
            Me.RaisePropertyChanged("ctrVersao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ctrVersaoSpecified() As Boolean
        Get
            ' Example: reading XML with no ctrVersao element leaves ctrVersao at 0 and this flag
            ' False. An explicit 0 in the XML also gives 0, but with the flag True.
            Return Me.ctrVersaoFieldSpecified
        End Get
        Set
            Me.ctrVersaoFieldSpecified = value
            Me.RaisePropertyChanged("ctrVersaoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property delete() As Boolean
        Get
            Return Me.deleteField
        End Get
        Set
            Me.deleteField = value
            Me.RaisePropertyChanged("delete")
        End Set
    End Property
    
    ''' <summary>
    ''' The nested propLista raises its own event. Changes to its members do not reach this object's
    ''' handlers; only replacing the reference does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
    Public Property propLista() As propLista
        Get
            Return Me.propListaField
        End Get
        Set
            Me.propListaField = value
            Me.RaisePropertyChanged("propLista")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters also work on unobserved
    ''' objects, including ones being filled by the serializer. The name passed must match the
    ''' public property for bound handlers to refresh the right value.
    ''' </summary>
    Protected Overloads Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
