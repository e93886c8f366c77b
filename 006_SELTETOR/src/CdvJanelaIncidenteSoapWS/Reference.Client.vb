' Defines a WCF client proxy for a SOAP service that manages incident windows, plus the wrapped
' response message for the listing operation. Each service operation appears twice on
' JanelaIncidenteSoapClient. One member is an explicit implementation of the JanelaIncidenteSoap
' contract that hands a whole request message to the channel supplied by ClientBase. The other is
' a public method with the operation's own name that builds that request from a single argument,
' sends it through the contract implementation, and returns the response's return value.
' ClientBase opens the channel on the first call, and the caller must close or abort the client
' afterwards.
Option Strict On
Option Explicit On


Namespace CdvJanelaIncidenteSoapWS
    
    ''' <summary>
    ''' Because the message is wrapped, the body carries one element named listaJanelasResponse in
    ''' the service namespace, and the result items sit inside it rather than directly in the SOAP
    ''' body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaJanelasResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaJanelasResponse
        
        ''' <summary>
        ''' Each array item is written as its own unqualified "return" element inside the wrapper,
        ''' so a response with three windows gives three sibling "return" elements and an array of
        ''' length 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As janelaIncidenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is stored by reference, so later changes to the caller's array are visible
        ''' through this message.
        ''' </summary>
        Public Sub New(ByVal [return]() As janelaIncidenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Subclasses ClientBase so that binding, address and channel lifetime come from WCF. It also
    ''' implements the service contract itself, which is what lets the convenience methods below
    ''' cast Me to that contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class JanelaIncidenteSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap)
        Implements SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the endpoint for this contract from the application
        ''' configuration, and it fails if the configuration gives no single default endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address passed here replaces the one stored in the named configuration endpoint,
        ''' while binding and behaviours still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This overload needs no configuration file, because binding and address are given
        ''' entirely in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense and named with a prefix, so that the plain name inclui is free
        ''' for the one-argument overload below. MyBase.Channel is the typed channel proxy, and any
        ''' service fault or communication error surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvJanelaIncidenteSoapWS_JanelaIncidenteSoap_inclui(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.inclui) As SELTETOR.CdvJanelaIncidenteSoapWS.incluiResponse Implements SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        Public Function inclui(ByVal janelaIncidenteED As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED) As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED
            Dim inputMessage As SELTETOR.CdvJanelaIncidenteSoapWS.inclui = New SELTETOR.CdvJanelaIncidenteSoapWS.inclui()
            inputMessage.janelaIncidenteED = janelaIncidenteED
            ' Casting Me to the contract routes the call to the explicit implementation above.
            ' Calling Me.inclui with the request would instead resolve to this very overload,
            ' whose parameter type does not match.
            Dim retVal As SELTETOR.CdvJanelaIncidenteSoapWS.incluiResponse = CType(Me,SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap).inclui(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvJanelaIncidenteSoapWS_JanelaIncidenteSoap_consultaJanelaIncidente(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.consultaJanelaIncidente) As SELTETOR.CdvJanelaIncidenteSoapWS.consultaJanelaIncidenteResponse Implements SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap.consultaJanelaIncidente
            Return MyBase.Channel.consultaJanelaIncidente(request)
        End Function
        
        Public Function consultaJanelaIncidente(ByVal janelaIncidenteED As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED) As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED
            Dim inputMessage As SELTETOR.CdvJanelaIncidenteSoapWS.consultaJanelaIncidente = New SELTETOR.CdvJanelaIncidenteSoapWS.consultaJanelaIncidente()
            inputMessage.janelaIncidenteED = janelaIncidenteED
            ' The same wrap, send and unwrap sequence as inclui: the argument becomes the
            ' request's only member, and only the response's return value reaches the caller.
            Dim retVal As SELTETOR.CdvJanelaIncidenteSoapWS.consultaJanelaIncidenteResponse = CType(Me,SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap).consultaJanelaIncidente(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvJanelaIncidenteSoapWS_JanelaIncidenteSoap_verificaJanelaValidaDtEmissaoNF(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.verificaJanelaValidaDtEmissaoNF) As SELTETOR.CdvJanelaIncidenteSoapWS.verificaJanelaValidaDtEmissaoNFResponse Implements SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap.verificaJanelaValidaDtEmissaoNF
            Return MyBase.Channel.verificaJanelaValidaDtEmissaoNF(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean verdict for the given window, taken directly from the
        ''' response message.
        ''' </summary>
        Public Function verificaJanelaValidaDtEmissaoNF(ByVal janelaIncidenteED As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED) As Boolean
            Dim inputMessage As SELTETOR.CdvJanelaIncidenteSoapWS.verificaJanelaValidaDtEmissaoNF = New SELTETOR.CdvJanelaIncidenteSoapWS.verificaJanelaValidaDtEmissaoNF()
            inputMessage.janelaIncidenteED = janelaIncidenteED
            Dim retVal As SELTETOR.CdvJanelaIncidenteSoapWS.verificaJanelaValidaDtEmissaoNFResponse = CType(Me,SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap).verificaJanelaValidaDtEmissaoNF(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvJanelaIncidenteSoapWS_JanelaIncidenteSoap_listaJanelas(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.listaJanelas) As SELTETOR.CdvJanelaIncidenteSoapWS.listaJanelasResponse Implements SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap.listaJanelas
            Return MyBase.Channel.listaJanelas(request)
        End Function
        
        ''' <summary>
        ''' The result is the "return" array of listaJanelasResponse, so the caller receives
        ''' whatever element count the service sent.
        ''' </summary>
        Public Function listaJanelas(ByVal janelaIncidenteED As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED) As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED()
            Dim inputMessage As SELTETOR.CdvJanelaIncidenteSoapWS.listaJanelas = New SELTETOR.CdvJanelaIncidenteSoapWS.listaJanelas()
            inputMessage.janelaIncidenteED = janelaIncidenteED
            Dim retVal As SELTETOR.CdvJanelaIncidenteSoapWS.listaJanelasResponse = CType(Me,SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap).listaJanelas(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvJanelaIncidenteSoapWS_JanelaIncidenteSoap_alteraJanelaIncidente(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.alteraJanelaIncidente) As SELTETOR.CdvJanelaIncidenteSoapWS.alteraJanelaIncidenteResponse Implements SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap.alteraJanelaIncidente
            Return MyBase.Channel.alteraJanelaIncidente(request)
        End Function
        
        Public Function alteraJanelaIncidente(ByVal janelaIncidenteED As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED) As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED
            Dim inputMessage As SELTETOR.CdvJanelaIncidenteSoapWS.alteraJanelaIncidente = New SELTETOR.CdvJanelaIncidenteSoapWS.alteraJanelaIncidente()
            inputMessage.janelaIncidenteED = janelaIncidenteED
            ' The window is sent as the request's single member, and the object returned comes
            ' from the response, not from the argument passed in.
            Dim retVal As SELTETOR.CdvJanelaIncidenteSoapWS.alteraJanelaIncidenteResponse = CType(Me,SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap).alteraJanelaIncidente(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvJanelaIncidenteSoapWS_JanelaIncidenteSoap_excluiJanelaIncidente(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.excluiJanelaIncidente) As SELTETOR.CdvJanelaIncidenteSoapWS.excluiJanelaIncidenteResponse Implements SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap.excluiJanelaIncidente
            Return MyBase.Channel.excluiJanelaIncidente(request)
        End Function
        
        Public Sub excluiJanelaIncidente(ByVal janelaIncidenteED As SELTETOR.CdvJanelaIncidenteSoapWS.janelaIncidenteED)
            Dim inputMessage As SELTETOR.CdvJanelaIncidenteSoapWS.excluiJanelaIncidente = New SELTETOR.CdvJanelaIncidenteSoapWS.excluiJanelaIncidente()
            inputMessage.janelaIncidenteED = janelaIncidenteED
            ' No value is passed back to the caller, so completion without an exception is the
            ' only sign that the deletion request succeeded.
            Dim retVal As SELTETOR.CdvJanelaIncidenteSoapWS.excluiJanelaIncidenteResponse = CType(Me,SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap).excluiJanelaIncidente(inputMessage)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvJanelaIncidenteSoapWS_JanelaIncidenteSoap_consultaIncidente(ByVal request As SELTETOR.CdvJanelaIncidenteSoapWS.consultaIncidente) As SELTETOR.CdvJanelaIncidenteSoapWS.consultaIncidenteResponse Implements SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap.consultaIncidente
            Return MyBase.Channel.consultaIncidente(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, this one takes just a Long incident number and returns an
        ''' incidenteRestED rather than a window object.
        ''' </summary>
        Public Function consultaIncidente(ByVal nroIncidente As Long) As SELTETOR.CdvJanelaIncidenteSoapWS.incidenteRestED
            Dim inputMessage As SELTETOR.CdvJanelaIncidenteSoapWS.consultaIncidente = New SELTETOR.CdvJanelaIncidenteSoapWS.consultaIncidente()
            inputMessage.nroIncidente = nroIncidente
            Dim retVal As SELTETOR.CdvJanelaIncidenteSoapWS.consultaIncidenteResponse = CType(Me,SELTETOR.CdvJanelaIncidenteSoapWS.JanelaIncidenteSoap).consultaIncidente(inputMessage)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
