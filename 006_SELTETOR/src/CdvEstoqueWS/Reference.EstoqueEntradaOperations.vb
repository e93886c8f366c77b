' Defines XML-serializable message classes for a stock web service. Request classes carry their
' arguments as elements named arg0 and, for the list-style calls, arg1, while classes ending in
' Response carry a single element named return. An XmlSerializer-based SOAP client writes a
' request object's properties as child elements in their Order sequence and reads a reply element
' back into the matching response type. Every property setter stores the value in its private
' backing field and then calls RaisePropertyChanged with the property's name, so listeners observe
' every assignment. Classes share no state, and Option Strict Off lets this file use implicit
' narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Namespace CdvEstoqueWS
    
    ''' <summary>
    ''' Serializable permits runtime serialization of instances, DebuggerStepThrough makes the
    ''' debugger step over these members, and DesignerCategory code opens the class in the code
    ''' view. XmlType places the type in the service's XML namespace so the serializer's names match
    ''' the schema, and it takes the XML type name from the class name because TypeName is not
    ''' given. Every class below carries this same set of attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class excluiEstoqueEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for arg0; it is private and read or written only through the arg0
        ''' property, so the setter's notification is the single point where changes to it can be
        ''' observed.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                ' Reading returns the stored value directly and raises no event, so only writes
                ' are ever announced.
                Return Me.arg0Field
            End Get
            Set
                ' The store happens before the notification so that a handler reading arg0 inside
                ' PropertyChanged already sees the new value rather than the old one.
                Me.arg0Field = value
                ' No comparison with the previous value is made, so assigning the same object
                ' again still raises PropertyChanged; the string must match the property name
                ' exactly, or data-binding listeners that compare names would not refresh.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged.PropertyChanged; with no handler attached, RaiseEvent
        ''' does nothing, so setters work the same whether or not anything is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can announce changes to properties it adds through the same
        ''' event, passing their exact names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built per call and Me is passed as sender, letting
            ' one handler serve several instances and tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class listaPadraoEstoqueEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First argument of this list request; its property has Order 0, so the serializer writes
        ''' its element before arg1.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        ''' <summary>
        ''' Second argument; the XmlSerializer requires an Order on every member once any member has
        ''' one, so a new property added here needs its own value, for example Order 2, placed after
        ''' arg1.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores first and notifies second, the same sequence every setter in this file
                ' follows.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                ' Returns whatever was last assigned; before any assignment this is the field's
                ' default value.
                Return Me.arg1Field
            End Get
            Set
                ' Assigning arg1 never touches arg0; each argument is stored and announced
                ' independently.
                Me.arg1Field = value
                ' Announces arg1 by its exact name, so a handler can tell which of the two
                ' arguments changed.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as every other class here; it is not shared, because each class
        ''' declares its own event.
        ''' </summary>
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
    Public Class listaEstoqueEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the same argument types as listaPadraoEstoqueEntrada; the two differ in XML type
        ''' name, which comes from the class name.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        ''' <summary>
        ''' Written after arg0 because its property has Order 1; swapping the two Order values would
        ''' swap the element sequence in the request.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The string arg0 is the property name, which is also the unqualified XML element
                ' name the serializer writes.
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
    Public Class contaEstoqueEntradaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as Long, a 64-bit value that maps to xs:long; a reply value such as 3000000000 fits
        ''' here but would exceed the 32-bit Integer fields of salvarResponse and
        ''' salvarPorComponenteResponse.
        ''' </summary>
        Private returnField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                ' If the reply omits the return element, the serializer leaves this field at 0, so
                ' 0 cannot be told apart from a missing value.
                Return Me.returnField
            End Get
            Set
                ' Deserialization assigns through this setter as well, so it raises
                ' PropertyChanged on a newly created object that usually has no handlers yet.
                Me.returnField = value
                ' The brackets around return only escape the VB keyword in the declaration; the
                ' property's real name is plain return, which is the string listeners compare and
                ' the element name read from the reply.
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
    Public Class contaEstoqueEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single argument for this request, written as an unqualified arg0 element because Form is
        ''' Unqualified on its property.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class salvarResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer is 32-bit, so a reply value outside roughly plus or minus 2147483647 makes
        ''' deserialization throw instead of wrapping.
        ''' </summary>
        Private returnField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Integer
            Get
                ' Returns 0 when the reply carried no return element, because the serializer
                ' leaves value-type fields at their defaults.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Announces return, not returnField; the private field name is never exposed to
                ' listeners.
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
    Public Class alteraEstoqueResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same estoqueED type that alteraEstoque sends in arg0, so a caller can pass the returned
        ''' object straight into another request.
        ''' </summary>
        Private returnField As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueED
            Get
                ' Returns the stored reference itself, so the caller sees exactly the object the
                ' serializer created.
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
    Public Class alteraEstoque
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request argument of type estoqueED, written as the element arg0 at position 0.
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
                ' Raises the event even when the value is unchanged, as every setter in this file
                ' does.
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
    Public Class consultaHierarquicaCompletaEstoqueResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one estoqueHierarquicoReduzED, a different type from the estoqueED sent in
        ''' consultaHierarquicaCompletaEstoque's arg0, so callers read the reply through this type's
        ''' own members.
        ''' </summary>
        Private returnField As estoqueHierarquicoReduzED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueHierarquicoReduzED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Notifies under the name return, the same name every response class in this file
                ' uses for its result.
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
    Public Class consultaHierarquicaCompletaEstoque
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries one estoqueED as arg0; its element is written unqualified, so the receiving
        ''' schema must expect arg0 without a namespace prefix.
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
                ' Listeners receive arg0 as the property name, matching the element name the
                ' serializer writes.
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
    Public Class buscaEstoqueFilhosNotaSaida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Shaped like consultaHierarquicaCompletaEstoque, with one estoqueED in arg0; only the XML
        ''' type name, taken from the class name, differs, so renaming either class changes what the
        ''' serializer writes.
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
                ' Stores before notifying, so handlers see the new arg0.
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
    Public Class listaEstoqueEntradaReduzida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of two arguments, like the other list requests in this file, with Order 0 on its
        ''' property.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        ''' <summary>
        ''' Written after arg0 because of Order 1; it is independent of arg0, and either may be set
        ''' first.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The name passed must stay arg0 to match the property, since bound views look it
                ' up by that string.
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
                ' Announces arg1 separately from arg0, so a handler can refresh only what changed.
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
    Public Class isAceitoComDerivadosNaoAceitoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean defaults to False, so a reply without a return element reads the same as an
        ''' explicit false answer.
        ''' </summary>
        Private returnField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                ' Returns the stored Boolean as it stands; no conversion is applied on read.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Notifies under return, matching the bracketed property's real name.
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
    Public Class isAceitoComDerivadosNaoAceito
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single estoqueED argument, written as the arg0 element at position 0.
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
                ' Raises PropertyChanged after each assignment, as every setter in this file does.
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
    Public Class salvarPorComponenteResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer result, 32-bit like salvarResponse's; a reply value above 2147483647 makes
        ''' deserialization throw rather than wrap.
        ''' </summary>
        Private returnField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Integer
            Get
                ' Returns 0 when the reply omitted the return element, because the field keeps its
                ' default.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Notification follows the store, so handlers read the new result.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Last of the per-class notification helpers; each class in this file repeats this helper
        ''' and its event rather than inheriting them, since every class inherits directly from
        ''' Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
