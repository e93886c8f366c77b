Option Strict Off
Option Explicit On

Namespace CdvVeiculoSoapWS
    ''' <summary>
    ''' Response body holding one veiculoArq3ED. Being a reference type it needs no Specified flag:
    ''' XmlSerializer leaves the element out when the value is Nothing and leaves the property
    ''' Nothing when the element is missing on read. Every class in this file follows one pattern: a
    ''' private backing field per element, a property whose setter stores the value and then raises
    ''' PropertyChanged with the property's name, and Order values that fix the element sequence.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaTotalVeiculosPorProprietarioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private returnField As veiculoArq3ED
        ''' <summary>
        ''' XmlSerializer requires Order either on every element member of a type or on none. Any
        ''' element member added to these classes therefore needs an Order value that continues the
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoArq3ED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the string "return", not the bracketed VB identifier. A
                ' data binding that listens for this property must use that exact string.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        ''' <summary>
        ''' When no handler is attached, RaiseEvent does nothing, so the setters behave the same
        ''' whether or not anything listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event fires on every assignment, even one that stores the value already held.
            ' Each time it creates a new PropertyChangedEventArgs naming the property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' Same shape as consultaTotalVeiculosPorProprietarioResponse. Only the class name differs, and
    ''' that name is what XmlSerializer maps to this body.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaVeiculoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private returnField As veiculoArq3ED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoArq3ED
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
    ''' Fourteen elements are written in Order 0 to 13. codLograd and codMunic are value types, so
    ''' each is paired with a Specified flag; the strings and nested objects simply disappear from
    ''' the XML when they are Nothing.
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
        ''' A Long cannot be Nothing. codLogradFieldSpecified therefore carries whether the element
        ''' is present, separately from the number itself.
        ''' </summary>
        Private codLogradField As Long
        Private codLogradFieldSpecified As Boolean
        Private codMunicField As Long
        Private codMunicFieldSpecified As Boolean
        Private complementoField As String
        Private controleField As controlePropriedades
        Private controlePropriedadesField As controlePropriedades
        Private dadosSessaoField As sessionED
        Private descrEnderField As String
        Private logradouroField As String
        Private municipioField As String
        Private nroField As String
        Private tpLogradField As String
        Private ufField As String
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
        ''' Setting codLograd to 42 alone does not send it: XmlSerializer writes the element only
        ''' while codLogradSpecified is True, so the caller must set both. When a message containing
        ''' codLograd is read, the serializer sets the flag to True.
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
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer links it to codLograd purely
        ''' by the member name followed by Specified, so renaming either property breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codLogradSpecified() As Boolean
            Get
                Return Me.codLogradFieldSpecified
            End Get
            Set
                Me.codLogradFieldSpecified = value
                Me.RaisePropertyChanged("codLogradSpecified")
            End Set
        End Property
        ''' <summary>
        ''' With codMunicSpecified False, a codMunic of 0 is omitted as absent. With the flag True,
        ''' the same 0 is sent as an explicit value.
        ''' </summary>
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
        ''' controle and the following controlePropriedades are two separate elements of the same
        ''' type, at positions 5 and 6. Assigning one leaves the other untouched.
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
        ''' dadosSessao nests a complete sessionED element at position 7, inside this element.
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
        ''' uf has Order 13, which makes it the last child element. A new member placed after it
        ''' would take Order 14.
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
        ''' This is the same event-raising pair as in the response classes. Setting a Specified flag
        ''' raises its own notification, separate from the one for the value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' Request body carrying one veiculoPesqArq3ED under the element name arg0, taken from the
    ''' property name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class existeAnoPorMarca
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private arg0Field As veiculoPesqArq3ED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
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
    ''' Boolean answer with a returnSpecified partner. A received False and a missing answer both
    ''' leave return False, and only the received one also has returnSpecified True, so callers
    ''' should check the flag before trusting the value.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class existeAnoPorMarcaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private returnField As Boolean
        Private returnFieldSpecified As Boolean
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                ' The getter returns the stored Boolean whatever the flag says, so reading return
                ' alone cannot reveal absence.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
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
    ''' Holds listaOrdem plus three Integer counters, each counter paired with a Specified flag that
    ''' decides whether XmlSerializer writes it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class propListaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private listaOrdemField() As Object
        Private qtdeRegField As Integer
        Private qtdeRegFieldSpecified As Boolean
        Private regInicialField As Integer
        Private regInicialFieldSpecified As Boolean
        Private totalRegField As Integer
        Private totalRegFieldSpecified As Boolean
        ''' <summary>
        ''' Each item becomes its own repeated listaOrdem element with no enclosing element.
        ''' IsNullable True writes a Nothing item as an element marked nil instead of dropping it,
        ''' so a three-item array with Nothing in the middle still yields three elements. Because
        ''' items are typed Object, XmlSerializer tags each with its runtime type, and serializing
        ''' an item of a type the serializer does not know fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaOrdem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property listaOrdem() As Object()
            Get
                Return Me.listaOrdemField
            End Get
            Set
                Me.listaOrdemField = value
                Me.RaisePropertyChanged("listaOrdem")
            End Set
        End Property
        ''' <summary>
        ''' An unset qtdeReg and an explicit 0 look the same in the property. Only qtdeRegSpecified
        ''' tells them apart, and only a True flag puts the element on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property qtdeReg() As Integer
            Get
                Return Me.qtdeRegField
            End Get
            Set
                Me.qtdeRegField = value
                Me.RaisePropertyChanged("qtdeReg")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeRegSpecified() As Boolean
            Get
                Return Me.qtdeRegFieldSpecified
            End Get
            Set
                Me.qtdeRegFieldSpecified = value
                Me.RaisePropertyChanged("qtdeRegSpecified")
            End Set
        End Property
        ''' <summary>
        ''' regInicial follows the same rule. For example, regInicial = 10 with regInicialSpecified
        ''' False sends no regInicial element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property regInicial() As Integer
            Get
                Return Me.regInicialField
            End Get
            Set
                Me.regInicialField = value
                Me.RaisePropertyChanged("regInicial")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regInicialSpecified() As Boolean
            Get
                Return Me.regInicialFieldSpecified
            End Get
            Set
                Me.regInicialFieldSpecified = value
                Me.RaisePropertyChanged("regInicialSpecified")
            End Set
        End Property
        ''' <summary>
        ''' totalReg also needs totalRegSpecified set to True before it is written. After a read, a
        ''' True flag means the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property totalReg() As Integer
            Get
                Return Me.totalRegField
            End Get
            Set
                Me.totalRegField = value
                Me.RaisePropertyChanged("totalReg")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRegSpecified() As Boolean
            Get
                Return Me.totalRegFieldSpecified
            End Get
            Set
                Me.totalRegFieldSpecified = value
                Me.RaisePropertyChanged("totalRegSpecified")
            End Set
        End Property
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' Nested entity with two SByte members, each paired with a Specified flag. Its endereco
    ''' property embeds a whole enderecoArq3ED whose own flags apply independently inside it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class proprietarioArq3ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private controleField As controlePropriedades
        Private controlePropriedadesField As controlePropriedades
        Private cpfCnpjField As String
        Private dadosSessaoField As sessionED
        Private designacaoField As String
        Private enderecoField As enderecoArq3ED
        ''' <summary>
        ''' SByte maps to the XML Schema byte type, so fisJur holds only -128 to 127.
        ''' </summary>
        Private fisJurField As SByte
        Private fisJurFieldSpecified As Boolean
        Private nomeProprietarioField As String
        Private nroIdentField As String
        Private tipoPosseField As SByte
        Private tipoPosseFieldSpecified As Boolean
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controle() As controlePropriedades
            Get
                Return Me.controleField
            End Get
            Set
                Me.controleField = value
                Me.RaisePropertyChanged("controle")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' cpfCnpj is kept as a String, so no numeric range or format is enforced here. Nothing
        ''' omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfCnpj() As String
            Get
                Return Me.cpfCnpjField
            End Get
            Set
                Me.cpfCnpjField = value
                Me.RaisePropertyChanged("cpfCnpj")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property designacao() As String
            Get
                Return Me.designacaoField
            End Get
            Set
                Me.designacaoField = value
                Me.RaisePropertyChanged("designacao")
            End Set
        End Property
        ''' <summary>
        ''' When endereco is Nothing, the whole nested element is left out. Its inner Specified
        ''' flags matter only once an instance is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property endereco() As enderecoArq3ED
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        ''' <summary>
        ''' Under Option Strict Off, assigning an Integer such as 200 compiles, but the implicit
        ''' conversion to SByte throws an OverflowException at run time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property fisJur() As SByte
            Get
                Return Me.fisJurField
            End Get
            Set
                Me.fisJurField = value
                Me.RaisePropertyChanged("fisJur")
            End Set
        End Property
        ''' <summary>
        ''' Must be set to True alongside fisJur, or the value is silently left out of the
        ''' serialized element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fisJurSpecified() As Boolean
            Get
                Return Me.fisJurFieldSpecified
            End Get
            Set
                Me.fisJurFieldSpecified = value
                Me.RaisePropertyChanged("fisJurSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeProprietario() As String
            Get
                Return Me.nomeProprietarioField
            End Get
            Set
                Me.nomeProprietarioField = value
                Me.RaisePropertyChanged("nomeProprietario")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIdent() As String
            Get
                Return Me.nroIdentField
            End Get
            Set
                Me.nroIdentField = value
                Me.RaisePropertyChanged("nroIdent")
            End Set
        End Property
        ''' <summary>
        ''' tipoPosse has the same SByte range and the same pairing with tipoPosseSpecified as
        ''' fisJur.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoPosse() As SByte
            Get
                Return Me.tipoPosseField
            End Get
            Set
                Me.tipoPosseField = value
                Me.RaisePropertyChanged("tipoPosse")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoPosseSpecified() As Boolean
            Get
                Return Me.tipoPosseFieldSpecified
            End Get
            Set
                Me.tipoPosseFieldSpecified = value
                Me.RaisePropertyChanged("tipoPosseSpecified")
            End Set
        End Property
        ''' <summary>
        ''' Every setter in this class, including the two Specified flags, routes through this one
        ''' event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
