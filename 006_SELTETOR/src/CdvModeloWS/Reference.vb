' Defines the XML-serializable data classes exchanged with a SOAP web service about vehicle
' models, brands, vehicle types, generic models and model years, plus the request and response
' wrappers for a generic-model query and a model-year insert. Each entity inherits from baseOrgED
' through baseOrgCdvED, so it carries the inherited control block, session object and update
' value, and every setter calls the base RaisePropertyChanged so one subscription sees all
' changes. Entities nest: a model year holds a model, which holds its brand, vehicle type and
' generic model. Request wrappers send their payload in arg0 and response wrappers bring it back
' in return. The XmlInclude lists on the base classes let a member typed as a base class carry any
' listed subclass, which XmlSerializer marks with an xsi:type attribute.
Option Strict On
Option Explicit On

Namespace CdvModeloWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class modeloED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' comecaCom is a plain Boolean with no companion Specified flag, so XmlSerializer always
        ''' writes it; an untouched instance sends False rather than leaving the element out.
        ''' </summary>
        Private comecaComField As Boolean
        
        ''' <summary>
        ''' Reference-typed members like this one are left out of the XML while they hold Nothing,
        ''' because the element attributes here do not set IsNullable; assigning a marcaED makes the
        ''' serializer write the whole nested brand, including its inherited members.
        ''' </summary>
        Private marcaEDField As marcaED
        
        Private modeloGenericoEDField As modeloGenericoED
        
        Private nomeModeloField As String
        
        ''' <summary>
        ''' Being a Long, this value can never be Nothing, so whether it appears on the wire is
        ''' decided by nroIntModeloFieldSpecified, not by the number; a default 0 looks the same as
        ''' a deliberate 0 unless the flag is checked.
        ''' </summary>
        Private nroIntModeloField As Long
        
        ''' <summary>
        ''' XmlSerializer treats a Boolean member named after another member plus Specified as that
        ''' member's presence flag: it writes nroIntModelo only when this is True, and sets it to
        ''' True when the element is found during deserialization.
        ''' </summary>
        Private nroIntModeloFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Once one serialized member of a class has an Order, every serialized member of that
        ''' class needs one, or XmlSerializer rejects the type; the numbers fix element sequence
        ''' inside this class only, and inherited baseOrgED elements are written before these.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property comecaCom() As Boolean
            Get
                Return Me.comecaComField
            End Get
            Set
                Me.comecaComField = value
                ' The literal must match the property name exactly, because listeners match on it;
                ' renaming the property without changing this string leaves bound views stale. The
                ' event fires on every assignment, even when the new value equals the stored one.
                Me.RaisePropertyChanged("comecaCom")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property marcaED() As marcaED
            Get
                ' The getter returns the stored reference without creating anything, so on a new
                ' instance it yields Nothing; callers must assign a marcaED before setting members
                ' through this property.
                Return Me.marcaEDField
            End Get
            Set
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property modeloGenericoED() As modeloGenericoED
            Get
                Return Me.modeloGenericoEDField
            End Get
            Set
                Me.modeloGenericoEDField = value
                Me.RaisePropertyChanged("modeloGenericoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                ' A Nothing name removes the element from the XML entirely, while an empty string
                ' still writes an empty element.
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set
                ' Assigning here does not touch nroIntModeloSpecified. For example, setting
                ' nroIntModelo to 42 alone produces XML with no nroIntModelo element; the flag
                ' must also be set to True for 42 to be sent.
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML and out of the Order sequence, yet the
        ''' serializer still reads and sets it through the Specified naming convention.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set
                Me.nroIntModeloFieldSpecified = value
                ' Toggling the flag also notifies listeners, under its own name, separately from
                ' the value it governs.
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A model carries this vehicle type and also, through marcaED, a second vehicle-type
        ''' reference; the two are serialized independently and nothing here keeps them consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' No check is made on the text; whatever string is assigned is stored and written, and
        ''' Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class marcaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Order numbering in marcaED restarts at 0, so nomeMarca is the first element after the
        ''' inherited baseOrgED members.
        ''' </summary>
        Private nomeMarcaField As String
        
        ''' <summary>
        ''' Paired with nroIntMarcaFieldSpecified: deserializing a brand whose XML lacks nroIntMarca
        ''' leaves this at 0 and the flag False, while a present element sets both the value and the
        ''' flag.
        ''' </summary>
        Private nroIntMarcaField As Long
        
        Private nroIntMarcaFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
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
                ' Setting the number alone leaves nroIntMarcaSpecified unchanged, so a brand sent
                ' with only this assigned reaches the service without its number.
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
        ''' The same tipoVeiculoED type appears here at Order 2 and in modeloED at Order 5, since
        ''' each class numbers its own elements.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class tipoVeiculoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' codCredenciado is a string, so Nothing suppresses the element without a separate flag;
        ''' the same-named member in modeloAnoED is independent of this one.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codTipoVeiculoField As Long
        
        ''' <summary>
        ''' Only the Long code needs this flag; the string members of tipoVeiculoED signal absence
        ''' by being Nothing.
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
                ' Assigning a code without setting codTipoVeiculoSpecified to True leaves it out
                ' of the serialized vehicle type.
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
        ''' Both text members are written after tpSituacao because of their Order values 3 and 4,
        ''' regardless of declaration order in the file.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED))>  _
    Partial Public Class baseOrgCdvED
        Inherits baseOrgED
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED))>  _
    Partial Public Class baseOrgED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ctrDthAtu is written at Order 0 of the base class, so it becomes the first child element
        ''' of every entity, before any subclass member; like the other Long members it needs
        ''' ctrDthAtuSpecified set to be sent.
        ''' </summary>
        Private ctrDthAtuField As Long
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nested controlePropriedadesOrgVer object raises its own PropertyChanged, so changing
        ''' one of its members does not notify subscribers of the entity that holds it; only
        ''' replacing the whole object here does.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrgVer
        
        ''' <summary>
        ''' The same sessionED reference may be assigned to many entities; the serializer writes a
        ''' full copy under each one, since XmlSerializer keeps no shared-reference identity.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Long
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' Derived classes reach this setter and the ones below through inheritance, so
                ' every entity type exposes ctrDthAtu, controlePropriedades and dadosSessao under
                ' the same names.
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
        ''' Declared once here and inherited by every entity subclass; because their setters call
        ''' this class's RaisePropertyChanged, one handler on any entity receives both inherited and
        ''' own member changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so only this class and its subclasses raise the event. VB RaiseEvent does
        ''' nothing when no handler is attached, and attached handlers run synchronously inside the
        ''' setter that called this, including setters invoked by XmlSerializer while it fills a new
        ''' object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class controlePropriedadesOrgVer
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date cannot be Nothing, so ctrDthIncFieldSpecified alone decides whether ctrDthInc is
        ''' written; an unset instance keeps the Date default and omits the element.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four string members that follow need no Specified flags; each is omitted when
        ''' Nothing and written in Order 1 to 4.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Both Long user members have their own presence flags, so one can be sent while the other
        ''' is absent.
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
                ' controlePropriedadesOrgVer does not inherit baseOrgED, so this call goes to its
                ' own RaisePropertyChanged, not to the entity's.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' Setting ctrUsuAtu does not set ctrUsuAtuSpecified; both must be assigned for the
                ' value to appear in the XML.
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
        ''' A separate event from the entities' one; subscribers to an entity must also subscribe
        ''' here to observe edits inside the control block.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as baseOrgED.RaisePropertyChanged: fires unconditionally with the given
        ''' name, and is a no-op without handlers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class consultaModeloGenericoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the result delivered in the response message; it stays Nothing when the response
        ''' carried no return element.
        ''' </summary>
        Private returnField As modeloGenericoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As modeloGenericoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name has no brackets, matching the property name as data
                ' binding sees it.
                Me.RaisePropertyChanged("return")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class modeloGenericoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' modeloGenericoED is also what the query wrapper sends and the response wrapper returns,
        ''' so the same class describes both the query input and its result.
        ''' </summary>
        Private nomeModeloGenericoField As String
        
        ''' <summary>
        ''' Like the other Long identifiers, this travels only when nroIntModeloGenericoSpecified is
        ''' True.
        ''' </summary>
        Private nroIntModeloGenericoField As Long
        
        Private nroIntModeloGenericoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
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
                ' Changes raise PropertyChanged through the inherited baseOrgED method, so a
                ' subscriber on a modeloGenericoED also sees its ctrDthAtu and control-block
                ' replacements.
                Me.nroIntModeloGenericoField = value
                Me.RaisePropertyChanged("nroIntModeloGenerico")
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class consultaModeloGenerico
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single request element; a Nothing arg0 produces a request with no arg0 child.
        ''' </summary>
        Private arg0Field As modeloGenericoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloGenericoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Replacing arg0 notifies listeners of the wrapper, but edits made later inside
                ' the modeloGenericoED raise only that object's own event.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class incluiModeloAnoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The modeloAnoED sent back after the insert; nothing in this class links it to the arg0
        ''' object of the request, so callers read it as a separate instance.
        ''' </summary>
        Private returnField As modeloAnoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As modeloAnoED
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class modeloAnoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' A Long with a presence flag: an unset ano stays 0 and is omitted unless anoSpecified is
        ''' True.
        ''' </summary>
        Private anoField As Long
        
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string, so Nothing is enough to leave it out; no Specified flag is involved.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private indAvaliacaoField As String
        
        ''' <summary>
        ''' Through this member a model year carries the deepest graph in the file:
        ''' modeloAnoED.modelo, then modeloED.marcaED, then marcaED.tipoVeiculoED; at each level a
        ''' Nothing reference drops that branch from the XML.
        ''' </summary>
        Private modeloField As modeloED
        
        Private nroIntModeloAnoField As Long
        
        ''' <summary>
        ''' Distinguishes an absent identifier from 0, as with the other Long identifiers; a new
        ''' model year would normally travel with this False.
        ''' </summary>
        Private nroIntModeloAnoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' modeloAnoED is typed in the same XML namespace as baseOrgED and the wrappers, unlike the
        ''' entity classes that derive from baseOrgCdvED directly with the other namespace, so its
        ''' type name is qualified differently on the wire.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                ' Assigning a modeloED here does not copy it; the same object stays reachable from
                ' the caller, and later edits to it show up when this model year is serialized.
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://modelo.cdv.teltalix.com/")>  _
    Partial Public Class incluiModeloAno
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries the model year to be inserted; the serializer writes the nested modelo graph
        ''' with it, so every nested object's Specified flags matter for what the service receives.
        ''' </summary>
        Private arg0Field As modeloAnoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloAnoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Each wrapper declares its own event, so handlers on incluiModeloAno see only arg0 being
        ''' replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same unconditional raise as in the other classes; no comparison with the previous value
        ''' is made before notifying.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
