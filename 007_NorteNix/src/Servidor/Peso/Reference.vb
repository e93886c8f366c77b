' Defines client proxies for two remote SOAP services and the data records that the second one
' exchanges. PesoWSPortClient and ConsGenPortClient derive from ClientBase. Their constructors
' only choose how the endpoint is found, and each operation passes its arguments unchanged to
' MyBase.Channel, so every result and every fault comes straight from the remote side. ErroED,
' DetalhesErroED and RegraNegocioED are sent with SOAP encoding in the java:pConsGen namespace,
' and RegraNegocioED nests an ErroED array. Every setter on those records stores its value first
' and then raises PropertyChanged, so a listener reading the property inside its handler already
' sees the new value.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Servidor.Peso

    ''' <summary>
    ''' Proxy for the PesoWSPort contract that keeps no state of its own: the endpoint and the
    ''' channel with its open or faulted state all live in ClientBase. After the channel faults,
    ''' later calls on the same instance fail too, so callers should discard the instance and create
    ''' a new one. ClientBase opens the channel on first use, so no explicit Open call is needed
    ''' before executa.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Friend Class PesoWSPortClient
        Inherits System.ServiceModel.ClientBase(Of NorteNix.Servidor.Peso.PesoWSPort)
        Implements NorteNix.Servidor.Peso.PesoWSPort

        ''' <summary>
        ''' With no name given, ClientBase looks in the application configuration for the endpoint
        ''' of this contract. It throws when it finds none, or when it finds several and cannot tell
        ''' which one to use.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes both the binding and the address from the endpoint element with this name in
        ''' configuration. The name has to match that element exactly.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the binding from the named configuration entry but replaces its address with
        ''' remoteAddress, which ClientBase parses as a URI. A malformed string makes construction
        ''' throw before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, except the address arrives already built, so any identity
        ''' or headers attached to the EndpointAddress go out with each call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration entry is read. The binding
        ''' must match what the service expects, because this class adds no settings of its own.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Sends one string and returns the service's reply string untouched. The parameter is
        ''' bracketed because string is a keyword. Timeouts, communication errors and SOAP faults
        ''' reach the caller as exceptions from this call, not as a special return value.
        ''' </summary>
        Public Function executa(ByVal [string] As String) As String Implements NorteNix.Servidor.Peso.PesoWSPort.executa
            Return MyBase.Channel.executa([string])
        End Function
    End Class
End Namespace

