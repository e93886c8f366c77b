' Defines the XML data shapes exchanged with a SOAP service, plus the wrapped response message
' that returns an array of modeloVO. appED is the shared abstract base. It holds control fields, a
' delete flag and a propLista, and it owns the single PropertyChanged event that its subclasses
' raise through its protected helper. propLista nests an array of ordem entries, and modeloAnoED
' nests a modeloED, so an object graph maps onto nested XML elements. The XmlSerializer reads and
' writes these classes through their public properties in the declared Order, and each paired
' Specified flag decides whether a value-type element is present.
Namespace CdvModeloSoapWS
    
    ''' <summary>
    ''' The XmlInclude list lets the serializer accept and emit the listed subclasses wherever a
    ''' member is typed as appED, marking the concrete type with xsi:type. A new subclass used
    ''' polymorphically must be added here, or serialization fails with an unexpected-type error.
    ''' Being MustInherit, appED is never instantiated directly, so every object on the wire is one
    ''' of those subclasses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public MustInherit Class appED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type and can never be Nothing, so an absent element is represented by
        ''' this field staying at Date.MinValue together with the paired Specified flag being False.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Backs ctrDthAtuSpecified. The serializer sets it to True when the element is read, and
        ''' it must be True for the element to be written on output.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner: a Nothing string is simply left out of the XML,
        ''' and a missing element leaves the field Nothing after reading.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long fields use the same Specified pairing as the dates, because 0 cannot be told apart
        ''' from an element that was not sent.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrVersao follows the same value-plus-flag pattern, and like the others it does not set
        ''' its flag when assigned.
        ''' </summary>
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean without a Specified partner, so it is always written. An object that never
        ''' touches it sends delete as false.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' A reference-typed nested object. When Nothing, the propLista element is omitted entirely
        ''' rather than sent empty.
        ''' </summary>
        Private propListaField As propLista
        
        ''' <summary>
        ''' Order values fix the element sequence in the XML and must stay unique within this class.
        ''' Once one member of a class uses Order, the serializer requires every serialized member
        ''' of that class to have one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' The field is assigned before the event fires, so handlers that read ctrDthAtu
                ' see the new value. There is no equality check, so assigning the same value still
                ' raises PropertyChanged.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, yet the serializer still recognises the
        ''' name suffix and uses it to gate the ctrDthAtu element.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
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
        ''' Strings need no Specified flag; whether this element appears depends only on the value
        ''' being Nothing or not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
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
        ''' Setting ctrVersao does not touch ctrVersaoSpecified. For example, after ctrVersao = 3
        ''' with the flag still False, no ctrVersao element is written, and the receiver sees no
        ''' version at all. Set both together when sending.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrVersao() As Long
            Get
                Return Me.ctrVersaoField
            End Get
            Set
                Me.ctrVersaoField = value
                Me.RaisePropertyChanged("ctrVersao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrVersaoSpecified() As Boolean
            Get
                Return Me.ctrVersaoFieldSpecified
            End Get
            Set
                Me.ctrVersaoFieldSpecified = value
                Me.RaisePropertyChanged("ctrVersaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written in every message, because without a Specified flag the serializer cannot treat
        ''' False as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new propLista raises the event only for this property. Changes made later
        ''' inside the propLista object raise propLista's own event, not appED's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' This single event is shared by every subclass. The subclasses declare no event of their
        ''' own and report their changes through the protected RaisePropertyChanged below, so one
        ''' subscription covers base and subclass properties alike.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter, in this class and in its subclasses, with the exact property
        ''' name. A misspelled name here would leave data-bound listeners showing stale values.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden backing delegate Visual Basic creates for the
            ' PropertyChanged event. Copying it into a local makes the null test and the call use
            ' the same delegate, even if another thread unsubscribes in between.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and invoking it would throw, so the
            ' raise is skipped.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Every handler in the invocation list receives this object as sender, which for a
                ' subclass instance is the subclass object itself.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries two integers and an ordered list of ordem entries. It is nested under appED and
    ''' serialized as a child element in appED's XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer with no Specified flag, so it is always written, as 0 when never set.
        ''' </summary>
        Private inicioField As Integer
        
        Private ordemField() As ordem
        
        ''' <summary>
        ''' Also always written. A receiver cannot distinguish 0 from a value that was never set.
        ''' </summary>
        Private tamanhoField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElement is placed on an array, the items appear as repeated ordem elements
        ''' directly inside propLista, with no wrapping list element. IsNullable lets a Nothing
        ''' entry in the array be written as an ordem element marked xsi:nil instead of being
        ''' dropped, which keeps the positions of the other entries intact.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                Me.tamanhoField = value
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of propLista.ordem: a property name string paired with a Boolean. The position of
    ''' each entry in the array is kept by element order on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Always serialized, so an entry built without setting asc is sent as false.
        ''' </summary>
        Private ascField As Boolean
        
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                Me.ascField = value
                Me.RaisePropertyChanged("asc")
            End Set
        End Property
        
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A flat record without the appED base, declared in a different XML namespace from appED. It
    ''' is the item type returned in listaReduzidaResponse. Its Long members use the Specified
    ''' pattern, so ids read from a response are only meaningful when their flag is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0 when the element is missing. Check codTipoVeiculoSpecified before treating
        ''' 0 as a real value.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private nomeMarcaField As String
        
        Private nomeModeloField As String
        
        Private nroIntMarcaField As Long
        
        Private nroIntMarcaFieldSpecified As Boolean
        
        Private nroIntModeloField As Long
        
        Private nroIntModeloFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Order restarts at 0 in every class, since ordering is per class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaSpecified() As Boolean
            Get
                Return Me.nroIntMarcaFieldSpecified
            End Get
            Set
                Me.nroIntMarcaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set
                Me.nroIntModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds its own members to appED's. The serializer writes the inherited appED elements first,
    ''' then these in their own Order. It sits in the same XML namespace as modeloVO rather than
    ''' appED's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloGenericoED
        Inherits appED
        
        Private nomeModeloGenericoField As String
        
        Private nroIntModeloGenericoField As Long
        
        Private nroIntModeloGenericoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared separately in each subclass; appED has no tpSituacao of its own, so code
        ''' handling an appED reference cannot reach it without casting.
        ''' </summary>
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Order restarts at 0 here, while the inherited appED elements, ordered 0 to 10, still
        ''' precede these in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeModeloGenerico() As String
            Get
                Return Me.nomeModeloGenericoField
            End Get
            Set
                Me.nomeModeloGenericoField = value
                Me.RaisePropertyChanged("nomeModeloGenerico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntModeloGenerico() As Long
            Get
                Return Me.nroIntModeloGenericoField
            End Get
            Set
                Me.nroIntModeloGenericoField = value
                Me.RaisePropertyChanged("nroIntModeloGenerico")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True along with nroIntModeloGenerico for the id to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloGenericoSpecified() As Boolean
            Get
                Return Me.nroIntModeloGenericoFieldSpecified
            End Get
            Set
                Me.nroIntModeloGenericoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloGenericoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
    ''' Extends appED and nests a modeloED, so serializing one instance also writes the whole nested
    ''' modeloED, with its own inherited appED fields, as a child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class modeloAnoED
        Inherits appED
        
        Private anoField As Long
        
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String codes with no Specified flag; Nothing means the element is omitted.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private indAvaliacaoField As String
        
        ''' <summary>
        ''' Nested reference. Nothing omits the modelo element, and on reading a message without it
        ''' the property stays Nothing, so callers should test it before dereferencing.
        ''' </summary>
        Private modeloField As modeloED
        
        Private nroIntModeloAnoField As Long
        
        Private nroIntModeloAnoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' The year is a Long with a Specified partner. For example, ano = 2020 with anoSpecified
        ''' False sends no ano element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set
                Me.anoField = value
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAvaliacao() As String
            Get
                Return Me.indAvaliacaoField
            End Get
            Set
                Me.indAvaliacaoField = value
                Me.RaisePropertyChanged("indAvaliacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Raises PropertyChanged only when the reference is replaced. Edits to the nested modeloED
        ''' raise events on that object instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with nroIntModeloAnoSpecified. A value read back is only meaningful when that flag
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModeloAno() As Long
            Get
                Return Me.nroIntModeloAnoField
            End Get
            Set
                Me.nroIntModeloAnoField = value
                Me.RaisePropertyChanged("nroIntModeloAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloAnoSpecified() As Boolean
            Get
                Return Me.nroIntModeloAnoFieldSpecified
            End Get
            Set
                Me.nroIntModeloAnoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloAnoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
    ''' Message contract for the response. IsWrapped makes the body a single listaReduzidaResponse
    ''' element in the remote namespace, with the members below as its children. EditorBrowsable
    ''' Advanced hides the type from default IntelliSense lists, though it stays fully usable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaReduzidaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaReduzidaResponse
        
        ''' <summary>
        ''' MessageBodyMember puts this field inside the wrapper. The XmlElement attribute flattens
        ''' the array, so each modeloVO appears as a repeated unqualified return element rather than
        ''' under a list element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As modeloVO
        
        ''' <summary>
        ''' Parameterless constructor, needed so the response can be created before the array is
        ''' filled in during deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as given. Later changes to that array's elements are
        ''' visible through this message.
        ''' </summary>
        Public Sub New(ByVal [return]() As modeloVO)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
