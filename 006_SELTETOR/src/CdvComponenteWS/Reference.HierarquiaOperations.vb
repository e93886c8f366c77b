' Message classes for an XML web service. Each request class carries its arguments as arg0 (and
' arg1) elements, and each response class carries its single result in a return element.
' XmlSerializer builds these objects from the response XML and writes them into request XML. Every
' property setter stores its value and then raises PropertyChanged with the property's name, so
' data binding sees both values set in code and values filled in during deserialization.
' tipoVeiculoED is a data type, not a wrapper: it is sent inside incluirComponenteAdicional and
' inherits its change notification from baseOrgCdvED.
Option Strict Off
Option Explicit On


Namespace CdvComponenteWS
    ''' <summary>
    ''' Response wrapper for consulta. XmlType puts the type in the service namespace, Serializable
    ''' also allows runtime serialization, DebuggerStepThrough makes the debugger step over these
    ''' accessors, and the designer category makes the file open as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for the result. It stays Nothing until the serializer or a caller assigns
        ''' it, so callers must check for Nothing before reading its members.
        ''' </summary>
        Private returnField As componenteED

        ''' <summary>
        ''' Order sets the element's position in the sequence. Form Unqualified writes the element
        ''' without a namespace prefix, which is what the service expects. The property is bracketed
        ''' because Return is a VB keyword, but the XML element is still named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As componenteED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As componenteED)
                Me.returnField = value
                ' Raised on every assignment, even when the new value equals the old one. Handlers
                ' should not assume the value actually changed.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Lets bound views refresh when a property is set. RaiseEvent does nothing when no handler
        ''' is attached, so setters are cheap when nothing is listening.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by all setters in this class. The name passed in must match the property name
        ''' exactly, or bindings listening for that name are not notified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper sent to the consulta operation. Its only argument is one componenteED
    ''' serialized as arg0, and the reply comes back as consultaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Argument sent as arg0. If left as Nothing, XmlSerializer omits the element, and the
        ''' request goes out with no argument.
        ''' </summary>
        Private arg0Field As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As componenteED)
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
    ''' Response for incluirComponenteAdicional. It has no serialized members, so it matches an
    ''' empty response element, and success is signalled only by the call returning without a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class incluirComponenteAdicionalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper with two arguments in a fixed order: the part as arg0, then the list of
    ''' vehicle types as arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class incluirComponenteAdicional
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Part to be added, written first because of Order 0.
        ''' </summary>
        Private arg0Field As pecaED

        ''' <summary>
        ''' Array of vehicle types. A Nothing array and an empty array both produce no arg1
        ''' elements.
        ''' </summary>
        Private arg1Field() As tipoVeiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As pecaED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As pecaED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Passing "arg1" as the element name with no XmlArray attribute makes the serializer write
        ''' each array item as its own arg1 element, with no wrapper element around them. For
        ''' example, two entries become two sibling arg1 elements after arg0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property arg1() As tipoVeiculoED()
            Get
                Return Me.arg1Field
            End Get
            Set(ByVal value As tipoVeiculoED())
                ' Replaces the whole array reference. Changing items inside an array that is
                ' already assigned raises no notification.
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
    ''' Vehicle type record. Its XmlType namespace differs from the operation wrappers' namespace,
    ''' so changing either one changes how the serializer names the type. RaisePropertyChanged and
    ''' the change event come from baseOrgCdvED, because this class declares neither.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' Code passed through as a string. No format or length is checked here.
        ''' </summary>
        Private codCredenciadoField As String

        ''' <summary>
        ''' A Long cannot be Nothing, so by itself it cannot express "no value": an unset field
        ''' still holds 0. Whether it is written to XML is decided by the Specified flag.
        ''' </summary>
        Private codTipoVeiculoField As Long

        ''' <summary>
        ''' Defaults to False, so codTipoVeiculo is left out of the XML until this flag is set to
        ''' True.
        ''' </summary>
        Private codTipoVeiculoFieldSpecified As Boolean

        Private tpSituacaoField As String

        Private txtAbreviaturaField As String

        Private txtDescricaoField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set(ByVal value As String)
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property

        ''' <summary>
        ''' Assigning this property does not set codTipoVeiculoSpecified. A caller who sets
        ''' codTipoVeiculo to 42 but leaves the flag False sends no codTipoVeiculo element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set(ByVal value As Long)
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer links a property named codTipoVeiculoSpecified to codTipoVeiculo. On write
        ''' it emits the value only when the flag is True, and on read it sets the flag to True when
        ''' the element is present. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTipoVeiculoFieldSpecified = value
                ' Notification uses the flag's own name, so bindings on codTipoVeiculo are not
                ' told when only the flag changes.
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order values 0 to 4 set the element sequence for this type. Once any element uses Order,
        ''' XmlSerializer requires an Order on every serialized element of the type, so a new
        ''' property here needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As String)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property txtAbreviatura() As String
            Get
                Return Me.txtAbreviaturaField
            End Get
            Set(ByVal value As String)
                Me.txtAbreviaturaField = value
                Me.RaisePropertyChanged("txtAbreviatura")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property txtDescricao() As String
            Get
                Return Me.txtDescricaoField
            End Get
            Set(ByVal value As String)
                Me.txtDescricaoField = value
                Me.RaisePropertyChanged("txtDescricao")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response for consultaHierarquicaDesc. Its shape matches consultaResponse, but it is a
    ''' separate type because the result arrives in a differently named wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaHierarquicaDescResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Result returned by the service, or Nothing if the response had no return element.
        ''' </summary>
        Private returnField As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As componenteED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As componenteED)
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
    ''' Request for consultaHierarquicaDesc. It sends one componenteED as arg0, and the reply is
    ''' read into consultaHierarquicaDescResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaHierarquicaDesc
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As componenteED)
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
    ''' Response whose result has a different type, componenteHierarquicoReduzED, even though the
    ''' matching request sends a componenteED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaHierarquicaComponenteReduzidoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the reduced hierarchical form of the result. It cannot be assigned to code that
        ''' expects a componenteED.
        ''' </summary>
        Private returnField As componenteHierarquicoReduzED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As componenteHierarquicoReduzED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As componenteHierarquicoReduzED)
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
    ''' Request for consultaHierarquicaComponenteReduzido. Its input is a full componenteED, and the
    ''' reply is read into consultaHierarquicaComponenteReduzidoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaHierarquicaComponenteReduzido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As componenteED)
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
    ''' Request for consultaItensHierarquia, carrying one componenteED as arg0 in the same layout as
    ''' the other single-argument wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class consultaItensHierarquia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As componenteED)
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
    ''' Request for listaHierarquicaDesc. The XML type name comes from the class name, so renaming
    ''' the class changes the element the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaDesc
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As componenteED)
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
    ''' Request for listaDemaisComponentes, built the same way: one componenteED written unqualified
    ''' as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaDemaisComponentes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As componenteED)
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
    ''' Response for listaHierarquicaMotorChassi. It returns a single componenteED, not an array, so
    ''' only one result element is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaMotorChassiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As componenteED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As componenteED)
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
    ''' Request for listaHierarquicaMotorChassi. The arg0 component is the only input, and its reply
    ''' is read into listaHierarquicaMotorChassiResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaMotorChassi
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As componenteED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As componenteED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As componenteED)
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
    ''' Response for listaHierarquicaChassiOrdem. Like
    ''' consultaHierarquicaComponenteReduzidoResponse, it carries a componenteHierarquicoReduzED,
    ''' not a componenteED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaChassiOrdemResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Result field, left as Nothing when the response had no return element. Consumers must
        ''' check for Nothing before walking its contents.
        ''' </summary>
        Private returnField As componenteHierarquicoReduzED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As componenteHierarquicoReduzED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As componenteHierarquicoReduzED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
