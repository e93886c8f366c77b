' Defines the XML-serializable types exchanged with the tipoVeiculo service. There is an entity
' type, tipoVeiculoED, and a favourite type that nests it; both sit on a shared base holding audit
' and session data. There are also paging and ordering arguments used for list calls. Each type
' keeps its values in private fields and exposes them through properties whose setters raise
' PropertyChanged. XmlSerializer attributes fix the element order, the type namespaces, and which
' optional value-type elements are written. Callers must set the *Specified flags for optional
' numbers and dates to reach the wire. The XmlInclude lists let derived objects travel where a
' base type is declared.
Namespace CdvTipoVeiculoWS
    
    ''' <summary>
    ''' XmlSerializer writes inherited members before derived ones, so a serialized instance lists
    ''' ctrDthAtu, controlePropriedades and dadosSessao first. This class's five elements follow in
    ''' Order 0 to 4. Order values rank members only within their own class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits SELTETOR.CdvTipoVeiculoWS.baseOrgCdvED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' A Long can never be Nothing, so the paired codTipoVeiculoFieldSpecified flag is what
        ''' records whether the element is present.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtAbreviaturaField As String
        
        Private txtDescricaoField As String
        
        ''' <summary>
        ''' Unqualified form writes the element name without a namespace. A String property left as
        ''' Nothing is simply omitted from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                ' Setters raise the event on every assignment, even when the value is unchanged.
                ' The event is the one declared in baseOrgED, reached through its protected
                ' RaisePropertyChanged.
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: assigning codTipoVeiculo = 5 while codTipoVeiculoSpecified is still False sends
        ''' no codTipoVeiculo element at all, so the service sees the value as absent, not as 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer consults it when writing and
        ''' sets it to True when it finds the element while reading.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property txtAbreviatura() As String
            Get
                Return Me.txtAbreviaturaField
            End Get
            Set
                Me.txtAbreviaturaField = value
                Me.RaisePropertyChanged("txtAbreviatura")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last member at Order 4. A member added to this class would take Order 5 to
        ''' leave the existing sequence unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property txtDescricao() As String
            Get
                Return Me.txtDescricaoField
            End Get
            Set
                Me.txtDescricaoField = value
                Me.RaisePropertyChanged("txtDescricao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members. It contributes only its XML type namespace and the XmlInclude list. Because
    ''' of that list, a member declared as baseOrgCdvED can hold either subtype, written with an
    ''' xsi:type marker naming the actual class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SELTETOR.CdvTipoVeiculoWS.pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SELTETOR.CdvTipoVeiculoWS.tipoVeiculoFavoritoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SELTETOR.CdvTipoVeiculoWS.tipoVeiculoED))>  _
    Public Class baseOrgCdvED
        Inherits SELTETOR.CdvTipoVeiculoWS.baseOrgED
    End Class
    
    ''' <summary>
    ''' Root of the entity hierarchy and the only class in it that declares PropertyChanged. Its
    ''' XmlInclude list names every type below it, including the intermediate baseOrgCdvED, so the
    ''' serializer can resolve any of them when a member is declared as baseOrgED. Its XML type
    ''' namespace differs from that of its subclasses, and each must match what the service
    ''' declares.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoveiculo.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SELTETOR.CdvTipoVeiculoWS.pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SELTETOR.CdvTipoVeiculoWS.tipoVeiculoFavoritoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SELTETOR.CdvTipoVeiculoWS.baseOrgCdvED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SELTETOR.CdvTipoVeiculoWS.tipoVeiculoED))>  _
    Public Class baseOrgED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as a Long rather than a Date, and serialized only when ctrDthAtuSpecified is True.
        ''' An unset flag leaves the element out even when the value is nonzero.
        ''' </summary>
        Private ctrDthAtuField As Long
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object written as a child element with its own ctr* members. Nothing omits the
        ''' element entirely.
        ''' </summary>
        Private controlePropriedadesField As SELTETOR.CdvTipoVeiculoWS.controlePropriedadesOrgVer
        
        Private dadosSessaoField As SELTETOR.CdvTipoVeiculoWS.sessionED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Long
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Assigning a controlePropriedadesOrgVer here does not subscribe to its own
        ''' PropertyChanged, so changes inside it are not reported by this object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As SELTETOR.CdvTipoVeiculoWS.controlePropriedadesOrgVer
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a child element like controlePropriedades, after it because of Order 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As SELTETOR.CdvTipoVeiculoWS.sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Subclasses share this single event. A listener attached to a tipoVeiculoED therefore
        ''' hears about both inherited and declared properties, told apart only by the property name
        ''' string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclass setters can call it. With no subscribers attached, RaiseEvent
        ''' does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the ctr* audit values as Inc and Atu pairs: a date, an IP string, an Org string and a
    ''' user Long. It is outside the inheritance chain and declares its own event. The Atu timestamp
    ''' is not here; it is the Long ctrDthAtu on baseOrgED, while ctrDthInc here is a Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class controlePropriedadesOrgVer
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type, so it needs a Specified flag just like the Long members. Without
        ''' the flag the default date is never sent.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' With ctrUsuAtuSpecified True, a value of 0 is written as 0; with it False, nothing is
        ''' written. The same holds for ctrUsuInc and its flag.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' The four String members have no flags; each is written whenever it is not Nothing.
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
        ''' XmlIgnore keeps this flag out of the XML; it only steers whether ctrUsuAtu is written.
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
        ''' Separate from the event in baseOrgED, so listeners on an entity are not told when values
        ''' inside its controlePropriedades change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With no subscribers attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a tipoVeiculoFavoritoED as arg0 with a propriedadesLista as arg1, written in that
    ''' order. This is the same arg0/arg1 shape the subgroup client uses for its list request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class listaFavorito
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As tipoVeiculoFavoritoED
        
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Nothing omits the element. A supplied object is written with its base-class elements
        ''' first, then its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoFavoritoED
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
        
        ''' <summary>
        ''' Each non-entity class carries its own copy of this event and its raiser, so no change
        ''' notifications cross between them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares codCredenciado and tpSituacao with tipoVeiculoED but holds a whole tipoVeiculoED
    ''' object rather than only its code. The nested entity, including its own inherited elements,
    ''' is written inside the tipoVeiculo element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoFavoritoED
        Inherits SELTETOR.CdvTipoVeiculoWS.baseOrgCdvED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Paired with nroIntTipoVeiculoFavoritoFieldSpecified. The Long is written only when that
        ''' flag is True.
        ''' </summary>
        Private nroIntTipoVeiculoFavoritoField As Long
        
        Private nroIntTipoVeiculoFavoritoFieldSpecified As Boolean
        
        Private tipoVeiculoField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntTipoVeiculoFavorito() As Long
            Get
                Return Me.nroIntTipoVeiculoFavoritoField
            End Get
            Set
                Me.nroIntTipoVeiculoFavoritoField = value
                Me.RaisePropertyChanged("nroIntTipoVeiculoFavorito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoVeiculoFavoritoSpecified() As Boolean
            Get
                Return Me.nroIntTipoVeiculoFavoritoFieldSpecified
            End Get
            Set
                Me.nroIntTipoVeiculoFavoritoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoVeiculoFavoritoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning an object does not subscribe to its PropertyChanged, so edits made inside the
        ''' nested tipoVeiculoED are not reported by this favourite.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tipoVeiculo() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoField
            End Get
            Set
                Me.tipoVeiculoField = value
                Me.RaisePropertyChanged("tipoVeiculo")
            End Set
        End Property
        
        ''' <summary>
        ''' Written after tipoVeiculo because of Order 3, even though it is a plain string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
    ''' Carries an ordered list of ordem entries plus two Integer values. The Integers have no
    ''' Specified flags, so they are always written, and an untouched instance sends 0 for both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ordenacaoField() As ordem
        
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' XmlElement on an array writes one ordenacao element per entry, with no wrapping element.
        ''' IsNullable lets a Nothing entry be written as an element marked xsi:nil, while a Nothing
        ''' array writes no elements at all. Entry order is kept on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' Only this setter raises the event. Replacing an element inside the stored array
                ' afterwards notifies no one.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized. Example: a new propriedadesLista with only ordenacao set still sends
        ''' primeiro and quantidade as 0.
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
    ''' Pairs the Boolean crescente with the String propriedade. The Boolean has no Specified flag,
    ''' so a fresh instance sends crescente as false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private crescenteField As Boolean
        
        Private propriedadeField As String
        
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
        ''' Written after crescente because of Order 1, and omitted when Nothing.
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
        
        ''' <summary>
        ''' With no subscribers attached, RaiseEvent does nothing, so instances built only for
        ''' serialization behave the same with or without listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
