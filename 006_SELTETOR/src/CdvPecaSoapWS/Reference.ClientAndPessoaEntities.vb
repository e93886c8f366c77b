' Defines a WCF client for the PecaSoap contract and a set of XML data classes for the
' CdvPessoaSoapWS namespace. For each operation, PecaSoapClient offers two methods. One takes the
' request object and passes it straight to the ClientBase channel. The other takes plain
' arguments, builds that request object, calls the first method through the PecaSoap interface and
' unwraps the response's return member. The data classes keep values in private fields behind
' properties whose setters raise PropertyChanged, and their XmlSerializer attributes fix element
' order and form. Numeric and date values are written to XML only while their matching Specified
' flag is True, so callers must set the value and the flag together.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace CdvPecaSoapWS
    
    ''' <summary>
    ''' ClientBase owns the channel that every operation below goes through; closing or aborting the
    ''' client releases it. DebuggerStepThrough makes the debugger step over these members instead
    ''' of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PecaSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvPecaSoapWS.PecaSoap)
        Implements SELTETOR.CdvPecaSoapWS.PecaSoap
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for the endpoint
        ''' bound to the PecaSoap contract, and it fails when it cannot pick a single matching
        ''' endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint by its name instead of by contract, which resolves the
        ''' case where several endpoints serve this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named configuration's binding but replaces its address; the string must parse
        ''' as an absolute URI, or building the endpoint address throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an already built EndpointAddress, so no URI
        ''' parsing happens here.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address both come from code, so nothing is read from configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-message form of the operation: the request object goes through Channel
        ''' unchanged, and faults or transport errors from the service reach the caller unhandled.
        ''' EditorBrowsable Advanced hides this overload from default member listings, so callers
        ''' normally see only the argument form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function alteraIndicadorReposicao(ByVal request As SELTETOR.CdvPecaSoapWS.alteraIndicadorReposicao) As SELTETOR.CdvPecaSoapWS.alteraIndicadorReposicaoResponse Implements SELTETOR.CdvPecaSoapWS.PecaSoap.alteraIndicadorReposicao
            Return MyBase.Channel.alteraIndicadorReposicao(request)
        End Function
        
        ''' <summary>
        ''' Argument form: copies the list and the status into one request message and returns the
        ''' Boolean carried in the response, so a call with two pecaED items and a status sends both
        ''' in a single call.
        ''' </summary>
        Public Function alteraIndicadorReposicao(ByVal listaPecas() As SELTETOR.CdvPecaSoapWS.pecaED, ByVal status As String) As Boolean
            Dim inValue As SELTETOR.CdvPecaSoapWS.alteraIndicadorReposicao = New SELTETOR.CdvPecaSoapWS.alteraIndicadorReposicao()
            inValue.listaPecas = listaPecas
            inValue.status = status
            ' The cast makes the call go through the PecaSoap interface, which dispatches to the
            ' request-message overload above and not back into this method.
            Dim retVal As SELTETOR.CdvPecaSoapWS.alteraIndicadorReposicaoResponse = CType(Me,SELTETOR.CdvPecaSoapWS.PecaSoap).alteraIndicadorReposicao(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The implementing member has a prefixed name so that the public name inclui stays free
        ''' for the argument overload below; the Implements clause is what ties it to the contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPecaSoapWS_PecaSoap_inclui(ByVal request As SELTETOR.CdvPecaSoapWS.inclui) As SELTETOR.CdvPecaSoapWS.incluiResponse Implements SELTETOR.CdvPecaSoapWS.PecaSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps the single pecaED in a request and returns the pecaED read from the reply message,
        ''' so the caller gets the service's version of the record and not its own argument.
        ''' </summary>
        Public Function inclui(ByVal pecaED As SELTETOR.CdvPecaSoapWS.pecaED) As SELTETOR.CdvPecaSoapWS.pecaED
            Dim inValue As SELTETOR.CdvPecaSoapWS.inclui = New SELTETOR.CdvPecaSoapWS.inclui()
            inValue.pecaED = pecaED
            ' No public member named inclui accepts the request type, so the interface cast is the
            ' only route to the prefixed implementing method.
            Dim retVal As SELTETOR.CdvPecaSoapWS.incluiResponse = CType(Me,SELTETOR.CdvPecaSoapWS.PecaSoap).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the request for listaOriginarias to the channel; errors propagate just as in
        ''' the other operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPecaSoapWS_PecaSoap_listaOriginarias(ByVal request As SELTETOR.CdvPecaSoapWS.listaOriginarias) As SELTETOR.CdvPecaSoapWS.listaOriginariasResponse Implements SELTETOR.CdvPecaSoapWS.PecaSoap.listaOriginarias
            Return MyBase.Channel.listaOriginarias(request)
        End Function
        
        ''' <summary>
        ''' The service's parameter is named arg0, and the request field keeps that name; the result
        ''' is the pecaED array from the response.
        ''' </summary>
        Public Function listaOriginarias(ByVal arg0 As SELTETOR.CdvPecaSoapWS.pecaED) As SELTETOR.CdvPecaSoapWS.pecaED()
            Dim inValue As SELTETOR.CdvPecaSoapWS.listaOriginarias = New SELTETOR.CdvPecaSoapWS.listaOriginarias()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvPecaSoapWS.listaOriginariasResponse = CType(Me,SELTETOR.CdvPecaSoapWS.PecaSoap).listaOriginarias(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Channel forwarding for consulta, reached only through the interface cast in the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPecaSoapWS_PecaSoap_consulta(ByVal request As SELTETOR.CdvPecaSoapWS.consulta) As SELTETOR.CdvPecaSoapWS.consultaResponse Implements SELTETOR.CdvPecaSoapWS.PecaSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Sends one pecaED and returns the single pecaED from the reply.
        ''' </summary>
        Public Function consulta(ByVal pecaED As SELTETOR.CdvPecaSoapWS.pecaED) As SELTETOR.CdvPecaSoapWS.pecaED
            Dim inValue As SELTETOR.CdvPecaSoapWS.consulta = New SELTETOR.CdvPecaSoapWS.consulta()
            inValue.pecaED = pecaED
            Dim retVal As SELTETOR.CdvPecaSoapWS.consultaResponse = CType(Me,SELTETOR.CdvPecaSoapWS.PecaSoap).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Channel forwarding for lista; the argument overload below reaches it through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPecaSoapWS_PecaSoap_lista(ByVal request As SELTETOR.CdvPecaSoapWS.lista) As SELTETOR.CdvPecaSoapWS.listaResponse Implements SELTETOR.CdvPecaSoapWS.PecaSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Same shape as listaOriginarias: one pecaED goes in as arg0 and an array comes back.
        ''' </summary>
        Public Function lista(ByVal arg0 As SELTETOR.CdvPecaSoapWS.pecaED) As SELTETOR.CdvPecaSoapWS.pecaED()
            Dim inValue As SELTETOR.CdvPecaSoapWS.lista = New SELTETOR.CdvPecaSoapWS.lista()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvPecaSoapWS.listaResponse = CType(Me,SELTETOR.CdvPecaSoapWS.PecaSoap).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Channel forwarding for altera.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvPecaSoapWS_PecaSoap_altera(ByVal request As SELTETOR.CdvPecaSoapWS.altera) As SELTETOR.CdvPecaSoapWS.alteraResponse Implements SELTETOR.CdvPecaSoapWS.PecaSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends the changed pecaED and returns the pecaED from the reply.
        ''' </summary>
        Public Function altera(ByVal pecaED As SELTETOR.CdvPecaSoapWS.pecaED) As SELTETOR.CdvPecaSoapWS.pecaED
            Dim inValue As SELTETOR.CdvPecaSoapWS.altera = New SELTETOR.CdvPecaSoapWS.altera()
            inValue.pecaED = pecaED
            Dim retVal As SELTETOR.CdvPecaSoapWS.alteraResponse = CType(Me,SELTETOR.CdvPecaSoapWS.PecaSoap).altera(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace

Namespace CdvPessoaSoapWS

    ''' <summary>
    ''' Inherits appED, so XmlSerializer writes appED's elements first and then the six below, each
    ''' group in its own Order sequence. Its XML type name belongs to a different namespace than
    ''' appED's. That namespace matters when an instance stands in for appED and is marked with
    ''' xsi:type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoLiberacaoED
        Inherits appED
        
        ''' <summary>
        ''' Long cannot be Nothing, so whether this value goes into the XML depends on
        ''' codTipoPermissaoFieldSpecified and not on the value itself.
        ''' </summary>
        Private codTipoPermissaoField As Long
        
        Private codTipoPermissaoFieldSpecified As Boolean
        
        Private nroIntObjetoLibField As Long
        
        Private nroIntObjetoLibFieldSpecified As Boolean
        
        Private nroIntTipoLiberacaoField As Long
        
        Private nroIntTipoLiberacaoFieldSpecified As Boolean
        
        Private tipoPermissaoField As String
        
        Private tpSituacaoField As String
        
        Private txtDescricaoField As String
        
        ''' <summary>
        ''' Order 0 counts from the start of this class's own elements, which follow the inherited
        ''' ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoPermissao() As Long
            Get
                Return Me.codTipoPermissaoField
            End Get
            Set
                ' Setting the value leaves codTipoPermissaoSpecified unchanged: assigning 7 while
                ' the flag is False still sends no codTipoPermissao element.
                Me.codTipoPermissaoField = value
                Me.RaisePropertyChanged("codTipoPermissao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer matches this flag to codTipoPermissao by its Specified suffix. When the
        ''' flag is False, the element is omitted on write. On read, the flag is set to True when
        ''' the element is present. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoPermissaoSpecified() As Boolean
            Get
                Return Me.codTipoPermissaoFieldSpecified
            End Get
            Set
                Me.codTipoPermissaoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoPermissaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same value-plus-flag rule as codTipoPermissao; a nonzero value with
        ''' nroIntObjetoLibSpecified False is still left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntObjetoLib() As Long
            Get
                Return Me.nroIntObjetoLibField
            End Get
            Set
                Me.nroIntObjetoLibField = value
                Me.RaisePropertyChanged("nroIntObjetoLib")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObjetoLibSpecified() As Boolean
            Get
                Return Me.nroIntObjetoLibFieldSpecified
            End Get
            Set
                Me.nroIntObjetoLibFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObjetoLibSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Also paired with a Specified flag; a received message that lacks this element leaves the
        ''' value at 0 with its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntTipoLiberacao() As Long
            Get
                Return Me.nroIntTipoLiberacaoField
            End Get
            Set
                Me.nroIntTipoLiberacaoField = value
                Me.RaisePropertyChanged("nroIntTipoLiberacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoLiberacaoSpecified() As Boolean
            Get
                Return Me.nroIntTipoLiberacaoFieldSpecified
            End Get
            Set
                Me.nroIntTipoLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoLiberacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings have no Specified flag here: Nothing leaves the element out, and any other value
        ''' is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tipoPermissao() As String
            Get
                Return Me.tipoPermissaoField
            End Get
            Set
                Me.tipoPermissaoField = value
                Me.RaisePropertyChanged("tipoPermissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
    ''' MustInherit, so only derived classes are ever instantiated. The XmlInclude list tells
    ''' XmlSerializer which derived types may appear where appED is declared. For those it writes
    ''' xsi:type to name the concrete class and uses it to rebuild the right class on read. Any new
    ''' derived class must be added to this list, or serializing it through an appED reference
    ''' fails.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(objetoLiberacaoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(liberacaoManualED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoLiberacaoED)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type, so, like the Long fields, it relies on its Specified companion to
        ''' be left out.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified flag, so it is always written, as False when never set.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' A nested object; when Nothing, no propLista element is written.
        ''' </summary>
        Private propListaField As propLista
        
        ''' <summary>
        ''' With ctrDthAtuSpecified True and no value assigned, the default Date (first day of year
        ''' 1) is sent, so set the value before raising the flag.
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
        ''' Controls only whether ctrDthAtu is written, following the same Specified naming rule as
        ''' in tipoLiberacaoED.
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
        
        ''' <summary>
        ''' Strings such as this one need no flag: the element simply disappears when the field is
        ''' Nothing.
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
        
        ''' <summary>
        ''' Follows the same rule as the other Long fields: it travels only while ctrVersaoSpecified
        ''' is True.
        ''' </summary>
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
        ''' Always serialized because it has no Specified companion, unlike the numeric fields
        ''' around it.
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
        
        ''' <summary>
        ''' Order 10 puts this element last among appED's elements, right before any derived class's
        ''' own elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Each data class declares its own event; derived classes such as tipoLiberacaoED raise
        ''' this one through the protected helper below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The event fires on every assignment, even when the value is the same, and handlers run
        ''' synchronously inside the setter. XmlSerializer fills objects through these setters, so
        ''' the event also fires during deserialization, although a new object has no handlers yet.
        ''' RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Not derived from appED, so it carries only its three elements and its own PropertyChanged
    ''' event.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class propLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer with no Specified flag, so it is always written, as 0 when unset.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' Holds the ordem entries, serialized through the ordem property below.
        ''' </summary>
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        ''' <summary>
        ''' There is no wrapper element, so each array entry becomes a sibling ordem element inside
        ''' propLista: two entries give two ordem elements. IsNullable True writes a Nothing entry
        ''' as an element marked xsi:nil instead of skipping it. A Nothing array writes no ordem
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        ''' <summary>
        ''' Like inicio, this value is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                Me.tamanhoField = value
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of propLista's ordem array; both of its elements are always present except
    ''' propriedade when it is Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean without a Specified flag, so False is written explicitly when unset.
        ''' </summary>
        Private ascField As Boolean
        
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A standalone class, not derived from appED and not listed in its XmlInclude set, so it has
    ''' none of appED's elements.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class credenciadoPatioVO
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private descricaoField As String
        
        Private logradouroField As String
        
        Private nomeMunicipioField As String
        
        ''' <summary>
        ''' Only this Long field here has a Specified companion; the four strings are left out just
        ''' by being Nothing.
        ''' </summary>
        Private nroIntCredenciadoPatioField As Long
        
        Private nroIntCredenciadoPatioFieldSpecified As Boolean
        
        Private tipoPatioField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCredenciadoPatio() As Long
            Get
                Return Me.nroIntCredenciadoPatioField
            End Get
            Set
                Me.nroIntCredenciadoPatioField = value
                Me.RaisePropertyChanged("nroIntCredenciadoPatio")
            End Set
        End Property
        
        ''' <summary>
        ''' When False, nroIntCredenciadoPatio is not written, whatever value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCredenciadoPatioSpecified() As Boolean
            Get
                Return Me.nroIntCredenciadoPatioFieldSpecified
            End Get
            Set
                Me.nroIntCredenciadoPatioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCredenciadoPatioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tipoPatio() As String
            Get
                Return Me.tipoPatioField
            End Get
            Set
                Me.tipoPatioField = value
                Me.RaisePropertyChanged("tipoPatio")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Has the same behavior as appED's helper: it fires on every set, and nothing happens when
        ''' no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
