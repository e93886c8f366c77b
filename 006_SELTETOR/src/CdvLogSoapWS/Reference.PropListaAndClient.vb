' Defines the XML-serialized data holders and the WCF client for a remote log service. In
' propLista and ordem, each setter stores its value and then raises PropertyChanged with the
' property's name, and propLista carries an array of ordem. LogSoapClient exposes four operations
' in two layers. A plain method wraps a logED in a request message and calls the matching LogSoap
' member through a cast. That member hands the message to the ClientBase channel, and the plain
' method returns the reply's [return] member. Option Strict Off allows implicit narrowing and late
' binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvLogSoapWS
    
    ''' <summary>
    ''' The serializer writes the elements in the sequence set by their Order values 0, 1 and 2:
    ''' inicio, ordem, tamanho. Changing an Order value or the XmlType namespace changes the XML
    ''' that is sent and the XML that can be read back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Neither inicio nor tamanho has a Specified companion, so both integers are always
        ''' written, and each appears as 0 when it was never assigned.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' This array stays Nothing until a caller assigns one.
        ''' </summary>
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' The name string must match the property name or bound listeners will not
                ' refresh.
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                ' Each array item becomes its own ordem element directly under propLista, with no
                ' wrapper element. IsNullable makes a Nothing item appear as an xsi:nil element
                ' rather than be skipped. Only the array reference is stored, so later edits to
                ' the caller's items show up here without raising PropertyChanged.
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' In VB the hidden backing field of this event is PropertyChangedEvent, which
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means that removing the last handler on
            ' another thread, between the Nothing test and the invoke, cannot cause a
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The asc element is written at Order 0 as a boolean and propriedade at Order 1. Because
    ''' IsNullable is not set, a Nothing propriedade is omitted from the XML entirely.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ascField As Boolean
        
        Private propriedadeField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaLogsResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaLogsResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As logED
        
        '''<remarks/>
        Public Sub New()
            ' Leaves [return] as Nothing, giving an empty instance that is filled from the reply's
            ' listaLogsResponse wrapper, which holds one unqualified return element per logED.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As logED)
            MyBase.New
            ' Keeps the caller's array reference as is, without copying it.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LogSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvLogSoapWS.LogSoap)
        Implements SELTETOR.CdvLogSoapWS.LogSoap
        
        '''<remarks/>
        Public Sub New()
            ' Takes the endpoint configured for the LogSoap contract in the application
            ' configuration. ClientBase throws if it finds no such endpoint or more than one.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects a named endpoint from the configuration.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Uses the same named configuration, but the given address string replaces the
            ' configured address.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration, because the binding and the address both come from the
            ' caller.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvLogSoapWS_LogSoap_inclui(ByVal request As SELTETOR.CdvLogSoapWS.inclui) As SELTETOR.CdvLogSoapWS.incluiResponse Implements SELTETOR.CdvLogSoapWS.LogSoap.inclui
            ' Passes the request unchanged to the channel, which opens on first use. SOAP faults
            ' and communication errors are not caught here and reach the caller. The client owns
            ' that channel, so it needs Close when done, or Abort after a failure.
            Return MyBase.Channel.inclui(request)
        End Function
        
        '''<remarks/>
        Public Function inclui(ByVal logED As logED) As logED
            Dim inputMessage As SELTETOR.CdvLogSoapWS.inclui = New SELTETOR.CdvLogSoapWS.inclui()
            inputMessage.logED = logED
            ' The cast sends the call to the LogSoap member, which this class implements as
            ' CdvLogSoapWS_LogSoap_inclui. Calling inclui on Me reaches this overload, which takes
            ' a logED rather than the request message.
            Dim retVal As SELTETOR.CdvLogSoapWS.incluiResponse = CType(Me,SELTETOR.CdvLogSoapWS.LogSoap).inclui(inputMessage)
            ' Returns the logED read from the reply, which is a new object and not the one passed
            ' in.
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvLogSoapWS_LogSoap_hasMetodosObrigatorios(ByVal request As SELTETOR.CdvLogSoapWS.hasMetodosObrigatorios) As SELTETOR.CdvLogSoapWS.hasMetodosObrigatoriosResponse Implements SELTETOR.CdvLogSoapWS.LogSoap.hasMetodosObrigatorios
            Return MyBase.Channel.hasMetodosObrigatorios(request)
        End Function
        
        '''<remarks/>
        Public Function hasMetodosObrigatorios(ByVal logED As logED) As Boolean
            Dim inputMessage As SELTETOR.CdvLogSoapWS.hasMetodosObrigatorios = New SELTETOR.CdvLogSoapWS.hasMetodosObrigatorios()
            inputMessage.logED = logED
            ' Follows the same wrap, cast and unwrap steps as inclui, and returns only the Boolean
            ' from the reply.
            Dim retVal As SELTETOR.CdvLogSoapWS.hasMetodosObrigatoriosResponse = CType(Me,SELTETOR.CdvLogSoapWS.LogSoap).hasMetodosObrigatorios(inputMessage)
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvLogSoapWS_LogSoap_listaLogs(ByVal request As SELTETOR.CdvLogSoapWS.listaLogs) As SELTETOR.CdvLogSoapWS.listaLogsResponse Implements SELTETOR.CdvLogSoapWS.LogSoap.listaLogs
            Return MyBase.Channel.listaLogs(request)
        End Function
        
        '''<remarks/>
        Public Function listaLogs(ByVal logED As logED) As logED()
            Dim inputMessage As SELTETOR.CdvLogSoapWS.listaLogs = New SELTETOR.CdvLogSoapWS.listaLogs()
            inputMessage.logED = logED
            Dim retVal As SELTETOR.CdvLogSoapWS.listaLogsResponse = CType(Me,SELTETOR.CdvLogSoapWS.LogSoap).listaLogs(inputMessage)
            ' Each element of the returned array comes from one return element in the reply.
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvLogSoapWS_LogSoap_primeiraDataNotaEntrada(ByVal request As SELTETOR.CdvLogSoapWS.primeiraDataNotaEntrada) As SELTETOR.CdvLogSoapWS.primeiraDataNotaEntradaResponse Implements SELTETOR.CdvLogSoapWS.LogSoap.primeiraDataNotaEntrada
            Return MyBase.Channel.primeiraDataNotaEntrada(request)
        End Function
        
        '''<remarks/>
        Public Function primeiraDataNotaEntrada(ByVal logED As logED) As logED
            Dim inputMessage As SELTETOR.CdvLogSoapWS.primeiraDataNotaEntrada = New SELTETOR.CdvLogSoapWS.primeiraDataNotaEntrada()
            inputMessage.logED = logED
            Dim retVal As SELTETOR.CdvLogSoapWS.primeiraDataNotaEntradaResponse = CType(Me,SELTETOR.CdvLogSoapWS.LogSoap).primeiraDataNotaEntrada(inputMessage)
            ' Follows the same wrap, cast and unwrap steps, and the answer comes back as a whole
            ' logED rather than as a bare date.
            Return retVal.[return]
        End Function
    End Class
End Namespace
