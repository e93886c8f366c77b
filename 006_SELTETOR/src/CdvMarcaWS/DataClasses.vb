Option Strict Off
Option Explicit On

Namespace CdvMarcaWS
    ''' <summary>
    ''' baseOrgCdvED adds no members to baseOrgED and exists as a separate XML type with its own
    ''' namespace. Its XmlInclude list tells XmlSerializer about tipoVeiculoED, marcaED,
    ''' marcaFavoritoED and marcaReduzED. That way an element declared as this type can be written
    ''' or read as any of them, identified by xsi:type. A further subclass sent in such an element
    ''' must be added to this list, or the serializer throws on meeting an unexpected type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaFavoritoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaReduzED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com")>  _
    Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class
    ''' <summary>
    ''' baseOrgED is the root of the data classes. It holds the fields every entity carries and the
    ''' single PropertyChanged event that all derived setters raise through the protected
    ''' RaisePropertyChanged. Its XmlInclude entries let an element typed as baseOrgED carry a
    ''' tipoVeiculoED or a baseOrgCdvED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://marca.cdv.teltalix.com/")>  _
    Public Class baseOrgED
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' This backing field is a Long and cannot be Nothing. Whether it goes on the wire is
        ''' therefore decided by ctrDthAtuFieldSpecified, not by its value.
        ''' </summary>
        Private ctrDthAtuField As Long
        ''' <summary>
        ''' This flag starts False, so a new object sends no ctrDthAtu element until
        ''' ctrDthAtuSpecified is set to True.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        Private controlePropriedadesField As controlePropriedadesOrgVer
        Private dadosSessaoField As sessionED
        ''' <summary>
        ''' Order fixes this element's position among the class's own elements: 0 here, then
        ''' controlePropriedades at 1 and dadosSessao at 2. Unqualified writes it in no XML
        ''' namespace. Assigning a value does not touch ctrDthAtuSpecified, so setting ctrDthAtu =
        ''' 42 alone still leaves the element out of the message.
        ''' </summary>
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
        ''' <summary>
        ''' XmlSerializer follows the Specified naming convention. When writing, it emits ctrDthAtu
        ''' only if this flag is True; when reading, it sets the flag True if the element was
        ''' present. XmlIgnore keeps the flag itself out of the XML.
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
        ''' <summary>
        ''' Reference members need no Specified flag: a Nothing value is left out of the XML, and an
        ''' absent element deserializes to Nothing.
        ''' </summary>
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
        ''' <summary>
        ''' dadosSessao holds a sessionED. Like controlePropriedades, it is sent only when not
        ''' Nothing.
        ''' </summary>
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
        ''' Derived classes have no event of their own, so every setter in marcaED, marcaFavoritoED
        ''' and tipoVeiculoED raises this one event through the helper below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' This is called once per assignment, even when the new value equals the old one.
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' This standalone XML type does not derive from baseOrgED, so it declares its own event and
    ''' helper. It holds values suffixed Inc and Atu: a date, IP text, org text and a user number.
    ''' The value-type members use Specified flags and the strings do not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class controlePropriedadesOrgVer
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Date is a value type whose default is the type's minimum value, so only
        ''' ctrDthIncFieldSpecified decides whether it is sent.
        ''' </summary>
        Private ctrDthIncField As Date
        Private ctrDthIncFieldSpecified As Boolean
        ''' <summary>
        ''' The four String members have no Specified flags; leaving any of them Nothing omits its
        ''' element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        Private ctrNroIpIncField As String
        Private ctrOrgAtuField As String
        Private ctrOrgIncField As String
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc follow the Long plus flag pattern. Each flag must be set True
        ''' separately for its number to be sent.
        ''' </summary>
        Private ctrUsuAtuField As Long
        Private ctrUsuAtuFieldSpecified As Boolean
        Private ctrUsuIncField As Long
        Private ctrUsuIncFieldSpecified As Boolean
        ''' <summary>
        ''' Order runs 0 to 6 over the seven serialized members, so the element sequence in the XML
        ''' follows these numbers. The Specified properties are excluded.
        ''' </summary>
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
        ''' A value of 0 is sent only if ctrUsuAtuSpecified is True. Otherwise the element is left
        ''' out, which the receiver may treat differently from an explicit 0.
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
        ''' ctrUsuInc has the same rule with ctrUsuIncSpecified, set independently of
        ''' ctrUsuAtuSpecified.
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
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' This reaches the same result as the RaiseEvent in baseOrgED but takes a different route.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden backing field Visual Basic creates for the event.
            ' Copying it to a local first means a handler removed on another thread between the
            ' test and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' marcaED is the entity that altera, consultaSimples and inclui in the client take and return.
    ''' Its own elements are nomeMarca, nroIntMarca, tipoVeiculoED and tpSituacao, alongside the
    ''' members inherited from baseOrgED. Its setters raise the event declared in baseOrgED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits SELTETOR.CdvMarcaWS.baseOrgCdvED
        Private nomeMarcaField As String
        Private nroIntMarcaField As Long
        ''' <summary>
        ''' Worked case: with nroIntMarca = 15 and this flag left False, no nroIntMarca element is
        ''' written, so the service sees no number at all rather than 15. Both must be set to send
        ''' it.
        ''' </summary>
        Private nroIntMarcaFieldSpecified As Boolean
        Private tipoVeiculoEDField As tipoVeiculoED
        Private tpSituacaoField As String
        ''' <summary>
        ''' Order values 0 to 3 here apply to this class's own members and are independent of the 0
        ''' to 2 in baseOrgED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' <summary>
        ''' The nested tipoVeiculoED is written as a child element containing its own fields and its
        ''' inherited base fields. A Nothing value leaves it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        ''' <summary>
        ''' tpSituacao is a plain string; marcaFavoritoED and tipoVeiculoED declare their own
        ''' separate members with the same name.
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
    ''' marcaFavoritoED ties a full marcaED to a codCredenciado and its own nroIntMarcaFavorito
    ''' number. It is the payload of consultaSimplesFavorito and of that class's response below.
    ''' Listing Order before Form in the attributes changes nothing about the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaFavoritoED
        Inherits baseOrgCdvED
        Private codCredenciadoField As String
        ''' <summary>
        ''' The nested marcaED keeps its own Specified flags, so sending its nroIntMarca still needs
        ''' nroIntMarcaSpecified set on that inner object.
        ''' </summary>
        Private marcaEDField As marcaED
        Private nroIntMarcaFavoritoField As Long
        ''' <summary>
        ''' This flag must be set True for nroIntMarcaFavorito to be written, even when a marcaED is
        ''' attached.
        ''' </summary>
        Private nroIntMarcaFavoritoFieldSpecified As Boolean
        Private tpSituacaoField As String
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marcaED() As marcaED
            Get
                Return Me.marcaEDField
            End Get
            Set
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntMarcaFavorito() As Long
            Get
                Return Me.nroIntMarcaFavoritoField
            End Get
            Set
                Me.nroIntMarcaFavoritoField = value
                Me.RaisePropertyChanged("nroIntMarcaFavorito")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaFavoritoSpecified() As Boolean
            Get
                Return Me.nroIntMarcaFavoritoFieldSpecified
            End Get
            Set
                Me.nroIntMarcaFavoritoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaFavoritoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' tipoVeiculoED holds a numbered vehicle type with a codCredenciado, an abbreviation text and
    ''' a description text. It can be sent on its own, and it is the type of marcaED's tipoVeiculoED
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits SELTETOR.CdvMarcaWS.baseOrgCdvED
        Private codCredenciadoField As String
        Private codTipoVeiculoField As Long
        ''' <summary>
        ''' As with the other Long keys, codTipoVeiculo = 0 and an absent codTipoVeiculo look alike
        ''' in memory. Only this flag tells them apart when writing.
        ''' </summary>
        Private codTipoVeiculoFieldSpecified As Boolean
        Private tpSituacaoField As String
        Private txtAbreviaturaField As String
        Private txtDescricaoField As String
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
        ''' <summary>
        ''' txtAbreviatura and txtDescricao are optional strings written in Order 3 and 4 after
        ''' tpSituacao, and are omitted when Nothing.
        ''' </summary>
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
    ''' This class wraps a single marcaFavoritoED as the element arg0, in the same XML namespace as
    ''' baseOrgED. It derives from Object rather than baseOrgED, so it has none of the base fields
    ''' and keeps its own event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class consultaSimplesFavorito
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private arg0Field As marcaFavoritoED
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
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' The event here fires only on assignment of arg0. Changes inside the marcaFavoritoED
        ''' raise that object's own event instead.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' This is the reply counterpart, carrying one marcaFavoritoED in the element return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marca.cdv.teltalix.com/")>  _
    Public Class consultaSimplesFavoritoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private returnField As marcaFavoritoED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As marcaFavoritoED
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
        ''' The event is raised once per assignment of [return], including the assignment made when
        ''' XmlSerializer fills the object from a reply.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
