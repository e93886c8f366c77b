Option Strict Off
Option Explicit On

Namespace CdvVeiculoWS
    ''' <summary>
    ''' This empty subclass exists for its XmlInclude list. The list tells XmlSerializer that
    ''' tipoVeiculoED, marcaED, modeloED, modeloGenericoED and veiculoED may appear wherever
    ''' baseOrgCdvED is declared, so instances are written with an xsi:type marker and read back as
    ''' the right class. Removing an entry makes serializing that class through a base-typed member
    ''' throw. The RaisePropertyChanged calls in these subclasses resolve to baseOrgED, since
    ''' nothing is declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com")>  _
    Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class
    ''' <summary>
    ''' Holds six serialized values: two Date, two String and two Long, with Specified flags for the
    ''' four value types. It derives from no class in this document, so it carries its own
    ''' PropertyChanged plumbing. veiculoArq3ED embeds it twice, as controle and as
    ''' controlePropriedades.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class controlePropriedades
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Each value-type field is paired with a Specified flag because a Date or Long can never
        ''' be Nothing. Without the flag, XmlSerializer could not tell an absent element from a real
        ''' 0 or Date.MinValue.
        ''' </summary>
        Private ctrDthAtuField As Date
        ''' <summary>
        ''' The flag property must be named after its value property plus Specified, because
        ''' XmlSerializer finds it by that exact name. If either side is renamed, the value element
        ''' is written on every serialization regardless of the flag.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        Private ctrDthIncField As Date
        Private ctrDthIncFieldSpecified As Boolean
        ''' <summary>
        ''' String fields need no flag. Leaving them Nothing omits the element entirely, while an
        ''' empty string still writes an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        Private ctrNroIpIncField As String
        Private ctrUsuAtuField As Long
        Private ctrUsuAtuFieldSpecified As Boolean
        Private ctrUsuIncField As Long
        Private ctrUsuIncFieldSpecified As Boolean
        ''' <summary>
        ''' Order values must be present on every serialized member of the class and must not
        ''' repeat. XmlSerializer rejects a type where some elements have an explicit Order and
        ''' others do not, so a new property needs the next number. Unqualified form writes the
        ''' child element without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Assigning the value does not touch ctrDthAtuSpecified. A caller who sets only
                ' this property still sends no ctrDthAtu element, because the flag stays at its
                ' default of False.
                Me.ctrDthAtuField = value
                ' The notification fires on every assignment, even when the new value equals the
                ' old one, so listeners should not assume the value actually changed.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it by naming
        ''' convention to decide whether to write ctrDthAtu, and sets it to True when that element
        ''' is present in incoming XML.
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
        ''' ctrDthInc follows the same flag rule as ctrDthAtu. A Date never assigned holds
        ''' Date.MinValue, and that is what would be sent if the flag were set without a value.
        ''' </summary>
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
        ''' Order 2 places this element right after the two Date elements. The element sequence on
        ''' the wire follows this numbering, so renumbering changes the XML the other side receives.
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
        ''' <summary>
        ''' ctrNroIpInc, like ctrNroIpAtu, is written as text exactly as assigned; this class checks
        ''' no format.
        ''' </summary>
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
        ''' <summary>
        ''' Worked example: setting ctrUsuAtu = 42 and ctrUsuAtuSpecified = True writes a ctrUsuAtu
        ''' element holding 42. Setting only ctrUsuAtu = 42 writes nothing for it. When
        ''' deserializing, a missing element leaves this at 0 with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Declaring the event makes VB create the hidden PropertyChangedEvent delegate field read
        ''' below. Handlers attached with AddHandler are combined into that field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' This is Protected so the property setters can raise the event by name. The name passed
        ''' must match the property name exactly, because binding code compares it as text.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before the test. A handler removed on another
            ' thread between the test and the call therefore cannot leave a Nothing delegate to
            ' invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes every attached handler in turn with this instance as sender. An
                ' exception thrown by a handler propagates out of the property setter that
                ' triggered it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' Derives from baseOrgCdvED, so it is one of the classes written with an xsi:type marker where
    ''' the base is declared. nroIntMarca is its only value type and so its only flagged member; the
    ''' other three members are references, omitted when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits SELTETOR.CdvVeiculoWS.baseOrgCdvED
        ''' <summary>
        ''' nomeMarca and tpSituacao are plain strings, stored and written exactly as given. This
        ''' class does no trimming or case handling.
        ''' </summary>
        Private nomeMarcaField As String
        Private nroIntMarcaField As Long
        Private nroIntMarcaFieldSpecified As Boolean
        ''' <summary>
        ''' The property and its type share the name tipoVeiculoED. In an As clause only types are
        ''' looked up, so the name still means the class there.
        ''' </summary>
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
                ' Assigning nroIntMarca raises one notification. Setting nroIntMarcaSpecified
                ' afterwards raises a second one, so a caller setting both sees two events.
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
        ''' This nested object is serialized as a child element with its own children. Because it is
        ''' a reference, assigning one instance to two owners means a change made through either
        ''' owner is visible to both.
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
    ''' <summary>
    ''' Groups a marcaED, a modeloGenericoED and a tipoVeiculoED under one record. Serializing a
    ''' modeloED writes each of the three nested objects that is not Nothing. veiculoED holds one of
    ''' these in its modelo property.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloED
        Inherits baseOrgCdvED
        ''' <summary>
        ''' comecaCom is a Boolean with no Specified flag, so it is always written, as false when
        ''' never set. The receiving side cannot tell an unset value from an explicit false.
        ''' </summary>
        Private comecaComField As Boolean
        Private marcaEDField As marcaED
        Private modeloGenericoEDField As modeloGenericoED
        Private nomeModeloField As String
        Private nroIntModeloField As Long
        Private nroIntModeloFieldSpecified As Boolean
        Private tipoVeiculoEDField As tipoVeiculoED
        Private tpSituacaoField As String
        ''' <summary>
        ''' These setters declare ByVal value explicitly, where the other classes use the implicit
        ''' value parameter; the behaviour is identical.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property comecaCom() As Boolean
            Get
                Return Me.comecaComField
            End Get
            Set(ByVal value As Boolean)
                Me.comecaComField = value
                Me.RaisePropertyChanged("comecaCom")
            End Set
        End Property
        ''' <summary>
        ''' Order 1 places marcaED right after comecaCom. The seven values from 0 to 6 cover every
        ''' serialized member; the Specified flag is ignored and so takes no number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property marcaED() As marcaED
            Get
                Return Me.marcaEDField
            End Get
            Set(ByVal value As marcaED)
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property
        ''' <summary>
        ''' modeloGenericoED is optional: Nothing leaves out the whole nested element. An empty
        ''' instance still writes an empty element, which the receiver sees as present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property modeloGenericoED() As modeloGenericoED
            Get
                Return Me.modeloGenericoEDField
            End Get
            Set(ByVal value As modeloGenericoED)
                Me.modeloGenericoEDField = value
                Me.RaisePropertyChanged("modeloGenericoED")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set(ByVal value As String)
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set(ByVal value As Long)
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        ''' <summary>
        ''' Leave this False to send a record without nroIntModelo, for example when only nomeModelo
        ''' is filled. Set it True together with nroIntModelo to send that value, 0 included.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property
        ''' <summary>
        ''' modeloED and marcaED each carry their own tipoVeiculoED, and nothing in these classes
        ''' keeps the two in step. A model and its marcaED can therefore hold different instances or
        ''' values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set(ByVal value As tipoVeiculoED)
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As String)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    ''' <summary>
    ''' The smallest baseOrgCdvED subclass: a string name, a Long with its Specified flag and a
    ''' tpSituacao string, in element Order 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloGenericoED
        Inherits SELTETOR.CdvVeiculoWS.baseOrgCdvED
        Private nomeModeloGenericoField As String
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
        ''' <summary>
        ''' nroIntModeloGenerico is omitted unless nroIntModeloGenericoSpecified is True, in the
        ''' same way as nroIntMarca and nroIntModelo in the sibling classes.
        ''' </summary>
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
    ''' A flat record of 21 serialized members in Order 0 to 20, four of them with Specified flags.
    ''' veiculoArq3ED embeds it as dadosSessao. It declares Inherits Object explicitly, which
    ''' changes nothing. It raises its event with RaiseEvent instead of copying the delegate first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' The fields start with lower-case sES_ and sOE_, while the properties start with SES_ and
        ''' SOE_. Element names come from the property names, so the XML uses the upper-case
        ''' spelling.
        ''' </summary>
        Private sES_MensagemField As String
        Private sES_Nro_IPField As String
        ''' <summary>
        ''' This is an Object array, so each entry is written with an xsi:type marker naming its
        ''' runtime type. Entries must be of types XmlSerializer already knows, such as strings and
        ''' primitives; an entry of an unknown class makes serialization throw.
        ''' </summary>
        Private sOE_AcoesField() As Object
        ''' <summary>
        ''' SOE_CodOrganizacao, SOE_Matricula, SOE_TipoAutenticacao and SOE_VerificaAutorizacao have
        ''' no Specified flag. They are always written, as 0 or false when never assigned.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        Private sOE_CodRetornoField As Integer
        Private sOE_CodRetornoFieldSpecified As Boolean
        Private sOE_EmailLogonField As String
        Private sOE_IdeDocLogonField As String
        Private sOE_ListaField() As Object
        Private sOE_MatriculaField As Long
        Private sOE_MsgPrazoOpeField As String
        Private sOE_Nome_UsuarioField As String
        Private sOE_NrDiasPrazoOpeField As Integer
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        ''' <summary>
        ''' SOE_PrazoSis is left out while its flag is False; otherwise it is written in the
        ''' xs:dateTime text form.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        Private sOE_PrazoSisFieldSpecified As Boolean
        Private sOE_SetorField As String
        Private sOE_SiglaOrganizacaoField As String
        Private sOE_SistemaField As String
        Private sOE_TicketField As String
        Private sOE_TipoAutenticacaoField As Integer
        Private sOE_TipoDocLogonField As String
        Private sOE_UsuarioField As Integer
        Private sOE_UsuarioFieldSpecified As Boolean
        Private sOE_VerificaAutorizacaoField As Boolean
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        ''' <summary>
        ''' XmlElement on an array property writes one SOE_Acoes element per entry, with no wrapping
        ''' element. IsNullable True writes a Nothing entry as an element marked xsi:nil. For
        ''' example, {1, Nothing} produces two SOE_Acoes elements, the second nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        ''' <summary>
        ''' SOE_CodRetorno is the first sessionED member with a flag. Until SOE_CodRetornoSpecified
        ''' is True, the element is left out however the value is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        ''' <summary>
        ''' SOE_Lista is flattened the same way as SOE_Acoes. Its entries appear as repeated sibling
        ''' elements between SOE_IdeDocLogon and SOE_Matricula, matching Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        ''' <summary>
        ''' To send 0 here, the caller must set SOE_NrDiasPrazoOpe = 0 and
        ''' SOE_NrDiasPrazoOpeSpecified = True. A 0 without the flag is indistinguishable from
        ''' unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        ''' <summary>
        ''' SOE_Usuario is an Integer, while controlePropriedades keeps its ctrUsu values as Long.
        ''' Copying a ctrUsu value in here under Option Strict Off converts implicitly and throws
        ''' OverflowException above 2147483647.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' RaiseEvent already does nothing when no handler is attached, so this class needs no
        ''' explicit Nothing test. The result is the same as the local-copy version used elsewhere.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' Referenced from both marcaED and modeloED. codTipoVeiculo is its only value type and so its
    ''' only flagged member; the four strings are omitted when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits SELTETOR.CdvVeiculoWS.baseOrgCdvED
        Private codCredenciadoField As String
        Private codTipoVeiculoField As Long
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
    ''' The widest record here: 23 serialized members in Order 0 to 22, with Specified flags on all
    ''' nine numeric members. It embeds two controlePropriedades, a sessionED and an array of
    ''' proprietarioArq3ED, so one instance serializes as a deep tree. XmlInclude lets
    ''' veiculoPesqArq3ED instances be written where this type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoPesqArq3ED))>  _
    Public Class veiculoArq3ED
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' The years are Short here (range -32768 to 32767) but Long in veiculoED. Moving a value
        ''' from veiculoED into this class narrows it; under Option Strict Off that conversion is
        ''' implicit and throws OverflowException above 32767.
        ''' </summary>
        Private anoFabricacaoField As Short
        Private anoFabricacaoFieldSpecified As Boolean
        Private anoModeloField As Short
        Private anoModeloFieldSpecified As Boolean
        Private chassiField As String
        Private codMarcaField As Integer
        Private codMarcaFieldSpecified As Boolean
        Private codSituacaoField As Short
        Private codSituacaoFieldSpecified As Boolean
        ''' <summary>
        ''' controle and controlePropriedades are separate elements of the same type, at Order 5 and
        ''' 6. Filling one does not fill the other.
        ''' </summary>
        Private controleField As controlePropriedades
        Private controlePropriedadesField As controlePropriedades
        ''' <summary>
        ''' dadosSessao nests a full sessionED, written as a child element; leaving it Nothing omits
        ''' the element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        Private descCombustivelField As String
        Private descCorField As String
        Private descMarcaField As String
        Private descSituacaoField As String
        Private listaPessoasPosseField() As proprietarioArq3ED
        Private motorField As String
        Private msgAvisoField As String
        Private nroAcessoField As String
        Private placaField As String
        Private pointerField As Long
        Private pointerFieldSpecified As Boolean
        Private quantidadeVeiculoField As Integer
        Private quantidadeVeiculoFieldSpecified As Boolean
        ''' <summary>
        ''' renavam (Integer, Order 19) and renavam2 (Long, Order 20) are distinct elements with
        ''' distinct flags. Each is sent only when its own flag is True. For example, setting just
        ''' renavam2 and renavam2Specified sends renavam2 alone.
        ''' </summary>
        Private renavamField As Integer
        Private renavamFieldSpecified As Boolean
        Private renavam2Field As Long
        Private renavam2FieldSpecified As Boolean
        Private tipoField As Short
        Private tipoFieldSpecified As Boolean
        Private ufPlacaField As String
        ''' <summary>
        ''' Every numeric member of this class is flagged. So a new instance with only placa and
        ''' ufPlaca assigned writes those two strings and no numeric element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoFabricacao() As Short
            Get
                Return Me.anoFabricacaoField
            End Get
            Set
                Me.anoFabricacaoField = value
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoModelo() As Short
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                Me.anoModeloFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMarca() As Integer
            Get
                Return Me.codMarcaField
            End Get
            Set
                Me.codMarcaField = value
                Me.RaisePropertyChanged("codMarca")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMarcaSpecified() As Boolean
            Get
                Return Me.codMarcaFieldSpecified
            End Get
            Set
                Me.codMarcaFieldSpecified = value
                Me.RaisePropertyChanged("codMarcaSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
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
        Public Property descCombustivel() As String
            Get
                Return Me.descCombustivelField
            End Get
            Set
                Me.descCombustivelField = value
                Me.RaisePropertyChanged("descCombustivel")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descCor() As String
            Get
                Return Me.descCorField
            End Get
            Set
                Me.descCorField = value
                Me.RaisePropertyChanged("descCor")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property descMarca() As String
            Get
                Return Me.descMarcaField
            End Get
            Set
                Me.descMarcaField = value
                Me.RaisePropertyChanged("descMarca")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property descSituacao() As String
            Get
                Return Me.descSituacaoField
            End Get
            Set
                Me.descSituacaoField = value
                Me.RaisePropertyChanged("descSituacao")
            End Set
        End Property
        ''' <summary>
        ''' With IsNullable True and no wrapper, an array of three entries with Nothing in the
        ''' middle becomes three listaPessoasPosse elements, the second carrying xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaPessoasPosse", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property listaPessoasPosse() As proprietarioArq3ED()
            Get
                Return Me.listaPessoasPosseField
            End Get
            Set
                Me.listaPessoasPosseField = value
                Me.RaisePropertyChanged("listaPessoasPosse")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property motor() As String
            Get
                Return Me.motorField
            End Get
            Set
                Me.motorField = value
                Me.RaisePropertyChanged("motor")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property msgAviso() As String
            Get
                Return Me.msgAvisoField
            End Get
            Set
                Me.msgAvisoField = value
                Me.RaisePropertyChanged("msgAviso")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroAcesso() As String
            Get
                Return Me.nroAcessoField
            End Get
            Set
                Me.nroAcessoField = value
                Me.RaisePropertyChanged("nroAcesso")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pointer() As Long
            Get
                Return Me.pointerField
            End Get
            Set
                Me.pointerField = value
                Me.RaisePropertyChanged("pointer")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pointerSpecified() As Boolean
            Get
                Return Me.pointerFieldSpecified
            End Get
            Set
                Me.pointerFieldSpecified = value
                Me.RaisePropertyChanged("pointerSpecified")
            End Set
        End Property
        ''' <summary>
        ''' quantidadeVeiculo and pointer are sent only with their flags set. Reading XML that omits
        ''' them leaves 0 and False, so callers should test the flag before trusting a 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property quantidadeVeiculo() As Integer
            Get
                Return Me.quantidadeVeiculoField
            End Get
            Set
                Me.quantidadeVeiculoField = value
                Me.RaisePropertyChanged("quantidadeVeiculo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantidadeVeiculoSpecified() As Boolean
            Get
                Return Me.quantidadeVeiculoFieldSpecified
            End Get
            Set
                Me.quantidadeVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("quantidadeVeiculoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property renavam() As Integer
            Get
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
                Me.RaisePropertyChanged("renavamSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property renavam2() As Long
            Get
                Return Me.renavam2Field
            End Get
            Set
                Me.renavam2Field = value
                Me.RaisePropertyChanged("renavam2")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavam2Specified() As Boolean
            Get
                Return Me.renavam2FieldSpecified
            End Get
            Set
                Me.renavam2FieldSpecified = value
                Me.RaisePropertyChanged("renavam2Specified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tipo() As Short
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
                Me.RaisePropertyChanged("tipo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoSpecified() As Boolean
            Get
                Return Me.tipoFieldSpecified
            End Get
            Set
                Me.tipoFieldSpecified = value
                Me.RaisePropertyChanged("tipoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set
                Me.ufPlacaField = value
                Me.RaisePropertyChanged("ufPlaca")
            End Set
        End Property
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' This uses the same local-copy guard as controlePropriedades, so a handler detached
        ''' concurrently cannot cause a call on Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' Derives from baseOrgCdvED. The client's lista overload sends it as arg0 and receives an
    ''' array of it, and exclui and inclui wrap it as arg0. Through modelo it nests a modeloED,
    ''' which in turn nests marcaED, modeloGenericoED and tipoVeiculoED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483")>  _
    Public Class veiculoED
        Inherits baseOrgCdvED
        ''' <summary>
        ''' anoFabricacao, anoModelo, codSituacao and codSituacaoVeiculo are Long with Specified
        ''' flags, so sending 0 for any of them needs the flag set. txtRenavam is a String here,
        ''' whereas veiculoArq3ED uses numeric renavam fields, so a leading zero such as in "01234"
        ''' survives only in this class.
        ''' </summary>
        Private anoFabricacaoField As Long
        Private anoFabricacaoFieldSpecified As Boolean
        Private anoModeloField As Long
        Private anoModeloFieldSpecified As Boolean
        Private codSituacaoField As Long
        Private codSituacaoFieldSpecified As Boolean
        Private codSituacaoVeiculoField As Long
        Private codSituacaoVeiculoFieldSpecified As Boolean
        Private indAutorizadoCalmetecField As String
        ''' <summary>
        ''' This is an array of Nullable(Of Integer), and a Nothing entry becomes an element with
        ''' xsi:nil. For example, {3, Nothing, 7} serializes as three listaMarcas elements and reads
        ''' back as the same three entries, with the middle one's HasValue False.
        ''' </summary>
        Private listaMarcasField() As System.Nullable(Of Integer)
        Private modeloField As modeloED
        Private nroIntVeiculoField As Long
        Private nroIntVeiculoFieldSpecified As Boolean
        Private txtChassiField As String
        Private txtCorField As String
        Private txtObsField As String
        Private txtPlacaField As String
        Private txtRenavamField As String
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoFabricacao() As Long
            Get
                Return Me.anoFabricacaoField
            End Get
            Set
                Me.anoFabricacaoField = value
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoModelo() As Long
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                Me.anoModeloFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSituacao() As Long
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codSituacaoVeiculo() As Long
            Get
                Return Me.codSituacaoVeiculoField
            End Get
            Set
                Me.codSituacaoVeiculoField = value
                Me.RaisePropertyChanged("codSituacaoVeiculo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoVeiculoSpecified() As Boolean
            Get
                Return Me.codSituacaoVeiculoFieldSpecified
            End Get
            Set
                Me.codSituacaoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoVeiculoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indAutorizadoCalmetec() As String
            Get
                Return Me.indAutorizadoCalmetecField
            End Get
            Set
                Me.indAutorizadoCalmetecField = value
                Me.RaisePropertyChanged("indAutorizadoCalmetec")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute("listaMarcas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property listaMarcas() As  _
                    System.Nullable(Of Integer)()
            Get
                Return Me.listaMarcasField
            End Get
            Set
                Me.listaMarcasField = value
                Me.RaisePropertyChanged("listaMarcas")
            End Set
        End Property
        ''' <summary>
        ''' modelo is the only nested object in veiculoED. It is written as a child element only
        ''' when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' nroIntVeiculo travels only when nroIntVeiculoSpecified is True. A record built from
        ''' scratch without setting the flag goes out without it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntVeiculo() As Long
            Get
                Return Me.nroIntVeiculoField
            End Get
            Set
                Me.nroIntVeiculoField = value
                Me.RaisePropertyChanged("nroIntVeiculo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVeiculoSpecified() As Boolean
            Get
                Return Me.nroIntVeiculoFieldSpecified
            End Get
            Set
                Me.nroIntVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeiculoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property txtCor() As String
            Get
                Return Me.txtCorField
            End Get
            Set
                Me.txtCorField = value
                Me.RaisePropertyChanged("txtCor")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtRenavam() As String
            Get
                Return Me.txtRenavamField
            End Get
            Set
                Me.txtRenavamField = value
                Me.RaisePropertyChanged("txtRenavam")
            End Set
        End Property
    End Class
    ''' <summary>
    ''' A wrapper carrying a single veiculoED as arg0. Its XML type namespace differs from
    ''' veiculoED's, so the wrapper and the nested record belong to different namespaces, while the
    ''' arg0 element itself is unqualified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class exclui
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
    ''' Declares no data members, so an instance serializes as an empty element. It keeps the same
    ''' PropertyChanged plumbing as exclui.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' Has the same shape as exclui: one veiculoED in arg0 at Order 0. Setting arg0 raises
    ''' PropertyChanged on this wrapper only. Later edits inside the nested veiculoED raise events
    ''' on that object, not on this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class inclui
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
    ''' A reply wrapper whose single member is named return in the XML. The brackets in [return]
    ''' escape the VB keyword. RaisePropertyChanged passes the plain name return, so listeners see
    ''' the XML name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class incluiResponse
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
End Namespace
