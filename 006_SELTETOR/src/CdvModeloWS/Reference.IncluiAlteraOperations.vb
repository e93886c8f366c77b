' Defines the XML message classes that a SOAP client exchanges with a model-maintenance service.
' Each request class wraps what is sent to one operation in an arg0 element; listaModeloAno also
' sends an arg1 element of type propriedadesLista. Each response class wraps the reply in a return
' element, or has no element at all. XmlSerializer builds and reads these objects, using the type
' namespace and element order set by the attributes. Every property setter stores the value first
' and then raises PropertyChanged through the class's own RaisePropertyChanged. No class shares
' state with another; each instance is one message.
Namespace CdvModeloWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class excluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' excluiResponse declares no fields or properties, so it serializes to an empty element.
        ''' The reply carries no data back to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' XmlSerializer needs a public parameterless constructor like this one to create the
            ' object before it fills it from the incoming XML.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Declaring the event with Implements satisfies INotifyPropertyChanged. VB generates a
        ''' hidden delegate field named PropertyChangedEvent behind it, and RaisePropertyChanged
        ''' reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected so that derived classes can raise the event. The code in this
        ''' class never calls it, because it has no properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before the Nothing test. If another thread
            ' removes the last handler between the test and the call, the invocation still uses
            ' the copy and cannot fail on a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing happens, so on an unbound
            ' instance a property set costs only the assignment.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that set the property. An exception
                ' thrown by a handler reaches that caller.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloED sent to the exclui operation. While it is Nothing, the serializer
        ''' leaves the arg0 element out, because the attribute does not set IsNullable.
        ''' </summary>
        Private arg0Field As modeloED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order:=0 makes arg0 the first child element. If any serialized member of a class uses
        ''' Order, XmlSerializer requires every serialized member of that class to use it. Form
        ''' Unqualified writes the child element without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads arg0
                ' sees the new value. If a handler throws, the new value stays stored.
                Me.arg0Field = value
                ' The setter does not compare the new value with the old one, so assigning the
                ' same object again still raises PropertyChanged.
                Me.RaisePropertyChanged("arg0")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class validaModeloAnoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloAnoED that validaModeloAno returns. If the reply has no return element,
        ''' the field stays Nothing, so callers should test it before use.
        ''' </summary>
        Private returnField As modeloAnoED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The property is written [return] because Return is a Visual Basic keyword. The brackets
        ''' let it compile as an identifier while the element name stays return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As modeloAnoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string passed here is the property name without brackets. Bindings look the
                ' property up by this name, so it must match exactly.
                Me.RaisePropertyChanged("return")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class validaModeloAno
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloAnoED sent for validation. It is the only element of this request, so
        ''' leaving it Nothing sends an empty wrapper.
        ''' </summary>
        Private arg0Field As modeloAnoED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The attribute names no element, so the element name comes from the property name, arg0.
        ''' Renaming the property would change the XML sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloAnoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' XmlSerializer also sets properties through their setters when it reads a
                ' message. Any PropertyChanged raised then has no listeners, because the object
                ' was just created.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class inlcuiModeloGenericoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloGenericoED returned by inlcuiModeloGenerico. XmlTypeAttribute names no
        ''' type, so the XML type name comes from the class name as spelled here, and renaming the
        ''' class changes the type it maps to.
        ''' </summary>
        Private returnField As modeloGenericoED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The return element is matched by local name with no namespace prefix, because Form is
        ''' Unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As modeloGenericoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The setter stores whatever the serializer or the caller supplies, including
                ' Nothing, without validation.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class inlcuiModeloGenerico
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloGenericoED passed to inlcuiModeloGenerico. It has the same type that the
        ''' matching response returns in its return element.
        ''' </summary>
        Private arg0Field As modeloGenericoED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloGenericoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The store comes before the notification, which is the same order as in every
                ' setter in these classes.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloED returned by inclui. If the service sends no return element, it stays
        ''' Nothing.
        ''' </summary>
        Private returnField As modeloED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There is a single element at Order 0, so the response body is just the wrapper and, when
        ''' present, this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As modeloED
            Get
                Return Me.returnField
            End Get
            Set
                ' Listeners on this response are notified only when code assigns the property
                ' after the object is created. Deserialization finishes before anyone can
                ' subscribe.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloED sent to inclui. It is the same type that incluiResponse, altera and
        ''' alteraResponse carry.
        ''' </summary>
        Private arg0Field As modeloED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The element is omitted when arg0 is Nothing, because IsNullable defaults to false here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' This store is the only state change in the class. The event that follows has no
                ' effect on the value.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' excluiListaResponse has no members to serialize, so the reply is an empty element, the
        ''' same shape as excluiResponse.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The event exists only because the class implements INotifyPropertyChanged. Nothing in
        ''' this class raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class alteraModeloGenericoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloGenericoED returned by alteraModeloGenerico. Callers should check it for
        ''' Nothing before reading its members.
        ''' </summary>
        Private returnField As modeloGenericoED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The property has the same name and attributes as the other response classes, so code
        ''' that reads return works the same way for each operation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As modeloGenericoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class alteraModeloGenerico
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloGenericoED sent to alteraModeloGenerico. Only this single element is
        ''' sent, in position 0.
        ''' </summary>
        Private arg0Field As modeloGenericoED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloGenericoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The setter raises the event even when the value is set to Nothing, which leaves
                ' the arg0 element out of the request.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloED returned by altera. The XmlType namespace applies to the type, while
        ''' the child element is written unqualified.
        ''' </summary>
        Private returnField As modeloED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As modeloED
            Get
                Return Me.returnField
            End Get
            Set
                ' Setting this value notifies listeners through the same protected helper that
                ' every class here uses.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloED sent to altera. A Nothing value leaves the body with an empty
        ''' wrapper.
        ''' </summary>
        Private arg0Field As modeloED
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloED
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class listaModeloAno
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the modeloAnoED sent as the first argument of listaModeloAno.
        ''' </summary>
        Private arg0Field As modeloAnoED
        
        ''' <summary>
        ''' Holds the propriedadesLista sent as the second argument. Its Integer fields are always
        ''' written once the object exists. If the object itself is Nothing, the arg1 element is
        ''' left out.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order:=0 and Order:=1 fix arg0 before arg1 in the XML. Adding another serialized member
        ''' requires giving it an Order as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloAnoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' arg1 is written second whatever order the two properties are set in, because
        ''' serialization follows Order, not assignment order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the ordem items. Each item is written as its own ordenacao element, with no
        ''' wrapper element around the list.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so primeiro is always written, and an unset value goes out
        ''' as 0. It holds any value from -2147483648 to 2147483647 and maps to an XML int.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' quantidade follows the same rule as primeiro: always serialized, and 0 when never
        ''' assigned.
        ''' </summary>
        Private quantidadeField As Integer
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' With XmlElement on an array, two ordem items produce two sibling ordenacao elements
        ''' before primeiro. A Nothing array or an empty one produces none. IsNullable:=true writes
        ''' a Nothing item inside the array as an element marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' The getter returns the stored array itself. Changing an item in place does not
                ' raise PropertyChanged; only assigning a new array does.
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places primeiro after all the ordenacao elements and before quantidade.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                ' For example, setting primeiro to 20 and quantidade to 10 with no ordenacao sends
                ' primeiro 20 followed by quantidade 10, and raises PropertyChanged twice, once
                ' for each name.
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=2 makes quantidade the last element of propriedadesLista.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                ' No range check is made, so negative values are stored and sent as they are.
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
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
    
End Namespace
