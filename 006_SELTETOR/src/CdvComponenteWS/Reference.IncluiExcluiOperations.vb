' Defines the XML message types for a group of service operations that add, remove and list
' component records. Each request class wraps a single componenteED in an element named arg0. Each
' response class wraps its result in an element named return, except the two removal responses,
' which carry no payload. XmlSerializer reads and writes these objects through their public
' properties in the declared element order, so property names and XmlElement settings fix the wire
' format. Every property setter also raises PropertyChanged, so bound callers see values as they
' are assigned. Option Strict and Option Explicit require explicit narrowing conversions and
' declared variables.
Option Strict On
Option Explicit On


Namespace CdvComponenteWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class excluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' excluiResponse has no properties, so it serializes to an empty element; the event is
        ''' declared only to meet the INotifyPropertyChanged contract that every message type here
        ''' follows.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a derived type can raise the notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A VB RaiseEvent does nothing when no handler is attached, so no null check on the
            ' event is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It starts as Nothing, and a Nothing value is left out of the XML
        ''' because the element is not marked nullable.
        ''' </summary>
        Private arg0Field As componenteED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Unqualified form writes arg0 without the type's namespace prefix, and Order 0 makes it
        ''' the first child. Once Order is used on one member, XmlSerializer requires it on every
        ''' element member, so any property added here needs its own Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is stored before the event fires, so a handler that reads arg0 already
                ' gets the new value.
                Me.arg0Field = value
                ' There is no equality check, so the event fires on every assignment, including
                ' one that reassigns the same reference. The string must equal the property name
                ' exactly, or bindings keyed on arg0 will not refresh.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Each message class declares its own copy of this helper, because the classes share no
        ''' base type other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like excluiResponse, the list-removal reply has no fields, so a caller gets only the
        ''' empty response element back.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class listaDemaisComponentesOrdem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Uses the same componenteED argument type as inclui and exclui, so one populated object
        ''' can be passed to any of these operations.
        ''' </summary>
        Private arg0Field As componenteED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' arg0 is the sole child element. Renaming the property changes the element name the
        ''' service expects unless an explicit ElementName is added.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is assigned as given; nothing here validates or copies the
                ' componenteED.
                Me.arg0Field = value
                ' The name string is a literal, so renaming the property without updating it
                ' silently breaks notification for listeners.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Called only from the arg0 setter in this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the componenteED the service sends back from inclui. It remains Nothing if the
        ''' reply omits the return element.
        ''' </summary>
        Private returnField As componenteED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The brackets escape the VB keyword Return. XmlSerializer uses the plain member name, so
        ''' the element is written and read as return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As componenteED
            Get
                ' Returns the stored reference itself, so changes made through it affect this
                ' response object.
                Return Me.returnField
            End Get
            Set
                ' The field is updated before notifying, in the same order as the request setters.
                Me.returnField = value
                ' The literal is return without brackets, because the brackets exist only in VB
                ' syntax and the property's name is return.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for inclui; the same componenteED shape as exclui carries the record to
        ''' be added.
        ''' </summary>
        Private arg0Field As componenteED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same element rules as the other arg0 properties: unqualified name and first in sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning Nothing is allowed and still raises the event; the element is then
                ' left out when the request is serialized.
                Me.arg0Field = value
                ' Handlers receive Me as the sender, so one handler can serve several request
                ' objects and tell them apart.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Raises PropertyChanged with the given property name for this inclui instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class listaHierarquicaMotorChassiReduzidoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The three listaHierarquica responses (MotorChassiReduzido, MotorOrdem, SucataVeicular)
        ''' all return componenteHierarquicoReduzED rather than componenteED, so their results
        ''' cannot be passed back directly as arg0.
        ''' </summary>
        Private returnField As componenteHierarquicoReduzED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single result element named return, unqualified and first in order, matching the other
        ''' responses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As componenteHierarquicoReduzED
            Get
                Return Me.returnField
            End Get
            Set
                ' The deserializer fills this through the setter, so the event also fires then if
                ' a handler is already attached.
                Me.returnField = value
                ' Notifies under the name return, matching how the property is named for XML and
                ' binding purposes.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class listaHierarquicaMotorChassiReduzido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Input for listaHierarquicaMotorChassiReduzido, taken in the same componenteED form as
        ''' the add and remove requests.
        ''' </summary>
        Private arg0Field As componenteED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The element layout is identical to the other requests, so only the enclosing type name
        ''' tells the operations apart in XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given, with no check for Nothing.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Every notification from this class comes through this helper.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class listaHierarquicaMotorOrdemResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same result type as the other hierarchical responses; code that handles one of these
        ''' replies can treat the others alike.
        ''' </summary>
        Private returnField As componenteHierarquicoReduzED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The return element is read into this property when a reply is deserialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As componenteHierarquicoReduzED
            Get
                Return Me.returnField
            End Get
            Set
                ' A reply without a return element leaves this as Nothing and never calls the
                ' setter.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class listaHierarquicaMotorOrdem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request for listaHierarquicaMotorOrdem, carrying a componenteED like the other list
        ''' requests.
        ''' </summary>
        Private arg0Field As componenteED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning a different componenteED replaces the previous reference; the old
                ' object is not otherwise touched.
                Me.arg0Field = value
                ' Fires after each assignment, whether or not the value changed.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class listaHierarquicaSucataVeicularResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the hierarchical result for the SucataVeicular listing, in the same reduced
        ''' hierarchical form as the motor listings.
        ''' </summary>
        Private returnField As componenteHierarquicoReduzED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As componenteHierarquicoReduzED
            Get
                Return Me.returnField
            End Get
            Set
                ' Stores whatever the serializer or caller supplies, Nothing included.
                Me.returnField = value
                ' Listeners must match on return, not [return].
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class listaHierarquicaSucataVeicular
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request for listaHierarquicaSucataVeicular; only arg0 is sent.
        ''' </summary>
        Private arg0Field As componenteED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 keeps arg0 as the first and only child element of this request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assignment comes before notification, as in every setter here.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Partial Public Class listaHierarquicaDemaisConjuntosOrdem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request for listaHierarquicaDemaisConjuntosOrdem, with the same single componenteED
        ''' argument as the other list operations.
        ''' </summary>
        Private arg0Field As componenteED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The element name and namespace form must match what the service expects, or the service
        ''' will not bind the argument.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The reference is kept as is, so later changes to the componenteED show up here
                ' before serialization.
                Me.arg0Field = value
                ' Notifies under arg0, the same name every request class uses for its argument.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Mirrors the helper in each sibling class, because no shared base type supplies it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
