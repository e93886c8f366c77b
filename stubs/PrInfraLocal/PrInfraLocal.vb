' Stand-in for PrInfraLocal (outside library): builds a web-service client that talks to the
' services on this machine instead of the environment's server. Written from its callers in
' SELTETOR CCdvGen.vb (CreateWS with bServicoLocal set by the "-local" argument, CreateLocalWS).
' The service path is formed as NorteNix FunServ forms it; the base is the one the settings give
' FunServ (SERVWS, NorteNix Util/Paths.EnderecoServicosWeb), else the local server's default
' (stubs/Servidor listens on http://127.0.0.1:8095/ when given no port).
Imports System.ServiceModel

Public NotInheritable Class PrInfraLocal

    Private Const ENDERECO_LOCAL As String = "http://127.0.0.1:8095/"

    ''' <summary>
    ''' A new client of type wsType (a WCF ClientBase with a (Binding, EndpointAddress)
    ''' constructor) for the local address of its service: "XRNImpl/XRNImplService" for an
    ''' RNImpl client, "sigla/NameSoap?wsdl" for a Soap client, else "servicesX/X?wsdl".
    ''' </summary>
    Public Shared Function CreateObjWebService(ByVal wsType As Type, ByVal sSiglaSistema As String) As Object
        Dim nomeWs As String = wsType.Name
        Dim caminho As String
        If nomeWs.Contains("RNImpl") Then
            nomeWs = nomeWs.Substring(0, nomeWs.IndexOf("RNImpl"))
            caminho = nomeWs & "RNImpl/" & nomeWs & "RNImplService"
        ElseIf nomeWs.Contains("Soap") Then
            caminho = sSiglaSistema & "/" & nomeWs.Replace("Client", "") & "?wsdl"
        Else
            nomeWs = nomeWs.Replace("PortClient", "")
            caminho = "services" & nomeWs & "/" & nomeWs & "?wsdl"
        End If

        ' Plain http on the loopback: no transport security.
        Dim bind As New BasicHttpBinding(BasicHttpSecurityMode.None)
        bind.MaxReceivedMessageSize = 650000000
        bind.ReaderQuotas.MaxStringContentLength = 2140000000
        Dim endereco As String = NorteNix.Util.Paths.EnderecoServicosWeb
        If endereco = "" Then endereco = ENDERECO_LOCAL
        Return Activator.CreateInstance(wsType, bind, New EndpointAddress(endereco & caminho))
    End Function

End Class
