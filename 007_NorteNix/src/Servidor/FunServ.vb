Namespace Servidor
Public Class FunServ
    ''' <summary>
    ''' Retorna o objeto MTM3, caso tenha.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property getMTM() As MTM
        Get
            ' getMTM is Nothing whenever there is no MDI, so callers must test it first.
            If Not NorteNix.Util.FunGen.getMDI Is Nothing Then
                Return NorteNix.Util.FunGen.getMDI.objSysCOM
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private Shared WithEvents moEventos As EventosServidor = Nothing

    Private Shared moBind As ServiceModel.BasicHttpBinding = Nothing
    Private Shared moWebServices As New Hashtable

    ''' <summary>
    ''' Only shared members are used, so no instance is created.
    ''' </summary>
    Private Sub New()
    End Sub

#Region " Métodos de Comunicação VB6 "
    ''' <summary>
    ''' Retorna a informação a apresentar na barra de rodapé da janela
    ''' </summary>
    ''' <returns>Texto a apresentar</returns>
    ''' <remarks></remarks>
    Public Shared Function InfoOperadorParaRodapes() As String
        ' Returns a fixed text instead of failing when no operator session is loaded.
        If getMTM Is Nothing Then
            Return "USUÁRIO NÃO LOGADO NO SISTEMA"
        End If
        Return getMTM.InfoOperadorParaRodapes
    End Function

    Public Shared Function EnviaTransacaoH90(ByVal oControle As Object, _
                                             ByVal oClasse As Object, _
                                             Optional ByVal bMsg As Boolean = True) As Boolean
        Dim lRetorno As Boolean = False
        Dim bResolveEst As Boolean = False
        Dim bEnabled As Boolean = False

        If TypeOf oControle Is Windows.Forms.Control Then
            bEnabled = CType(oControle, Windows.Forms.Control).Enabled
        End If
        Try
            NorteNix.Util.FunGen.LigaAmpulieta("Enviando informações...", True)

            Dim TrsCobol As NorteNix.VBant.TransacaoCobolVB6
            If TypeOf (oClasse) Is NorteNix.VBant.TransacaoCobolVB6 Then
                TrsCobol = oClasse
            Else
                TrsCobol = New NorteNix.VBant.TransacaoCobolVB6(oClasse)
            End If
            ' getMTM is not checked here, so with no MTM loaded this call fails, and the failure
            ' is rethrown below.
            lRetorno = getMTM.getSysComVB6.EnviaTransacaoH90(TrsCobol, bMsg, bResolveEst)
        Catch ex As Exception
            ' Any failure becomes a plain Exception with the same message, with the original kept
            ' as InnerException.
            Throw New Exception(ex.Message, ex)
        Finally
            ' The hourglass is switched off whether the send succeeds or fails.
            NorteNix.Util.FunGen.DesligaAmpulieta(False)
        End Try
        Return lRetorno
    End Function

    Public Shared Function EnviaRajadaH90(ByVal oControle As Object, _
                                          ByVal oClasse As Object, _
                                          ByRef sResposta As String(), _
                                          Optional ByVal bMsg As Boolean = True) As Boolean
        Dim lRetorno As Boolean = False
        Dim bEnabled As Boolean = False

        If TypeOf oControle Is Windows.Forms.Control Then
            bEnabled = CType(oControle, Windows.Forms.Control).Enabled
        End If
        Try
            NorteNix.Util.FunGen.LigaAmpulieta("Enviando informações...", True)

            Dim TrsCobol As NorteNix.VBant.TransacaoCobolVB6
            If TypeOf (oClasse) Is NorteNix.VBant.TransacaoCobolVB6 Then
                TrsCobol = oClasse
            Else
                TrsCobol = New NorteNix.VBant.TransacaoCobolVB6(oClasse)
            End If
            ' A Nothing response array is replaced by a one-element array before it is passed on.
            If sResposta Is Nothing Then sResposta = New String(0) {}
            lRetorno = getMTM.getSysComVB6.EnviaRajadaH90(TrsCobol, sResposta, bMsg)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            NorteNix.Util.FunGen.DesligaAmpulieta(False)
        End Try

        Return lRetorno
    End Function

    Public Shared Function TestaRajadaParcial(ByVal objTransacao As Object) As Boolean
        ' Late-bound call, so objTransacao must expose Cin. Returns True only when the trimmed
        ' field equals 5.
        Return objTransacao.Cin("HDR-FIM-RAJADA").ValTrim = 5
    End Function

    Public Shared Sub PesquisaDataUltimaClonagem(ByRef sMensagem As String, ByRef sMsgChkBoxUnisys As String, ByRef bMostrarChkBoxUnisys As Boolean)
    End Sub
    ''' <summary>
    ''' Verifica se o operador logado possui a permissão especificada no MTM.
    ''' </summary>
    ''' <param name="sWindow">Módulo. Exemplo: GID.</param>
    ''' <param name="sTransacao">Identificador da Tela.</param>
    ''' <param name="sFuncao">Identificador da permissão</param>
    ''' <param name="botao">Objeto que será habilitado/desabilitado caso tenha permissão.</param>
    ''' <returns>True caso possua permissão e False caso não possua. </returns>
    ''' <remarks>O parâmetro botao possui valor padrão para cadastro em lote de funções.</remarks>
    Public Shared Function PossuiPerm(ByVal sWindow As String, _
                                      ByVal sTransacao As String, _
                                      ByVal sFuncao As String, _
                                      Optional ByVal botao As Object = Nothing) As Boolean
        Try
            Dim bPodeEfetuarOperacao As Boolean
            ' With no MTM the answer is False, and botao is hidden too.
            If getMTM Is Nothing Then
                bPodeEfetuarOperacao = False
            Else
                bPodeEfetuarOperacao = getMTM.getSysComVB6.PossuiPerm2(sWindow, sTransacao, sFuncao)
            End If
            If Not botao Is Nothing Then
                ' Late-bound call: botao is shown or hidden, not enabled or disabled.
                botao.Visible = bPodeEfetuarOperacao
            End If
            Return bPodeEfetuarOperacao
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region " Métodos de Comunicação VB.Net "

    ''' <summary>
    ''' One binding is shared by every client and built only once, so changes here affect every
    ''' service.
    ''' </summary>
    Private Shared Function MyBind() As ServiceModel.BasicHttpBinding
        If moBind Is Nothing Then
            moBind = New ServiceModel.BasicHttpBinding
            ' The limit is 650,000,000 bytes, about 620 MB per response.
            moBind.MaxReceivedMessageSize = 650000000
            ' Transport security matches the https base addresses used in getWebService; an http base
            ' address from the settings file (SERVWS) goes without it.
            moBind.Security.Mode = If(Util.Paths.EnderecoServicosWeb.StartsWith("http:"), ServiceModel.BasicHttpSecurityMode.None, ServiceModel.BasicHttpSecurityMode.Transport)
            ' This is just under Int32.MaxValue (2,147,483,647).
            moBind.ReaderQuotas.MaxStringContentLength = 2140000000
            ' Reading getObjetoEventos creates moEventos, which hooks moEventos_Logoff through
            ' WithEvents before any client is cached, so logoff can always close and drop the
            ' clients.
            Dim o As EventosServidor = getObjetoEventos
        End If
        Return moBind
    End Function

    Private Shared Function getWebService(ByVal nomeWs As String, _
                                          ByVal wsObjetType As System.Type) As Object

        ' This runs on every lookup, including cache hits.
        getMTM.ZeraTimeoutBloqueio()
        If moWebServices.ContainsKey(nomeWs.ToUpper) Then
            Return moWebServices(nomeWs.ToUpper)
        End If
        Dim url As String = ""
        Select Case getMTM.Ambiente
            Case AmbienteLogado.Desenvolvimento
                url = "https://ws-des.example:443/"
            Case AmbienteLogado.Testes
                url = "https://ws-tst.example:443/"
            Case AmbienteLogado.Homologacao
                url = "https://ws-hom.example:443/"
            Case AmbienteLogado.Treinamento
                url = "https://ws-tre.example:443/"
            ' Any other Ambiente value gets this base address.
            Case Else
                url = "https://ws-pro.example:443/"
        End Select
        If Util.Paths.EnderecoServicosWeb <> "" Then url = Util.Paths.EnderecoServicosWeb
        url &= nomeWs
        Dim epa As ServiceModel.EndpointAddress
        epa = New ServiceModel.EndpointAddress(url)

        Dim objeto As Object = Activator.CreateInstance(wsObjetType, MyBind, epa)

        Dim ticket As String = getMTM.getTicketSessao
        ' This check runs after the client is built but before it is cached, so a missing ticket
        ' caches nothing and the next call tries again.
        If ticket.Trim.Equals("") Then
            Throw New Exception("Sessão com Servidor desativada ou não estabelecida!")
        End If

        ' The user name is fixed and the session ticket travels in the password as "TCK=" plus the
        ' ticket.
        objeto.ClientCredentials.UserName.UserName = "#"
        objeto.ClientCredentials.UserName.Password = "TCK=" & ticket


        objeto.Endpoint.Behaviors.Add(New Procergs.Infra.Servico.Cliente.SecurityBehavior)
        objeto.Endpoint.Behaviors.Add(New ChamadaSemContexto)

        ' The key is the relative path upper-cased, so types that resolve to the same path share
        ' one client, and lookups ignore case. Entries leave only on Logoff, so a cached client
        ' keeps the ticket it was built with.
        moWebServices.Add(nomeWs.ToUpper, objeto)
        Return objeto
    End Function
    ''' <summary>
    ''' Cria/Recupera um APONTADOR para um Serviço WEB .Net
    ''' </summary>
    ''' <param name="wsObjetType">Tipo do objeto SOAP a ser criado/recuperado.</param>
    ''' <param name="aplicacaoParaPeso">APLICACAO JAVA PARA CONSULTAR O PESO. OBS: Informar o nome da APLICAÇÃO JAVA (EX: "DFGW"). </param>
    ''' <returns>Apontador para o Serviço Web a ser utilizado...</returns>
    ''' <remarks>Caso o serviço solicitado não exista, o mesmo será criado.</remarks>
    Private Shared Function CreateObjWebServiceOuPeso(ByVal wsObjetType As System.Type, ByVal aplicacaoParaPeso As String) As Object
        If getMTM Is Nothing Then
            Throw New Exception("Módulo de Comunicação desativado ou não carregado!")
        End If

        Dim url As String = ""
        Dim nomeWs As String = ""

        If aplicacaoParaPeso <> "" Then
            url = "services" & aplicacaoParaPeso & "/PesoWS?wsdl"
        Else
            nomeWs = wsObjetType.Name
            If nomeWs.Contains("RNImpl") Then
                nomeWs = nomeWs.Replace("RNImpl", "§")
                nomeWs = nomeWs.Split("§"c)(0)
                url = "[nome_ws]RNImpl/[nome_ws]RNImplService"
            Else
                If nomeWs.Contains("PortClient") Then
                    nomeWs = nomeWs.Replace("PortClient", "")
                End If
                url = "services[nome_ws]/[nome_ws]?wsdl"
            End If
        End If

        url = Replace(url, "[nome_ws]", nomeWs)

        Return getWebService(url, wsObjetType)

    End Function

    ''' <summary>
    ''' Cria/Recupera um APONTADOR para um Serviço WEB .Net
    ''' </summary>
    ''' <param name="wsObjetType">Tipo do objeto SOAP a ser criado/recuperado.</param>
    ''' <param name="aplicacaoParaPeso">APLICAÇÃO PARA CONSULTAR JAVA O PESO. OBS: Informado o nome 
    '''                                 da APLICAÇÃO, senão informado irá procurar um Serviço WEB .Net, caso
    '''                                 não tenha o Serviço COMPLETO, sem "/" na frente. (EX: "DFGW").</param>
    ''' <returns>Apontador para o Serviço Web a ser utilizado...</returns>
    ''' <remarks>Caso o serviço solicitado não exista, o mesmo será criado.</remarks>
    Private Shared Function CreateObjWebServiceOuPeso(ByVal wsObjetType As System.Type, ByVal aplicacaoParaPeso As String, ByVal sSiglaSistema As String) As Object
        If getMTM Is Nothing Then
            Throw New Exception("Módulo de Comunicação desativado ou não carregado!")
        End If

        Dim url As String = ""
        Dim nomeWs As String = ""

        If aplicacaoParaPeso <> "" Then
            ' "DFGW" gives "servicesDFGW/PesoWS?wsdl", so each Java application gets its own
            ' cached client.
            url = "services" & aplicacaoParaPeso & "/PesoWS?wsdl"
        Else
            nomeWs = wsObjetType.Name
            If nomeWs.Contains("RNImpl") Then
                ' § is used as a cut marker. "PessoaRNImplClient" becomes "Pessoa", giving
                ' "PessoaRNImpl/PessoaRNImplService".
                nomeWs = nomeWs.Replace("RNImpl", "§")
                nomeWs = nomeWs.Split("§"c)(0)
                url = "[nome_ws]RNImpl/[nome_ws]RNImplService"
            ElseIf nomeWs.Contains("Soap") Then
                ' The template is set before "Client" is stripped, but the name is substituted
                ' only below, so the stripped name is used. "ConsultaSoapClient" with sigla "abc"
                ' gives "abc/ConsultaSoap?wsdl".
                url = sSiglaSistema & "/[nome_ws]?wsdl"
                If nomeWs.Contains("Client") Then
                    nomeWs = nomeWs.Replace("Client", "")
                End If
            Else
                If nomeWs.Contains("PortClient") Then
                    nomeWs = nomeWs.Replace("PortClient", "")
                End If
                ' "ConsGenPortClient" becomes "servicesConsGen/ConsGen?wsdl".
                url = "services[nome_ws]/[nome_ws]?wsdl"
            End If
        End If

        url = Replace(url, "[nome_ws]", nomeWs)

        Return getWebService(url, wsObjetType)

    End Function

    Friend Shared Function CreateObjPesoWs(ByVal aplicacaoJava As String) As Object
        ' A blank name is rejected here, because an empty name would select the non-Peso path in
        ' CreateObjWebServiceOuPeso.
        If aplicacaoJava.Trim.Equals("") Then
            Throw New Exception("Aplicação Java não informada!")
        End If
        Return CreateObjWebServiceOuPeso(GetType(NorteNix.Servidor.Peso.PesoWSPortClient), aplicacaoJava)
    End Function
    ''' <summary>
    ''' Cria/Recupera um APONTADOR para um Serviço WEB .Net
    ''' </summary>
    ''' <param name="wsObjetType">Tipo do objeto SOAP a ser criado/recuperado.</param>
    ''' <returns>Apontador para o Serviço Web a ser utilizado...</returns>
    ''' <remarks>Caso o serviço solicitado não exista, o mesmo será criado.</remarks>
    Public Shared Function CreateObjWebService(ByVal wsObjetType As System.Type) As Object

        Return CreateObjWebServiceOuPeso(wsObjetType, "")

    End Function

    Public Shared Function CreateObjWebService(ByVal wsObjetType As System.Type, ByVal sSiglaSistema As String) As Object

        ' The sigla is lower-cased before it becomes the first path segment.
        Return CreateObjWebServiceOuPeso(wsObjetType, "", sSiglaSistema.ToLower)

    End Function
#End Region

    '** Funcao criada para o SCPR
    Public Shared Function DataUltimaClonagem() As String
        Dim sSigla As String
        If NorteNix.Util.FunGen.getPRP Is Nothing Then
            ' With no PRP, the GID module is queried.
            sSigla = "GID"
        Else
            sSigla = NorteNix.Util.FunGen.getPRP.WindowPadraoMTM
        End If

        Dim sData As String = ""
        Try
            Dim ws As Servidor.Webservices.ConsGenWS.ConsGenPortClient = CreateObjWebService(GetType(Servidor.Webservices.ConsGenWS.ConsGenPortClient))
            sData = "Dados considerados até " & ws.consultaDataUltimaReplica(sSigla)
        Catch ex As Exception
            ' Any failure yields an empty string instead of an exception, so callers can show an
            ' empty refresh line.
            sData = ""
        End Try
        Return sData
    End Function
    ''' <summary>
    ''' Retorna o TICKET DE SESSAO do MTM.
    ''' </summary>
    ''' <returns>Ticket de sessão do MTM</returns>
    ''' <remarks></remarks>
    Public Shared Function getTicketSessao() As String
        If getMTM Is Nothing Then
            ' An empty ticket is what getWebService rejects when it creates a new client.
            Return ""
        Else
            Return getMTM.getTicketSessao
        End If
    End Function

