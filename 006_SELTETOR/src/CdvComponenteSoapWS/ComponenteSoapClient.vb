' Exposes the remote component service to the rest of the program as a WCF client:
' ComponenteSoapClient derives from ClientBase over the ComponenteSoap contract and also
' implements that contract itself. Every operation appears twice. One copy is an editor-hidden
' interface implementation that passes a whole request message to the channel. The other is a
' public method that builds that request from plain arguments, calls the interface implementation
' through a cast of Me, and unwraps the reply's return member. Callers pick an endpoint through a
' constructor and then call the plain methods, while ClientBase owns the channel and its lifetime.
Namespace CdvComponenteSoapWS
    
    ''' <summary>
    ''' Because the class implements ComponenteSoap as well as wrapping a channel of that type, an
    ''' instance can be handed to code that expects the contract, and that code reaches the
    ''' interface implementations, which forward straight to the channel. ClientBase holds a channel
    ''' and is disposable, so instances should be closed or aborted after use, and a client whose
    ''' channel has faulted cannot be used for further calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ComponenteSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvComponenteSoapWS.ComponenteSoap)
        Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap
        
        ''' <summary>
        ''' Uses the endpoint configured for the ComponenteSoap contract in the application
        ''' configuration; ClientBase throws during construction unless the configuration identifies
        ''' exactly one matching endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint whose name equals endpointConfigurationName and takes
        ''' both binding and address from it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Like the named-endpoint constructor, but the configured address is replaced by
        ''' remoteAddress, which is parsed as a URI, so a malformed string makes construction throw.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration endpoint and the address from a
        ''' ready EndpointAddress, which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all, because both binding and address are supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for listaExcludente: the request message goes to MyBase.Channel
        ''' unchanged and the response message comes back unchanged. In this class, an
        ''' implementation carries the namespace-prefixed name when its plain overload takes one
        ''' argument. It keeps the bare operation name when the plain overload takes two.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_listaExcludente(ByVal request As SELTETOR.CdvComponenteSoapWS.listaExcludente) As SELTETOR.CdvComponenteSoapWS.listaExcludenteResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.listaExcludente
            ' Service faults and transport failures come out of this channel call as exceptions;
            ' nothing in this class catches them, so they reach the caller of the plain overload
            ' unchanged.
            Return MyBase.Channel.listaExcludente(request)
        End Function
        
        ''' <summary>
        ''' Plain overload: componenteED goes into a fresh request message as is, with no check for
        ''' Nothing, and the array returned is whatever the reply's return member holds.
        ''' </summary>
        Public Function listaExcludente(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteED()
            ' A new request object is built on every call, so no request state is shared between
            ' calls made on the same client.
            Dim inValue As SELTETOR.CdvComponenteSoapWS.listaExcludente = New SELTETOR.CdvComponenteSoapWS.listaExcludente()
            inValue.componenteED = componenteED
            ' The cast makes the call dispatch to the interface implementation above instead of to
            ' this overload, so plain and contract callers share one path to the channel.
            Dim retVal As SELTETOR.CdvComponenteSoapWS.listaExcludenteResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).listaExcludente(inValue)
            ' The brackets let the keyword Return serve as a member name; the value is handed back
            ' exactly as deserialized from the reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' alteraExigenciaRT keeps the bare operation name because the plain overload below differs
        ''' in parameter count, so the two stand side by side as overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function alteraExigenciaRT(ByVal request As SELTETOR.CdvComponenteSoapWS.alteraExigenciaRT) As SELTETOR.CdvComponenteSoapWS.alteraExigenciaRTResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.alteraExigenciaRT
            Return MyBase.Channel.alteraExigenciaRT(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole listaComponentes array together with one status string in a single
        ''' request and returns the Boolean the reply carries; which status values are accepted is
        ''' decided by the service.
        ''' </summary>
        Public Function alteraExigenciaRT(ByVal listaComponentes() As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO, ByVal status As String) As Boolean
            Dim inValue As SELTETOR.CdvComponenteSoapWS.alteraExigenciaRT = New SELTETOR.CdvComponenteSoapWS.alteraExigenciaRT()
            inValue.listaComponentes = listaComponentes
            inValue.status = status
            Dim retVal As SELTETOR.CdvComponenteSoapWS.alteraExigenciaRTResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).alteraExigenciaRT(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Same request-in, response-out forwarding as alteraExigenciaRT, for the
        ''' alteraRespeitaBloqueio operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function alteraRespeitaBloqueio(ByVal request As SELTETOR.CdvComponenteSoapWS.alteraRespeitaBloqueio) As SELTETOR.CdvComponenteSoapWS.alteraRespeitaBloqueioResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.alteraRespeitaBloqueio
            Return MyBase.Channel.alteraRespeitaBloqueio(request)
        End Function
        
        ''' <summary>
        ''' Mirrors the alteraExigenciaRT plain overload: same argument shapes and Boolean result,
        ''' but a separate operation on the service.
        ''' </summary>
        Public Function alteraRespeitaBloqueio(ByVal listaComponentes() As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO, ByVal status As String) As Boolean
            Dim inValue As SELTETOR.CdvComponenteSoapWS.alteraRespeitaBloqueio = New SELTETOR.CdvComponenteSoapWS.alteraRespeitaBloqueio()
            inValue.listaComponentes = listaComponentes
            inValue.status = status
            Dim retVal As SELTETOR.CdvComponenteSoapWS.alteraRespeitaBloqueioResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).alteraRespeitaBloqueio(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwarding implementation for consulta, carrying the prefixed name because its plain
        ''' overload takes a single componenteED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_consulta(ByVal request As SELTETOR.CdvComponenteSoapWS.consulta) As SELTETOR.CdvComponenteSoapWS.consultaResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Sends one componenteED and returns the componenteED built from the reply, a separate
        ''' object from the argument after the round trip.
        ''' </summary>
        Public Function consulta(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteED
            Dim inValue As SELTETOR.CdvComponenteSoapWS.consulta = New SELTETOR.CdvComponenteSoapWS.consulta()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.consultaResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_gerarRelatorioComponentesObrigatoriosDesmonte(ByVal request As SELTETOR.CdvComponenteSoapWS.gerarRelatorioComponentesObrigatoriosDesmonte) As SELTETOR.CdvComponenteSoapWS.gerarRelatorioComponentesObrigatoriosDesmonteResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.gerarRelatorioComponentesObrigatoriosDesmonte
            Return MyBase.Channel.gerarRelatorioComponentesObrigatoriosDesmonte(request)
        End Function
        
        ''' <summary>
        ''' Same single-argument shape as consulta, but the reply's return member is an array of
        ''' componenteVO rather than a componenteED.
        ''' </summary>
        Public Function gerarRelatorioComponentesObrigatoriosDesmonte(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteVO()
            Dim inValue As SELTETOR.CdvComponenteSoapWS.gerarRelatorioComponentesObrigatoriosDesmonte = New SELTETOR.CdvComponenteSoapWS.gerarRelatorioComponentesObrigatoriosDesmonte()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.gerarRelatorioComponentesObrigatoriosDesmonteResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).gerarRelatorioComponentesObrigatoriosDesmonte(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function incluiComponenteAdicional(ByVal request As SELTETOR.CdvComponenteSoapWS.incluiComponenteAdicional) As SELTETOR.CdvComponenteSoapWS.incluiComponenteAdicionalResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.incluiComponenteAdicional
            Return MyBase.Channel.incluiComponenteAdicional(request)
        End Function
        
        ''' <summary>
        ''' Two-argument shape: pecaED and the tipoVeiList array travel together in one request, and
        ''' the Boolean from the reply is returned.
        ''' </summary>
        Public Function incluiComponenteAdicional(ByVal pecaED As SELTETOR.CdvComponenteSoapWS.pecaED, ByVal tipoVeiList() As SELTETOR.CdvComponenteSoapWS.tipoVeiculoED) As Boolean
            Dim inValue As SELTETOR.CdvComponenteSoapWS.incluiComponenteAdicional = New SELTETOR.CdvComponenteSoapWS.incluiComponenteAdicional()
            inValue.pecaED = pecaED
            inValue.tipoVeiList = tipoVeiList
            Dim retVal As SELTETOR.CdvComponenteSoapWS.incluiComponenteAdicionalResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).incluiComponenteAdicional(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_listaHierarquicaDescReduzida(ByVal request As SELTETOR.CdvComponenteSoapWS.listaHierarquicaDescReduzida) As SELTETOR.CdvComponenteSoapWS.listaHierarquicaDescReduzidaResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.listaHierarquicaDescReduzida
            Return MyBase.Channel.listaHierarquicaDescReduzida(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of componenteHierarquicoVO, the same element type that
        ''' alteraExigenciaRT and alteraRespeitaBloqueio accept as listaComponentes.
        ''' </summary>
        Public Function listaHierarquicaDescReduzida(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO()
            Dim inValue As SELTETOR.CdvComponenteSoapWS.listaHierarquicaDescReduzida = New SELTETOR.CdvComponenteSoapWS.listaHierarquicaDescReduzida()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.listaHierarquicaDescReduzidaResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).listaHierarquicaDescReduzida(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_listaReduzida(ByVal request As SELTETOR.CdvComponenteSoapWS.listaReduzida) As SELTETOR.CdvComponenteSoapWS.listaReduzidaResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.listaReduzida
            Return MyBase.Channel.listaReduzida(request)
        End Function
        
        ''' <summary>
        ''' Same argument as listaHierarquicaDescReduzida, but the reply carries componenteVO
        ''' elements instead of componenteHierarquicoVO.
        ''' </summary>
        Public Function listaReduzida(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteVO()
            Dim inValue As SELTETOR.CdvComponenteSoapWS.listaReduzida = New SELTETOR.CdvComponenteSoapWS.listaReduzida()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.listaReduzidaResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).listaReduzida(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_consultaHierarquicaDesc(ByVal request As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaDesc) As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaDescResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.consultaHierarquicaDesc
            Return MyBase.Channel.consultaHierarquicaDesc(request)
        End Function
        
        Public Function consultaHierarquicaDesc(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteED
            Dim inValue As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaDesc = New SELTETOR.CdvComponenteSoapWS.consultaHierarquicaDesc()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaDescResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).consultaHierarquicaDesc(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_consultaHierarquicaComponenteReduzido(ByVal request As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaComponenteReduzido) As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaComponenteReduzidoResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.consultaHierarquicaComponenteReduzido
            Return MyBase.Channel.consultaHierarquicaComponenteReduzido(request)
        End Function
        
        ''' <summary>
        ''' Unlike listaHierarquicaDescReduzida, this returns a single componenteHierarquicoVO, not
        ''' an array.
        ''' </summary>
        Public Function consultaHierarquicaComponenteReduzido(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO
            Dim inValue As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaComponenteReduzido = New SELTETOR.CdvComponenteSoapWS.consultaHierarquicaComponenteReduzido()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.consultaHierarquicaComponenteReduzidoResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).consultaHierarquicaComponenteReduzido(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_listaHierarquicaComponentes(ByVal request As SELTETOR.CdvComponenteSoapWS.listaHierarquicaComponentes) As SELTETOR.CdvComponenteSoapWS.listaHierarquicaComponentesResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.listaHierarquicaComponentes
            Return MyBase.Channel.listaHierarquicaComponentes(request)
        End Function
        
        ''' <summary>
        ''' Despite the lista prefix, the reply's return member here is one componenteHierarquicoVO
        ''' rather than an array.
        ''' </summary>
        Public Function listaHierarquicaComponentes(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO
            Dim inValue As SELTETOR.CdvComponenteSoapWS.listaHierarquicaComponentes = New SELTETOR.CdvComponenteSoapWS.listaHierarquicaComponentes()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.listaHierarquicaComponentesResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).listaHierarquicaComponentes(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function incluiComponente(ByVal request As SELTETOR.CdvComponenteSoapWS.incluiComponente) As SELTETOR.CdvComponenteSoapWS.incluiComponenteResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.incluiComponente
            Return MyBase.Channel.incluiComponente(request)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as incluiComponenteAdicional, but the reply carries an array of
        ''' componenteED instead of a Boolean.
        ''' </summary>
        Public Function incluiComponente(ByVal pecaED As SELTETOR.CdvComponenteSoapWS.pecaED, ByVal tipoVeiList() As SELTETOR.CdvComponenteSoapWS.tipoVeiculoED) As SELTETOR.CdvComponenteSoapWS.componenteED()
            Dim inValue As SELTETOR.CdvComponenteSoapWS.incluiComponente = New SELTETOR.CdvComponenteSoapWS.incluiComponente()
            inValue.pecaED = pecaED
            inValue.tipoVeiList = tipoVeiList
            Dim retVal As SELTETOR.CdvComponenteSoapWS.incluiComponenteResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).incluiComponente(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaComponenteCredenciado(ByVal request As SELTETOR.CdvComponenteSoapWS.listaComponenteCredenciado) As SELTETOR.CdvComponenteSoapWS.listaComponenteCredenciadoResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.listaComponenteCredenciado
            Return MyBase.Channel.listaComponenteCredenciado(request)
        End Function
        
        ''' <summary>
        ''' The only plain overload here that pairs a componenteED with a Boolean flag; buscaMotor
        ''' is copied into the request unchanged.
        ''' </summary>
        Public Function listaComponenteCredenciado(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED, ByVal buscaMotor As Boolean) As SELTETOR.CdvComponenteSoapWS.componenteVO()
            Dim inValue As SELTETOR.CdvComponenteSoapWS.listaComponenteCredenciado = New SELTETOR.CdvComponenteSoapWS.listaComponenteCredenciado()
            inValue.componenteED = componenteED
            inValue.buscaMotor = buscaMotor
            Dim retVal As SELTETOR.CdvComponenteSoapWS.listaComponenteCredenciadoResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).listaComponenteCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_incluiExcludentes(ByVal request As SELTETOR.CdvComponenteSoapWS.incluiExcludentes) As SELTETOR.CdvComponenteSoapWS.incluiExcludentesResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.incluiExcludentes
            Return MyBase.Channel.incluiExcludentes(request)
        End Function
        
        ''' <summary>
        ''' Sends an array of componenteExcludenteED and returns the Integer from the reply, the
        ''' only Integer result among these operations.
        ''' </summary>
        Public Function incluiExcludentes(ByVal listaComponenteExcludenteED() As SELTETOR.CdvComponenteSoapWS.componenteExcludenteED) As Integer
            Dim inValue As SELTETOR.CdvComponenteSoapWS.incluiExcludentes = New SELTETOR.CdvComponenteSoapWS.incluiExcludentes()
            inValue.listaComponenteExcludenteED = listaComponenteExcludenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.incluiExcludentesResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).incluiExcludentes(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_altera(ByVal request As SELTETOR.CdvComponenteSoapWS.altera) As SELTETOR.CdvComponenteSoapWS.alteraResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' The argument is not updated by the call, so any values the reply carries are visible
        ''' only on the returned componenteED.
        ''' </summary>
        Public Function altera(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteED
            Dim inValue As SELTETOR.CdvComponenteSoapWS.altera = New SELTETOR.CdvComponenteSoapWS.altera()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.alteraResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).altera(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvComponenteSoapWS_ComponenteSoap_listaHierarquicaSucataVeicular(ByVal request As SELTETOR.CdvComponenteSoapWS.listaHierarquicaSucataVeicular) As SELTETOR.CdvComponenteSoapWS.listaHierarquicaSucataVeicularResponse Implements SELTETOR.CdvComponenteSoapWS.ComponenteSoap.listaHierarquicaSucataVeicular
            Return MyBase.Channel.listaHierarquicaSucataVeicular(request)
        End Function
        
        ''' <summary>
        ''' Same single-argument shape as listaHierarquicaComponentes, returning one
        ''' componenteHierarquicoVO from the reply.
        ''' </summary>
        Public Function listaHierarquicaSucataVeicular(ByVal componenteED As SELTETOR.CdvComponenteSoapWS.componenteED) As SELTETOR.CdvComponenteSoapWS.componenteHierarquicoVO
            Dim inValue As SELTETOR.CdvComponenteSoapWS.listaHierarquicaSucataVeicular = New SELTETOR.CdvComponenteSoapWS.listaHierarquicaSucataVeicular()
            inValue.componenteED = componenteED
            Dim retVal As SELTETOR.CdvComponenteSoapWS.listaHierarquicaSucataVeicularResponse = CType(Me,SELTETOR.CdvComponenteSoapWS.ComponenteSoap).listaHierarquicaSucataVeicular(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
