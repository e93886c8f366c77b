' Defines the XML message classes that XmlSerializer reads and writes for a remote service: a
' pecaED record, its base classes, and request and response wrappers named after the operations
' consultaSimples, altera, exclui and listaReduzida. Each request wrapper carries a pecaED in
' arg0, and listaReduzida also carries paging and sort settings in arg1. The responses for
' consultaSimples and altera carry a pecaED in [return], and excluiResponse carries nothing. The
' namespaces, element Order values and xxxSpecified flags in the attributes fix the XML layout.
' Every property setter stores its value and then raises PropertyChanged, so bound views see
' changes whether code or the serializer sets them.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CdvPecaWS

    ''' <summary>
    ''' The XmlType namespace names the XML type, not its child elements, which are all Unqualified
    ''' and so carry no namespace prefix. DebuggerStepThrough makes the debugger step over these
    ''' accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute()>  _
    Public Class pecaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Backing fields hold exactly what was last set or deserialized. Reference-type fields
        ''' start as Nothing, and a property left at Nothing is left out of the XML.
        ''' </summary>
        Private indDiversaField As String
        
        Private nomeCompletoField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Starts at 0. The default value is indistinguishable from a real 0 unless
        ''' nroIntPecaFieldSpecified is also checked.
        ''' </summary>
        Private nroIntPecaField As Long
        
        ''' <summary>
        ''' XmlSerializer links this flag to nroIntPeca through the xxxSpecified naming pattern.
        ''' When it is False, the element is left out on writing, and on reading the serializer sets
        ''' it to True only if the element was present.
        ''' </summary>
        Private nroIntPecaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        ''' <summary>
        ''' Order numbers 0 to 5 fix the sequence of pecaED's own elements. Once one member of a
        ''' class has Order, XmlSerializer requires every serialized member of that class to have
        ''' it, so a new property needs the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                ' The field is assigned before the event fires, so a handler that reads indDiversa
                ' sees the new value. The event fires on every set, even when the value has not
                ' changed.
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
        ''' On the wire this element comes after the three baseOrgED elements and indDiversa,
        ''' nomeCompleto and nomeReduzido, because base-class members are written before derived
        ''' ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                ' Setting nroIntPeca does not touch nroIntPecaSpecified. For example, with
                ' nroIntPeca = 42 and the flag still False, no nroIntPeca element is sent at all,
                ' so callers must set both.
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. It only controls whether nroIntPeca is
        ''' written and records whether it was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                Me.nroIntPecaFieldSpecified = value
                ' Raises its own notification, separate from the one for nroIntPeca, so a handler
                ' watching the value does not learn that presence changed.
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No Specified flag here, since strings are reference types. A Nothing value is omitted,
        ''' and an empty string is written as an empty element.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' Like every setter in this class, this one reaches PropertyChanged through the
                ' Protected RaisePropertyChanged inherited from baseOrgED.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declares no members of its own, so its XML content is exactly baseOrgED's. The XmlInclude
    ''' entries let the serializer accept pecaReduzED and pecaED where baseOrgCdvED is the declared
    ''' type, marking them with xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.SerializableAttribute()>  _
    Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class

    ''' <summary>
    ''' Root of the hierarchy and owner of the shared fields and the PropertyChanged event. Its
    ''' XmlInclude list names every subtype shown, so a serializer built for baseOrgED alone can
    ''' still handle any of them through xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.SerializableAttribute()>  _
    Public Class baseOrgED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Long defaults to 0. Because of ctrDthAtuFieldSpecified, a 0 that is never flagged is
        ''' not sent.
        ''' </summary>
        Private ctrDthAtuField As Long
        
        ''' <summary>
        ''' Same xxxSpecified pattern as nroIntPeca: ctrDthAtu is written only while this is True.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested complex element. When it is Nothing, no controlePropriedades element is
        ''' written, and on reading it stays Nothing if the element is absent.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrgVer
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' These Order values (0 to 2) are numbered separately from pecaED's. Base elements always
        ''' come first, so a pecaED is written as ctrDthAtu, controlePropriedades, dadosSessao, then
        ''' its own six elements.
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
                ' Replacing the nested object raises this event, but changes made later inside
                ' that object raise only its own PropertyChanged, not this one.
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
        ''' Subclasses use this single event. pecaED and baseOrgCdvED declare none of their own, so
        ''' handlers attached to a pecaED receive both base and derived property names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived setters can raise the event declared here. RaiseEvent does
        ''' nothing when no handler is attached, so setting properties needs no null check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the control values carried by each baseOrgED in controlePropriedades. The three
    ''' value-type members (one Date, two Long) each have an xxxSpecified flag, and the four String
    ''' members are simply omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class controlePropriedadesOrgVer
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as xs:dateTime. The value's DateTimeKind decides whether an offset or a Z suffix
        ''' appears, so values with different Kind can serialize differently.
        ''' </summary>
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' Unless this is set to True, ctrDthInc is never sent, even after a date has been
        ''' assigned.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Defaults to 0. Whether that 0 is sent depends only on ctrUsuAtuFieldSpecified.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order runs 0 to 6 across the seven serialized members. The three Specified flags are
        ''' XmlIgnore and take no number.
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
        ''' As with the other paired values, assigning here leaves ctrUsuAtuSpecified unchanged.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wrapper that XmlSerializer maps to the consultaSimples reply element. Its single child holds
    ''' the returned pecaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class consultaSimplesResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As pecaED
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return. The XML element and the name passed
        ''' to RaisePropertyChanged are both the plain text "return".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pecaED
            Get
                ' Returns Nothing when the reply had no return element, so callers must check
                ' before using the record.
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
    ''' Request wrapper for consultaSimples. The pecaED is sent positionally as arg0, and the
    ''' element name must stay arg0 for the receiver to match it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class consultaSimples
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As pecaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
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
    ''' Reply wrapper for altera, with the same single return element as consultaSimplesResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class alteraResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As pecaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pecaED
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
    ''' Request wrapper for altera. The whole pecaED in arg0 is sent, including base fields and any
    ''' Specified-flagged values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class altera
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As pecaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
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
    ''' Has no properties, so it serializes as an empty element. Nothing inside the class ever calls
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class excluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for exclui. Like the other requests, it carries one pecaED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class exclui
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As pecaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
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
    ''' The only request here with two arguments: a pecaED in arg0 and a propriedadesLista in arg1,
    ''' written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class listaReduzida
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As pecaED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' When Nothing, no arg1 element is written at all.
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
    ''' Carries the paging and sort settings sent as arg1 of listaReduzida: an ordered set of ordem
    ''' entries, plus two integers that are always present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class propriedadesLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array order is kept on the wire, so entry 0 is written first.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' Placed on an array, XmlElement writes one ordenacao element per entry with no wrapper.
        ''' For example, two ordem items become two sibling ordenacao elements. With
        ''' IsNullable=True, a Nothing entry is written as an xsi:nil element, while a Nothing array
        ''' writes none.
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
        ''' Unlike the flagged Long members elsewhere, this Integer has no Specified companion, so
        ''' it is always written. An untouched instance sends 0.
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
        ''' Also always written. If it is never set, the request carries quantidade 0.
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
    ''' One sort entry inside propriedadesLista.ordenacao: a property name in propriedade and a
    ''' direction flag in crescente.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://peca.cdv.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private crescenteField As Boolean
        
        Private propriedadeField As String
        
        ''' <summary>
        ''' A Boolean with no Specified flag, so it is always sent. An entry built without setting
        ''' it sends False.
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
        ''' Sent as given, without checking it against any property name. When Nothing, the
        ''' propriedade element is omitted.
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

End Namespace
