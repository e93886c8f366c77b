' Calls a remote SOAP model service through WCF and defines the wrapped reply messages for its
' three list operations. ModeloSoapClient gets its channel from ClientBase and exposes each
' service operation in two forms. One form is an interface implementation that sends a whole
' request message object straight to the channel. The other takes a single value, puts it in a new
' request message, calls the interface form, and returns the reply's "return" field. The three
' response classes carry one array field each, and the list wrappers hand that array back to the
' caller.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CdvModeloSoapWS
    
    ''' <summary>
    ''' Reply message for listaModeloAno. IsWrapped with WrapperName means the body is one element
    ''' of that name holding the field below, so the wrapper name and namespace must match what the
    ''' service sends, or the reply will not be read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaModeloAnoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaModeloAnoResponse
        
        ''' <summary>
        ''' The only body member, at Order 0. The XML element name "return" is kept unqualified, so
        ''' the element carries no namespace prefix inside the wrapper. Each modeloAnoED in the
        ''' reply becomes one item of this array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As modeloAnoED()
        
        ''' <summary>
        ''' A parameterless constructor lets WCF create the object first and then fill the field
        ''' while reading a reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as it is, without a copy, so later changes to that
        ''' array also show in the message.
        ''' </summary>
        Public Sub New(ByVal [return] As modeloAnoED())
            MyBase.New
            ' Me. is required because the parameter has the same name as the field; without it the
            ' parameter would be assigned to itself.
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for listaModeloGenerico, with the same wrapped layout as
    ''' listaModeloAnoResponse but holding modeloGenericoED items.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaModeloGenericoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaModeloGenericoResponse
        
        ''' <summary>
        ''' The element name "return" and Order 0 must stay as they are to match the reply body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As modeloGenericoED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As modeloGenericoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for the lista operation. Its single field holds the modeloED array that lista
    ''' returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As modeloED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As modeloED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase creates and caches the channel that the Channel property returns. All service
    ''' calls pass through that channel, so an instance should be closed or disposed when it is no
    ''' longer needed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ModeloSoapClient
        Inherits System.ServiceModel.ClientBase(Of CdvModeloSoapWS.ModeloSoap)
        Implements CdvModeloSoapWS.ModeloSoap
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the endpoint for the ModeloSoap contract from the
        ''' application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element by its configuration name. The binding and address come from
        ''' that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration, but this address string replaces the address set in
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sets up the client entirely in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends the request unchanged and returns the reply object itself, not just its field. It
        ''' is marked Advanced so that editors hide it from member lists and callers use the simpler
        ''' wrapper instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_inclui(ByVal request As CdvModeloSoapWS.inclui) As CdvModeloSoapWS.incluiResponse Implements CdvModeloSoapWS.ModeloSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps one modeloED in an inclui request and returns the reply's "return" field, which is
        ''' the modeloED that the service sends back.
        ''' </summary>
        Public Function inclui(ByVal modeloED As CdvModeloSoapWS.modeloED) As CdvModeloSoapWS.modeloED
            Dim inputMessage As CdvModeloSoapWS.inclui = New CdvModeloSoapWS.inclui()
            inputMessage.modeloED = modeloED
            ' The cast is needed because the class member with the interface's name takes a
            ' modeloED, not a request message. Without the cast, the call would bind to this
            ' wrapper itself. With Option Strict Off that fails only at run time.
            Dim retVal As CdvModeloSoapWS.incluiResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).inclui(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_listaReduzida(ByVal request As CdvModeloSoapWS.listaReduzida) As CdvModeloSoapWS.listaReduzidaResponse Implements CdvModeloSoapWS.ModeloSoap.listaReduzida
            Return MyBase.Channel.listaReduzida(request)
        End Function
        
        ''' <summary>
        ''' The input type and the result type differ here: the filter is a modeloED, but each item
        ''' in the result is a modeloVO.
        ''' </summary>
        Public Function listaReduzida(ByVal modeloED As CdvModeloSoapWS.modeloED) As CdvModeloSoapWS.modeloVO()
            Dim inputMessage As CdvModeloSoapWS.listaReduzida = New CdvModeloSoapWS.listaReduzida()
            inputMessage.modeloED = modeloED
            Dim retVal As CdvModeloSoapWS.listaReduzidaResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).listaReduzida(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_incluiModeloAno(ByVal request As CdvModeloSoapWS.incluiModeloAno) As CdvModeloSoapWS.incluiModeloAnoResponse Implements CdvModeloSoapWS.ModeloSoap.incluiModeloAno
            Return MyBase.Channel.incluiModeloAno(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as inclui, but for modeloAnoED values. The service returns a single
        ''' modeloAnoED rather than an array.
        ''' </summary>
        Public Function incluiModeloAno(ByVal modeloAnoED As CdvModeloSoapWS.modeloAnoED) As CdvModeloSoapWS.modeloAnoED
            Dim inputMessage As CdvModeloSoapWS.incluiModeloAno = New CdvModeloSoapWS.incluiModeloAno()
            inputMessage.modeloAnoED = modeloAnoED
            Dim retVal As CdvModeloSoapWS.incluiModeloAnoResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).incluiModeloAno(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_listaModeloAno(ByVal request As CdvModeloSoapWS.listaModeloAno) As CdvModeloSoapWS.listaModeloAnoResponse Implements CdvModeloSoapWS.ModeloSoap.listaModeloAno
            Return MyBase.Channel.listaModeloAno(request)
        End Function
        
        ''' <summary>
        ''' The argument goes into the listaModeloAno request, and the reply arrives as a
        ''' listaModeloAnoResponse whose array is returned directly.
        ''' </summary>
        Public Function listaModeloAno(ByVal modeloAnoED As CdvModeloSoapWS.modeloAnoED) As CdvModeloSoapWS.modeloAnoED()
            Dim inputMessage As CdvModeloSoapWS.listaModeloAno = New CdvModeloSoapWS.listaModeloAno()
            inputMessage.modeloAnoED = modeloAnoED
            Dim retVal As CdvModeloSoapWS.listaModeloAnoResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).listaModeloAno(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_consulta(ByVal request As CdvModeloSoapWS.consulta) As CdvModeloSoapWS.consultaResponse Implements CdvModeloSoapWS.ModeloSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Sends one modeloED in a consulta request and returns the single modeloED from the reply.
        ''' </summary>
        Public Function consulta(ByVal modeloED As CdvModeloSoapWS.modeloED) As CdvModeloSoapWS.modeloED
            Dim inputMessage As CdvModeloSoapWS.consulta = New CdvModeloSoapWS.consulta()
            inputMessage.modeloED = modeloED
            Dim retVal As CdvModeloSoapWS.consultaResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).consulta(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_consultaModeloGenerico(ByVal request As CdvModeloSoapWS.consultaModeloGenerico) As CdvModeloSoapWS.consultaModeloGenericoResponse Implements CdvModeloSoapWS.ModeloSoap.consultaModeloGenerico
            Return MyBase.Channel.consultaModeloGenerico(request)
        End Function
        
        ''' <summary>
        ''' The request message names its member arg0 rather than after its type, so the argument is
        ''' stored under that name. The element sent on the wire depends on that member of the
        ''' request class.
        ''' </summary>
        Public Function consultaModeloGenerico(ByVal arg0 As CdvModeloSoapWS.modeloGenericoED) As CdvModeloSoapWS.modeloGenericoED
            Dim inputMessage As CdvModeloSoapWS.consultaModeloGenerico = New CdvModeloSoapWS.consultaModeloGenerico()
            inputMessage.arg0 = arg0
            Dim retVal As CdvModeloSoapWS.consultaModeloGenericoResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).consultaModeloGenerico(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_listaModeloGenerico(ByVal request As CdvModeloSoapWS.listaModeloGenerico) As CdvModeloSoapWS.listaModeloGenericoResponse Implements CdvModeloSoapWS.ModeloSoap.listaModeloGenerico
            Return MyBase.Channel.listaModeloGenerico(request)
        End Function
        
        ''' <summary>
        ''' Returns the modeloGenericoED array held by listaModeloGenericoResponse, declared earlier
        ''' in this file.
        ''' </summary>
        Public Function listaModeloGenerico(ByVal modeloGenericoED As CdvModeloSoapWS.modeloGenericoED) As CdvModeloSoapWS.modeloGenericoED()
            Dim inputMessage As CdvModeloSoapWS.listaModeloGenerico = New CdvModeloSoapWS.listaModeloGenerico()
            inputMessage.modeloGenericoED = modeloGenericoED
            Dim retVal As CdvModeloSoapWS.listaModeloGenericoResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).listaModeloGenerico(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_alteraModeloGenerico(ByVal request As CdvModeloSoapWS.alteraModeloGenerico) As CdvModeloSoapWS.alteraModeloGenericoResponse Implements CdvModeloSoapWS.ModeloSoap.alteraModeloGenerico
            Return MyBase.Channel.alteraModeloGenerico(request)
        End Function
        
        ''' <summary>
        ''' Like consultaModeloGenerico, this request puts its argument in a member named arg0.
        ''' </summary>
        Public Function alteraModeloGenerico(ByVal arg0 As CdvModeloSoapWS.modeloGenericoED) As CdvModeloSoapWS.modeloGenericoED
            Dim inputMessage As CdvModeloSoapWS.alteraModeloGenerico = New CdvModeloSoapWS.alteraModeloGenerico()
            inputMessage.arg0 = arg0
            Dim retVal As CdvModeloSoapWS.alteraModeloGenericoResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).alteraModeloGenerico(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_lista(ByVal request As CdvModeloSoapWS.lista) As CdvModeloSoapWS.listaResponse Implements CdvModeloSoapWS.ModeloSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Returns the modeloED array from listaResponse, the third response class in this file.
        ''' </summary>
        Public Function lista(ByVal modeloED As CdvModeloSoapWS.modeloED) As CdvModeloSoapWS.modeloED()
            Dim inputMessage As CdvModeloSoapWS.lista = New CdvModeloSoapWS.lista()
            inputMessage.modeloED = modeloED
            Dim retVal As CdvModeloSoapWS.listaResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).lista(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_altera(ByVal request As CdvModeloSoapWS.altera) As CdvModeloSoapWS.alteraResponse Implements CdvModeloSoapWS.ModeloSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends a modeloED in an altera request and returns the modeloED from the reply.
        ''' </summary>
        Public Function altera(ByVal modeloED As CdvModeloSoapWS.modeloED) As CdvModeloSoapWS.modeloED
            Dim inputMessage As CdvModeloSoapWS.altera = New CdvModeloSoapWS.altera()
            inputMessage.modeloED = modeloED
            Dim retVal As CdvModeloSoapWS.alteraResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).altera(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvModeloSoapWS_ModeloSoap_inlcuiModeloGenerico(ByVal request As CdvModeloSoapWS.inlcuiModeloGenerico) As CdvModeloSoapWS.inlcuiModeloGenericoResponse Implements CdvModeloSoapWS.ModeloSoap.inlcuiModeloGenerico
            Return MyBase.Channel.inlcuiModeloGenerico(request)
        End Function
        
        ''' <summary>
        ''' The spelling of this method name must match the ModeloSoap interface member and its
        ''' request and response types. Renaming only this wrapper would make the interface call on
        ''' the next lines stop matching.
        ''' </summary>
        Public Function inlcuiModeloGenerico(ByVal modeloGenericoED As CdvModeloSoapWS.modeloGenericoED) As CdvModeloSoapWS.modeloGenericoED
            Dim inputMessage As CdvModeloSoapWS.inlcuiModeloGenerico = New CdvModeloSoapWS.inlcuiModeloGenerico()
            inputMessage.modeloGenericoED = modeloGenericoED
            Dim retVal As CdvModeloSoapWS.inlcuiModeloGenericoResponse = CType(Me,CdvModeloSoapWS.ModeloSoap).inlcuiModeloGenerico(inputMessage)
            Return retVal.[return]
        End Function
    End Class
End Namespace
