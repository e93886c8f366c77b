' Defines the SOAP data and message types for a vehicle web service, plus a WCF client that calls
' it. A caller builds a VeiculoSoapClient through one of the ClientBase constructors and passes an
' entity such as veiculoED or veiculoPesqED to a convenience method. That method wraps the
' argument in a request message, sends it through the explicit interface implementation to the
' channel, and returns the response's [return] member. veiculoCertidaoVO and modeloGenericoED are
' payloads that XmlSerializer reads and writes in their fixed Order sequence, and they raise
' PropertyChanged on every set. Value-type members have companion Specified flags that decide
' whether their element appears on the wire at all.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CdvVeiculoSoapWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class veiculoCertidaoVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the anoModelo value, but XmlSerializer only writes it when anoModeloFieldSpecified
        ''' is True, so the two fields must be kept in step.
        ''' </summary>
        Private anoModeloField As Long
        
        ''' <summary>
        ''' Starts False, so code that sets anoModelo to 10 but leaves anoModeloSpecified alone
        ''' sends no anoModelo element at all.
        ''' </summary>
        Private anoModeloFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members need no Specified flag, because XmlSerializer leaves out an element whose
        ''' string value is Nothing.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codCredenciadoAtuField As String
        
        Private indAutorizadoCalmetecField As String
        
        Private nomeMarcaField As String
        
        Private nomeModeloField As String
        
        ''' <summary>
        ''' Long payload like anoModelo, paired with nroIntModeloFieldSpecified to tell a real 0
        ''' apart from an absent element.
        ''' </summary>
        Private nroIntModeloField As Long
        
        Private nroIntModeloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long payload paired with nroIntVeiculoFieldSpecified under the same
        ''' send-only-when-flagged rule.
        ''' </summary>
        Private nroIntVeiculoField As Long
        
        Private nroIntVeiculoFieldSpecified As Boolean
        
        Private nroNumeroField As String
        
        Private nroNumeroInformadoCdvField As String
        
        Private nroSerieField As String
        
        Private txtCertidaoBaixaField As String
        
        Private txtChassiField As String
        
        Private txtPlacaField As String
        
        Private txtRenavamField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoModelo() As Long
            Get
                ' XmlSerializer reads this when writing element 0 of the sequence, but only when
                ' anoModeloSpecified is True.
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                ' Fires on every assignment, including one that stores the same value, and also
                ' once per element while XmlSerializer fills a new object.
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself off the wire, and XmlSerializer still finds it
                ' by the Specified name suffix to decide about anoModelo.
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                Me.anoModeloFieldSpecified = value
                ' Notifying on the flag too lets a bound view react when a value switches between
                ' sent and omitted.
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                ' The Order values 0 to 14 fix the element sequence the schema expects, and once
                ' one member uses Order every serialized member must, so a new element needs its
                ' own number.
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCredenciadoAtu() As String
            Get
                ' Order 2 places this element directly after codCredenciado on the wire, whatever
                ' the declaration order of the fields.
                Return Me.codCredenciadoAtuField
            End Get
            Set
                Me.codCredenciadoAtuField = value
                Me.RaisePropertyChanged("codCredenciadoAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAutorizadoCalmetec() As String
            Get
                Return Me.indAutorizadoCalmetecField
            End Get
            Set
                Me.indAutorizadoCalmetecField = value
                Me.RaisePropertyChanged("indAutorizadoCalmetec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntModelo() As Long
            Get
                ' Written as element 6 only when nroIntModeloSpecified is True, otherwise skipped
                ' entirely.
                Return Me.nroIntModeloField
            End Get
            Set
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                ' When reading, XmlSerializer sets this True if the nroIntModelo element was
                ' present, so a value of 0 with False means absent, not zero.
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set
                Me.nroIntModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntVeiculo() As Long
            Get
                ' Element 7 follows the same Specified rule as nroIntModelo.
                Return Me.nroIntVeiculoField
            End Get
            Set
                Me.nroIntVeiculoField = value
                Me.RaisePropertyChanged("nroIntVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVeiculoSpecified() As Boolean
            Get
                ' Must be set True by the caller before sending, or nroIntVeiculo is dropped from
                ' the request.
                Return Me.nroIntVeiculoFieldSpecified
            End Get
            Set
                Me.nroIntVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroNumero() As String
            Get
                ' Unqualified form means the element carries no namespace prefix, and only the
                ' enclosing type uses the XmlType namespace.
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroNumeroInformadoCdv() As String
            Get
                Return Me.nroNumeroInformadoCdvField
            End Get
            Set
                Me.nroNumeroInformadoCdvField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroSerie() As String
            Get
                Return Me.nroSerieField
            End Get
            Set
                Me.nroSerieField = value
                Me.RaisePropertyChanged("nroSerie")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtCertidaoBaixa() As String
            Get
                ' A Nothing value here omits element 11, and the remaining elements keep their
                ' order.
                Return Me.txtCertidaoBaixaField
            End Get
            Set
                Me.txtCertidaoBaixaField = value
                Me.RaisePropertyChanged("txtCertidaoBaixa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtRenavam() As String
            Get
                ' Last element in the sequence, so an appended member would take Order 15.
                Return Me.txtRenavamField
            End Get
            Set
                Me.txtRenavamField = value
                Me.RaisePropertyChanged("txtRenavam")
            End Set
        End Property
        
        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so the setters work on objects
        ''' nobody listens to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter routes through this single method, and it is Protected so a derived type
        ''' can notify in the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name string must match the property name exactly, because a misspelt name
            ' compiles but bound listeners never refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloGenericoED
        Inherits appED
        
        ''' <summary>
        ''' modeloGenericoED serializes under a different XML namespace than veiculoCertidaoVO, so
        ''' moving members between these types changes the wire format.
        ''' </summary>
        Private nomeModeloGenericoField As String
        
        Private nroIntModeloGenericoField As Long
        
        ''' <summary>
        ''' Keeps nroIntModeloGenerico off the wire until set True, the same pairing as in
        ''' veiculoCertidaoVO.
        ''' </summary>
        Private nroIntModeloGenericoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeModeloGenerico() As String
            Get
                ' Order restarts at 0 for this type's own members, and appED's members are handled
                ' by that base type.
                Return Me.nomeModeloGenericoField
            End Get
            Set
                Me.nomeModeloGenericoField = value
                ' RaisePropertyChanged is not declared in this class, so notification behaviour
                ' comes from the base type appED.
                Me.RaisePropertyChanged("nomeModeloGenerico")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntModeloGenerico() As Long
            Get
                ' Element 1, written only when nroIntModeloGenericoSpecified is True.
                Return Me.nroIntModeloGenericoField
            End Get
            Set
                Me.nroIntModeloGenericoField = value
                Me.RaisePropertyChanged("nroIntModeloGenerico")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloGenericoSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the message.
                Return Me.nroIntModeloGenericoFieldSpecified
            End Get
            Set
                Me.nroIntModeloGenericoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloGenericoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpSituacao() As String
            Get
                ' A string, so a Nothing value leaves element 2 out of the message.
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaVeiculoCertidaoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/")>  _
    Public Class listaVeiculoCertidaoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoCertidaoVO()
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the serializer create the message before it fills
            ' [return] from the wrapped response body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As veiculoCertidaoVO())
            ' Lets a response be built directly around an existing array, for example in tests.
            MyBase.New
            ' Stores the array reference as given, and Nothing is accepted.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/")>  _
    Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoED()
        
        '''<remarks/>
        Public Sub New()
            ' Needed so the message can be created empty before the body is read into [return].
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As veiculoED())
            ' Builds the wrapped listaResponse around an existing veiculoED array.
            MyBase.New
            ' Keeps the caller's array reference without checking or copying it.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaCoresVeiculoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/")>  _
    Public Class listaCoresVeiculoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dominioED()
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless form used when the listaCoresVeiculoResponse wrapper is read from the
            ' wire.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As dominioED())
            ' Convenience constructor pairing the dominioED array with the wrapper element name.
            MyBase.New
            ' The same array reference becomes the single body member.
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies the channel. Each operation has an explicit interface implementation
    ''' that sends a whole message, plus a public overload that takes the bare entity and returns
    ''' the bare result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class VeiculoSoapClient
        Inherits System.ServiceModel.ClientBase(Of VeiculoSoap)
        Implements VeiculoSoap
        
        ''' <summary>
        ''' Uses the single endpoint configured for the VeiculoSoap contract, and ClientBase throws
        ''' if the configuration has none or several.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from configuration when more than one is defined for the
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding but replaces its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, for example one carrying
        ''' an identity.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because binding and address are both supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoSoapWS_VeiculoSoap_inclui(ByVal request As inclui1) As incluiResponse1 Implements VeiculoSoap.inclui
            ' Channel is the proxy ClientBase creates, so this is where the SOAP call actually
            ' happens.
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps a veiculoED in the inclui request and hands back the veiculoED the service
        ''' returns.
        ''' </summary>
        Public Function inclui(ByVal veiculoED As veiculoED) As veiculoED
            Dim inputMessage As inclui1 = New inclui1()
            inputMessage.veiculoED = veiculoED
            ' Casting to the interface dispatches to the explicit implementation above, which
            ' forwards to the channel.
            Dim retVal As incluiResponse1 = CType(Me,VeiculoSoap).inclui(inputMessage)
            ' Unwraps the single body member, so callers never see the message types.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoSoapWS_VeiculoSoap_listaVeiculoCertidao(ByVal request As listaVeiculoCertidao1) As listaVeiculoCertidaoResponse Implements VeiculoSoap.listaVeiculoCertidao
            Return MyBase.Channel.listaVeiculoCertidao(request)
        End Function
        
        ''' <summary>
        ''' Search call: the filter goes in as veiculoPesqED and the matches come back as
        ''' veiculoCertidaoVO objects, in whatever array the response holds.
        ''' </summary>
        Public Function listaVeiculoCertidao(ByVal veiculoPesqED As veiculoPesqED) As veiculoCertidaoVO()
            Dim inputMessage As listaVeiculoCertidao1 = New listaVeiculoCertidao1()
            inputMessage.veiculoPesqED = veiculoPesqED
            ' Goes through the interface cast like the other overloads, so all traffic passes the
            ' same forwarding method.
            Dim retVal As listaVeiculoCertidaoResponse = CType(Me,VeiculoSoap).listaVeiculoCertidao(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoSoapWS_VeiculoSoap_consulta(ByVal request As consulta1) As consultaResponse1 Implements VeiculoSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Sends a veiculoED as the lookup input and returns the veiculoED taken from
        ''' consultaResponse1.
        ''' </summary>
        Public Function consulta(ByVal veiculoED As veiculoED) As veiculoED
            Dim inputMessage As consulta1 = New consulta1()
            inputMessage.veiculoED = veiculoED
            ' Calls through the explicit consulta implementation to reach the channel.
            Dim retVal As consultaResponse1 = CType(Me,VeiculoSoap).consulta(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoSoapWS_VeiculoSoap_lista(ByVal request As lista1) As listaResponse Implements VeiculoSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Returns an array rather than one entity, taken from listaResponse.[return].
        ''' </summary>
        Public Function lista(ByVal veiculoED As veiculoED) As veiculoED()
            Dim inputMessage As lista1 = New lista1()
            inputMessage.veiculoED = veiculoED
            Dim retVal As listaResponse = CType(Me,VeiculoSoap).lista(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaCoresVeiculo(ByVal request As listaCoresVeiculo1) As listaCoresVeiculoResponse Implements VeiculoSoap.listaCoresVeiculo
            Return MyBase.Channel.listaCoresVeiculo(request)
        End Function
        
        ''' <summary>
        ''' Takes no input, yet an empty request message still has to be built and sent.
        ''' </summary>
        Public Function listaCoresVeiculo() As dominioED()
            Dim inputMessage As listaCoresVeiculo1 = New listaCoresVeiculo1()
            ' With a listaCoresVeiculo1 argument, this call binds to the overload that forwards to
            ' the channel.
            Dim retVal As listaCoresVeiculoResponse = CType(Me,VeiculoSoap).listaCoresVeiculo(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoSoapWS_VeiculoSoap_consultaAnoPorMarca(ByVal request As consultaAnoPorMarca2) As consultaAnoPorMarcaResponse2 Implements VeiculoSoap.consultaAnoPorMarca
            Return MyBase.Channel.consultaAnoPorMarca(request)
        End Function
        
        ''' <summary>
        ''' The message types here end in 2, not 1, and the result is a veiculoPesqArq3ED, not a
        ''' veiculoED.
        ''' </summary>
        Public Function consultaAnoPorMarca(ByVal veiculoED As veiculoED) As veiculoPesqArq3ED
            Dim inputMessage As consultaAnoPorMarca2 = New consultaAnoPorMarca2()
            inputMessage.veiculoED = veiculoED
            ' Forwards through the interface so the channel receives the wrapped
            ' consultaAnoPorMarca2 request.
            Dim retVal As consultaAnoPorMarcaResponse2 = CType(Me,VeiculoSoap).consultaAnoPorMarca(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoSoapWS_VeiculoSoap_altera(ByVal request As altera1) As alteraResponse1 Implements VeiculoSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Same shape as inclui, wrapping the veiculoED in altera1 and returning the service's
        ''' veiculoED.
        ''' </summary>
        Public Function altera(ByVal veiculoED As veiculoED) As veiculoED
            Dim inputMessage As altera1 = New altera1()
            inputMessage.veiculoED = veiculoED
            ' Goes through the explicit altera implementation on its way to the channel.
            Dim retVal As alteraResponse1 = CType(Me,VeiculoSoap).altera(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvVeiculoSoapWS_VeiculoSoap_consultaRenavam2(ByVal request As consultaRenavam21) As consultaRenavam2Response1 Implements VeiculoSoap.consultaRenavam2
            Return MyBase.Channel.consultaRenavam2(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, this one uses its own request and reply entities,
        ''' veiculoPedido and veiculoResposta.
        ''' </summary>
        Public Function consultaRenavam2(ByVal veiculoPedido As veiculoPedido) As veiculoResposta
            Dim inputMessage As consultaRenavam21 = New consultaRenavam21()
            inputMessage.veiculoPedido = veiculoPedido
            ' Forwards through the explicit consultaRenavam2 implementation, which calls the
            ' channel.
            Dim retVal As consultaRenavam2Response1 = CType(Me,VeiculoSoap).consultaRenavam2(inputMessage)
            ' Returns only the veiculoResposta body member and drops the message wrapper.
            Return retVal.[return]
        End Function
    End Class
End Namespace
