' Defines the data classes and SOAP message wrappers a client uses to call a remote component
' service. sessionED and componenteReduzED are XmlSerializer data classes. Each of their setters
' stores the backing field and then raises PropertyChanged with the property's own name.
' Value-typed elements may have a companion Specified flag, and that flag decides whether the
' element is written to the XML at all. For each service operation there is a request class, whose
' arg0 (and arg1 for lista) becomes the message body, and a response class, whose return field
' receives the reply.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvComponenteWS
    
    ''' <summary>
    ''' Session and user context for calls. Its XML type uses a different namespace from
    ''' componenteReduzED's. The serializer writes its elements in the Order given on each property,
    ''' 0 through 20, so a new property needs an Order value that fits the sequence the service
    ''' expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://componente.cdv.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All backing fields in this class are changed only through the property setters.
        ''' Assigning a field directly skips the PropertyChanged notification.
        ''' </summary>
        Private sES_MensagemField As String
        
        ''' <summary>
        ''' Plain string with no Specified flag. It stays Nothing until assigned, and a Nothing
        ''' value is left out of the XML.
        ''' </summary>
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Items are typed as Object. Each item is written with an xsi:type naming its runtime
        ''' type, so only types the serializer knows can be placed here; any other type makes
        ''' serialization throw.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' Has no Specified companion, so this Integer is always serialized, and an instance that
        ''' never set it sends 0.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        ''' <summary>
        ''' Paired with sOE_CodRetornoFieldSpecified. The number is written only while that flag is
        ''' True.
        ''' </summary>
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Starts as False, so a new instance leaves SOE_CodRetorno out of the XML. On
        ''' deserialization the serializer sets this flag to True when the element was present.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        ''' <summary>
        ''' Same flattened, runtime-typed Object array handling as sOE_AcoesField.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long with no Specified flag. It is always written, as 0 if never assigned.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        ''' <summary>
        ''' Controls whether sOE_NrDiasPrazoOpeField is written. It defaults to False.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date defaults to DateTime.MinValue. That default is not sent while
        ''' sOE_PrazoSisFieldSpecified is False.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        ''' <summary>
        ''' Plain string. Nothing in this class checks or transforms it.
        ''' </summary>
        Private sOE_TicketField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        ''' <summary>
        ''' Controls whether sOE_UsuarioField is written. It defaults to False.
        ''' </summary>
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Always serialized, as False if never set, because this Boolean has no Specified flag.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                ' Returns Nothing until the value is assigned or deserialized. A Nothing string is
                ' omitted from the output because this element is not marked nullable.
                Return Me.sES_MensagemField
            End Get
            Set
                ' Setters never compare the old and new values, so assigning the same value again
                ' still raises PropertyChanged.
                Me.sES_MensagemField = value
                ' This string must match the property name exactly, or listeners that bind by name
                ' will not refresh. If the property is renamed, this literal must change too.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                ' Returns the stored string unchanged. The service's reply fills it during
                ' deserialization.
                Return Me.sES_Nro_IPField
            End Get
            Set
                ' The field is stored before the event is raised, so handlers reading SES_Nro_IP
                ' already see the new value.
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                ' Returns the array reference itself. Changing items in place raises no
                ' PropertyChanged; only assigning a new array does.
                Return Me.sOE_AcoesField
            End Get
            Set
                ' Because the element name is given and IsNullable is True, each array item is
                ' written as its own SOE_Acoes element directly under the parent, with no
                ' container element. A Nothing item becomes an element marked xsi:nil instead of
                ' being dropped.
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                ' A missing element in a reply leaves 0 here, and with no Specified flag that
                ' cannot be told apart from a real 0.
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                ' Raises PropertyChanged under the name SOE_CodOrganizacao after the value is
                ' stored.
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                ' Meaningful only when SOE_CodRetornoSpecified is True. Otherwise the reply had no
                ' such element and this reads 0.
                Return Me.sOE_CodRetornoField
            End Get
            Set
                ' Setting the code does not set SOE_CodRetornoSpecified. Set both, or the code
                ' stays out of the outgoing XML.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML. The serializer finds it through
                ' the NameSpecified naming pattern, so renaming either property breaks the
                ' pairing.
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                ' Raises its own change notification, separate from the one for SOE_CodRetorno.
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                ' Plain string, written at position 5 when not Nothing.
                Return Me.sOE_EmailLogonField
            End Get
            Set
                ' Same store-then-notify order as every other setter in this class.
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                ' Returns Nothing if the reply left the element out.
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                ' Notifies under SOE_IdeDocLogon, the exact property name.
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                ' Like SOE_Acoes, its items are flattened into repeated SOE_Lista elements at
                ' position 7, and each one carries its runtime type.
                Return Me.sOE_ListaField
            End Get
            Set
                ' Replacing the whole array is the only change to this list that raises a
                ' notification.
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                ' Returns a Long, so values outside Integer range are kept. It reads 0 when the
                ' reply omitted the element.
                Return Me.sOE_MatriculaField
            End Get
            Set
                ' Always serialized from this field, as 0 if the setter was never called.
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                ' Plain string, returned exactly as received.
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                ' Notifies under SOE_MsgPrazoOpe.
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                ' Plain string. Nothing when absent from the reply.
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                ' Notifies under SOE_Nome_Usuario; the underscore must stay in the literal.
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                ' Read this together with SOE_NrDiasPrazoOpeSpecified. A reply without the element
                ' leaves 0 here and the flag False.
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                ' Does not set SOE_NrDiasPrazoOpeSpecified. Without that flag the value is not
                ' sent.
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this out of the XML. The serializer sets it to True only when
                ' the element was present.
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                ' Set this to True to make SOE_NrDiasPrazoOpe appear in the outgoing message.
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                ' Returns DateTime.MinValue when unset. Check SOE_PrazoSisSpecified before relying
                ' on it.
                Return Me.sOE_PrazoSisField
            End Get
            Set
                ' XmlSerializer writes a Date as an xsd:dateTime string. Whether an offset is
                ' included depends on the value's Kind.
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                ' Tells a real SOE_PrazoSis apart from the default MinValue.
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                ' Must be True for SOE_PrazoSis to be written.
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Setor() As String
            Get
                ' Plain string at position 13.
                Return Me.sOE_SetorField
            End Get
            Set
                ' Notifies under SOE_Setor.
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                ' Plain string, returned as stored.
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                ' Notifies under SOE_SiglaOrganizacao.
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_Sistema() As String
            Get
                ' Plain string at position 15.
                Return Me.sOE_SistemaField
            End Get
            Set
                ' Notifies under SOE_Sistema.
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                ' Passed through as an opaque string. No formatting or validation happens here.
                Return Me.sOE_TicketField
            End Get
            Set
                ' Notifies under SOE_Ticket after the new string is stored.
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                ' Integer with no Specified flag, so 0 is written when it was never set.
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                ' Notifies under SOE_TipoAutenticacao.
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                ' Plain string at position 18.
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                ' Notifies under SOE_TipoDocLogon.
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                ' Reads 0 unless a value was set or SOE_UsuarioSpecified was True in the reply.
                Return Me.sOE_UsuarioField
            End Get
            Set
                ' Setting this alone leaves SOE_UsuarioSpecified False, so the value is not sent.
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                ' Kept out of the XML by XmlIgnore. It gates the writing of SOE_Usuario.
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                ' Raises a notification for the flag itself under SOE_UsuarioSpecified.
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                ' Always written, as true or false, because no Specified flag exists for it.
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                ' Notifies under SOE_VerificaAutorizacao.
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. Every setter above raises this event through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers. Handlers run synchronously on the setter's thread, after the field
            ' already holds the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class componenteReduzED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Order values in this class count only its own elements, starting again at 0.
        ''' XmlSerializer writes the members inherited from baseOrgCdvED before them. This field is
        ''' written only while codTipoVeiculoFieldSpecified is True.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        ''' <summary>
        ''' Defaults to False, which omits codTipoVeiculo from outgoing XML.
        ''' </summary>
        Private codTipoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string. Nothing when absent.
        ''' </summary>
        Private descricaoTipoVeiculoField As String
        
        ''' <summary>
        ''' Held as a String, not a Boolean, so whatever text the service sends passes through
        ''' unchanged.
        ''' </summary>
        Private indDesmonteObrigatorioField As String
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Written only while nroAgrupadorComponenteFieldSpecified is True.
        ''' </summary>
        Private nroAgrupadorComponenteField As Long
        
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written only while nroIntComponenteFieldSpecified is True.
        ''' </summary>
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written only while qtdMaxPermitidaFieldSpecified is True.
        ''' </summary>
        Private qtdMaxPermitidaField As Long
        
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoVeiculo() As Long
            Get
                ' Reads 0 when the reply had no element. Check codTipoVeiculoSpecified to tell
                ' that apart from a real 0.
                Return Me.codTipoVeiculoField
            End Get
            Set
                ' This class declares no RaisePropertyChanged, so the call resolves to the one
                ' inherited through baseOrgCdvED.
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML.
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                ' Setting this True is what makes codTipoVeiculo appear in a request.
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricaoTipoVeiculo() As String
            Get
                ' Plain string at position 1 among this class's elements.
                Return Me.descricaoTipoVeiculoField
            End Get
            Set
                ' Notifies under descricaoTipoVeiculo.
                Me.descricaoTipoVeiculoField = value
                Me.RaisePropertyChanged("descricaoTipoVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDesmonteObrigatorio() As String
            Get
                ' Returns the raw text as received.
                Return Me.indDesmonteObrigatorioField
            End Get
            Set
                ' Notifies under indDesmonteObrigatorio.
                Me.indDesmonteObrigatorioField = value
                Me.RaisePropertyChanged("indDesmonteObrigatorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeComponente() As String
            Get
                ' Plain string at position 3.
                Return Me.nomeComponenteField
            End Get
            Set
                ' Notifies under nomeComponente.
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeReduzido() As String
            Get
                ' Plain string at position 4.
                Return Me.nomeReduzidoField
            End Get
            Set
                ' Notifies under nomeReduzido.
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                ' Meaningful only when nroAgrupadorComponenteSpecified is True.
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                ' Does not touch nroAgrupadorComponenteSpecified; set it separately to send the
                ' value.
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAgrupadorComponenteSpecified() As Boolean
            Get
                ' Set by the serializer when the element is present in a reply.
                Return Me.nroAgrupadorComponenteFieldSpecified
            End Get
            Set
                ' Raises a separate notification for the flag.
                Me.nroAgrupadorComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroAgrupadorComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntComponente() As Long
            Get
                ' Reads 0 unless the reply carried the element or a value was assigned.
                Return Me.nroIntComponenteField
            End Get
            Set
                ' Assigning this without setting nroIntComponenteSpecified leaves it out of the
                ' request.
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponenteSpecified() As Boolean
            Get
                ' Kept out of the XML. It gates nroIntComponente.
                Return Me.nroIntComponenteFieldSpecified
            End Get
            Set
                ' Notifies under nroIntComponenteSpecified.
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                ' When qtdMaxPermitidaSpecified is False, the 0 here is not a value from the
                ' service.
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                ' Notifies under qtdMaxPermitida. It does not change the Specified flag.
                Me.qtdMaxPermitidaField = value
                Me.RaisePropertyChanged("qtdMaxPermitida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxPermitidaSpecified() As Boolean
            Get
                ' Set to True by the serializer when the element is present.
                Return Me.qtdMaxPermitidaFieldSpecified
            End Get
            Set
                ' Must be True for qtdMaxPermitida to be written.
                Me.qtdMaxPermitidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the serializer create the wrapper before filling
            ' arg0 from the message body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED)
            ' MyBase.New runs Object's constructor, since this class has no other base.
            MyBase.New
            ' Stores the given reference. arg0 is written as an unqualified element inside the
            ' altera wrapper element.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Used by the serializer when reading the altera reply.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor, as in every message class here.
            MyBase.New
            ' The keyword return needs brackets when used as a name, but not after Me., where the
            ' member name is unambiguous.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Lets the serializer create the consultaSimples request wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' The single body member, wrapped in a consultaSimples element.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Filled from the consultaSimplesResponse wrapper on receipt.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' Holds a single componenteED, not an array, unlike the lista replies.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Lets the serializer create the consulta request wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' Same one-argument shape as consultaSimples, under a different wrapper name.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Filled from the consultaResponse wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' One componenteED per reply.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Lets the serializer create the excluiLista wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0() As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' Because an element name is given on the array, each componenteED is written as a
            ' repeated arg0 element with no container. A Nothing array writes no arg0 elements.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
        
        '''<remarks/>
        Public Sub New()
            ' This class has no body member, so the excluiLista reply carries no data back to the
            ' caller.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Lets the serializer create the exclui wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' Sends a single componenteED, where excluiLista sends an array.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
        
        '''<remarks/>
        Public Sub New()
            ' Like excluiListaResponse1, this reply class has no body member and returns nothing.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Lets the serializer create the inclui wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' The componenteED to send, as the only body member.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Filled from the incluiResponse wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' A single componenteED comes back from inclui.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As SELTETOR.CdvComponenteWS.propriedadesLista
        
        '''<remarks/>
        Public Sub New()
            ' Both body members start as Nothing until they are assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED, ByVal arg1 As SELTETOR.CdvComponenteWS.propriedadesLista)
            ' Object's constructor.
            MyBase.New
            ' Order 0 places arg0 first in the lista wrapper.
            Me.arg0 = arg0
            ' Order 1 places arg1 after arg0. Swapping the Order values would change the element
            ' sequence the service receives.
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Filled from the listaResponse wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' Reply items arrive as repeated return elements. Callers should handle both Nothing
            ' and a zero-length array before iterating.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Lets the serializer create the conta wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' The componenteED to send, as the only body member.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        '''<remarks/>
        Public Sub New()
            ' return starts at 0, not Nothing, because it is a Long.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As Long)
            ' Object's constructor.
            MyBase.New
            ' A value type, so a reply missing the element leaves 0 here.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDesc", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDescRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Lets the serializer create the listaHierarquicaDesc wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' One componenteED in, with an array back in listaHierarquicaDescResponse.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaDescResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaDescResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Filled from the listaHierarquicaDescResponse wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' Same flattened return array as listaResponse. Check for Nothing before use.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaAsc", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaAscRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Lets the serializer create the listaHierarquicaAsc wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' Same body shape as listaHierarquicaDescRequest, under its own wrapper name.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHierarquicaAscResponse", WrapperNamespace:="http://componente.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHierarquicaAscResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://componente.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As SELTETOR.CdvComponenteWS.componenteED
        
        '''<remarks/>
        Public Sub New()
            ' Filled from the listaHierarquicaAscResponse wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As SELTETOR.CdvComponenteWS.componenteED)
            ' Object's constructor.
            MyBase.New
            ' The items of the repeated return elements. This may be Nothing or empty when the
            ' reply lists none.
            Me.return = [return]
        End Sub
    End Class
    
End Namespace
