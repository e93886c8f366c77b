' Defines the data classes that XmlSerializer turns into and out of the XML elements of a SOAP
' vehicle service, all in one XML namespace. Each class keeps its data in private fields, exposes
' them through properties whose XmlElement Order fixes the element sequence, and raises
' INotifyPropertyChanged on every set through a shared RaisePropertyChanged pattern. Value-type
' members come in pairs with a Boolean "Specified" property, which XmlSerializer reads to decide
' whether that element is written at all. consultaVeiculo1 wraps one veiculoPedido, and
' veiculoPedido holds a detalhesPedido, so a request is built by filling the inner object and
' assigning it outward.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvVeiculoSoapWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class processoDMI
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All three members are strings, so no Specified flags exist here; XmlSerializer leaves
        ''' out a string element whose value is Nothing, and null itself marks the value as absent.
        ''' </summary>
        Private descProcessoDMIField As String
        
        Private msgField As String
        
        Private nroProcessoDMIField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descProcessoDMI() As String
            Get
                Return Me.descProcessoDMIField
            End Get
            Set
                Me.descProcessoDMIField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because the setter does no comparison first.
                Me.RaisePropertyChanged("descProcessoDMI")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroProcessoDMI() As String
            Get
                Return Me.nroProcessoDMIField
            End Get
            Set
                Me.nroProcessoDMIField = value
                Me.RaisePropertyChanged("nroProcessoDMI")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by each property setter after the field is stored, so handlers that read the
        ''' property back see the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means a handler removed on another thread between
            ' the check and the call cannot leave a null reference to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the notification is simply skipped,
            ' so setting properties costs nothing extra when nobody listens.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class comunicadoVenda
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Fields are declared in the same order as the XmlElement Order values below, from
        ''' adquirente at 0 to uf at 13; the XML element sequence follows Order, not declaration
        ''' order.
        ''' </summary>
        Private adquirenteField As String
        
        Private cepField As String
        
        ''' <summary>
        ''' Each value-type field such as this one is paired with a FieldSpecified Boolean, because
        ''' an Integer cannot be Nothing and so cannot signal absence by itself.
        ''' </summary>
        Private codMunicipioField As Integer
        
        ''' <summary>
        ''' Starts False, so a new comunicadoVenda serializes without codMunicipio until a caller
        ''' sets codMunicipioSpecified to True.
        ''' </summary>
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long drops leading zeros, so a digit string such as "0012" is carried as 12 and any
        ''' fixed-width formatting must be rebuilt from the number.
        ''' </summary>
        Private cpfCgcAdquirenteField As Long
        
        Private cpfCgcAdquirenteFieldSpecified As Boolean
        
        Private enderecoField As String
        
        Private hmsRegComunicadoVendaField As Integer
        
        Private hmsRegComunicadoVendaFieldSpecified As Boolean
        
        Private msgField As String
        
        Private municipioField As String
        
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        Private nroRestricaoField As Long
        
        Private nroRestricaoFieldSpecified As Boolean
        
        Private samdRegComunicadoVendaField As Integer
        
        Private samdRegComunicadoVendaFieldSpecified As Boolean
        
        Private samdVendaField As Integer
        
        Private samdVendaFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte limits this member to the range -128 through 127; an XML value outside it makes
        ''' deserialization fail.
        ''' </summary>
        Private tipoPessoaField As SByte
        
        Private tipoPessoaFieldSpecified As Boolean
        
        Private ufField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property adquirente() As String
            Get
                ' Returns Nothing when the element was absent from the received XML or was never
                ' assigned.
                Return Me.adquirenteField
            End Get
            Set
                Me.adquirenteField = value
                Me.RaisePropertyChanged("adquirente")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipio() As Integer
            Get
                ' Reads 0 both when the element was absent and when it was really 0;
                ' codMunicipioSpecified is the only way to tell them apart.
                Return Me.codMunicipioField
            End Get
            Set
                ' Assigning a value does not touch codMunicipioSpecified; setting codMunicipio =
                ' 3550 with the flag still False writes no codMunicipio element.
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                ' After deserialization XmlSerializer sets this True only when the codMunicipio
                ' element was present in the XML.
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag itself out of the XML; it only steers whether the
                ' paired element is emitted.
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cpfCgcAdquirente() As Long
            Get
                Return Me.cpfCgcAdquirenteField
            End Get
            Set
                ' Setting a value and then its Specified flag raises two separate PropertyChanged
                ' notifications, one for each name.
                Me.cpfCgcAdquirenteField = value
                Me.RaisePropertyChanged("cpfCgcAdquirente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCgcAdquirenteSpecified() As Boolean
            Get
                Return Me.cpfCgcAdquirenteFieldSpecified
            End Get
            Set
                ' Must be set True by the caller for cpfCgcAdquirente to be sent; the two
                ' properties are independent.
                Me.cpfCgcAdquirenteFieldSpecified = value
                Me.RaisePropertyChanged("cpfCgcAdquirenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property hmsRegComunicadoVenda() As Integer
            Get
                Return Me.hmsRegComunicadoVendaField
            End Get
            Set
                ' Same pattern as codMunicipio: the Integer goes out only when
                ' hmsRegComunicadoVendaSpecified is True.
                Me.hmsRegComunicadoVendaField = value
                Me.RaisePropertyChanged("hmsRegComunicadoVenda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsRegComunicadoVendaSpecified() As Boolean
            Get
                Return Me.hmsRegComunicadoVendaFieldSpecified
            End Get
            Set
                Me.hmsRegComunicadoVendaFieldSpecified = value
                Me.RaisePropertyChanged("hmsRegComunicadoVendaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                ' msg is a string with no Specified pair, so it is written whenever it is not
                ' Nothing, including as an empty element for an empty string.
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroProcesso() As Long
            Get
                Return Me.nroProcessoField
            End Get
            Set
                ' nroProcesso goes out only when nroProcessoSpecified is True; otherwise a
                ' received message leaves it at 0.
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoSpecified() As Boolean
            Get
                Return Me.nroProcessoFieldSpecified
            End Get
            Set
                Me.nroProcessoFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroRestricao() As Long
            Get
                Return Me.nroRestricaoField
            End Get
            Set
                ' Like nroProcesso, this Long depends on its own Specified flag; the two flags are
                ' never set together automatically.
                Me.nroRestricaoField = value
                Me.RaisePropertyChanged("nroRestricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestricaoSpecified() As Boolean
            Get
                Return Me.nroRestricaoFieldSpecified
            End Get
            Set
                Me.nroRestricaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRestricaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property samdRegComunicadoVenda() As Integer
            Get
                Return Me.samdRegComunicadoVendaField
            End Get
            Set
                ' Order 10 places this element after nroRestricao and before samdVenda; changing
                ' Order values changes the XML sequence the service receives.
                Me.samdRegComunicadoVendaField = value
                Me.RaisePropertyChanged("samdRegComunicadoVenda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRegComunicadoVendaSpecified() As Boolean
            Get
                Return Me.samdRegComunicadoVendaFieldSpecified
            End Get
            Set
                Me.samdRegComunicadoVendaFieldSpecified = value
                Me.RaisePropertyChanged("samdRegComunicadoVendaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property samdVenda() As Integer
            Get
                Return Me.samdVendaField
            End Get
            Set
                ' The Integer is stored as given; no range or format check is made on it here.
                Me.samdVendaField = value
                Me.RaisePropertyChanged("samdVenda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdVendaSpecified() As Boolean
            Get
                Return Me.samdVendaFieldSpecified
            End Get
            Set
                Me.samdVendaFieldSpecified = value
                Me.RaisePropertyChanged("samdVendaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoPessoa() As SByte
            Get
                Return Me.tipoPessoaField
            End Get
            Set
                ' The event name matches the property name exactly, so bindings that listen for
                ' "tipoPessoa" receive it.
                Me.tipoPessoaField = value
                Me.RaisePropertyChanged("tipoPessoa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoPessoaSpecified() As Boolean
            Get
                Return Me.tipoPessoaFieldSpecified
            End Get
            Set
                ' With tipoPessoaSpecified False the tipoPessoa element is left out even if
                ' tipoPessoa holds a nonzero value.
                Me.tipoPessoaFieldSpecified = value
                Me.RaisePropertyChanged("tipoPessoaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property uf() As String
            Get
                ' uf has Order 13, the last element in comunicadoVenda; it is a string, so a
                ' Nothing value omits it.
                Return Me.ufField
            End Get
            Set
                ' Stored and notified like the other strings; no length or case rule is applied
                ' here.
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and RaisePropertyChanged, as none of them shares a
        ''' base class beyond Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same null-safe raise as in processoDMI; the event arguments carry only the property
        ''' name, not the old or new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously inside the setter, so an exception thrown by a
                ' handler propagates out of the property assignment.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="consultaVeiculo", [Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class consultaVeiculo1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only member of consultaVeiculo1; the XmlType TypeName makes this class read and
        ''' write under the XML type name consultaVeiculo rather than its .NET name.
        ''' </summary>
        Private veiculoPedidoField As veiculoPedido
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property veiculoPedido() As veiculoPedido
            Get
                ' Returns Nothing until a veiculoPedido is assigned or read from XML, in which
                ' case the veiculoPedido element is left out.
                Return Me.veiculoPedidoField
            End Get
            Set
                ' Stores the reference as given, so later changes to that veiculoPedido object
                ' show up when this wrapper is serialized; replacing the whole object raises only
                ' this one notification.
                Me.veiculoPedidoField = value
                Me.RaisePropertyChanged("veiculoPedido")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers here are told only when veiculoPedido is replaced, not when a property
        ''' inside it changes, since veiculoPedido raises its own separate event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Invoked with Me as sender, so a handler shared across several objects can tell
                ' which instance changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoPedido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' chassi, placa, ufPlaca and motor are strings without Specified flags; each is sent only
        ''' when it is not Nothing.
        ''' </summary>
        Private chassiField As String
        
        Private placaField As String
        
        ''' <summary>
        ''' renavam is a Long, so it needs renavamFieldSpecified to be left out; a Long also cannot
        ''' keep leading zeros.
        ''' </summary>
        Private renavamField As Long
        
        Private renavamFieldSpecified As Boolean
        
        Private ufPlacaField As String
        
        Private motorField As String
        
        ''' <summary>
        ''' A nested object written as its own child element at Order 5; when Nothing, that element
        ''' is left out.
        ''' </summary>
        Private detalhesPedidoField As detalhesPedido
        
        ''' <summary>
        ''' versao and the two Boolean members below each have a Specified flag that defaults to
        ''' False, so by default none of them is sent.
        ''' </summary>
        Private versaoField As Integer
        
        Private versaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' For a Boolean the flag matters most: dadosBIN = True with dadosBINSpecified False sends
        ''' nothing, and the service cannot tell False from absent without the flag.
        ''' </summary>
        Private dadosBINField As Boolean
        
        Private dadosBINFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 8 makes this the last element of veiculoPedido.
        ''' </summary>
        Private considerarPlacaMercosulField As Boolean
        
        Private considerarPlacaMercosulFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property renavam() As Long
            Get
                Return Me.renavamField
            End Get
            Set
                ' Setting renavam = 12345 alone emits no renavam element; renavamSpecified must
                ' also be True.
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                ' On receive, XmlSerializer sets this True only if the renavam element was
                ' present.
                Me.renavamFieldSpecified = value
                Me.RaisePropertyChanged("renavamSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set
                Me.ufPlacaField = value
                Me.RaisePropertyChanged("ufPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property motor() As String
            Get
                Return Me.motorField
            End Get
            Set
                Me.motorField = value
                Me.RaisePropertyChanged("motor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property detalhesPedido() As detalhesPedido
            Get
                Return Me.detalhesPedidoField
            End Get
            Set
                ' The nested detalhesPedido is held by reference and is not copied on assignment.
                Me.detalhesPedidoField = value
                Me.RaisePropertyChanged("detalhesPedido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property versao() As Integer
            Get
                Return Me.versaoField
            End Get
            Set
                ' versao is sent only with versaoSpecified True; otherwise a received message
                ' leaves it at 0.
                Me.versaoField = value
                Me.RaisePropertyChanged("versao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versaoSpecified() As Boolean
            Get
                Return Me.versaoFieldSpecified
            End Get
            Set
                Me.versaoFieldSpecified = value
                Me.RaisePropertyChanged("versaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dadosBIN() As Boolean
            Get
                ' Reads False both when the element was absent and when it was explicitly false;
                ' check dadosBINSpecified to tell them apart.
                Return Me.dadosBINField
            End Get
            Set
                Me.dadosBINField = value
                Me.RaisePropertyChanged("dadosBIN")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dadosBINSpecified() As Boolean
            Get
                Return Me.dadosBINFieldSpecified
            End Get
            Set
                Me.dadosBINFieldSpecified = value
                Me.RaisePropertyChanged("dadosBINSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property considerarPlacaMercosul() As Boolean
            Get
                ' Same Boolean-plus-flag pattern as dadosBIN; the value is ignored in output
                ' unless considerarPlacaMercosulSpecified is True.
                Return Me.considerarPlacaMercosulField
            End Get
            Set
                Me.considerarPlacaMercosulField = value
                Me.RaisePropertyChanged("considerarPlacaMercosul")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property considerarPlacaMercosulSpecified() As Boolean
            Get
                Return Me.considerarPlacaMercosulFieldSpecified
            End Get
            Set
                ' The flag name raised here ends in Specified, so bindings must listen for this
                ' name separately from considerarPlacaMercosul.
                Me.considerarPlacaMercosulFieldSpecified = value
                Me.RaisePropertyChanged("considerarPlacaMercosulSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of the events of detalhesPedido and of the consultaVeiculo1 wrapper; each
        ''' object notifies only for its own properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters of veiculoPedido; it runs after the field is written, so it never
        ''' sees an old value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the backing delegate once avoids a race with handlers being added or removed
            ' during the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is created per call, carrying only the property
                ' name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
