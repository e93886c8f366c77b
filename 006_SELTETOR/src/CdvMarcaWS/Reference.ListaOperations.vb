' Defines plain data classes that XmlSerializer maps to XML types in one shared namespace. Most of
' them are request shapes with positional members arg0 and arg1, where arg1 is a propriedadesLista
' holding an array of ordem entries and two integers; the rest are response shapes holding a
' single return value or nothing. Each class keeps private backing fields, and every property
' setter stores the value first and then raises PropertyChanged, so listeners see each assignment,
' including those made while XML is being read into the object. Option Strict Off allows implicit
' narrowing conversions here, and Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvMarcaWS
    
    ''' <summary>
    ''' Groups an ordem array with the integers primeiro and quantidade, and is passed as arg1 by
    ''' listaReduzidaNaoFavoritos, listaFavorito, listaReduzida and lista. The Order values 0, 1 and
    ''' 2 fix the element sequence as ordenacao, primeiro, quantidade. XmlSerializer requires an
    ''' explicit Order on every serialized member once any one member has one, so a new property
    ''' added here must also be given an Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned, and when it is Nothing no ordenacao element is written. The
        ''' array is mapped with XmlElement rather than XmlArray, so each entry becomes a sibling
        ''' ordenacao element with no wrapper: two entries give two consecutive ordenacao elements.
        ''' Because IsNullable is true, a Nothing entry inside the array is written as an empty
        ''' element marked xsi:nil.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' A value type with no matching Specified flag, so the element is always written. The
        ''' default 0 appears as &lt;primeiro&gt;0&lt;/primeiro&gt; and is never omitted.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Same handling as primeiroField: always serialized, defaulting to 0. A reply that leaves
        ''' the element out reads back as 0, so a missing element and an explicit zero cannot be
        ''' told apart.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' Returns the stored array reference itself. Replacing an element in place, as in
                ' ordenacao(0) = x, goes around the setter and raises no PropertyChanged.
                Return Me.ordenacaoField
            End Get
            Set
                ' The new value is stored before the event is raised, so a handler that reads
                ' ordenacao during the event already sees the new array.
                Me.ordenacaoField = value
                ' There is no comparison with the old value, so assigning the same array again
                ' still raises the event.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                ' Any Integer is accepted, including negative values, because no range check is
                ' made before the value is stored.
                Me.primeiroField = value
                ' The string passed must match the property name exactly, or bound listeners will
                ' refresh the wrong member or none.
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                ' Raised on every assignment, the same as in the other setters, including while
                ' the serializer fills the object from XML.
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects created only for
            ' serialization carry no event cost. The method is Protected so that derived classes
            ' can raise the event for their own members.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One sort entry that pairs a Boolean with a string. The Boolean defaults to False and is
        ''' always written as true or false, because it is a value type with no Specified flag.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Unlike ordenacao, this element has no IsNullable setting, so when the string is Nothing
        ''' the propriedade element is left out instead of being written as nil.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                ' Follows the same store-then-notify order as the other setters, with no check for
                ' an unchanged value.
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                ' The event name matches the property name, propriedade, not the field name.
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is a separate copy of the notification helper. The classes share no base type,
            ' so a change to how notification works has to be repeated in each class.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class listaReduzidaNaoFavoritos
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' arg0 is written first because of Order 0, and arg1 second because of Order 1. Neither
        ''' element sets IsNullable, so an argument left as Nothing is omitted from the XML rather
        ''' than sent as nil.
        ''' </summary>
        Private arg0Field As marcaFavoritoED
        
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaFavoritoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Only the reference is stored. Later changes made to the same marcaFavoritoED
                ' instance do not raise this class's event.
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
                ' A shared propriedadesLista instance can be assigned to several request objects
                ' at once, because the setter keeps the reference and makes no copy.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises only this object's event. Changes inside a nested arg1 fire on that
            ' propriedadesLista instance and are not forwarded here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class listaFavorito
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as listaReduzidaNaoFavoritos, with arg0 of type marcaFavoritoED and arg1 of
        ''' type propriedadesLista, both written in Order 0 then 1.
        ''' </summary>
        Private arg0Field As marcaFavoritoED
        
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaFavoritoED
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
                ' Assigning arg1 notifies under the name "arg1". Listeners that want changes to
                ' primeiro or quantidade must subscribe to the propriedadesLista instance itself.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class listaReduzida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' arg0 here is a marcaED rather than a marcaFavoritoED, which is the only structural
        ''' difference from listaFavorito.
        ''' </summary>
        Private arg0Field As marcaED
        
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaED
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
                ' Nothing is a permitted value, and it simply drops the arg1 element from the
                ' serialized form.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class excluiFavoritoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This class declares no data members, so it serializes as an empty element and
            ' PropertyChanged is never raised by any member. The event exists only to satisfy
            ' INotifyPropertyChanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class excluiFavorito
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Takes a single argument with no propriedadesLista, so this shape carries no ordenacao,
        ''' primeiro or quantidade values.
        ''' </summary>
        Private arg0Field As marcaFavoritoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaFavoritoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the store, the same as in every other setter.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class contaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A 64-bit integer. When the return element is missing from the XML, the default 0
        ''' remains, which cannot be told apart from a real zero result.
        ''' </summary>
        Private returnField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                ' The brackets escape the Visual Basic keyword Return. The XML element name still
                ' comes out as "return", because the serializer uses the member name when
                ' XmlElement gives none.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notified name is the unescaped "return", matching the member name that
                ' listeners see.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class conta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a single marcaED argument at Order 0, with no propriedadesLista.
        ''' </summary>
        Private arg0Field As marcaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises only for arg0, which is the one property this class has.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Like excluiFavoritoResponse, this class has no members, so a reply of this type
            ' carries no values back and only its element is read or written.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has the same field types and Order as listaReduzida, so the two serialize to the same
        ''' child elements and differ only in their XML type name.
        ''' </summary>
        Private arg0Field As marcaED
        
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaED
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
                Me.arg1Field = value
                ' Stores the reference and then notifies under "arg1". No validation of primeiro
                ' or quantidade happens at this point.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a marcaED instead of a scalar. When the reply contains no return element, this
        ''' field stays Nothing, so callers must check it for Nothing before reading its members.
        ''' </summary>
        Private returnField As marcaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As marcaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Notifies with "return", the same as contaResponse, even though the value type
                ' differs.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A single-argument request. Its element order and the omission of a Nothing arg0 work the
        ''' same way as in conta.
        ''' </summary>
        Private arg0Field As marcaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is the last copy of the helper. Its behaviour matches every other class in the
            ' namespace: it raises the event with the given name and does nothing when no handler
            ' is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
