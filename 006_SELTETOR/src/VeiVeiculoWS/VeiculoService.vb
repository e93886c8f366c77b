' Defines message classes that XmlSerializer maps to and from the XML of a vehicle web service.
' Request wrappers hold one arg0 of type veiculoPesqArq3ED, response wrappers hold one return
' value, and enderecoArq3ED holds address fields. Each property setter stores the value in its
' private backing field and then raises PropertyChanged with the property's name, so listeners see
' every assignment, including those the serializer makes while reading XML. XML element order
' follows each property's Order value, and child elements are written without a namespace prefix.
' A value-type field paired with a Specified flag is written only when that flag is True.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace VeiVeiculoWS

    ''' <summary>
    ''' Serializable allows runtime serialization of the object graph. XmlType qualifies the type
    ''' with the service namespace, which must agree with the service schema for elements to be
    ''' matched on read and write.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaAnoPorMarca
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until assigned. With the default non-nullable element, XmlSerializer omits
        ''' the arg0 element entirely while this is Nothing rather than writing an empty one.
        ''' </summary>
        Private arg0Field As veiculoPesqArq3ED

        ''' <summary>
        ''' Once any member of a type uses Order, XmlSerializer requires every serialized member of
        ''' that type to have one. Any property added here must therefore take the next number, 1,
        ''' or serializer construction fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
            Get
                ' Hands back the stored reference itself, so changes made through it to the
                ' veiculoPesqArq3ED do not pass through this setter and raise no event here.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the store, so a handler that reads arg0 already sees the new value.
                ' There is no equality check, so assigning the same value again still fires the
                ' event.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' With no handlers attached, RaiseEvent does nothing, so a setter then costs only the
        ''' assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Listeners that bind by name compare against this string, so it must equal the
            ' property name exactly. Renaming a property means changing its literal in the setter
            ' too.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaVeiculoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the deserialized reply body. It remains Nothing when the response XML carries no
        ''' return element.
        ''' </summary>
        Private returnField As veiculoArq3ED

        ''' <summary>
        ''' The property needs brackets because Return is a Visual Basic keyword. With no
        ''' ElementName given, the XML element is still named return, matching the property name
        ''' without brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoArq3ED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event name is the plain word return, without the brackets used in the
                ' declaration, because the brackets only escape the keyword in source.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaVeiculo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same shape as the arg0 of consultaAnoPorMarca. The serializer tells the two messages
        ''' apart only by the XML type name, which it takes from the class name.
        ''' </summary>
        Private arg0Field As veiculoPesqArq3ED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Fires on every assignment, including the one the serializer makes when reading a
                ' consultaVeiculo element that contains arg0.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The response carries a Boolean value, so it uses the Specified pattern that the
    ''' reference-typed responses in this namespace do not need.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class existeAnoPorMarcaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Boolean defaults to False, so a False here cannot by itself separate a real False answer
        ''' from a missing element; returnSpecified carries that difference.
        ''' </summary>
        Private returnField As Boolean

        ''' <summary>
        ''' XmlSerializer sets this to True when a return element is read. On write, return is
        ''' emitted only while this is True, so a caller building the message must set both members.
        ''' </summary>
        Private returnFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised for return alone. Setting the value does not touch returnSpecified and
                ' raises no event for it.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds the flag by the
        ''' name pattern return plus Specified, so renaming either member breaks the link between
        ''' them.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property returnSpecified() As Boolean
            Get
                Return Me.returnFieldSpecified
            End Get
            Set
                Me.returnFieldSpecified = value
                ' Each Specified flag raises its own event under its own name, separate from the
                ' event for the value it guards.
                Me.RaisePropertyChanged("returnSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class existeAnoPorMarca
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same veiculoPesqArq3ED argument as the other request wrappers. Only the class name, and
        ''' with it the XML type name, differs.
        ''' </summary>
        Private arg0Field As veiculoPesqArq3ED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the store, like the other setters, so handlers observe the new
                ' argument.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaTotalVeiculosPorProprietarioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Uses the same veiculoArq3ED type as consultaVeiculoResponse. A count or list in the
        ''' reply would have to be carried inside that object, since this wrapper holds nothing
        ''' else.
        ''' </summary>
        Private returnField As veiculoArq3ED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoArq3ED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The literal matches the unbracketed property name, as in the other response
                ' wrappers.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaTotalVeiculosPorProprietario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing here is sent as a missing arg0 element, not as an empty one.
        ''' </summary>
        Private arg0Field As veiculoPesqArq3ED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Fires for each assignment of the argument, whether made by a caller or by the
                ' serializer.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class listaPessoasPosseVeiculoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Another single veiculoArq3ED reply. Each wrapper still needs its own class because the
        ''' serializer binds the XML type by the class name.
        ''' </summary>
        Private returnField As veiculoArq3ED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoArq3ED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' A handler sees the same reference that the getter returns, with no copy made.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Address record with fourteen serialized properties written in Order 0 through 13. The two
    ''' Long codes each carry a Specified flag, while the String and reference members are simply
    ''' omitted while Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class enderecoArq3ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private bairroField As String

        Private cepField As String

        ''' <summary>
        ''' Long defaults to 0, so a 0 here is indistinguishable from an absent codLograd element
        ''' unless codLogradSpecified is checked.
        ''' </summary>
        Private codLogradField As Long

        ''' <summary>
        ''' True after the serializer reads a codLograd element. On write, a caller must set it for
        ''' codLograd to appear at all.
        ''' </summary>
        Private codLogradFieldSpecified As Boolean

        ''' <summary>
        ''' Same pattern as codLograd: 0 is the default, and codMunicFieldSpecified decides whether
        ''' the element is present.
        ''' </summary>
        Private codMunicField As Long

        Private codMunicFieldSpecified As Boolean

        Private complementoField As String

        ''' <summary>
        ''' This field and controlePropriedadesField share a type but back two distinct elements,
        ''' controle and controlePropriedades. Setting one leaves the other unchanged.
        ''' </summary>
        Private controleField As controlePropriedades

        Private controlePropriedadesField As controlePropriedades

        ''' <summary>
        ''' Held as its own element at Order 7, in the middle of the address fields rather than at
        ''' either end.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descrEnderField As String

        Private logradouroField As String

        Private municipioField As String

        Private nroField As String

        Private tpLogradField As String

        Private ufField As String

        ''' <summary>
        ''' Order 0 puts bairro first, and the properties below follow in ascending Order rather
        ''' than by their place in the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
                Me.RaisePropertyChanged("bairro")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property

        ''' <summary>
        ''' Only the element is ordered. The companion codLogradSpecified takes no Order because it
        ''' is excluded from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codLograd() As Long
            Get
                Return Me.codLogradField
            End Get
            Set
                Me.codLogradField = value
                Me.RaisePropertyChanged("codLograd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codLogradSpecified() As Boolean
            Get
                Return Me.codLogradFieldSpecified
            End Get
            Set
                Me.codLogradFieldSpecified = value
                ' Changing the flag alone raises an event here, but codLograd raises none, even
                ' though the flag controls whether codLograd is written.
                Me.RaisePropertyChanged("codLogradSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunic() As Long
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property

        ''' <summary>
        ''' Read by the serializer through the name pattern codMunic plus Specified. Renaming either
        ''' member silently drops codMunic from written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property

        ''' <summary>
        ''' Order 5 places controle before controlePropriedades at Order 6. Both are written only
        ''' when their value is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property controle() As controlePropriedades
            Get
                Return Me.controleField
            End Get
            Set
                Me.controleField = value
                Me.RaisePropertyChanged("controle")
            End Set
        End Property

        ''' <summary>
        ''' The property shares its name with its own type. The XML element name is also
        ''' controlePropriedades, since no ElementName is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' A sessionED object travels inside every address that sets it. Assigning Nothing drops
        ''' the element from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descrEnder() As String
            Get
                Return Me.descrEnderField
            End Get
            Set
                Me.descrEnderField = value
                Me.RaisePropertyChanged("descrEnder")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property

        ''' <summary>
        ''' municipio is free text written at Order 10, apart from the numeric codMunic at Order 3.
        ''' The two are set independently, so nothing keeps them consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nro() As String
            Get
                Return Me.nroField
            End Get
            Set
                Me.nroField = value
                Me.RaisePropertyChanged("nro")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpLograd() As String
            Get
                Return Me.tpLogradField
            End Get
            Set
                Me.tpLogradField = value
                Me.RaisePropertyChanged("tpLograd")
            End Set
        End Property

        ''' <summary>
        ''' uf holds the last position, Order 13. A new element added to this type would need Order
        ''' 14 to keep the sequence valid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property

        ''' <summary>
        ''' Shared by all fourteen properties and both Specified flags. A handler tells them apart
        ''' by PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Called only from the setters in this class. Being Protected, it can also be reached
            ' from a derived class to raise changes under custom names.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