Namespace Servidor.Webservices.ConsGenWS

    ''' <summary>
    ''' Error record that SoldarenErro_Consulta returns in an array and that RegraNegocioED carries
    ''' in its erros property. SoapType places it in the java:pConsGen namespace for SOAP-encoded
    ''' messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="java:pConsGen")>  _
    Public Class ErroED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields are reached only through the properties below. Assigning a field directly
        ''' would change the value without raising PropertyChanged.
        ''' </summary>
        Private codErroField As String

        Private codRnField As String

        Private nroInternoField As Integer

        Private tituloErroField As String

        Private windowField As String

        ''' <summary>
        ''' With IsNullable set, the SOAP serializer writes a Nothing value as an element marked
        ''' xsi:nil instead of leaving the element out.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property codErro() As String
            Get
                Return Me.codErroField
            End Get
            Set
                Me.codErroField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' so handlers may see repeated notifications for the same value.
                Me.RaisePropertyChanged("codErro")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property codRn() As String
            Get
                Return Me.codRnField
            End Get
            Set
                Me.codRnField = value
                Me.RaisePropertyChanged("codRn")
            End Set
        End Property

        ''' <summary>
        ''' A value type with no SoapElement attribute, so it is always written and can never be
        ''' nil; a record that was never assigned sends 0.
        ''' </summary>
        Public Property nroInterno() As Integer
            Get
                Return Me.nroInternoField
            End Get
            Set
                Me.nroInternoField = value
                Me.RaisePropertyChanged("nroInterno")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property tituloErro() As String
            Get
                Return Me.tituloErroField
            End Get
            Set
                Me.tituloErroField = value
                Me.RaisePropertyChanged("tituloErro")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property window() As String
            Get
                Return Me.windowField
            End Get
            Set
                Me.windowField = value
                Me.RaisePropertyChanged("window")
            End Set
        End Property

        ''' <summary>
        ''' Each record class declares its own event and raiser, so nothing is shared between
        ''' instances or between types.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name is passed as a literal. If a property is renamed without updating its literal,
        ''' listeners keep watching a name that never fires. RaiseEvent does nothing when no handler
        ''' is attached, so unobserved records still accept assignments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Fuller error record. SoldarenErro_Inclui and SoldarenErro_Altera send it, and
    ''' SoldarenErro_Detalhes_Cod and SoldarenErro_Detalhes_Nro_int return it. It repeats the ErroED
    ''' fields and adds three detail texts plus client and operator fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="java:pConsGen")>  _
    Public Class DetalhesErroED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private clienteTransField As String

        Private codErroField As String

        Private codRnField As String

        Private detalhesCalmetecField As String

        Private detalhesTeltalixField As String

        ''' <summary>
        ''' The string fields below become nil elements when left as Nothing, because every string
        ''' property carries SoapElement with IsNullable.
        ''' </summary>
        Private detalhesUsuarioField As String

        ''' <summary>
        ''' Long, so this record can hold keys wider than the Integer used in ErroED and
        ''' SoldarenErro_Detalhes_Nro_int.
        ''' </summary>
        Private nroInternoField As Long

        Private operadorTransField As String

        Private tituloErroField As String

        Private windowField As String

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property clienteTrans() As String
            Get
                Return Me.clienteTransField
            End Get
            Set
                Me.clienteTransField = value
                Me.RaisePropertyChanged("clienteTrans")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property codErro() As String
            Get
                Return Me.codErroField
            End Get
            Set
                Me.codErroField = value
                Me.RaisePropertyChanged("codErro")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property codRn() As String
            Get
                Return Me.codRnField
            End Get
            Set
                Me.codRnField = value
                Me.RaisePropertyChanged("codRn")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property detalhesCalmetec() As String
            Get
                Return Me.detalhesCalmetecField
            End Get
            Set
                Me.detalhesCalmetecField = value
                Me.RaisePropertyChanged("detalhesCalmetec")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property detalhesTeltalix() As String
            Get
                Return Me.detalhesTeltalixField
            End Get
            Set
                Me.detalhesTeltalixField = value
                Me.RaisePropertyChanged("detalhesTeltalix")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property detalhesUsuario() As String
            Get
                Return Me.detalhesUsuarioField
            End Get
            Set
                Me.detalhesUsuarioField = value
                Me.RaisePropertyChanged("detalhesUsuario")
            End Set
        End Property

        ''' <summary>
        ''' Always written, since it is a value type without SoapElement. A record built for
        ''' SoldarenErro_Inclui sends 0 here unless the caller sets it.
        ''' </summary>
        Public Property nroInterno() As Long
            Get
                Return Me.nroInternoField
            End Get
            Set
                Me.nroInternoField = value
                Me.RaisePropertyChanged("nroInterno")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property operadorTrans() As String
            Get
                Return Me.operadorTransField
            End Get
            Set
                Me.operadorTransField = value
                Me.RaisePropertyChanged("operadorTrans")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property tituloErro() As String
            Get
                Return Me.tituloErroField
            End Get
            Set
                Me.tituloErroField = value
                Me.RaisePropertyChanged("tituloErro")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property window() As String
            Get
                Return Me.windowField
            End Get
            Set
                Me.windowField = value
                Me.RaisePropertyChanged("window")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised after the store in every setter of this class, the same pattern as in ErroED.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Business rule sent to SoldarenErroRN_Inclui and SoldarenErroRN_Altera, together with its nested
    ''' errors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="java:pConsGen")>  _
    Public Class RegraNegocioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private clienteTransField As String

        Private codigoField As String

        Private descricaoField As String

        Private docEspecificacaoField As String

        ''' <summary>
        ''' Holds the ErroED array by reference, not as a copy.
        ''' </summary>
        Private errosField() As ErroED

        Private moduloField As String

        Private operadorTransField As String

        Private sistemaField As String

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property clienteTrans() As String
            Get
                Return Me.clienteTransField
            End Get
            Set
                Me.clienteTransField = value
                Me.RaisePropertyChanged("clienteTrans")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
                Me.RaisePropertyChanged("codigo")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property docEspecificacao() As String
            Get
                Return Me.docEspecificacaoField
            End Get
            Set
                Me.docEspecificacaoField = value
                Me.RaisePropertyChanged("docEspecificacao")
            End Set
        End Property

        ''' <summary>
        ''' Only replacing the whole array raises PropertyChanged on this record. Changing an
        ''' element, or a property of an element, does not, although each ErroED still raises its
        ''' own event for its own properties.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property erros() As ErroED()
            Get
                Return Me.errosField
            End Get
            Set
                Me.errosField = value
                Me.RaisePropertyChanged("erros")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property modulo() As String
            Get
                Return Me.moduloField
            End Get
            Set
                Me.moduloField = value
                Me.RaisePropertyChanged("modulo")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property operadorTrans() As String
            Get
                Return Me.operadorTransField
            End Get
            Set
                Me.operadorTransField = value
                Me.RaisePropertyChanged("operadorTrans")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for ConsGenPort in which every operation is a one-line pass-through to MyBase.Channel
    ''' with arguments and results unchanged. Argument checks and handling of the replies are
    ''' therefore left to callers and to the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Friend Class ConsGenPortClient
        Inherits System.ServiceModel.ClientBase(Of NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort)
        Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort

        ''' <summary>
        ''' As with PesoWSPortClient, when no endpoint name is given, configuration must hold a
        ''' single endpoint for ConsGenPort.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' remoteAddress replaces only the address of the named configuration entry; its binding is
        ''' kept.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Bypasses configuration entirely; both arguments define the endpoint on their own.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Takes four strings identified only by position, so their order must follow the service
        ''' contract. The result is an ErroED array, and callers should check it for Nothing and for
        ''' zero length before indexing.
        ''' </summary>
        Public Function SoldarenErro_Consulta(ByVal [string] As String, ByVal string0 As String, ByVal string1 As String, ByVal string2 As String) As NorteNix.Servidor.Webservices.ConsGenWS.ErroED() Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.SoldarenErro_Consulta
            Return MyBase.Channel.SoldarenErro_Consulta([string], string0, string1, string2)
        End Function

        ''' <summary>
        ''' Sends the rule together with its nested erros array in a single call and returns the
        ''' service's Boolean. A False reply is not turned into an exception here.
        ''' </summary>
        Public Function SoldarenErroRN_Altera(ByVal regraNegocioED As NorteNix.Servidor.Webservices.ConsGenWS.RegraNegocioED) As Boolean Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.SoldarenErroRN_Altera
            Return MyBase.Channel.SoldarenErroRN_Altera(regraNegocioED)
        End Function

        ''' <summary>
        ''' Same shape as SoldarenErroRN_Altera. This class does not choose between including and
        ''' altering, so the caller picks the operation.
        ''' </summary>
        Public Function SoldarenErroRN_Inclui(ByVal regraNegocioED As NorteNix.Servidor.Webservices.ConsGenWS.RegraNegocioED) As Boolean Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.SoldarenErroRN_Inclui
            Return MyBase.Channel.SoldarenErroRN_Inclui(regraNegocioED)
        End Function

        ''' <summary>
        ''' Returns a Boolean, whereas SoldarenErro_Inclui, which takes the same record type,
        ''' returns a Long.
        ''' </summary>
        Public Function SoldarenErro_Altera(ByVal detalhesErroED As NorteNix.Servidor.Webservices.ConsGenWS.DetalhesErroED) As Boolean Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.SoldarenErro_Altera
            Return MyBase.Channel.SoldarenErro_Altera(detalhesErroED)
        End Function

        ''' <summary>
        ''' This and the following string operations each take one string and return one string. Any
        ''' structure inside those strings is defined by the service; this proxy neither builds nor
        ''' parses it.
        ''' </summary>
        Public Function ConsEspelhoCRVCRLV(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.ConsEspelhoCRVCRLV
            Return MyBase.Channel.ConsEspelhoCRVCRLV([string])
        End Function

        Public Function ConsPedidosCRVCRLV(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.ConsPedidosCRVCRLV
            Return MyBase.Channel.ConsPedidosCRVCRLV([string])
        End Function

        Public Function ConsultaNrosCRV(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.ConsultaNrosCRV
            Return MyBase.Channel.ConsultaNrosCRV([string])
        End Function

        Public Function ConsultaQtdProc105(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.ConsultaQtdProc105
            Return MyBase.Channel.ConsultaQtdProc105([string])
        End Function

        Public Function consultaDataUltimaReplica(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.consultaDataUltimaReplica
            Return MyBase.Channel.consultaDataUltimaReplica([string])
        End Function

        Public Function consultaGCI(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.consultaGCI
            Return MyBase.Channel.consultaGCI([string])
        End Function

        Public Function consultaNFEPriEmp(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.consultaNFEPriEmp
            Return MyBase.Channel.consultaNFEPriEmp([string])
        End Function

        Public Function integracaoMainFrame(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.integracaoMainFrame
            Return MyBase.Channel.integracaoMainFrame([string])
        End Function

        Public Function listaUltTransAtu(ByVal [string] As String) As String Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.listaUltTransAtu
            Return MyBase.Channel.listaUltTransAtu([string])
        End Function

        ''' <summary>
        ''' The only operation in this client with a Long result. It matches the Long type of
        ''' DetalhesErroED.nroInterno, so keep it as Long when storing it.
        ''' </summary>
        Public Function SoldarenErro_Inclui(ByVal detalhesErroED As NorteNix.Servidor.Webservices.ConsGenWS.DetalhesErroED) As Long Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.SoldarenErro_Inclui
            Return MyBase.Channel.SoldarenErro_Inclui(detalhesErroED)
        End Function

        ''' <summary>
        ''' Takes two strings in contract order and returns a single DetalhesErroED rather than an
        ''' array.
        ''' </summary>
        Public Function SoldarenErro_Detalhes_Cod(ByVal [string] As String, ByVal string0 As String) As NorteNix.Servidor.Webservices.ConsGenWS.DetalhesErroED Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.SoldarenErro_Detalhes_Cod
            Return MyBase.Channel.SoldarenErro_Detalhes_Cod([string], string0)
        End Function

        ''' <summary>
        ''' Takes an Integer, while DetalhesErroED.nroInterno and the result of SoldarenErro_Inclui are
        ''' Long. A Long above 2,147,483,647 overflows when converted with CInt, so keys that large
        ''' cannot be passed here.
        ''' </summary>
        Public Function SoldarenErro_Detalhes_Nro_int(ByVal intVal As Integer) As NorteNix.Servidor.Webservices.ConsGenWS.DetalhesErroED Implements NorteNix.Servidor.Webservices.ConsGenWS.ConsGenPort.SoldarenErro_Detalhes_Nro_int
            Return MyBase.Channel.SoldarenErro_Detalhes_Nro_int(intVal)
        End Function
    End Class
End Namespace
