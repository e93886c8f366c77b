' Declares an XML-serializable record that raises change notifications, two wrapped response
' messages that carry arrays under a "return" element, and a WCF client built on ClientBase. Each
' public client method creates the matching request message, copies its single argument into it,
' and calls the contract interface on the client itself. That call lands in an explicit
' implementation that forwards the message unchanged to the channel, leaving serialization and
' transport to the WCF runtime. Only the response's "return" member comes back to the caller. The
' other message wrappers are discarded after unwrapping.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CdvMarcaModeloRenavamSoapWS
    
    ''' <summary>
    ''' XmlSerializer serializes this record under the namespace given in XmlTypeAttribute. Every
    ''' setter stores the value and then raises PropertyChanged, with no equality check, so
    ''' listeners are notified on each assignment, including one that writes the same value again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaModeloRenavamVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codMarcaRenavamField As Long
        
        ''' <summary>
        ''' Pairs with codMarcaRenavamField. XmlSerializer writes the Long element only when this
        ''' flag is True, and sets the flag to True when it reads the element, so an absent code can
        ''' be told apart from a real zero.
        ''' </summary>
        Private codMarcaRenavamFieldSpecified As Boolean
        
        Private dataInclusaoField As Date
        
        Private dataInclusaoFieldSpecified As Boolean
        
        Private nomeAgrupadorSiteField As String
        
        Private nomeMarcaField As String
        
        Private nomeMarcaRenavamField As String
        
        Private nomeModeloField As String
        
        Private nomeModeloGenericoField As String
        
        Private nroAgrupadorSiteField As Long
        
        Private nroAgrupadorSiteFieldSpecified As Boolean
        
        Private nroMarcaField As Long
        
        Private nroMarcaFieldSpecified As Boolean
        
        Private nroModeloField As Long
        
        Private nroModeloFieldSpecified As Boolean
        
        Private nroModeloGenericoField As Long
        
        Private nroModeloGenericoFieldSpecified As Boolean
        
        Private tipoVeiculoField As String
        
        Private tipoVeiculoRenavamField As String
        
        Private usuarioInclusaoField As String
        
        ''' <summary>
        ''' The Order values 0 to 13 fix the element sequence for this type. Once any member uses
        ''' Order, XmlSerializer requires it on every serialized member, so a new property needs its
        ''' own Order. The Unqualified form writes child elements without the type namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMarcaRenavam() As Long
            Get
                Return Me.codMarcaRenavamField
            End Get
            Set
                Me.codMarcaRenavamField = value
                Me.RaisePropertyChanged("codMarcaRenavam")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. Set it to True together with
        ''' codMarcaRenavam: for example, codMarcaRenavam = 15 with this flag left False sends no
        ''' codMarcaRenavam element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMarcaRenavamSpecified() As Boolean
            Get
                Return Me.codMarcaRenavamFieldSpecified
            End Get
            Set
                Me.codMarcaRenavamFieldSpecified = value
                Me.RaisePropertyChanged("codMarcaRenavamSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so it follows the same pairing as codMarcaRenavam. An unset Date
        ''' is not written as its default value unless dataInclusaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dataInclusao() As Date
            Get
                Return Me.dataInclusaoField
            End Get
            Set
                Me.dataInclusaoField = value
                Me.RaisePropertyChanged("dataInclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInclusaoSpecified() As Boolean
            Get
                Return Me.dataInclusaoFieldSpecified
            End Get
            Set
                Me.dataInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dataInclusaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String members have no Specified flag. XmlSerializer leaves the element out when the
        ''' value is Nothing and writes an empty element for an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeAgrupadorSite() As String
            Get
                Return Me.nomeAgrupadorSiteField
            End Get
            Set
                Me.nomeAgrupadorSiteField = value
                Me.RaisePropertyChanged("nomeAgrupadorSite")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeMarcaRenavam() As String
            Get
                Return Me.nomeMarcaRenavamField
            End Get
            Set
                Me.nomeMarcaRenavamField = value
                Me.RaisePropertyChanged("nomeMarcaRenavam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' nroAgrupadorSite, nroMarca, nroModelo and nroModeloGenerico each pair with their own
        ''' Specified flag, in the same way as codMarcaRenavam.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroAgrupadorSite() As Long
            Get
                Return Me.nroAgrupadorSiteField
            End Get
            Set
                Me.nroAgrupadorSiteField = value
                Me.RaisePropertyChanged("nroAgrupadorSite")
            End Set
        End Property
        
        ''' <summary>
        ''' This must be True for nroAgrupadorSite to appear in the XML. Assigning the number alone
        ''' does not change it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAgrupadorSiteSpecified() As Boolean
            Get
                Return Me.nroAgrupadorSiteFieldSpecified
            End Get
            Set
                Me.nroAgrupadorSiteFieldSpecified = value
                Me.RaisePropertyChanged("nroAgrupadorSiteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroMarca() As Long
            Get
                Return Me.nroMarcaField
            End Get
            Set
                Me.nroMarcaField = value
                Me.RaisePropertyChanged("nroMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroMarcaSpecified() As Boolean
            Get
                Return Me.nroMarcaFieldSpecified
            End Get
            Set
                Me.nroMarcaFieldSpecified = value
                Me.RaisePropertyChanged("nroMarcaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroModelo() As Long
            Get
                Return Me.nroModeloField
            End Get
            Set
                Me.nroModeloField = value
                Me.RaisePropertyChanged("nroModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroModeloSpecified() As Boolean
            Get
                Return Me.nroModeloFieldSpecified
            End Get
            Set
                Me.nroModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroModeloSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroModeloGenerico() As Long
            Get
                Return Me.nroModeloGenericoField
            End Get
            Set
                Me.nroModeloGenericoField = value
                Me.RaisePropertyChanged("nroModeloGenerico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroModeloGenericoSpecified() As Boolean
            Get
                Return Me.nroModeloGenericoFieldSpecified
            End Get
            Set
                Me.nroModeloGenericoFieldSpecified = value
                Me.RaisePropertyChanged("nroModeloGenericoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tipoVeiculo() As String
            Get
                Return Me.tipoVeiculoField
            End Get
            Set
                Me.tipoVeiculoField = value
                Me.RaisePropertyChanged("tipoVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoVeiculoRenavam() As String
            Get
                Return Me.tipoVeiculoRenavamField
            End Get
            Set
                Me.tipoVeiculoRenavamField = value
                Me.RaisePropertyChanged("tipoVeiculoRenavam")
            End Set
        End Property
        
        ''' <summary>
        ''' usuarioInclusao is the last element, at Order 13. A new serialized member would take
        ''' Order 14 or force the others to be renumbered.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property usuarioInclusao() As String
            Get
                Return Me.usuarioInclusaoField
            End Get
            Set
                Me.usuarioInclusaoField = value
                Me.RaisePropertyChanged("usuarioInclusao")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter raises this through RaisePropertyChanged, passing the property name as a
        ''' literal string. Renaming a property without updating that string leaves listeners keyed
        ''' to the old name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected, so derived types can notify for their own members. VB's RaiseEvent
        ''' does nothing when no handler is attached, so setters still work without subscribers, and
        ''' each call creates a new PropertyChangedEventArgs.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is a wrapped message contract. The body is one wrapper element whose name and namespace
    ''' come from the attribute, and it holds the array items directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatorioValidacaoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraRelatorioValidacaoResponse
        
        ''' <summary>
        ''' Each marcaModeloRenavamVO item is written as its own unqualified "return" element inside
        ''' the wrapper. Because XmlElementAttribute is applied to an array, the items are not
        ''' nested under a separate array element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As marcaModeloRenavamVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigning the array stores the same reference, so later changes to the caller's array
        ''' show through [return].
        ''' </summary>
        Public Sub New(ByVal [return] As marcaModeloRenavamVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This has the same shape as geraRelatorioValidacaoResponse, but its repeated "return"
    ''' elements carry marcaModeloRenavamED items. The lista operation returns those items.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As marcaModeloRenavamED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As marcaModeloRenavamED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies Channel and the endpoint setup. The class implements the contract
    ''' interface explicitly, so callers can use either the message-level methods or the unwrapped
    ''' ones that take and return plain values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class MarcaModeloRenavamSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap)
        Implements SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap
        
        ''' <summary>
        ''' Takes the binding and address from the application configuration's client endpoint for
        ''' this contract. The overloads below instead select a named endpoint, override its address
        ''' with a string or an EndpointAddress, or take the binding and address directly without
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the explicit interface implementation, kept under a long name and hidden from
        ''' IntelliSense. It sends the whole request message over the channel and returns the whole
        ''' response message untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamSoapWS_MarcaModeloRenavamSoap_geraRelatorioValidacao(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.geraRelatorioValidacao) As SELTETOR.CdvMarcaModeloRenavamSoapWS.geraRelatorioValidacaoResponse Implements SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap.geraRelatorioValidacao
            Return MyBase.Channel.geraRelatorioValidacao(request)
        End Function
        
        ''' <summary>
        ''' Wraps the search object in a geraRelatorioValidacao request and returns only the array
        ''' from the response. The CType to the interface is needed because the interface member is
        ''' implemented under a different name; without it the call would resolve to this public
        ''' overload.
        ''' </summary>
        Public Function geraRelatorioValidacao(ByVal pesquisaMarcaModeloRenavamVO As pesquisaMarcaModeloRenavamVO) As marcaModeloRenavamVO()
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamSoapWS.geraRelatorioValidacao = New SELTETOR.CdvMarcaModeloRenavamSoapWS.geraRelatorioValidacao()
            inValue.pesquisaMarcaModeloRenavamVO = pesquisaMarcaModeloRenavamVO
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamSoapWS.geraRelatorioValidacaoResponse = CType(Me,SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap).geraRelatorioValidacao(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamSoapWS_MarcaModeloRenavamSoap_validarUsoModelo(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.validarUsoModelo) As SELTETOR.CdvMarcaModeloRenavamSoapWS.validarUsoModeloResponse Implements SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap.validarUsoModelo
            Return MyBase.Channel.validarUsoModelo(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean carried in validarUsoModeloResponse.[return]. A fault or transport
        ''' failure in the channel call surfaces as an exception rather than as False.
        ''' </summary>
        Public Function validarUsoModelo(ByVal modeloED As modeloED) As Boolean
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamSoapWS.validarUsoModelo = New SELTETOR.CdvMarcaModeloRenavamSoapWS.validarUsoModelo()
            inValue.modeloED = modeloED
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamSoapWS.validarUsoModeloResponse = CType(Me,SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap).validarUsoModelo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamSoapWS_MarcaModeloRenavamSoap_lista(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.lista) As SELTETOR.CdvMarcaModeloRenavamSoapWS.listaResponse Implements SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sends one marcaModeloRenavamED inside a lista request and returns the array from
        ''' listaResponse.[return].
        ''' </summary>
        Public Function lista(ByVal marcaModeloRenavamED As marcaModeloRenavamED) As marcaModeloRenavamED()
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamSoapWS.lista = New SELTETOR.CdvMarcaModeloRenavamSoapWS.lista()
            inValue.marcaModeloRenavamED = marcaModeloRenavamED
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamSoapWS.listaResponse = CType(Me,SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamSoapWS_MarcaModeloRenavamSoap_consulta(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.consulta) As SELTETOR.CdvMarcaModeloRenavamSoapWS.consultaResponse Implements SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' consulta and associaMarcaModelo below each take and return a single
        ''' marcaModeloRenavamED. Both unwrap the result through their response's [return] member,
        ''' in the same way as lista.
        ''' </summary>
        Public Function consulta(ByVal marcaModeloRenavamED As marcaModeloRenavamED) As marcaModeloRenavamED
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamSoapWS.consulta = New SELTETOR.CdvMarcaModeloRenavamSoapWS.consulta()
            inValue.marcaModeloRenavamED = marcaModeloRenavamED
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamSoapWS.consultaResponse = CType(Me,SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvMarcaModeloRenavamSoapWS_MarcaModeloRenavamSoap_associaMarcaModelo(ByVal request As SELTETOR.CdvMarcaModeloRenavamSoapWS.associaMarcaModelo) As SELTETOR.CdvMarcaModeloRenavamSoapWS.associaMarcaModeloResponse Implements SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap.associaMarcaModelo
            Return MyBase.Channel.associaMarcaModelo(request)
        End Function
        
        Public Function associaMarcaModelo(ByVal marcaModeloRenavamED As marcaModeloRenavamED) As marcaModeloRenavamED
            Dim inValue As SELTETOR.CdvMarcaModeloRenavamSoapWS.associaMarcaModelo = New SELTETOR.CdvMarcaModeloRenavamSoapWS.associaMarcaModelo()
            inValue.marcaModeloRenavamED = marcaModeloRenavamED
            Dim retVal As SELTETOR.CdvMarcaModeloRenavamSoapWS.associaMarcaModeloResponse = CType(Me,SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoap).associaMarcaModelo(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
