' Declares XML-serializable data classes for one XML namespace: an owner record, an address
' record, a list-control record, and request and response wrappers whose single arg0 or return
' element carries a vehicle record. The owner record nests the address record, and both carry
' session and control-property values whose types are declared elsewhere. Every class follows one
' pattern: a private backing field per property, a setter that stores the value and then raises
' PropertyChanged with the property's name, and XmlElement Order values that fix the order in
' which XmlSerializer writes and expects child elements. Optional value-type elements pair with an
' XmlIgnore'd Specified flag that decides whether the element is written at all.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvVeiculoWS

    ''' <summary>
    ''' Owner record serialized as an XML type in the service namespace, with child elements at
    ''' Order 0 through 9. Because Order is set on members, XmlSerializer requires every serialized
    ''' member of the type to carry an Order, so a new property needs one that keeps the sequence
    ''' the other side expects.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class proprietarioArq3ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Properties read and write these fields directly with no validation, so Nothing strings
        ''' and Nothing nested objects are accepted and are left out of the XML when serialized.
        ''' </summary>
        Private controleField As controlePropriedades

        ''' <summary>
        ''' controle and controlePropriedades are separate fields of the same type, serialized as
        ''' distinct elements at Order 0 and 1; setting one does not touch the other.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades

        Private cpfCnpjField As String

        Private dadosSessaoField As sessionED

        Private designacaoField As String

        Private enderecoField As enderecoArq3ED

        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 through 127 can be carried.
        ''' </summary>
        Private fisJurField As SByte

        ''' <summary>
        ''' Starts False, so a fresh instance omits the fisJur element even after fisJur is
        ''' assigned, until this flag is set to True.
        ''' </summary>
        Private fisJurFieldSpecified As Boolean

        Private nomeProprietarioField As String

        Private nroIdentField As String

        Private tipoPosseField As SByte

        Private tipoPosseFieldSpecified As Boolean

        ''' <summary>
        ''' Form Unqualified writes the child element without namespace qualification, even though
        ''' the type itself belongs to the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controle() As controlePropriedades
            Get
                Return Me.controleField
            End Get
            Set
                Me.controleField = value
                ' The event is raised after the field is stored, so handlers that read the
                ' property see the new value; it fires even when the new value equals the old one.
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
        ''' Example: setting fisJur to 2 while fisJurSpecified stays False produces no fisJur
        ''' element; with fisJurSpecified True the output gains &lt;fisJur&gt;2&lt;/fisJur&gt;. When
        ''' reading, XmlSerializer sets fisJurSpecified True only if the element is present, so an
        ''' absent element leaves 0 and False.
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
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer pairs it with fisJur by
        ''' the name pattern property name plus Specified, so renaming either property breaks the
        ''' pairing.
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
        ''' Follows the same Specified rule and SByte range as fisJur, with tipoPosseSpecified
        ''' governing whether the element is written.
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
        ''' Satisfies INotifyPropertyChanged so bound controls or other listeners can react to each
        ''' setter; each class declares its own event and raiser.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so subclasses can raise notifications too; the name passed must match the
        ''' public property name exactly for data binding to pick it up.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on instances
            ' with no listeners; an exception thrown by a handler propagates out of the setter
            ' after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Address record nested in the owner record through its endereco element; it carries its own
    ''' session and control-property elements at Order 5 through 7, placed between the text fields.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class enderecoArq3ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private bairroField As String

        Private cepField As String

        ''' <summary>
        ''' codLograd and codMunic are Long values mapped to xs:long, each gated by its own
        ''' Specified flag.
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

        ''' <summary>
        ''' String elements such as bairro and cep are written as given, and a Nothing value leaves
        ''' the element out.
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
        ''' Must be set True alongside codLograd for the element to be sent. For example, codLograd
        ''' = 0 with the flag True writes &lt;codLograd&gt;0&lt;/codLograd&gt;, while the flag False
        ''' writes nothing, so zero and absent stay distinguishable.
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
        ''' Pairs with codMunicSpecified in the same way; reading XML that contains the element sets
        ''' both the value and the flag.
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
        ''' controle is Order 5 in this type but 0 in the owner record, because each type counts its
        ''' Order values independently.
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
        ''' dadosSessao appears in both the owner and address records, so a nested address can carry
        ''' a session value separate from its owner's.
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
        ''' uf is the last element at Order 13; any element added after it needs Order 14 or higher.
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' List-control record: an array of ordering items plus three Integer counters, each counter
    ''' made optional by its own Specified flag.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class propListaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Items are typed Object, so the serializer writes each with an xsi:type attribute and can
        ''' handle only item types it knows for this type; other runtime types fail at
        ''' serialization.
        ''' </summary>
        Private listaOrdemField() As Object

        Private qtdeRegField As Integer

        Private qtdeRegFieldSpecified As Boolean

        Private regInicialField As Integer

        Private regInicialFieldSpecified As Boolean

        Private totalRegField As Integer

        Private totalRegFieldSpecified As Boolean

        ''' <summary>
        ''' XmlElement on an array writes one listaOrdem element per item, with no wrapping element.
        ''' IsNullable True writes a Nothing item as an element marked xsi:nil instead of dropping
        ''' it, so item positions are kept. For example, three items with the middle one Nothing
        ''' yield three listaOrdem elements, the second nil. A Nothing array writes no listaOrdem
        ''' elements.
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
        ''' Integer maps to xs:int; qtdeReg is written only while qtdeRegSpecified is True.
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
        ''' regInicial follows the same rule through regInicialSpecified, so a starting value of 0
        ''' is sent only when its flag is True.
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
        ''' totalReg likewise depends on totalRegSpecified; after deserializing, check the flag
        ''' before relying on a 0.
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

        ''' <summary>
        ''' Same raiser as in the other classes; each class keeps its own copy because they share no
        ''' base class beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose only child element, arg0, carries a vehicle record.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaAnoPorMarca
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Setting arg0 to Nothing leaves the request with no arg0 element, because the element is
        ''' not marked nullable.
        ''' </summary>
        Private arg0Field As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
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
    ''' Response wrapper whose single return element holds a veiculoArq3ED record, unlike
    ''' consultaResponse and salvarResponse, which return a veiculoED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483")>  _
    Public Class consultaVeiculoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As veiculoArq3ED

        ''' <summary>
        ''' Brackets escape the Visual Basic keyword Return, so the property, and the XML element
        ''' name taken from it, is return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoArq3ED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification string is return without brackets, which matches the property
                ' name as reflection reports it.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper with two elements: the vehicle record at Order 0 and a Boolean at Order 1.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaVeiculo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As veiculoED

        Private arg1Field As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' arg1 has no Specified flag, so it is always written; a value that was never set is sent
        ''' as false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Boolean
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
    ''' Response wrapper that returns a veiculoED in its return element, paired by name with the
    ''' salvar request.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class salvarResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoED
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
    ''' Request wrapper that sends one veiculoED as arg0; its shape matches consulta and
    ''' consultaAnoPorMarca, which differ only in their XML type name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class salvar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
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
    ''' Response wrapper that returns a veiculoED; a Nothing value writes no return element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoED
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
    ''' Request wrapper with one arg0 vehicle record; the XML type name consulta, not the property,
    ''' distinguishes it from the other single-argument requests.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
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
        ''' Each wrapper passes Me as the sender, so a handler attached to several instances can
        ''' tell which one changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
