' Defines XmlSerializer data types for a SOAP logging service. A log record type adds its own
' fields to an abstract base, and that base holds control fields shared by every derived record,
' such as inclusion and update timestamps, IP, origin, user, version, a delete flag and a property
' list. Each property keeps its value in a private backing field, and every setter raises
' PropertyChanged through the base class's single helper, so data binding sees every assignment,
' including ones that do not change the value. Optional value-type elements are paired with a
' Specified flag that decides whether the element is written.
Option Strict On
Option Explicit On


Namespace CdvLogSoapWS
    
    ''' <summary>
    ''' Serialized in its own XML namespace, which differs from the base type's namespace.
    ''' XmlSerializer writes the inherited appED elements first and this class's elements (Order 0
    ''' to 5) after them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class logED
        Inherits appED
        
        Private nomeEmpresaField As String
        
        Private nomeMetodoField As String
        
        Private nroCnpjField As String
        
        ''' <summary>
        ''' Because a Long cannot be Nothing, the serializer cannot use the value itself to decide
        ''' whether the element is present.
        ''' </summary>
        Private nroIntLogField As Long
        
        ''' <summary>
        ''' This flag follows the XmlSerializer "Specified" convention. nroIntLog is written only
        ''' when the flag is True, and reading a message that contains the element sets it to True.
        ''' For example, setting nroIntLog to 42 while leaving the flag False sends no nroIntLog
        ''' element at all.
        ''' </summary>
        Private nroIntLogFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields need no Specified flag, because a Nothing value simply causes the element
        ''' to be omitted.
        ''' </summary>
        Private pacoteXMLField As String
        
        Private signatarioField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeEmpresa() As String
            Get
                Return Me.nomeEmpresaField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read the
                ' property back see the new value.
                Me.nomeEmpresaField = value
                Me.RaisePropertyChanged("nomeEmpresa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeMetodo() As String
            Get
                Return Me.nomeMetodoField
            End Get
            Set
                Me.nomeMetodoField = value
                Me.RaisePropertyChanged("nomeMetodo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroCnpj() As String
            Get
                Return Me.nroCnpjField
            End Get
            Set
                Me.nroCnpjField = value
                Me.RaisePropertyChanged("nroCnpj")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntLog() As Long
            Get
                Return Me.nroIntLogField
            End Get
            Set
                Me.nroIntLogField = value
                Me.RaisePropertyChanged("nroIntLog")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLogSpecified() As Boolean
            Get
                Return Me.nroIntLogFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification too, although the flag itself is
                ' never written to the XML.
                Me.nroIntLogFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLogSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property pacoteXML() As String
            Get
                Return Me.pacoteXMLField
            End Get
            Set
                Me.pacoteXMLField = value
                Me.RaisePropertyChanged("pacoteXML")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property signatario() As String
            Get
                Return Me.signatarioField
            End Get
            Set
                Me.signatarioField = value
                Me.RaisePropertyChanged("signatario")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(logED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public MustInherit Class appED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the control members shared by every appED subclass. appED is
        ''' MustInherit, and its XmlInclude of logED lets the serializer accept a logED wherever
        ''' appED is declared, marking it with xsi:type.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Each Date and Long control field below has a matching Specified flag. If the flag is
        ''' left False, the element is dropped no matter what value the field holds, so the default
        ''' date or zero is never sent unintentionally.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrVersao follows the same rule: a version number is sent only after ctrVersaoSpecified
        ''' is set to True.
        ''' </summary>
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' delete has no Specified flag, so it is always written, as false when never assigned.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' A reference type, so it is omitted from the XML while it is Nothing.
        ''' </summary>
        Private propListaField As propLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' Every property notifies under its own name, which is the name listeners compare
                ' against, so renaming a property without updating this string breaks their
                ' matching.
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrVersao() As Long
            Get
                ' Reading a message sets the value and then ctrVersaoSpecified, and each of these
                ' raises its own notification.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                ' A plain Boolean with no Specified companion, so False is a value that is
                ' actually transmitted, not an absent element.
                Me.deleteField = value
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' VB creates the hidden PropertyChangedEvent delegate field for this event, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses such as logED can raise notifications through this one shared
        ''' routine.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot cause a call through Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing is raised, so setters cost
            ' only the assignment.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
