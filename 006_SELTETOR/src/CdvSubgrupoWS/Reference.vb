' Defines the XML-serializable request, response and entity classes exchanged with a remote
' subgroup service. Request wrappers carry a subgrupoED in arg0, and response wrappers return one
' in [return]. The entity graph descends from baseOrgED. XmlSerializer reads and writes every
' class only through its public properties, using the Order, Form, IsNullable and XmlInclude
' attributes to fix element order, unqualified child names, nil handling and which derived types
' may stand in for a declared base type. Each optional value-type element is paired with a
' Specified flag that the serializer checks before writing and sets after reading, and every
' setter stores its value and then raises PropertyChanged with that property's name.
Option Strict On
Option Explicit On


Namespace CdvSubgrupoWS
    
    ''' <summary>
    ''' Request body for the include operation. The serializer writes the single subgrupoED as an
    ''' unqualified arg0 child element. Because IsNullable is not set, a null arg0 is left out of
    ''' the XML rather than sent as a nil element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class incluiSubgrupo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. Only the arg0 setter assigns it in this class, so every change
        ''' to it goes through the notification below.
        ''' </summary>
        Private arg0Field As subgrupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As subgrupoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event is raised so that a handler reading arg0
                ' back sees the new subgroup. The event fires on every assignment, even when the
                ' same reference is assigned again.
                Me.arg0Field = value
                ' The string must match the property name exactly. If the property is renamed
                ' without changing this string, listeners keep watching a name that never fires.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here are notified by RaisePropertyChanged. An object the deserializer
        ''' has just created has no handlers yet, so property sets made while reading XML go
        ''' unobserved.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters can call this
            ' unconditionally. Handlers run synchronously inside the setter, so an exception
            ' thrown by one escapes from the property assignment after the field has already
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for the include operation. It holds the subgrupoED the service sends back in
    ''' an element named return, and a reply without that element leaves the property Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class incluiSubgrupoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Bracketed in the property declaration because Return is a Visual Basic keyword; the XML
        ''' element and the notified name are both plain return.
        ''' </summary>
        Private returnField As subgrupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As subgrupoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The brackets are only Visual Basic escaping, so listeners filtering on the name
                ' must compare against return without brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for the consult operation, shaped exactly like the include response. The
    ''' returned subgrupoED arrives in a single unqualified return element, or the property stays
    ''' Nothing when the element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class consultaSubgrupoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As subgrupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As subgrupoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The value is assigned before notifying, so handlers reading [return] already see
                ' the new subgroup; reassigning the same instance still raises the event.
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
    ''' Request body for the exclude operation. It carries the subgroup to act on in arg0 with the
    ''' same serialization rules as the include request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class excluiSubgrupo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As subgrupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As subgrupoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The reference is kept as given rather than copied, so later edits to the
                ' subgrupoED's own properties are not reported through this object's
                ' PropertyChanged.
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
    ''' Response body for the exclude operation. With no properties, it serializes as an empty
    ''' element, and any child elements in a reply have no member to land in, so the serializer's
    ''' default handling skips them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class excluiSubgrupoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Intermediate level of the entity hierarchy that adds no members. It gives its subclasses a
    ''' separate XML type namespace from baseOrgED. The XmlInclude list lets the serializer write
    ''' and recognise the listed derived types through xsi:type wherever baseOrgCdvED is the
    ''' declared type. A new subclass that is not listed here and on baseOrgED makes the serializer
    ''' throw InvalidOperationException when it meets an instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoComponenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(subgrupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED))>  _
    Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class
    
    ''' <summary>
    ''' Component entity. Its elements follow the inherited baseOrgED elements, because the
    ''' serializer writes base-class members first and Order numbering restarts at 0 in each class.
    ''' Its setters notify through the event and protected RaisePropertyChanged declared in
    ''' baseOrgED, since this class declares neither.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class componenteED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Nested component of the same type, so a component can hold another to any depth and the
        ''' serializer recurses into it. A chain that leads back to an earlier instance makes
        ''' serialization fail with a circular-reference InvalidOperationException instead of
        ''' looping.
        ''' </summary>
        Private componenteED1Field As componenteED
        
        ''' <summary>
        ''' The ind* fields are plain strings. Whatever text the service sends is stored unchecked,
        ''' and a Nothing value leaves its element out of the XML.
        ''' </summary>
        Private indComponentePrincipalField As String
        
        Private indDesmonteObrigatorioField As String
        
        Private indDiscriminaComponenteField As String
        
        Private indExcludenteField As String
        
        Private indMonitoriaField As String
        
        ''' <summary>
        ''' Serialized without a wrapper element: each array item becomes its own sibling
        ''' listaComponenteExcludentes element. An empty array and a Nothing array therefore both
        ''' produce no elements and cannot be told apart in the XML.
        ''' </summary>
        Private listaComponenteExcludentesField() As componenteED
        
        ''' <summary>
        ''' Child components, flattened like the excludent list into repeated listaFilhos elements.
        ''' Each item is a full componenteED, so whole subtrees travel in one message.
        ''' </summary>
        Private listaFilhosField() As componenteED
        
        ''' <summary>
        ''' Nullable items keep their position: with IsNullable set, a Nothing entry is written as a
        ''' listaIdExcludente element marked xsi:nil, so an array of 3, Nothing, 5 round-trips as
        ''' three elements.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Holds 0 until assigned. The serializer writes it only when the matching Specified flag
        ''' is True.
        ''' </summary>
        Private nroAgrupadorComponenteField As Long
        
        ''' <summary>
        ''' When False, the serializer leaves nroAgrupadorComponente out even if it holds a value,
        ''' and setting the number does not touch this flag. For example, nroAgrupadorComponente = 7
        ''' with the flag still False sends nothing. Reading XML that contains the element sets both
        ''' the number and this flag to True.
        ''' </summary>
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        ''' <summary>
        ''' Same Specified pairing as above: nroIntComponente reaches the XML only when this flag is
        ''' True, and a reply without the element leaves both at their defaults of 0 and False.
        ''' </summary>
        Private nroIntComponenteFieldSpecified As Boolean
        
        Private nroOrdenacaoComponenteField As Long
        
        ''' <summary>
        ''' Governs whether nroOrdenacaoComponente is written. A caller that sets the ordering
        ''' number must also set this flag for the value to travel.
        ''' </summary>
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' The part is carried in full as a nested element; Nothing omits it and the serializer
        ''' writes no placeholder.
        ''' </summary>
        Private pecaEDField As pecaED
        
        Private qtdMaxPermitidaField As Long
        
        ''' <summary>
        ''' A quantity of 0 the caller really means still needs this flag set to True. Otherwise 0
        ''' and "not sent" look the same, because the element is dropped and the receiver never sees
        ''' it.
        ''' </summary>
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested vehicle-type entity, written in full when present and omitted when Nothing.
        ''' </summary>
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("componenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED1() As componenteED
            Get
                Return Me.componenteED1Field
            End Get
            Set
                ' The property is named componenteED1 while its element is named componenteED, so
                ' the notified name and the XML name differ by design of the attribute.
                Me.componenteED1Field = value
                Me.RaisePropertyChanged("componenteED1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                Me.indComponentePrincipalField = value
                Me.RaisePropertyChanged("indComponentePrincipal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDesmonteObrigatorio() As String
            Get
                Return Me.indDesmonteObrigatorioField
            End Get
            Set
                Me.indDesmonteObrigatorioField = value
                Me.RaisePropertyChanged("indDesmonteObrigatorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDiscriminaComponente() As String
            Get
                Return Me.indDiscriminaComponenteField
            End Get
            Set
                Me.indDiscriminaComponenteField = value
                Me.RaisePropertyChanged("indDiscriminaComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indExcludente() As String
            Get
                Return Me.indExcludenteField
            End Get
            Set
                Me.indExcludenteField = value
                Me.RaisePropertyChanged("indExcludente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indMonitoria() As String
            Get
                Return Me.indMonitoriaField
            End Get
            Set
                Me.indMonitoriaField = value
                Me.RaisePropertyChanged("indMonitoria")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaComponenteExcludentes() As componenteED()
            Get
                Return Me.listaComponenteExcludentesField
            End Get
            Set
                ' The setter keeps the caller's array reference. Replacing an element inside that
                ' array afterwards raises no event; only assigning a new array does.
                Me.listaComponenteExcludentesField = value
                Me.RaisePropertyChanged("listaComponenteExcludentes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property listaFilhos() As componenteED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                ' As with the excludent list, notification covers only replacing the whole array,
                ' not changes to its items or to the child components themselves.
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaIdExcludente() As System.Nullable(Of Long)()
            Get
                Return Me.listaIdExcludenteField
            End Get
            Set
                ' Assigning Nothing here sends no elements at all, while an array containing
                ' Nothing items sends nil elements for them.
                Me.listaIdExcludenteField = value
                Me.RaisePropertyChanged("listaIdExcludente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAgrupadorComponenteSpecified() As Boolean
            Get
                Return Me.nroAgrupadorComponenteFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag out of the XML. The serializer still finds it by the
                ' name pattern of the property name plus Specified, so renaming either member
                ' silently breaks the pairing.
                Me.nroAgrupadorComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroAgrupadorComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponenteSpecified() As Boolean
            Get
                Return Me.nroIntComponenteFieldSpecified
            End Get
            Set
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
                Me.nroOrdenacaoComponenteField = value
                Me.RaisePropertyChanged("nroOrdenacaoComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroOrdenacaoComponenteSpecified() As Boolean
            Get
                Return Me.nroOrdenacaoComponenteFieldSpecified
            End Get
            Set
                Me.nroOrdenacaoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroOrdenacaoComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property pecaED() As pecaED
            Get
                Return Me.pecaEDField
            End Get
            Set
                Me.pecaEDField = value
                Me.RaisePropertyChanged("pecaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                ' Storing a quantity does not mark it as present; qtdMaxPermitidaSpecified must be
                ' set separately for the value to be serialized.
                Me.qtdMaxPermitidaField = value
                Me.RaisePropertyChanged("qtdMaxPermitida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxPermitidaSpecified() As Boolean
            Get
                Return Me.qtdMaxPermitidaFieldSpecified
            End Get
            Set
                Me.qtdMaxPermitidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Part entity written after the inherited baseOrgED elements, with its own elements ordered 0
    ''' through 5. Its nomeReduzido and tpSituacao are separate from the same-named members on
    ''' componenteED and share no storage with them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pecaED
        Inherits baseOrgCdvED
        
        Private indDiversaField As String
        
        Private nomeCompletoField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Defaults to 0. It is written only when nroIntPecaSpecified is True.
        ''' </summary>
        Private nroIntPecaField As Long
        
        ''' <summary>
        ''' Set to True by the deserializer when nroIntPeca is present in the XML. A caller building
        ''' a part must set it to True for nroIntPeca to be sent.
        ''' </summary>
        Private nroIntPecaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Free text stored as received; Nothing omits the element, and an empty string is written
        ''' as an empty element.
        ''' </summary>
        Private txtObsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                Me.nroIntPecaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root of the entity hierarchy and the one place where PropertyChanged and
    ''' RaisePropertyChanged are declared for it. The XmlInclude list repeats baseOrgCdvED and its
    ''' subclasses so the serializer accepts any of them where baseOrgED is expected, tagging each
    ''' with xsi:type. Its three elements are always written before any subclass element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grupoComponenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(subgrupoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED))>  _
    Public Class baseOrgED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as a Long, not a Date, and written only when ctrDthAtuSpecified is True. A caller
        ''' sending it back unchanged must keep the flag as it came in.
        ''' </summary>
        Private ctrDthAtuField As Long
        
        ''' <summary>
        ''' Mirrors whether ctrDthAtu was present in the XML read, and decides whether it is written
        ''' again.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested property-control record, written in full when present and omitted when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrgVer
        
        ''' <summary>
        ''' Nested sessionED element, serialized by reference like the other nested entities and
        ''' omitted when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Long
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Assigning a value here leaves ctrDthAtuSpecified unchanged, so the new number is
                ' sent only if the flag is already True.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrgVer
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' One subscription on a componenteED or pecaED instance receives changes to both their own
        ''' properties and the inherited ones, because all of their setters raise this single event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that the derived setters can raise the event declared here. The name passed
        ''' is not checked against real properties, so a misspelt string reaches listeners
        ''' unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record of Inc and Atu value pairs attached to every baseOrgED. It uses the same XML type
    ''' namespace as the request and response classes. The numeric and date members use Specified
    ''' flags, while the string members are simply omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class controlePropriedadesOrgVer
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date value type defaulting to Date.MinValue. It is written only when
        ''' ctrDthIncSpecified is True, so an untouched record sends no date at all rather than the
        ''' minimum date.
        ''' </summary>
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' Must be set alongside ctrDthInc for the date to be serialized. Reading XML that contains
        ''' ctrDthInc sets it automatically.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The address strings are kept as plain text with no format check; Nothing omits the
        ''' element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Defaults to 0 and is written only when ctrUsuAtuSpecified is True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and is written only when ctrUsuIncSpecified is True, following the same
        ''' pairing as the other numeric members.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' Setting the date alone does not mark it as present; ctrDthIncSpecified must also
                ' be True for the new value to be written.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        ''' This record has its own event, separate from baseOrgED's. A handler attached to the
        ''' owning entity does not hear changes made inside the nested controlePropriedades object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
