' Defines six data classes that the XmlSerializer maps to and from elements in the namespace given
' by each XmlType attribute, each carrying some description or code fields plus a msg text. Every
' property setter first stores the value in its private backing field, then calls that class's own
' RaisePropertyChanged, so a bound listener hears of each assignment. Number and date elements are
' paired with an XmlIgnore'd companion flag ending in Specified, which the serializer checks
' before writing the element and sets when reading it; string elements have no such flag. The
' classes share no state and none calls another.
Option Strict On
Option Explicit On


Namespace VeiVeiculoSoapWS
    
    ''' <summary>
    ''' The Order values 0 to 2 fix the element sequence to descProcessoDMI, msg, nroProcessoDMI for
    ''' both writing and reading. Once any member carries Order, the XmlSerializer requires it on
    ''' every serialized member, so a new property needs its own Order too. DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class processoDMI
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until set or deserialized; a Nothing string is left out of the output rather
        ''' than written as an empty element, so all three strings here may be absent.
        ''' </summary>
        Private descProcessoDMIField As String
        
        Private msgField As String
        
        Private nroProcessoDMIField As String
        
        ''' <summary>
        ''' Unqualified form writes this child element without the type's namespace, so only the
        ''' enclosing type is namespace-qualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descProcessoDMI() As String
            Get
                Return Me.descProcessoDMIField
            End Get
            Set
                ' Assign before notifying, so a handler that reads descProcessoDMI back sees the
                ' new value; there is no equality check, so the event fires on every set, even
                ' with the same value.
                Me.descProcessoDMIField = value
                Me.RaisePropertyChanged("descProcessoDMI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroProcessoDMI() As String
            Get
                Return Me.nroProcessoDMIField
            End Get
            Set
                Me.nroProcessoDMIField = value
                Me.RaisePropertyChanged("nroProcessoDMI")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own members through the same
        ''' path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local means the Nothing test and the call see the same
            ' delegate, even if a handler is removed on another thread in between; with no
            ' subscribers the method does nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same pattern as processoDMI but with only two string elements, descLeilao at Order 0 then
    ''' msg at Order 1; both are reference typed, so neither needs a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class leilao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private descLeilaoField As String
        
        Private msgField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descLeilao() As String
            Get
                Return Me.descLeilaoField
            End Get
            Set
                Me.descLeilaoField = value
                ' The literal passed here must match the property name exactly, since listeners
                ' compare against it; a rename must update both.
                Me.RaisePropertyChanged("descLeilao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same guarded-copy raise as in processoDMI; each class keeps its own event and helper
            ' because they share no base class beyond Object.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike processoDMI, the process number here is a Long, so it travels with a Specified flag
    ''' while descProcesso and msg do not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class deposito
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private descProcessoField As String
        
        Private msgField As String
        
        ''' <summary>
        ''' Defaults to 0, which could also be a real value, so only nroProcessoFieldSpecified tells
        ''' whether the element was present.
        ''' </summary>
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descProcesso() As String
            Get
                Return Me.descProcessoField
            End Get
            Set
                Me.descProcessoField = value
                Me.RaisePropertyChanged("descProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting nroProcesso = 42 alone leaves nroProcessoSpecified False, so the
        ''' serializer omits the element; the caller must also set nroProcessoSpecified = True for
        ''' 42 to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroProcesso() As Long
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer links it to nroProcesso
        ''' by the Specified name suffix, reads it before writing and sets it True when the element
        ''' is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoSpecified() As Boolean
            Get
                Return Me.nroProcessoFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own change event but leaves nroProcesso alone, and
                ' setting nroProcesso leaves the flag alone; the caller keeps the two in step.
                Me.nroProcessoFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds three value-typed elements, each with its own Specified flag, followed by msg at Order
    ''' 3, so the sequence is dtLicenciamento, dtVencLicenciamento, exercLicenciamento, msg.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class licenciamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue; test dtLicenciamentoSpecified instead of comparing
        ''' against that value to learn whether a date came in.
        ''' </summary>
        Private dtLicenciamentoField As Date
        
        Private dtLicenciamentoFieldSpecified As Boolean
        
        Private dtVencLicenciamentoField As Date
        
        Private dtVencLicenciamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short holds -32768 to 32767; a larger number in the incoming XML makes deserialization
        ''' fail instead of being truncated.
        ''' </summary>
        Private exercLicenciamentoField As Short
        
        Private exercLicenciamentoFieldSpecified As Boolean
        
        Private msgField As String
        
        ''' <summary>
        ''' With no DataType setting, a Date is written and read as an xs:dateTime value, so the
        ''' time part goes along with the day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dtLicenciamento() As Date
            Get
                Return Me.dtLicenciamentoField
            End Get
            Set
                Me.dtLicenciamentoField = value
                Me.RaisePropertyChanged("dtLicenciamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("dtLicenciamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dtVencLicenciamento() As Date
            Get
                Return Me.dtVencLicenciamentoField
            End Get
            Set
                Me.dtVencLicenciamentoField = value
                Me.RaisePropertyChanged("dtVencLicenciamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtVencLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtVencLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtVencLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("dtVencLicenciamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a reply with no exercLicenciamento element leaves this at 0 and
        ''' exercLicenciamentoSpecified False, so a 0 read here is a real value only when the flag
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property exercLicenciamento() As Short
            Get
                Return Me.exercLicenciamentoField
            End Get
            Set
                Me.exercLicenciamentoField = value
                Me.RaisePropertyChanged("exercLicenciamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exercLicenciamentoSpecified() As Boolean
            Get
                Return Me.exercLicenciamentoFieldSpecified
            End Get
            Set
                Me.exercLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("exercLicenciamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' msg comes last in this type, at Order 3, after the three value elements, unlike the
        ''' types above where it sits at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a signed byte indicator with its Specified flag, placed between the descFurto and msg
    ''' strings in element order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class furto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private descFurtoField As String
        
        ''' <summary>
        ''' SByte is mapped to xs:byte and holds -128 to 127; a value outside that range in the XML
        ''' makes deserialization fail.
        ''' </summary>
        Private indFurtoField As SByte
        
        Private indFurtoFieldSpecified As Boolean
        
        Private msgField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descFurto() As String
            Get
                Return Me.descFurtoField
            End Get
            Set
                Me.descFurtoField = value
                Me.RaisePropertyChanged("descFurto")
            End Set
        End Property
        
        ''' <summary>
        ''' An unset indicator reads 0 with indFurtoSpecified False, so check the flag before
        ''' treating 0 as a value sent by the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indFurto() As SByte
            Get
                Return Me.indFurtoField
            End Get
            Set
                Me.indFurtoField = value
                Me.RaisePropertyChanged("indFurto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indFurtoSpecified() As Boolean
            Get
                Return Me.indFurtoFieldSpecified
            End Get
            Set
                ' Assigning False here drops indFurto from the next serialization even if indFurto
                ' holds a nonzero value.
                Me.indFurtoFieldSpecified = value
                Me.RaisePropertyChanged("indFurtoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Puts the code first, at Order 0 with its Specified flag, then descIrregularidade and msg, so
    ''' a numeric code and its text arrive as separate elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class irregularidade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short code defaulting to 0; an absent element and a code of 0 are told apart only by
        ''' codIrregularidadeFieldSpecified.
        ''' </summary>
        Private codIrregularidadeField As Short
        
        Private codIrregularidadeFieldSpecified As Boolean
        
        Private descIrregularidadeField As String
        
        Private msgField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIrregularidade() As Short
            Get
                Return Me.codIrregularidadeField
            End Get
            Set
                ' As in the other setters, the field is written before the event, so a handler
                ' reading codIrregularidade sees the new code, but codIrregularidadeSpecified is
                ' not changed here.
                Me.codIrregularidadeField = value
                Me.RaisePropertyChanged("codIrregularidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIrregularidadeSpecified() As Boolean
            Get
                Return Me.codIrregularidadeFieldSpecified
            End Get
            Set
                Me.codIrregularidadeFieldSpecified = value
                Me.RaisePropertyChanged("codIrregularidadeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descIrregularidade() As String
            Get
                Return Me.descIrregularidadeField
            End Get
            Set
                Me.descIrregularidadeField = value
                Me.RaisePropertyChanged("descIrregularidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in subscription order, before
                ' the setter returns; an exception in a handler propagates out of the property
                ' assignment.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
