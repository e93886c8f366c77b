' Gives the program a client for a SOAP workflow service with two operations, listaCaixaEntrada
' and consultaAtividade. A caller passes an atividadeED to one of the public methods of
' GfcDocumentumRNImplClient. That method packs the activity into a message-contract request class,
' sends it through the ClientBase channel, and returns the single activity or the activity array
' from the matching response class. atividadeED and the other serializable classes are plain
' holders: each setter stores its value and then raises PropertyChanged. The client needs an
' endpoint, either from configuration or from an explicit binding and address, before its first
' call.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Servidor.Webservices.WorkflowWS
    
    ''' <summary>
    ''' Activity record used in both directions: it is the arg0 of every request and the return
    ''' value of every response. XmlType puts the type in the service namespace, but every element
    ''' is written unqualified. The Order values fix the element sequence on the wire, so
    ''' renumbering them changes the XML the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentumTest.gfc.soldaren.teltalix.com/")>  _
    Public Class atividadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested session data; it is serialized as a child element holding all of the sessionED
        ''' members.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This date and the three below are kept as String. The client does no parsing or
        ''' validation, so the text goes on the wire exactly as assigned and comes back exactly as
        ''' the service sent it.
        ''' </summary>
        Private dataEnvioAtividadeField As String
        
        Private dataExpiraAtividadeField As String
        
        Private dataInicioAtividadeField As String
        
        Private dataInicioFluxoField As String
        
        Private enviadoPorField As String
        
        Private executorField As String
        
        Private idAtividadeField As String
        
        Private nomeAtividadeField As String
        
        Private nomeWorkflowField As String
        
        ''' <summary>
        ''' Makes the type recursive: each entry is a full atividadeED that can hold further
        ''' entries, so one response can carry a tree of activities.
        ''' </summary>
        Private proximasAtividadesField() As atividadeED
        
        ''' <summary>
        ''' Every setter in this class first assigns the field and then raises PropertyChanged with
        ''' the property's name. A handler reading the property therefore sees the new value. The
        ''' event fires even when the same value is assigned again.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dataEnvioAtividade() As String
            Get
                Return Me.dataEnvioAtividadeField
            End Get
            Set
                Me.dataEnvioAtividadeField = value
                Me.RaisePropertyChanged("dataEnvioAtividade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dataExpiraAtividade() As String
            Get
                Return Me.dataExpiraAtividadeField
            End Get
            Set
                Me.dataExpiraAtividadeField = value
                Me.RaisePropertyChanged("dataExpiraAtividade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dataInicioAtividade() As String
            Get
                Return Me.dataInicioAtividadeField
            End Get
            Set
                Me.dataInicioAtividadeField = value
                Me.RaisePropertyChanged("dataInicioAtividade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataInicioFluxo() As String
            Get
                Return Me.dataInicioFluxoField
            End Get
            Set
                Me.dataInicioFluxoField = value
                Me.RaisePropertyChanged("dataInicioFluxo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property enviadoPor() As String
            Get
                Return Me.enviadoPorField
            End Get
            Set
                Me.enviadoPorField = value
                Me.RaisePropertyChanged("enviadoPor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property executor() As String
            Get
                Return Me.executorField
            End Get
            Set
                Me.executorField = value
                Me.RaisePropertyChanged("executor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property idAtividade() As String
            Get
                Return Me.idAtividadeField
            End Get
            Set
                Me.idAtividadeField = value
                Me.RaisePropertyChanged("idAtividade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nomeAtividade() As String
            Get
                Return Me.nomeAtividadeField
            End Get
            Set
                Me.nomeAtividadeField = value
                Me.RaisePropertyChanged("nomeAtividade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeWorkflow() As String
            Get
                Return Me.nomeWorkflowField
            End Get
            Set
                Me.nomeWorkflowField = value
                Me.RaisePropertyChanged("nomeWorkflow")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes the items as repeated sibling proximasAtividades elements
        ''' with no wrapping element. With IsNullable, a Nothing entry is written as an element
        ''' marked xsi:nil instead of being dropped. If the array itself is Nothing, no element is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("proximasAtividades", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property proximasAtividades() As atividadeED()
            Get
                Return Me.proximasAtividadesField
            End Get
            Set
                Me.proximasAtividadesField = value
                Me.RaisePropertyChanged("proximasAtividades")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the handler delegate into a local before testing it, so a handler removed on
        ''' another thread between the test and the call cannot cause a call on Nothing. With no
        ''' subscribers, nothing happens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Serializable shape holding one activity under an element named return. The brackets in
    ''' [return] are needed because Return is a Visual Basic keyword.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentumTest.gfc.soldaren.teltalix.com/")>  _
    Public Class consultaAtividadeResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As atividadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As atividadeED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is the plain string "return", matching the XML element
                ' name rather than the escaped identifier.
                Me.RaisePropertyChanged("return")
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
    
    ''' <summary>
    ''' Holds the operation's single argument under the element arg0, the same element name the
    ''' message-contract request uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentumTest.gfc.soldaren.teltalix.com/")>  _
    Public Class consultaAtividade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As atividadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As atividadeED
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-argument shape as consultaAtividade, holding one atividadeED under arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentumTest.gfc.soldaren.teltalix.com/")>  _
    Public Class listaCaixaEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As atividadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As atividadeED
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the request body. IsWrapped makes WCF place arg0 inside a single
    ''' listaCaixaEntrada wrapper element in the service namespace. The class is Friend, so outside
    ''' the assembly callers deal only with atividadeED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCaixaEntrada", WrapperNamespace:="http://documentumTest.gfc.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Friend Class listaCaixaEntradaRequest
        
        ''' <summary>
        ''' A public field, not a property, placed first in the body by Order 0. It stays Nothing
        ''' when the parameterless constructor is used, until the client assigns it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentumTest.gfc.soldaren.teltalix.com/", Order:=0)>  _
        Public arg0 As atividadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As atividadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCaixaEntradaResponse", WrapperNamespace:="http://documentumTest.gfc.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Friend Class listaCaixaEntradaResponse
        
        ''' <summary>
        ''' The array maps to repeated return elements directly under the listaCaixaEntradaResponse
        ''' wrapper, one per activity, with no inner list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentumTest.gfc.soldaren.teltalix.com/", Order:=0)>  _
        Public [return]() As atividadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As atividadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request contract for consultaAtividade, with the same arg0 layout as
    ''' listaCaixaEntradaRequest under a consultaAtividade wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAtividade", WrapperNamespace:="http://documentumTest.gfc.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Friend Class consultaAtividadeRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentumTest.gfc.soldaren.teltalix.com/", Order:=0)>  _
        Public arg0 As atividadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As atividadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The suffix 1 keeps this message contract apart from the serializable
    ''' consultaAtividadeResponse class in the same namespace. Both use the element name
    ''' consultaAtividadeResponse, but this one holds a single activity as a public field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAtividadeResponse", WrapperNamespace:="http://documentumTest.gfc.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Friend Class consultaAtividadeResponse1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentumTest.gfc.soldaren.teltalix.com/", Order:=0)>  _
        Public [return] As atividadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As atividadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed WCF proxy over the GfcDocumentumRNImpl contract. Each public method is a thin wrapper
    ''' over an explicit interface implementation that forwards to ClientBase.Channel, and opening,
    ''' closing and aborting come from ClientBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Friend Class GfcDocumentumRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GfcDocumentumRNImpl)
        Implements GfcDocumentumRNImpl
        
        ''' <summary>
        ''' Reads the endpoint for this contract from configuration; ClientBase throws if
        ''' configuration holds none or more than one. The named overloads below pick one endpoint
        ''' by name, optionally overriding its address. The binding overload needs no configuration
        ''' at all.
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
        ''' Contract implementation kept out of normal IntelliSense by EditorBrowsable Advanced. It
        ''' hands the request to the channel unchanged, so a communication error or SOAP fault
        ''' surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GfcDocumentumWS_GfcDocumentumRNImpl_listaCaixaEntrada(ByVal request As listaCaixaEntradaRequest) As listaCaixaEntradaResponse Implements GfcDocumentumRNImpl.listaCaixaEntrada
            Return MyBase.Channel.listaCaixaEntrada(request)
        End Function
        
        ''' <summary>
        ''' Builds a request around arg0, sends it, and returns the array carried by the response.
        ''' No exception is caught, so channel failures reach the caller.
        ''' </summary>
        Public Function listaCaixaEntrada(ByVal arg0 As atividadeED) As atividadeED()
            Dim inValue As listaCaixaEntradaRequest = New listaCaixaEntradaRequest()
            inValue.arg0 = arg0
            ' The call goes through the interface cast, so it runs the contract implementation
            ' above, which is the only code that touches the channel.
            Dim retVal As listaCaixaEntradaResponse = CType(Me,GfcDocumentumRNImpl).listaCaixaEntrada(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GfcDocumentumWS_GfcDocumentumRNImpl_consultaAtividade(ByVal request As consultaAtividadeRequest) As consultaAtividadeResponse1 Implements GfcDocumentumRNImpl.consultaAtividade
            Return MyBase.Channel.consultaAtividade(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as listaCaixaEntrada, but the response carries a single atividadeED instead
        ''' of an array.
        ''' </summary>
        Public Function consultaAtividade(ByVal arg0 As atividadeED) As atividadeED
            Dim inValue As consultaAtividadeRequest = New consultaAtividadeRequest()
            inValue.arg0 = arg0
            Dim retVal As consultaAtividadeResponse1 = CType(Me,GfcDocumentumRNImpl).consultaAtividade(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
