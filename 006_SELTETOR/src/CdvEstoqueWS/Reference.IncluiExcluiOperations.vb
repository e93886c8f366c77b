' Holds the message bodies that XmlSerializer reads and writes for several operations in the
' CdvEstoqueWS namespace. Each request class wraps its inputs as arg0, and where needed arg1,
' elements. Each response class wraps its result as one return element, or has no element when the
' call gives back nothing. Every class follows the same path: a private backing field, a public
' property whose setter stores the value and then raises PropertyChanged with the property's name,
' and a RaisePropertyChanged helper that calls any attached handlers. Element order is fixed by
' the Order values, and child elements are unqualified, so only the type itself sits in the
' XmlType namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CdvEstoqueWS
    
    ''' <summary>
    ''' The type is mapped by XmlType into the service namespace, so renaming the class does not
    ''' change the XML type name the serializer expects. DebuggerStepThrough makes the debugger step
    ''' over these accessors. DesignerCategory "code" keeps the designer from treating the class as
    ''' a visual component.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class contaEstoque
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The value stays Nothing until it is set. Because the XmlElement attribute does not set
        ''' IsNullable, XmlSerializer leaves the arg0 element out of the request instead of writing
        ''' an empty or nil element.
        ''' </summary>
        Private arg0Field As estoquePesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoquePesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The new value is stored before the event is raised, so a handler that reads arg0
                ' already sees it. The setter does not compare the value with the old one, so
                ' assigning the same value still raises the event.
                Me.arg0Field = value
                ' The string must match the property name exactly. Binding code matches on it, and
                ' a typo would fire the event for a property that does not exist.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden PropertyChangedEvent field for this event, and RaisePropertyChanged
        ''' reads that field directly. This declaration is the only one in the class that satisfies
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied to a local first. If another thread removes the last
            ' handler between the test and the call, the local copy still holds a delegate, so the
            ' call cannot fail on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' This reads as IsNot Nothing. When no handler is attached, the helper does nothing
            ' and the setter finishes quietly.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class buscaMaxGrupoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer starts at 0. If the response arrives without a return element, the serializer
        ''' leaves the field untouched and the caller reads 0, the same as a real zero result.
        ''' </summary>
        Private returnField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Integer
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The keyword-escaped property is named "return" without brackets at runtime, so
                ' this string matches both the property name and the XML element name.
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class buscaMaxGrupo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This operation sends an estoqueEntradaED as arg0, while contaEstoque sends an
        ''' estoquePesqED. The argument type is fixed per operation, and a caller must fill the type
        ''' that the matching class declares.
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class salvarPorComponenteEstoquePassivoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the Integer outcome of the save. A missing element deserializes as 0, as in
        ''' buscaMaxGrupoResponse.
        ''' </summary>
        Private returnField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Integer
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class listaPadraoEstoqueEntradaReduzida
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First argument, serialized at Order 0, so it is always written before arg1 in the
        ''' request element.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        ''' <summary>
        ''' Second argument, serialized at Order 1. XmlSerializer requires that once any member
        ''' carries an Order, every serialized member does. A new element added here therefore needs
        ''' its own Order, or serialization throws.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                ' Returns the stored reference as is. Nothing comes back if the value was never
                ' set or if the element was absent on deserialization.
                Return Me.arg0Field
            End Get
            Set
                ' Setting arg0 raises the event only for arg0. Changing arg1 later raises a
                ' separate "arg1" notification, so listeners see one event per property
                ' assignment.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                ' Returns the current list settings. Nothing means no arg1 element was set or
                ' received.
                Return Me.arg1Field
            End Get
            Set
                ' Stored before notification, following the same order as every other setter in
                ' this file.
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class excluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This response class has no data member, so it deserializes from an empty element and
        ''' carries no result. The event and helper exist only to satisfy the interface, and no code
        ''' in the class ever raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a subclass can raise notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class exclui
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The request for exclui carries an estoqueED, the same type that inclui sends and
        ''' incluiResponse returns. An object from an inclusion result can therefore be passed here
        ''' without conversion.
        ''' </summary>
        Private arg0Field As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The reference is kept as given, with no check, so Nothing is accepted and
                ' results in no arg0 element being sent.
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class salvarInservivelResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean defaults to False. An absent return element is therefore indistinguishable
        ''' from an explicit False result.
        ''' </summary>
        Private returnField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                ' Stores the flag. As in the other setters, the event fires even when the flag
                ' does not change.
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class salvarInservivel
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same argument type as buscaMaxGrupo and the first argument of
        ''' listaPadraoEstoqueEntradaReduzida, so one estoqueEntradaED instance can feed all three
        ''' requests.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assignment, then notification, matching the order that the rest of the file
                ' relies on.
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class excluiListaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty response body like excluiResponse. There is no member to read, so the call's
        ''' success shows only in the absence of a fault.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards against a concurrent unsubscribe, as in every other helper
            ' here.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class validaAceitosResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' validaAceitosResponse also carries no element. Any data the caller needs afterwards must
        ''' come from another call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden event field created by the Event declaration above.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class incluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The inclusion result is returned as an estoqueED, the same type as the inclui argument.
        ''' Nothing here means the return element was missing from the response.
        ''' </summary>
        Private returnField As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueED
            Get
                Return Me.returnField
            End Get
            Set
                ' Set by the serializer during deserialization, which also raises PropertyChanged
                ' for any handler attached at that moment.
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class inclui
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Input to the inclusion call. It is serialized as the single arg0 element at Order 0.
        ''' </summary>
        Private arg0Field As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Accepts any estoqueED, including Nothing, with no validation before it is sent.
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class consultaHierarquicaEstoqueResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds an estoqueHierarquicoReduzED, the only type in this file used solely as a response
        ''' value.
        ''' </summary>
        Private returnField As estoqueHierarquicoReduzED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueHierarquicoReduzED
            Get
                Return Me.returnField
            End Get
            Set
                ' Replacing the result raises "return" so that bound views can refresh.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical helper. Each class has its own copy because each declares its own event field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run in subscription order on the caller's thread, synchronously, before
                ' the setter returns.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
