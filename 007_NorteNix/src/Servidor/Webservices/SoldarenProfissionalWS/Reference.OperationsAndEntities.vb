' Defines XML-serializable data classes for a web-service client. Classes with arg0 and arg1
' members carry call parameters, classes with a single [return] member carry one result, and
' tipoProfissionalED (with its empty subclass tipoProfissionalPesqED) is the only full entity
' defined here. XmlSerializer writes and reads each public property as an unqualified child
' element, in the sequence fixed by its Order value, and XmlIgnore keeps the xxxSpecified flags
' out of the XML. Every setter first stores the value in its private backing field and then calls
' its class's own RaisePropertyChanged with the property name, so listeners see every assignment,
' including those XmlSerializer makes while reading. Value-typed members of tipoProfissionalED are
' sent only when their Specified flag is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Servidor.Webservices.SoldarenProfissionalWS
    
    ''' <summary>
    ''' listaProfis wraps one search argument. The attributes mark it as tool-generated, make the
    ''' debugger step over its members, and keep designers from opening it as a component. Because
    ''' arg0 is a reference type with no Specified flag, a Nothing arg0 is simply left out of the
    ''' XML, and it stays Nothing after reading a message that lacks it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaProfis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. Writing this field directly from inside the class would skip the
        ''' PropertyChanged notification that the property setter raises.
        ''' </summary>
        Private arg0Field As profisPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profisPesqED
            Get
                ' Returns the stored reference itself, so changes made inside the returned
                ' profisPesqED are not reported by this class; only assigning a new arg0 raises
                ' PropertyChanged.
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before notifying, so a handler that reads arg0 inside
                ' PropertyChanged sees the new value; swapping the two lines would show it the old
                ' one.
                Me.arg0Field = value
                ' Fires on every assignment, even when the new value equals the old one, because
                ' no comparison is made first.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' The Implements clause binds this event to INotifyPropertyChanged.PropertyChanged, so
        ''' binding code that knows only the interface can subscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Common notifier for all setters in the class; being Protected, it can also be called by
        ''' a derived class. The name is passed through unchecked, so a misspelt literal reaches
        ''' listeners as written.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field VB creates for the PropertyChanged
            ' event. Copying it to a local makes the null test and the call use the same delegate,
            ' even if a handler is removed in between on another thread.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing is raised; invoking a
            ' Nothing delegate would throw NullReferenceException.
            If (Not (handler) Is Nothing) Then
                ' Subscribed handlers run one after another on the calling thread. An exception
                ' thrown by one stops the rest and propagates out of the setter that made the
                ' assignment.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaProfis3
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' listaProfis3 carries two arguments. Order 0 and 1 put arg0 before arg1 in the XML, and
        ''' XmlSerializer expects that same sequence when reading.
        ''' </summary>
        Private arg0Field As profisPesqED
        
        ''' <summary>
        ''' propriedadesLista travels as the second element; leaving it Nothing omits the arg1
        ''' element entirely.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profisPesqED
            Get
                ' Returns Nothing until arg0 is assigned, or until a message containing an arg0
                ' element is read.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The literal must match the property name exactly; a listener that filters on
                ' "arg0" would miss notifications if the property were renamed and the literal
                ' left unchanged.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                ' The getter has no side effects and raises nothing; only setters notify.
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Assigning arg1 raises a notification separate from arg0's, so a listener
                ' receives one event per property assigned.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here declares its own event and notifier rather than inheriting them, so any
        ''' change to the raising logic must be repeated in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same snapshot, test, invoke sequence as in the other classes, for the same
            ' reason.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaNomeProfisResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a single string result. A Nothing value omits the return element, while an empty
        ''' string still writes an empty element; on reading, that empty element yields "", not
        ''' Nothing.
        ''' </summary>
        Private returnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As String
            Get
                ' Returns whatever XmlSerializer stored while reading the response, or Nothing if
                ' the element was absent.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The literal is "return" without brackets, because the brackets only escape the
                ' keyword in VB source and the property's real name is return; the XML element is
                ' named return as well.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared per class, so subscribing to one message object never hears changes made to
        ''' another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaNomeProfis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Takes a whole profissionalED as its only argument, serialized as a nested arg0 element
        ''' holding that object's members.
        ''' </summary>
        Private arg0Field As profissionalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profissionalED
            Get
                ' Returns the same profissionalED reference that was assigned; no copy is made
                ' here.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the reference is replaced; listeners are not told about later edits
                ' inside the profissionalED itself.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class contaListaProfisResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Long with no Specified partner, so the return element is always written, as 0 if never
        ''' set. Reading a message without the element also leaves 0, so a real count of zero and a
        ''' missing count look the same.
        ''' </summary>
        Private returnField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                ' Example: a response containing a return element with value 42 gives 42 here; one
                ' without the element gives 0.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised even when XmlSerializer assigns the value while reading.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class contaListaProfis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has the same shape as listaProfis, one profisPesqED argument, but it is a separate type
        ''' and serializes under its own type name.
        ''' </summary>
        Private arg0Field As profisPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profisPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The notification names arg0, just as in the other argument classes; listeners
                ' tell the classes apart by the sender object, not by the name.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' The PropertyChangedEventArgs is created only when someone is subscribed, so
                ' unobserved objects allocate nothing on each set.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoProfissionalPesqED)),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class tipoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every value-typed member of tipoProfissionalED has a value field paired with a Boolean
        ''' xxxFieldSpecified field. The String and sessionED members have no flag because Nothing
        ''' already means absent. The XmlInclude on this class lets XmlSerializer accept
        ''' tipoProfissionalPesqED objects wherever this type is declared, marking them with
        ''' xsi:type.
        ''' </summary>
        Private codClienteField As String
        
        ''' <summary>
        ''' A Short holds -32768 to 32767; incoming XML with a larger number makes deserialization
        ''' fail instead of wrapping around.
        ''' </summary>
        Private codTarifaField As Short
        
        ''' <summary>
        ''' Defaults to False, so a newly built object sends no codTarifa element, even after
        ''' codTarifa is assigned, until this flag is also set to True.
        ''' </summary>
        Private codTarifaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nests a whole sessionED element at position 2, between codTarifa and exigeFuncao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' An SByte holds -128 to 127 and maps to xs:byte; a value such as 200 in the XML fails to
        ''' deserialize.
        ''' </summary>
        Private exigeFuncaoField As SByte
        
        Private exigeFuncaoFieldSpecified As Boolean
        
        Private gadAnualField As SByte
        
        Private gadAnualFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer serialized at position 5; like every flagged member, it is written only while
        ''' hmsTransFieldSpecified is True.
        ''' </summary>
        Private hmsTransField As Integer
        
        Private hmsTransFieldSpecified As Boolean
        
        Private indCredenField As SByte
        
        Private indCredenFieldSpecified As Boolean
        
        Private indDisponibField As SByte
        
        Private indDisponibFieldSpecified As Boolean
        
        Private nomeField As String
        
        ''' <summary>
        ''' A Long, serialized at position 9, right after nome.
        ''' </summary>
        Private operadorField As Long
        
        Private operadorFieldSpecified As Boolean
        
        ''' <summary>
        ''' An SByte like exigeFuncao, with the same -128 to 127 limit on incoming values.
        ''' </summary>
        Private qtdAnosField As SByte
        
        Private qtdAnosFieldSpecified As Boolean
        
        Private samdTransField As Integer
        
        Private samdTransFieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short serialized at position 13, just before usaSoe.
        ''' </summary>
        Private tpProfisField As Short
        
        Private tpProfisFieldSpecified As Boolean
        
        Private usaSoeField As SByte
        
        Private usaSoeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCliente() As String
            Get
                ' Nothing here means no codCliente element is written; an empty string writes an
                ' empty one.
                Return Me.codClienteField
            End Get
            Set
                Me.codClienteField = value
                Me.RaisePropertyChanged("codCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTarifa() As Short
            Get
                ' The getter ignores codTarifaSpecified: while the flag is False it still returns
                ' the last value assigned, or 0 if none was.
                Return Me.codTarifaField
            End Get
            Set
                ' Setting codTarifa leaves codTarifaSpecified unchanged; the caller must set both,
                ' and each raises its own notification.
                Me.codTarifaField = value
                Me.RaisePropertyChanged("codTarifa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTarifaSpecified() As Boolean
            Get
                ' XmlSerializer reads this flag when writing: True emits the codTarifa element,
                ' and False leaves it out even when codTarifa is non-zero.
                Return Me.codTarifaFieldSpecified
            End Get
            Set
                ' When reading, XmlSerializer sets this to True if a codTarifa element is present
                ' and leaves it False otherwise.
                Me.codTarifaFieldSpecified = value
                Me.RaisePropertyChanged("codTarifaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the shared sessionED reference; several tipoProfissionalED objects may
                ' point to the same session object.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property exigeFuncao() As SByte
            Get
                ' Example: exigeFuncao = 1 with exigeFuncaoSpecified = False writes no exigeFuncao
                ' element. After the flag is set to True, the element is written with value 1, and
                ' a reader then gets exigeFuncao 1 and exigeFuncaoSpecified True.
                Return Me.exigeFuncaoField
            End Get
            Set
                Me.exigeFuncaoField = value
                Me.RaisePropertyChanged("exigeFuncao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exigeFuncaoSpecified() As Boolean
            Get
                Return Me.exigeFuncaoFieldSpecified
            End Get
            Set
                Me.exigeFuncaoFieldSpecified = value
                Me.RaisePropertyChanged("exigeFuncaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property gadAnual() As SByte
            Get
                ' Returns 0 after reading a message without gadAnual; gadAnualSpecified is what
                ' tells that case apart from a real 0.
                Return Me.gadAnualField
            End Get
            Set
                Me.gadAnualField = value
                Me.RaisePropertyChanged("gadAnual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gadAnualSpecified() As Boolean
            Get
                Return Me.gadAnualFieldSpecified
            End Get
            Set
                Me.gadAnualFieldSpecified = value
                Me.RaisePropertyChanged("gadAnualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property hmsTrans() As Integer
            Get
                Return Me.hmsTransField
            End Get
            Set
                ' Stores the value without checking any range beyond what Integer allows.
                Me.hmsTransField = value
                Me.RaisePropertyChanged("hmsTrans")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsTransSpecified() As Boolean
            Get
                Return Me.hmsTransFieldSpecified
            End Get
            Set
                Me.hmsTransFieldSpecified = value
                Me.RaisePropertyChanged("hmsTransSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indCreden() As SByte
            Get
                Return Me.indCredenField
            End Get
            Set
                Me.indCredenField = value
                Me.RaisePropertyChanged("indCreden")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCredenSpecified() As Boolean
            Get
                ' Read by XmlSerializer before it writes indCreden; the flag itself never appears
                ' in the XML.
                Return Me.indCredenFieldSpecified
            End Get
            Set
                Me.indCredenFieldSpecified = value
                Me.RaisePropertyChanged("indCredenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indDisponib() As SByte
            Get
                Return Me.indDisponibField
            End Get
            Set
                Me.indDisponibField = value
                Me.RaisePropertyChanged("indDisponib")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indDisponibSpecified() As Boolean
            Get
                Return Me.indDisponibFieldSpecified
            End Get
            Set
                Me.indDisponibFieldSpecified = value
                Me.RaisePropertyChanged("indDisponibSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nome() As String
            Get
                ' nome has no flag, so Nothing omits the element and an empty string writes an
                ' empty one.
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property operador() As Long
            Get
                ' Returns 0 when operador was neither assigned nor present in the XML read.
                Return Me.operadorField
            End Get
            Set
                Me.operadorField = value
                Me.RaisePropertyChanged("operador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operadorSpecified() As Boolean
            Get
                Return Me.operadorFieldSpecified
            End Get
            Set
                Me.operadorFieldSpecified = value
                Me.RaisePropertyChanged("operadorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property qtdAnos() As SByte
            Get
                ' Values are limited to the SByte range, so any number above 127 must be rejected
                ' before it is assigned here.
                Return Me.qtdAnosField
            End Get
            Set
                Me.qtdAnosField = value
                Me.RaisePropertyChanged("qtdAnos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAnosSpecified() As Boolean
            Get
                Return Me.qtdAnosFieldSpecified
            End Get
            Set
                Me.qtdAnosFieldSpecified = value
                Me.RaisePropertyChanged("qtdAnosSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property samdTrans() As Integer
            Get
                ' Paired with samdTransSpecified, like hmsTrans; each of the two is sent only when
                ' its own flag is True.
                Return Me.samdTransField
            End Get
            Set
                Me.samdTransField = value
                Me.RaisePropertyChanged("samdTrans")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdTransSpecified() As Boolean
            Get
                Return Me.samdTransFieldSpecified
            End Get
            Set
                Me.samdTransFieldSpecified = value
                Me.RaisePropertyChanged("samdTransSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property seqAtu() As Integer
            Get
                ' seqAtu is written at position 12 when seqAtuSpecified is True.
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tpProfis() As Short
            Get
                Return Me.tpProfisField
            End Get
            Set
                Me.tpProfisField = value
                Me.RaisePropertyChanged("tpProfis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisSpecified() As Boolean
            Get
                ' If tpProfisSpecified is False, XmlSerializer skips tpProfis entirely, even after
                ' tpProfis has been set.
                Return Me.tpProfisFieldSpecified
            End Get
            Set
                Me.tpProfisFieldSpecified = value
                Me.RaisePropertyChanged("tpProfisSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property usaSoe() As SByte
            Get
                ' Order 14 is the highest here, so usaSoe is always the last child element
                ' written.
                Return Me.usaSoeField
            End Get
            Set
                Me.usaSoeField = value
                Me.RaisePropertyChanged("usaSoe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property usaSoeSpecified() As Boolean
            Get
                Return Me.usaSoeFieldSpecified
            End Get
            Set
                Me.usaSoeFieldSpecified = value
                Me.RaisePropertyChanged("usaSoeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoProfissionalPesqED inherits this event and notifier, so assignments on it raise
        ''' notifications through the base-class code.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Without subscribers, the long chain of setters run during deserialization raises
            ' nothing.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class tipoProfissionalPesqED
        Inherits tipoProfissionalED
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class pesquisaProfissionalPorAtividade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared as the subclass type. Because Option Strict is Off, assigning a plain
        ''' tipoProfissionalED here compiles but throws InvalidCastException at run time. The
        ''' subclass adds no members, so the XML carries exactly the base members under the
        ''' subclass's type name.
        ''' </summary>
        Private arg0Field As tipoProfissionalPesqED
        
        ''' <summary>
        ''' The same propriedadesLista second argument as in listaProfis3, serialized after arg0.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoProfissionalPesqED
            Get
                ' Returns the subclass instance, so every tipoProfissionalED member and its
                ' Specified flag is reachable through it.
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
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' The sender is this argument object, not the tipoProfissionalPesqED it holds.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaProfisResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries one full profissionalED as the result; when the element is missing from the
        ''' response, this is Nothing.
        ''' </summary>
        Private returnField As profissionalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As profissionalED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised when XmlSerializer fills the result while reading, as well as on manual
                ' assignment.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaProfis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Takes the same profissionalED argument shape as consultaNomeProfis, but it is a separate
        ''' type with its own XML type name.
        ''' </summary>
        Private arg0Field As profissionalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profissionalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notifies after the reference is stored, like every setter here.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaProfisVincResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The return member holds a single profisPesqED object, not a collection.
        ''' </summary>
        Private returnField As profisPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As profisPesqED
            Get
                ' Returns Nothing when the response had no return element.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The literal is "return", matching the property name without the escaping
                ' brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' Runs synchronously; a slow handler delays the setter that triggered it.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
