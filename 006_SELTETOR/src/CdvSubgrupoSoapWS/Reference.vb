' Declares SOAP client and XML data contracts for exchanging record objects with a remote service
' over WCF. Each data class keeps its values in private backing fields and exposes them through
' properties that raise PropertyChanged on every set. XmlSerializer attributes on those properties
' fix element order, the XML namespace and how absent values are handled. SubgrupoSoapClient wraps
' a caller's record in a request message, sends it through the channel inherited from ClientBase,
' and unwraps the record or array that comes back. Value-typed members that may be missing from
' the XML are paired with a Specified flag, and the caller must set that flag before the value is
' sent.
Option Strict On
Option Explicit On


Namespace CdvSubgrupoSoapWS
    
    ''' <summary>
    ''' Pairs a Boolean with a string and serializes them as two unqualified child elements in the
    ''' order given by Order, asc first. It raises its own PropertyChanged because it derives
    ''' directly from Object rather than from a shared base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean with no Specified companion is always written, so an untouched instance sends
        ''' False rather than leaving the element out.
        ''' </summary>
        Private ascField As Boolean
        
        ''' <summary>
        ''' XmlSerializer omits a string element whose value is Nothing, because the attribute does
        ''' not set IsNullable; an empty string is still written as an empty element.
        ''' </summary>
        Private propriedadeField As String
        
        ''' <summary>
        ''' Unqualified form writes the element without a namespace prefix even though the type
        ''' itself sits in a namespace. Order fixes the element position, and XmlSerializer requires
        ''' either all serialized members of a type to carry Order or none of them to.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                ' The event fires on every assignment, including one that stores the same value
                ' again, so listeners may see repeated notifications.
                Me.ascField = value
                Me.RaisePropertyChanged("asc")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Visual Basic keeps the delegate for this event in a hidden field named
        ''' PropertyChangedEvent, and RaisePropertyChanged reads it directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed by another thread
            ' between the check and the call cannot turn the call into a null invocation.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, so setting a property then only stores
            ' the value.
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Record type whose setters call RaisePropertyChanged, which they inherit from appED. Its XML
    ''' type lives in a different namespace than ordem. Members inherited from the base are
    ''' serialized ahead of the ones declared here, so the Order values below restart at 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits appED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so its absence in XML is tracked separately by the Specified
        ''' field below instead of by a sentinel value.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        ''' <summary>
        ''' XmlSerializer reads this flag through the property whose name ends in Specified. When
        ''' reading, it sets the flag to True on finding the element; when writing, it emits
        ''' codTipoVeiculo only if the flag is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Setting codTipoVeiculo to 5 without also setting codTipoVeiculoSpecified to True sends
        ''' no codTipoVeiculo element at all, and the service sees the field as absent.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; it only controls whether codTipoVeiculo is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                ' Changing the flag leaves the stored codTipoVeiculo untouched, so clearing it and
                ' setting it again sends the old value back.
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
    ''' Response message for the list operation. IsWrapped makes WCF expect the body inside a single
    ''' listaSubgrupoResponse element in the remote namespace, with the result items as its
    ''' children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaSubgrupoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/")>  _
    Public Class listaSubgrupoResponse
        
        ''' <summary>
        ''' Because XmlElement sits on an array member, each item appears as a repeated return
        ''' element directly inside the wrapper, with no container element around the list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As subgrupoED
        
        ''' <summary>
        ''' WCF needs the parameterless constructor to create the message before filling return from
        ''' the incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as it is; the array is not copied.
        ''' </summary>
        Public Sub New(ByVal [return] As subgrupoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF client for the subgroup contract. Each operation exists twice: an explicit interface
    ''' implementation that sends a full request message over the channel, and a public convenience
    ''' method that builds that message from one record and returns the unwrapped result. Exceptions
    ''' from the channel, such as SOAP faults or communication errors, reach the caller unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SubgrupoSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap)
        Implements SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap
        
        ''' <summary>
        ''' ClientBase looks up the endpoint for this contract in the application configuration, and
        ''' it fails if none can be chosen.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the configured endpoint element with this name, including its binding and its
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configured endpoint but sends to the given
        ''' address string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, so no configuration file entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this message-level method from ordinary IntelliSense. It
        ''' is reached through the interface and is the single place where the request goes out on
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoSoapWS_SubgrupoSoap_excluiSubgrupo(ByVal request As SELTETOR.CdvSubgrupoSoapWS.excluiSubgrupo) As SELTETOR.CdvSubgrupoSoapWS.excluiSubgrupoResponse Implements SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap.excluiSubgrupo
            ' ClientBase creates and opens the channel on first use of Channel, so the first call
            ' also pays the connection setup cost.
            Return MyBase.Channel.excluiSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Sends one record to the delete operation. The response message is received but nothing
        ''' from it is returned, so the caller learns of failure only through an exception.
        ''' </summary>
        Public Sub excluiSubgrupo(ByVal subgrupoED As SELTETOR.CdvSubgrupoSoapWS.subgrupoED)
            Dim inValue As SELTETOR.CdvSubgrupoSoapWS.excluiSubgrupo = New SELTETOR.CdvSubgrupoSoapWS.excluiSubgrupo()
            inValue.subgrupoED = subgrupoED
            ' Casting Me to the interface is how the convenience method reaches the explicit
            ' implementation above, which has a different name on the class.
            Dim retVal As SELTETOR.CdvSubgrupoSoapWS.excluiSubgrupoResponse = CType(Me,SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap).excluiSubgrupo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoSoapWS_SubgrupoSoap_consultaSubgrupo(ByVal request As SELTETOR.CdvSubgrupoSoapWS.consultaSubgrupo) As SELTETOR.CdvSubgrupoSoapWS.consultaSubgrupoResponse Implements SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap.consultaSubgrupo
            Return MyBase.Channel.consultaSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Wraps the record as the query request and returns the single record taken from the
        ''' response's return member.
        ''' </summary>
        Public Function consultaSubgrupo(ByVal subgrupoED As SELTETOR.CdvSubgrupoSoapWS.subgrupoED) As SELTETOR.CdvSubgrupoSoapWS.subgrupoED
            Dim inValue As SELTETOR.CdvSubgrupoSoapWS.consultaSubgrupo = New SELTETOR.CdvSubgrupoSoapWS.consultaSubgrupo()
            inValue.subgrupoED = subgrupoED
            Dim retVal As SELTETOR.CdvSubgrupoSoapWS.consultaSubgrupoResponse = CType(Me,SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap).consultaSubgrupo(inValue)
            ' Whatever the service put in return is handed back as it is, so a reply without that
            ' element gives the caller Nothing.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoSoapWS_SubgrupoSoap_incluiSubgrupo(ByVal request As SELTETOR.CdvSubgrupoSoapWS.incluiSubgrupo) As SELTETOR.CdvSubgrupoSoapWS.incluiSubgrupoResponse Implements SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap.incluiSubgrupo
            Return MyBase.Channel.incluiSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Sends the record to the insert operation and returns the record in the response, so the
        ''' caller should use the returned instance to see values the service filled in.
        ''' </summary>
        Public Function incluiSubgrupo(ByVal subgrupoED As SELTETOR.CdvSubgrupoSoapWS.subgrupoED) As SELTETOR.CdvSubgrupoSoapWS.subgrupoED
            Dim inValue As SELTETOR.CdvSubgrupoSoapWS.incluiSubgrupo = New SELTETOR.CdvSubgrupoSoapWS.incluiSubgrupo()
            inValue.subgrupoED = subgrupoED
            Dim retVal As SELTETOR.CdvSubgrupoSoapWS.incluiSubgrupoResponse = CType(Me,SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap).incluiSubgrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoSoapWS_SubgrupoSoap_listaSubgrupo(ByVal request As SELTETOR.CdvSubgrupoSoapWS.listaSubgrupo) As SELTETOR.CdvSubgrupoSoapWS.listaSubgrupoResponse Implements SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap.listaSubgrupo
            Return MyBase.Channel.listaSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations this returns an array, taken from the repeated return
        ''' elements of listaSubgrupoResponse.
        ''' </summary>
        Public Function listaSubgrupo(ByVal subgrupoED As SELTETOR.CdvSubgrupoSoapWS.subgrupoED) As SELTETOR.CdvSubgrupoSoapWS.subgrupoED()
            Dim inValue As SELTETOR.CdvSubgrupoSoapWS.listaSubgrupo = New SELTETOR.CdvSubgrupoSoapWS.listaSubgrupo()
            inValue.subgrupoED = subgrupoED
            Dim retVal As SELTETOR.CdvSubgrupoSoapWS.listaSubgrupoResponse = CType(Me,SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap).listaSubgrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvSubgrupoSoapWS_SubgrupoSoap_alteraSubgrupo(ByVal request As SELTETOR.CdvSubgrupoSoapWS.alteraSubgrupo) As SELTETOR.CdvSubgrupoSoapWS.alteraSubgrupoResponse Implements SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap.alteraSubgrupo
            Return MyBase.Channel.alteraSubgrupo(request)
        End Function
        
        ''' <summary>
        ''' Sends the record to the update operation and returns the record the service sends back,
        ''' following the same wrap, send and unwrap steps as incluiSubgrupo.
        ''' </summary>
        Public Function alteraSubgrupo(ByVal subgrupoED As SELTETOR.CdvSubgrupoSoapWS.subgrupoED) As SELTETOR.CdvSubgrupoSoapWS.subgrupoED
            Dim inValue As SELTETOR.CdvSubgrupoSoapWS.alteraSubgrupo = New SELTETOR.CdvSubgrupoSoapWS.alteraSubgrupo()
            inValue.subgrupoED = subgrupoED
            Dim retVal As SELTETOR.CdvSubgrupoSoapWS.alteraSubgrupoResponse = CType(Me,SELTETOR.CdvSubgrupoSoapWS.SubgrupoSoap).alteraSubgrupo(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace

Namespace CdvTipoVeiculoSoapWS
    
    ''' <summary>
    ''' Record type that inherits its control fields and change notification from appED in this
    ''' namespace, so its serialized elements follow the base ones and its own Order numbering
    ''' starts again at 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pecaED
        Inherits appED
        
        ''' <summary>
        ''' The ind fields are plain strings with no Specified companion, so each one is omitted
        ''' from the XML only while it is Nothing.
        ''' </summary>
        Private indAptaReposicaoField As String
        
        Private indConjuntoField As String
        
        Private indDiversaField As String
        
        Private nomeCompletoField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Long identifier whose presence on the wire depends on nroIntPecaSpecified; leaving that
        ''' flag False sends the record without it.
        ''' </summary>
        Private nroIntPecaField As Long
        
        Private nroIntPecaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indAptaReposicao() As String
            Get
                Return Me.indAptaReposicaoField
            End Get
            Set
                Me.indAptaReposicaoField = value
                Me.RaisePropertyChanged("indAptaReposicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indConjunto() As String
            Get
                Return Me.indConjuntoField
            End Get
            Set
                Me.indConjuntoField = value
                Me.RaisePropertyChanged("indConjunto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Order 5 places this element between nomeReduzido and tpSituacao. Reordering these
        ''' attributes changes the element sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True whenever nroIntPeca carries a real value that must be sent;
        ''' XmlSerializer sets it automatically when the element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                Me.nroIntPecaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract base for the record types, holding control fields and the PropertyChanged plumbing
    ''' that derived setters call. The XmlInclude attributes register the derived classes with
    ''' XmlSerializer, so a member typed as appED can carry one of them, marked with xsi:type.
    ''' Deriving a new record type from this base requires another XmlInclude here, or serializing
    ''' that type through the base fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoFavoritoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED))>  _
    Public MustInherit Class appED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date cannot be Nothing and an unset one holds Date.MinValue, so
        ''' ctrDthAtuFieldSpecified is what separates an unset timestamp from a real one.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' When this is False, ctrDthAtu is not written even if it holds a real date, and a reply
        ''' without the element leaves it False.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String control fields need no Specified flag; Nothing alone makes the serializer omit
        ''' them.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' ctrUsuAtu, ctrUsuInc and ctrVersao are Longs, and each is paired with its own Specified
        ''' flag that governs whether it is sent.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' A ctrVersao received from the service keeps its Specified flag True, so sending the same
        ''' object back includes the version unchanged unless the caller clears the flag.
        ''' </summary>
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified companion, so every serialized record carries a delete element, False
        ''' by default.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' Reference member that the serializer omits while it is Nothing, like the string fields.
        ''' </summary>
        Private propListaField As SELTETOR.CdvTipoVeiculoSoapWS.propLista
        
        ''' <summary>
        ''' In an inheritance chain XmlSerializer writes base members before derived ones, so these
        ''' Order values only rank elements within appED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML; it only decides whether ctrDthAtu is written.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrVersao() As Long
            Get
                Return Me.ctrVersaoField
            End Get
            Set
                Me.ctrVersaoField = value
                Me.RaisePropertyChanged("ctrVersao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrVersaoSpecified() As Boolean
            Get
                Return Me.ctrVersaoFieldSpecified
            End Get
            Set
                Me.ctrVersaoFieldSpecified = value
                Me.RaisePropertyChanged("ctrVersaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 and 10 end the base sequence, and the first element of a derived type follows
        ''' directly after propLista.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propLista() As SELTETOR.CdvTipoVeiculoSoapWS.propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Derived classes share this single event, so a listener attached to a pecaED instance
        ''' hears changes to both inherited and derived properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived record classes can raise notifications for their own properties
        ''' with the same name-based event arguments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy of the delegate keeps the invocation below from racing with a handler
            ' being removed on another thread.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
