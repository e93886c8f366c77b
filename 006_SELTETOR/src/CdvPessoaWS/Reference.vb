' Defines XML-serializable data classes whose public properties map one-to-one onto XML elements
' in a single namespace. Some classes hold arguments named arg0 and arg1, mostly a pessoaED plus a
' propriedadesLista, while others hold a single member named return. propriedadesLista in turn
' holds an array of ordem entries. Every class implements INotifyPropertyChanged the same way:
' each setter stores its value and then calls RaisePropertyChanged with the property's name. No
' class checks or validates anything, and no class holds state shared with another.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvPessoaWS

    ''' <summary>
    ''' Holds two Long user values, a date, and four strings. The Long and Date members each come
    ''' with a companion Boolean flag, while the strings have none. DebuggerStepThrough makes the
    ''' debugger step over these accessors. DesignerCategory("code") stops Visual Studio from
    ''' opening the class in a designer.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class controlePropriedadesOrgVer
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts at Date.MinValue and is written only when ctrDthIncFieldSpecified is True, so a
        ''' caller that sets only the date sends nothing.
        ''' </summary>
        Private ctrDthIncField As Date

        ''' <summary>
        ''' Backing flag for ctrDthIncSpecified, which XmlSerializer consults to decide whether
        ''' ctrDthInc appears in the XML at all.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean

        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <summary>
        ''' Order fixes the element sequence, and XmlSerializer requires an Order on every
        ''' serialized member once any member has one. Unqualified means the child element is
        ''' written without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' The setter does not compare the new value with the old one, so assigning an
                ' identical value still raises PropertyChanged.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, but XmlSerializer still reads a Boolean named
        ''' ctrDthIncSpecified by convention. When serializing, the date element is emitted only if
        ''' the flag is True. When deserializing, the flag is set True only if the element was
        ''' present. Setting ctrDthInc does not touch this flag; for example, assigning a date while
        ''' the flag stays False produces XML with no ctrDthInc element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A String has no companion flag, so a Nothing value is simply left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property

        ''' <summary>
        ''' A Long cannot be Nothing, so ctrUsuAtuSpecified alone decides whether this element is
        ''' sent. When the element is absent on input, the value stays 0 and the flag stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        ''' <summary>
        ''' Same convention as ctrDthIncSpecified; leaving this False drops ctrUsuAtu even when it
        ''' is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 6 places this element last, after ctrUsuAtu; the two Specified flags take no Order
        ''' because they are never serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside ctrUsuInc for the value to be sent. After reading XML, False
        ''' means the element was missing rather than zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Listeners attach here. Because the event is declared with VB event syntax, no subscriber
        ''' is required.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter funnels through this routine. The property name is passed as a literal
        ''' string, so renaming a property without updating its string leaves listeners receiving
        ''' the old name. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Pairs a pessoaED in element arg0 with a propriedadesLista in element arg1, in that order.
    ''' lista and listaFornecedorCredenciado have exactly the same members and attributes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class listaFornecedorNaoCredenciado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Written as element arg0; when Nothing, the element is omitted instead of being sent as
        ''' nil.
        ''' </summary>
        Private arg0Field As pessoaED

        ''' <summary>
        ''' Carries the ordering and the primeiro and quantidade values that accompany arg0.
        ''' </summary>
        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pessoaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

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

    ''' <summary>
    ''' Groups an array of ordem entries with two Integer values. All three are serialized in the
    ''' order ordenacao, primeiro, quantidade.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Array of ordem entries; Nothing and an empty array both produce no ordenacao elements.
        ''' </summary>
        Private ordenacaoField() As ordem

        Private primeiroField As Integer

        Private quantidadeField As Integer

        ''' <summary>
        ''' Because XmlElement rather than XmlArray is applied to an array, each ordem becomes its
        ''' own ordenacao element, repeated with no wrapping element. IsNullable True means a
        ''' Nothing entry inside the array is written as an element marked xsi:nil rather than being
        ''' skipped. For example, an array of two ordem objects yields two sibling ordenacao
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        ''' <summary>
        ''' An Integer with no Specified companion is always serialized, so a value the caller never
        ''' sets goes out as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property

        ''' <summary>
        ''' Also always written; when the element is absent on input, the value remains 0, which
        ''' cannot be told apart from an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One ordenacao entry: a property name string and a Boolean crescente flag, written in that
    ''' order.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to False and, having no Specified companion, is always serialized, so an unset
        ''' entry sends crescente as false.
        ''' </summary>
        Private crescenteField As Boolean

        Private propriedadeField As String

        ''' <summary>
        ''' Order 0 puts crescente before propriedade inside each ordenacao element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property

        ''' <summary>
        ''' When Nothing, the propriedade element is omitted, leaving an entry that carries only
        ''' crescente.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same members as listaFornecedorNaoCredenciado and lista; it is kept as a separate type so it
    ''' serializes under its own XML type name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class listaFornecedorCredenciado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Written as element arg0 under this type; when Nothing, the element is omitted.
        ''' </summary>
        Private arg0Field As pessoaED

        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pessoaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Written as element arg1 after arg0; when Nothing, no arg1 element is sent.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps a single pessoaED in an element named return.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As pessoaED

        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return. Since no element name is given,
        ''' XmlSerializer uses the member name, and the XML element is return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pessoaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The change notification uses the bare name without brackets, matching the XML
                ' element name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds only a pessoaED as arg0; conta and contaCliente have the same shape.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As pessoaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pessoaED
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
    ''' Holds a Long result together with a Specified flag, unlike contaResponse, which has the same
    ''' Long but no flag.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class contaClienteResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays 0 when the return element is missing from the XML; check returnSpecified to tell
        ''' that case from an actual 0.
        ''' </summary>
        Private returnField As Long

        Private returnFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer sets this True only when a return element was read, and emits return only
        ''' when it is True. When building one of these by hand, set it together with return.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property returnSpecified() As Boolean
            Get
                Return Me.returnFieldSpecified
            End Get
            Set
                Me.returnFieldSpecified = value
                Me.RaisePropertyChanged("returnSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds only a pessoaED as arg0, written as element arg0 when not Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class contaCliente
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As pessoaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pessoaED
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
    ''' Same members and element order as the two listaFornecedor classes: arg0 first, then arg1.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As pessoaED

        Private arg1Field As propriedadesLista

        ''' <summary>
        ''' Written as element arg0 ahead of arg1, as Order 0 requires.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pessoaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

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

    ''' <summary>
    ''' Holds a Long in element return with no Specified flag. The value is therefore always
    ''' written, and a missing element reads back as 0. For example, XML without a return element
    ''' and XML with a return element of 0 both leave return equal to 0 here.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class contaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As Long

        ''' <summary>
        ''' Escaped with brackets for the same reason as in consultaResponse; the element is still
        ''' named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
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

    ''' <summary>
    ''' Carries a single pessoaED as arg0; contaResponse has a Long return member rather than a
    ''' pessoaED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class conta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As pessoaED

        ''' <summary>
        ''' When Nothing, the arg0 element is omitted, leaving an empty conta element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pessoaED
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
    ''' Wraps a pessoaED in element return, with the same shape as consultaResponse.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.example/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As pessoaED

        ''' <summary>
        ''' When Nothing, the element is omitted rather than being written as nil, since IsNullable
        ''' is not set here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pessoaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that a derived class can raise notifications for its own properties through
        ''' the same path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
