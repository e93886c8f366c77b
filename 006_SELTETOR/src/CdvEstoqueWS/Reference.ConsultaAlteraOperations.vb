' Defines the XML message bodies for the web service named by the XmlType namespace. Each class
' wraps either one operation's arguments or its reply. Requests carry their inputs in properties
' named arg0 and, for two of them, arg1. Most replies carry one value in a property named return,
' and three reply classes declare no property at all. Every setter stores the value and then
' raises PropertyChanged with the property's name, so anything bound to a message sees each
' assignment. The classes share no state and reference each other only through the element types
' of their properties.
Option Strict On
Option Explicit On


Namespace CdvEstoqueWS
    
    ''' <summary>
    ''' Every class here repeats the same attributes. Serializable allows runtime serialization.
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code")
    ''' opens the file in the code view. XmlType puts each type in the service's namespace, and the
    ''' server must use the same namespace; otherwise incoming elements are not recognised and
    ''' properties stay at their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class excluiListaEstoqueResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class has no field and no property, so a deserialized instance carries no data;
        ''' whether it was received at all is the only information it gives the caller.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor. This class declares one
        ''' explicitly, while the other classes get the implicit one Visual Basic supplies when a
        ''' class declares no constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Object has no state to set up, and this class has no fields, so the constructor does
            ' nothing beyond the base call.
            MyBase.New
        End Sub
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no check is needed before
            ' raising. The sender passed is always the instance itself.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class consultaEstoqueOrigem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It stays Nothing until assigned, and because the element is not
        ''' marked nullable, a Nothing value produces no arg0 element in the serialized request.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored as given, with no validation and no comparison to the
                ' previous value.
                Me.arg0Field = value
                ' The notification fires on every assignment, including one that repeats the
                ' current value, so listeners can see repeated events. The literal must equal the
                ' property name exactly; renaming the property without updating the string leaves
                ' bindings listening for a name that is never raised.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser rather than sharing a base class, so any
        ''' change to how notifications work has to be repeated in every class in the file.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class listaEstoqueIntegracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Two-argument request. The Order values make arg0 serialize first and arg1 second, and
        ''' the receiving side reads them in that sequence.
        ''' </summary>
        Private arg0Field As estoquePesqED
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires every serialized member of the type
        ''' to use it. A property added here needs its own unique Order, for example 2; otherwise
        ''' building the serializer for this type fails.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoquePesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Assigning Nothing to arg1 drops its element while arg0 can still be written, so
                ' the message then holds arg0 alone.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class consultaIntegracaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply payload, read from the child element named return. If the reply lacks that
        ''' element, the field stays Nothing, so callers must test it before use.
        ''' </summary>
        Private returnField As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The brackets on the property only escape the Visual Basic keyword Return. The
                ' notification string and the serialized element name are both plain "return".
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class consultaIntegracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Matches listaEstoqueIntegracao member for member, with the same types, element names and
        ''' Order values. The two are separate classes, so editing one does not change the other.
        ''' </summary>
        Private arg0Field As estoquePesqED
        
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoquePesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' As in every request class, the setter raises the notification after storing, so
                ' a handler that reads arg0 sees the new value.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class validaVinculacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean is a value type, so this field can never be Nothing. A reply without a return
        ''' element deserializes as False, which cannot be told apart from an explicit false result.
        ''' </summary>
        Private returnField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                ' The getter returns the stored Boolean directly, so reading it before any reply
                ' has been deserialized yields False.
                Return Me.returnField
            End Get
            Set
                ' Assigning False to a fresh instance still raises PropertyChanged, even though
                ' the field already held False.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class validaVinculacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only argument is a notaFiscalED. The reply class of the same name plus Response
        ''' holds just a Boolean.
        ''' </summary>
        Private arg0Field As notaFiscalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' No check is made on the assigned notaFiscalED; whatever is set here is what the
                ' serializer writes as arg0.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The reply type matches the estoqueED that consultaSimples sends as arg0, so an object
        ''' received here can be assigned to a later request without conversion.
        ''' </summary>
        Private returnField As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueED
            Get
                Return Me.returnField
            End Get
            Set
                ' Deserialization goes through this setter, so PropertyChanged fires while a reply
                ' is being read if handlers are already attached.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The request sends an entire estoqueED as its single argument, rather than separate
        ''' fields, so every member of that type that the serializer writes is part of the query.
        ''' </summary>
        Private arg0Field As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' A Nothing argument is not rejected here; it simply yields a request with no arg0
                ' element.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Together with altera, this reply uses estoqueED for both the argument and the result,
        ''' one element each at Order 0.
        ''' </summary>
        Private returnField As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The argument is the full estoqueED object. This class adds nothing to it beyond wrapping
        ''' it in the request element.
        ''' </summary>
        Private arg0Field As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The stored value is exactly what was assigned, so changes made to that object
                ' after assignment are what will be serialized.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class incluiEstoqueEntradaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The reply holds an estoqueEntradaED. That is the type incluiEstoqueEntrada sends and
        ''' consultaEstoqueOrigem takes as arg0, so the same object type flows through all three
        ''' classes.
        ''' </summary>
        Private returnField As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueEntradaED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class incluiEstoqueEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single-argument request whose element type is shared with consultaEstoqueOrigem; the two
        ''' differ only in class name.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Storing then notifying keeps the order used throughout the file: listeners never
                ' see the event before the field holds the new value.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class inativarEstoqueResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty reply: the XML element has no children, and the deserialized object's only member
        ''' is the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class inativarEstoque
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The whole estoqueED is sent as the only argument. Its reply class declares no
        ''' properties, so no result of this call comes back in the message body.
        ''' </summary>
        Private arg0Field As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The notification name matches the property so bindings on arg0 update when the
                ' argument is replaced.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class excluiEstoqueEntradaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the other empty replies, this one offers nothing to read; a caller can only act on
        ''' having received it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaisePropertyChanged is Protected, so only this class and classes derived from it can
        ''' raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
