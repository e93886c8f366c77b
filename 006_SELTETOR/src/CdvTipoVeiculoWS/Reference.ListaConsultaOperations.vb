Option Strict On
Option Explicit On

Namespace CdvTipoVeiculoWS

    ''' <summary>
    ''' GeneratedCode marks the class as tool output. DebuggerStepThrough makes the debugger step
    ''' over these accessors. DesignerCategory "code" opens the file in the code editor rather than
    ''' a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class conta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for arg0. It starts as Nothing, and XmlSerializer writes no element for a
        ''' Nothing reference here, so a conta built without setting arg0 is sent as an empty
        ''' wrapper.
        ''' </summary>
        Private arg0Field As tipoVeiculoED

        ''' <summary>
        ''' Unqualified form writes arg0 with no namespace, even though the wrapper type is
        ''' namespaced. The element name is taken from the property name, so renaming the property
        ''' renames the XML element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoED
            Get
                ' The getter only reads the field. No default object is built here, so code that
                ' reads arg0 on a new instance must be ready for Nothing.
                Return Me.arg0Field
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads arg0
                ' from the sender already sees the new value. Swapping these two lines would give
                ' handlers the old value.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Each wrapper class declares its own PropertyChanged event rather than inheriting one. A
        ''' handler attached to one instance hears only that instance's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected lets a derived class raise the event for properties it adds. The name passed
        ''' is not checked against the class's real properties. If the string drifts from the
        ''' property name after a rename, bound listeners watch a name that never fires.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no check for subscribers is
            ' needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the single return element of a reply. When XmlSerializer reads one, it builds a new
    ''' instance and assigns through the setter, so PropertyChanged does fire during reading. No
    ''' handler can be attached yet to that new object, though.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class contaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' There is no Specified companion, so this count is always read as a number. A reply
        ''' without a return element leaves it at 0.
        ''' </summary>
        Private returnField As Long

        ''' <summary>
        ''' The element is named return, after the property. The square brackets only let VB use its
        ''' keyword as an identifier; they never appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                ' A reply value such as 42 comes back as the Long 42. An element whose number lies
                ' outside the 64-bit Long range makes deserialization throw rather than wrap
                ' around.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The setter raises PropertyChanged on every assignment, including one that
                ' repeats the current value, so bound screens refresh each time.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is always Me, so a handler shared by several wrappers can tell
            ' from the sender which instance changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper with two arguments, unlike the one-argument wrappers around it. Either
    ''' argument may be left Nothing; its element is then simply dropped and the other is still
    ''' written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As tipoVeiculoED

        ''' <summary>
        ''' Starts as Nothing. With arg0 set and arg1 left unset, the request carries only the arg0
        ''' element.
        ''' </summary>
        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' There is no equality test before the assignment. Assigning the same arg0 object
                ' again still raises PropertyChanged.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' On the wire the sequence is arg0, then arg1; swapping the Order values swaps the two
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' The literal "arg1" must match the property name for bindings to react. It is
                ' kept in step by hand, not derived from the property.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no properties, so it maps a reply whose wrapper element carries no data. Child elements
    ''' that do arrive are not stored anywhere, since XmlSerializer skips elements it has no member
    ''' for. RaisePropertyChanged is never called from inside this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event and helper are kept even without properties, so code that handles every
            ' wrapper through INotifyPropertyChanged also works with this one.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The only wrapper in this file whose argument is a plain String rather than a structured
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class inativaTodos
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Nothing, which means the arg0 element is omitted unless a caller assigns a
        ''' string.
        ''' </summary>
        Private arg0Field As String

        ''' <summary>
        ''' A Nothing string is left out of the XML, not sent as an empty element. An empty string
        ''' is written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As String
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The string is stored as given, with no trimming or checks. Characters such as <
                ' and & are escaped by the serializer when the XML is written, not here.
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
    ''' Like excluiListaResponse, it has no members. A caller learns only that a reply was read, not
    ''' any value from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class inativaTodosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose single argument is a tipoVeiculoFavoritoED. That differs from the
    ''' tipoVeiculoED taken by conta, lista, consulta and testaExcluiComponenteAdicional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class excluiFavorito
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until set. A Nothing value leaves the request without an arg0 element.
        ''' </summary>
        Private arg0Field As tipoVeiculoFavoritoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoFavoritoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The event is raised after the store, on the thread that made the assignment. Any
                ' handler therefore runs synchronously before the setter returns.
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
    ''' Empty reply wrapper. Its event exists only to satisfy INotifyPropertyChanged, and no member
    ''' here ever raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class excluiFavoritoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as conta and testaExcluiComponenteAdicional: one tipoVeiculoED in arg0. The class
    ''' name becomes the XML type name, though, so these classes are not interchangeable on the
    ''' wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As tipoVeiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Passes the element and property name "arg0". Listeners matching on property
                ' names see the same string for every wrapper whose argument is arg0, so they must
                ' also check the sender's type to tell wrappers apart.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper whose result is a whole tipoVeiculoED rather than a number or flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Nothing reply value means the response carried no return element.
        ''' </summary>
        Private returnField As tipoVeiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoVeiculoED
            Get
                Return Me.returnField
            End Get
            Set
                ' Whatever object the serializer built from the reply is stored as is. The setter
                ' does no copying or checking of its members.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same member layout as consultaResponse, a single tipoVeiculoED named return. Only the class
    ''' name, and so the XML type name, differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As tipoVeiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoVeiculoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised during deserialization as well. Since the serializer works on a new
                ' instance, no handler has been attached at that moment.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One-argument request wrapper holding a tipoVeiculoED. Its reply type carries a Boolean
    ''' instead of an object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class testaExcluiComponenteAdicional
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As tipoVeiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning Nothing is allowed. It clears arg0, raises the event, and leaves the
                ' element out of the next serialized request.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class testaExcluiComponenteAdicionalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to False, and there is no Specified companion. The value is therefore always
        ''' written when this wrapper is serialized.
        ''' </summary>
        Private returnField As Boolean

        ''' <summary>
        ''' A reply without a return element leaves this False, which cannot be told apart from a
        ''' real False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                ' Reading a reply whose element says true sets the field to True through this
                ' setter. An element that does not parse as a boolean makes deserialization throw
                ' instead of falling back to False.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the wrappers, this type sits in a different XML namespace and derives from
    ''' baseOrgCdvED instead of Object. It declares no PropertyChanged event or RaisePropertyChanged
    ''' of its own, so the helper its setters call comes from the base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com")>  _
    Public Class pecaED
        Inherits SELTETOR.CdvTipoVeiculoWS.baseOrgCdvED

        ''' <summary>
        ''' Text fields such as this start as Nothing and are omitted from the XML until assigned.
        ''' </summary>
        Private indDiversaField As String

        Private nomeCompletoField As String

        Private nomeReduzidoField As String

        ''' <summary>
        ''' Starts at 0. It is serialized only when nroIntPecaSpecified is True.
        ''' </summary>
        Private nroIntPecaField As Long

        ''' <summary>
        ''' The field defaults to False, so a new pecaED leaves nroIntPeca out until the flag is
        ''' set.
        ''' </summary>
        Private nroIntPecaFieldSpecified As Boolean

        Private tpSituacaoField As String

        Private txtObsField As String

        ''' <summary>
        ''' Once any member of a type uses Order, XmlSerializer requires every serialized member of
        ''' that type to have one. The numbers 0 to 5 fix the element sequence, so renumbering these
        ''' properties reorders the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                ' Raises through the base type's helper, so subscribers attach to the event
                ' exposed on the pecaED object itself.
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                ' Each setter raises for its own property name only. Changing nomeCompleto does
                ' not signal nomeReduzido even though both are text names.
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property

        ''' <summary>
        ''' Setting nroIntPeca does not set nroIntPecaSpecified, so a caller must set both or the
        ''' number is never sent. With the flag False, a read value of 0 cannot be told apart from a
        ''' missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                ' Only nroIntPeca is announced here. Listeners watching nroIntPecaSpecified get no
                ' event until that flag is set separately.
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer links this flag to nroIntPeca by the "Specified" naming convention. While
        ''' it is False, nroIntPeca is left out of the XML even if it holds a value. On reading, it
        ''' is set True only when the element was present. XmlIgnore keeps the flag itself off the
        ''' wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own event. For example, setting nroIntPeca to 17 and
                ' then nroIntPecaSpecified to True raises "nroIntPeca" then "nroIntPecaSpecified".
                ' Only after the second assignment does 17 reach the XML.
                Me.nroIntPecaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' The string is stored without checks. Any value, including an empty one, is
                ' written as given, and Nothing drops the element.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' Last element in the pecaED sequence at Order 5. A new property placed after it
                ' needs a higher Order number to keep the existing order.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request wrapper whose two arguments are a pecaED and a String, in that element order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class listaTipoVeiculoComponentesAdicionaisSalvos
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until set. When it holds a pecaED, the pecaED's own child elements are written
        ''' inside arg0 in that type's Order sequence.
        ''' </summary>
        Private arg0Field As pecaED

        ''' <summary>
        ''' Starts as Nothing, so the arg1 element is dropped unless a caller assigns a string.
        ''' </summary>
        Private arg1Field As String

        ''' <summary>
        ''' arg0 is a pecaED, whose type lives in the other namespace, but the element itself is
        ''' written unqualified like the other arguments.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the pecaED as given. Later changes made through that object raise its own
                ' PropertyChanged, not this wrapper's.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' arg1 follows arg0 in the element sequence. A Nothing value is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As String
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
            ' Raised from both setters with their property names, so one handler on this wrapper
            ' can tell an arg0 change from an arg1 change by the name in the event arguments.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