#Region "   B T Y   -   E V E N T O S   E M   R E S P O S T A   A   E V E N T O S   D O   M T M . D L L"

    Public Class EventosServidor
        Public Event Logoff()
        Friend Sub InvokeLogoff()
            RaiseEvent Logoff()
        End Sub
    End Class

    Private Shared Sub moEventos_Logoff() Handles moEventos.Logoff
        Dim lws As Object
        For Each lws In moWebServices.Values
            ' Behaviors are cleared before Close, and the table is emptied after the loop, so the
            ' next request builds new clients with the current ticket.
            lws.Endpoint.Behaviors.Clear()
            Try
                lws.Close()
            Catch
                lws.Abort()
            End Try
        Next
        moWebServices.Clear()
    End Sub

    Public Shared ReadOnly Property getObjetoEventos() As EventosServidor
        Get
            If moEventos Is Nothing Then
                moEventos = New EventosServidor
            End If
            Return moEventos
        End Get
    End Property

#End Region


End Class

''' <summary>
''' Sends each request of a WCF client with no SynchronizationContext on the calling thread and puts
''' the caller's back with the reply. Mono's HttpWebRequest awaits without ConfigureAwait(False): a
''' call made on the UI thread could post its own continuation to the UI thread it holds waiting,
''' and hang there until its timeout. A fault skips AfterReceiveReply under Mono: the thread's
''' message loop then puts the context back when it next goes idle.
''' </summary>
Public Class ChamadaSemContexto
    Implements ServiceModel.Description.IEndpointBehavior, ServiceModel.Dispatcher.IClientMessageInspector

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceModel.Description.ServiceEndpoint, ByVal clientRuntime As ServiceModel.Dispatcher.ClientRuntime) Implements ServiceModel.Description.IEndpointBehavior.ApplyClientBehavior
        clientRuntime.MessageInspectors.Add(Me)
    End Sub

    Public Function BeforeSendRequest(ByRef request As ServiceModel.Channels.Message, ByVal channel As ServiceModel.IClientChannel) As Object Implements ServiceModel.Dispatcher.IClientMessageInspector.BeforeSendRequest
        Dim contexto = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        If contexto IsNot Nothing Then
            Dim linha = Threading.Thread.CurrentThread
            Dim volta As EventHandler = Nothing
            volta = Sub(s, e)
                        RemoveHandler System.Windows.Forms.Application.Idle, volta
                        If Threading.Thread.CurrentThread Is linha AndAlso Threading.SynchronizationContext.Current Is Nothing Then Threading.SynchronizationContext.SetSynchronizationContext(contexto)
                    End Sub
            AddHandler System.Windows.Forms.Application.Idle, volta
        End If
        Return contexto
    End Function

    Public Sub AfterReceiveReply(ByRef reply As ServiceModel.Channels.Message, ByVal correlationState As Object) Implements ServiceModel.Dispatcher.IClientMessageInspector.AfterReceiveReply
        Threading.SynchronizationContext.SetSynchronizationContext(CType(correlationState, Threading.SynchronizationContext))
    End Sub

    Public Sub AddBindingParameters(ByVal endpoint As ServiceModel.Description.ServiceEndpoint, ByVal bindingParameters As ServiceModel.Channels.BindingParameterCollection) Implements ServiceModel.Description.IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceModel.Description.ServiceEndpoint, ByVal endpointDispatcher As ServiceModel.Dispatcher.EndpointDispatcher) Implements ServiceModel.Description.IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceModel.Description.ServiceEndpoint) Implements ServiceModel.Description.IEndpointBehavior.Validate
    End Sub
End Class
End Namespace
