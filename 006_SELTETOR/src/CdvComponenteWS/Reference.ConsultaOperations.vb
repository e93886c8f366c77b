' Defines XML-serializable message classes: those with arg0 or arg1 carry the values sent to an
' operation, and those with a return element carry the value that comes back. XmlSerializer maps
' each public property to a child element, and the element order is fixed by each property's Order
' value rather than by where the property is declared. Every property setter first stores the
' value in its private backing field and then raises PropertyChanged with the property's name.
' Listeners therefore see each assignment, including the ones the serializer makes while reading a
' reply. The classes share no state with each other; they only refer to the componenteED, pecaED
' and propriedadesLista types as member types.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CdvComponenteWS
    
    ''' <summary>
    ''' All classes here use the same XmlType namespace, so the root element of each message is
    ''' qualified with it. Changing the namespace on one class without matching the other side of
    ''' the exchange would stop that message from being recognised. DebuggerStepThrough makes the
    ''' debugger step over these property bodies, and DesignerCategory("code") keeps the designer
    ''' from treating the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaChassiOrdem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds arg0 and starts as Nothing. While it is Nothing the serializer leaves the arg0
        ''' element out of the XML entirely, because the attribute below does not set IsNullable.
        ''' </summary>
        Private arg0Field As componenteED
        
        ''' <summary>
        ''' Unqualified means the child element is written without the type's namespace, for example
        ''' as a bare arg0 element inside the namespaced parent. When any member of a class has an
        ''' Order, XmlSerializer requires every serialized member of that class to have one; mixing
        ''' the two makes serializer construction fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The event is raised after the field is updated, so a handler that reads arg0
                ' sees the new value. There is no equality check, so assigning the same object
                ' again still raises the event.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' If nothing has subscribed, RaiseEvent in VB does nothing, so setting a property on a
        ''' fresh instance never fails here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must match the public property name exactly, because listeners
        ''' compare the text. The method is Protected so that derived classes can raise the event
        ''' for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a single componenteED result in an element named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until a value is assigned or read from XML. If the incoming XML has no
        ''' return element, the getter returns Nothing, and callers must handle that.
        ''' </summary>
        Private returnField As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As componenteED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string must stay "return" to match the property name the serializer and any
                ' bindings use.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps one componenteED as arg0, in the same shape as the other single-argument request
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaSimples
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The notification fires once for each assignment, and that includes the
                ' assignment the serializer makes when it reads this message from XML.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same layout as consultaSimplesResponse: a single componenteED in a return element,
    ''' set either by the caller or by the deserializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class alteraResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As componenteED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Uses the literal "return", the same name used by the other result classes, so
                ' handlers keyed on that name behave the same for each of them.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one componenteED as arg0. Its value is serialized as the first and only child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class altera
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
    ''' A single-argument componenteED message. It differs from listaHierarquicaChassiOrdem only in
    ''' its class name, which becomes the root element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaDemaisConjuntos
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
    ''' A single-argument componenteED message in the same form as consultaSimples. Only the root
    ''' element name separates the two in XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaPrincipais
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
    ''' Has no properties, so it serializes to an empty element in the shared namespace. Its only
    ''' content is its presence. None of its own code raises PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class inativaTodosResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This class has no property that calls this method. It is still available to derived
        ''' classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries two arguments: a string and a pecaED. They are written in Order sequence, arg0 first
    ''' and then arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class inativaTodos
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The string argument. If it is Nothing, the element is omitted. If it is an empty string,
        ''' an empty arg0 element is still written, because the element is left out only for
        ''' Nothing.
        ''' </summary>
        Private arg0Field As String
        
        ''' <summary>
        ''' Because of Order:=1, its element always follows arg0 in the XML, whichever property was
        ''' assigned first in code.
        ''' </summary>
        Private arg1Field As pecaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As String
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 has to stay larger than arg0's Order:=0. Swapping the two values would swap the
        ''' element order on the wire, and a receiver that expects arg0 first would then misread the
        ''' message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As pecaED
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
    ''' Returns a numeric Long instead of an object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class contaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long is a value type, so this field is never Nothing. It starts at 0 and is always
        ''' written as a return element. If a reply has no return element, reading it leaves the
        ''' value at 0, so that case looks the same as a real result of 0.
        ''' </summary>
        Private returnField As Long
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Here, too, the event is raised on every assignment, even when the same number is
                ' assigned again, for example 5 followed by 5.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one componenteED as arg0. Its result type is contaResponse, which holds a Long.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class conta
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
    ''' The two-argument form: a componenteED as arg0 and a propriedadesLista as arg1. Each is
    ''' optional in the XML while it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class lista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first argument. It is serialized before arg1 because of Order:=0.
        ''' </summary>
        Private arg0Field As componenteED
        
        ''' <summary>
        ''' The second argument. If it is left as Nothing, only arg0 appears in the message.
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
        
        ''' <summary>
        ''' Adding another member to this class would also need an Order value, higher than 1 if it
        ''' is meant to come last, to keep the required ordering valid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Raises the event with "arg1". A listener can therefore tell which of the two
                ' arguments changed.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A single-argument componenteED message. Only the class name, used as the root element, sets
    ''' it apart from the other single-argument classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaAsc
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
    ''' Same form as listaHierarquicaDemaisConjuntos, with one componenteED in arg0, but with a
    ''' different root element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaDemaisConjuntosReduzido
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The same store-then-notify order as in the other setters, so handlers never see
                ' the old value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps one componenteED as arg0. Its serialized form differs from listaHierarquicaAsc only in
    ''' the root element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaDescReduzida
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
    ''' The last of the single-argument componenteED classes. It is built like the others: a backing
    ''' field, an ordered unqualified element, and change notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaFilhos
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As componenteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' A handler attached before deserialization is called while the serializer fills
                ' arg0.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
