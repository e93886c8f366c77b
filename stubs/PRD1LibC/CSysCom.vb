' Stand-in for PRD1LibC.CSysCom (VB6 library): the session with the server and the operator's
' sign-in. Written from its callers in NorteNix (Servidor/MTM.vb, Servidor/FunServ.vb,
' MDI/Automodulos/ManutAM.vb, MDI/GDD/ManutBD.vb) and PRPCDV (mdiPRP.vb).
' The operator, the client code and the session values come from the section [Sessao] of the
' settings file prCaminhos.ini; without an operator there, EfetuaLogon asks for operator and client.
' It checks no password and holds no licence: it answers only what the settings give it.
Imports System.Runtime.InteropServices

<ProgId("PRD1LibC.CSysCom")>
Public Class CSysCom

    Private Const SECAO As String = "Sessao"
    Private Const CHAVE_TICKET As String = "LG30JV3gT30"

    Private mbLogado As Boolean = False
    Private msOperador As String = ""
    Private msCliente As String = ""
    Private msTicket As String = ""
    Private msTokenSoeAuth As String = ""
    Private miAmbiente As Integer = 0
    Private moSysComVBNet As Object = Nothing
    Private moAutoModulos As CAutoModulos = Nothing
    Private moGDD As GDD = Nothing

    ''' <summary>The session the program opened last, for the library's own screens (CInterface).</summary>
    Friend Shared Atual As CSysCom
    ''' <summary>The messages the session received, with the time each came.</summary>
    Friend ReadOnly MensagensRecebidas As New List(Of KeyValuePair(Of Date, String))

    Public Property WindowPadrao As String = ""
    Public Property AppTitle As String = ""
    Public Property MostraTela As Boolean = False
    ''' <summary>Set by the program before logon: the logon also asks the SOE authentication for a token.</summary>
    Public Property DefaultLogonSoeAuth As Boolean = False
    Public Property DefaultAmbienteParaLogonSoeAuth As Integer = 0

    Public Sub New()
        Atual = Me
    End Sub

    ''' <summary>
    ''' The .NET wrapper (NorteNix MTM) whose Evento_ methods report what happens to the session.
    ''' </summary>
    Public Sub SetaSysComVBNet(ByVal oSysComVBNet As Object)
        moSysComVBNet = oSysComVBNet
    End Sub

    Private Function Valor(ByVal sChave As String) As String
        Return Configuracao.Le(SECAO, sChave)
    End Function

#Region "Sessão"

    Public ReadOnly Property Logado As Boolean
        Get
            Return mbLogado
        End Get
    End Property

    Public ReadOnly Property TeltalixLogado As Boolean
        Get
            Return mbLogado AndAlso msCliente.Trim.ToUpper = "TELTALIX"
        End Get
    End Property

    Public ReadOnly Property CalmetecLogado As Boolean
        Get
            Return mbLogado AndAlso msCliente.Trim.ToUpper = "CALMETEC"
        End Get
    End Property

    Public ReadOnly Property Ambiente As Integer
        Get
            Return miAmbiente
        End Get
    End Property

    Public ReadOnly Property Cliente As String
        Get
            Return IIf(mbLogado, msCliente, "")
        End Get
    End Property

    ''' <summary>The client's sector; the client code itself when the settings name none.</summary>
    Public ReadOnly Property Setor As String
        Get
            If Not mbLogado Then Return ""
            Return Configuracao.Le(SECAO, "Setor", msCliente)
        End Get
    End Property

    Public ReadOnly Property Operador As String
        Get
            Return IIf(mbLogado, msOperador, "")
        End Get
    End Property

    Public ReadOnly Property NomeOperador As String
        Get
            If Not mbLogado Then Return ""
            Return Configuracao.Le(SECAO, "NomeOperador", msOperador)
        End Get
    End Property

    Public ReadOnly Property CodMunic As Integer
        Get
            Return Val(Valor("CodMunic"))
        End Get
    End Property

    Public ReadOnly Property RzSocial As String
        Get
            Return IIf(mbLogado, Valor("RzSocial"), "")
        End Get
    End Property

    ''' <summary>The licensee named in the settings; empty when none is named.</summary>
    Public ReadOnly Property ClienteMTM As String
        Get
            Return Valor("ClienteMTM")
        End Get
    End Property

    Public ReadOnly Property MtmVersao As String
        Get
            Return GetType(CSysCom).Assembly.GetName.Version.ToString
        End Get
    End Property

    ''' <summary>Session date as yyyyMMdd.</summary>
    Public ReadOnly Property SAMD As String
        Get
            Return Format(Today, "yyyyMMdd")
        End Get
    End Property

    Public ReadOnly Property InfoOperadorParaRodapes As String
        Get
            If Not mbLogado Then Return "USUÁRIO NÃO LOGADO NO SISTEMA"
            Return Operador & " - " & NomeOperador.Trim & " (" & Cliente & IIf(Setor = Cliente, "", "/" & Setor) & ")"
        End Get
    End Property

    ''' <summary>Session object under the name NIUouLSN is read from: the session itself.</summary>
    Public ReadOnly Property pMTM As CSysCom
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property NIUouLSN As String
        Get
            Return IIf(mbLogado, Valor("NIUouLSN"), "")
        End Get
    End Property

    ''' <summary>
    ''' The operator's level in a system (1 highest to 4), from the key Nivel&lt;system&gt;; with none
    ''' the operator has no level there, which passes no minimum.
    ''' </summary>
    Public Function GetNivelSistema(ByVal sSistema As String) As Short
        Dim sNivel As String = IIf(mbLogado, Valor("Nivel" & sSistema), "")
        Return IIf(sNivel = "", Short.MaxValue, CShort(Val(sNivel)))
    End Function

    ''' <summary>
    ''' A value kept in the session under sChave; vValor is left as it is when the session has no
    ''' such value.
    ''' </summary>
    Public Sub GetObjSessao(ByVal sChave As String, ByRef vValor As String)
        If Not mbLogado Then Exit Sub
        If sChave = CHAVE_TICKET Then
            vValor = msTicket
        ElseIf Valor(sChave) <> "" Then
            vValor = Valor(sChave)
        End If
    End Sub

    Public Function getTokenSoeAuth() As String
        Return msTokenSoeAuth
    End Function

#End Region

#Region "Logon e logoff"

    Public Function EfetuaLogon() As Boolean
        If mbLogado Then Return True
        Dim sOperador As String = Valor("Operador")
        Dim sCliente As String = Valor("Cliente")
        If sOperador = "" Then
            Using oFrm As New FrmLogon(AppTitle, "", sCliente)
                If oFrm.ShowDialog() <> DialogResult.OK Then Return False
                sOperador = oFrm.Operador
                sCliente = oFrm.Cliente
            End Using
        End If
        If sOperador = "" Or sCliente = "" Then Return False

        msOperador = sOperador.ToUpper
        msCliente = sCliente.ToUpper
        miAmbiente = Val(Valor("Ambiente"))
        ' A new session gets its own ticket (and token, when the SOE authentication is asked for);
        ' the settings may name them when the server expects given ones.
        msTicket = Valor("Ticket")
        If msTicket = "" Then msTicket = Guid.NewGuid.ToString("N")
        msTokenSoeAuth = ""
        If DefaultLogonSoeAuth Then
            msTokenSoeAuth = Valor("TokenSoeAuth")
            If msTokenSoeAuth = "" Then msTokenSoeAuth = Guid.NewGuid.ToString("N")
        End If
        mbLogado = True
        ' A new session starts its messages with the notice of its logon.
        MensagensRecebidas.Clear()
        MensagensRecebidas.Add(New KeyValuePair(Of Date, String)(Now, "Sessão aberta: operador " & msOperador & " (" & NomeOperador & "), cliente " &
                                                                   msCliente & ", ambiente " & miAmbiente & "."))
        Return True
    End Function

    Public Sub EfetuaLogoff()
        If Not mbLogado Then Exit Sub
        If moAutoModulos IsNot Nothing Then moAutoModulos.Logoff()
        mbLogado = False
        msTicket = ""
        msTokenSoeAuth = ""
    End Sub

    ''' <summary>The program's credentials are valid for as long as the session is open.</summary>
    Public Function ValidaCredenciado(ByVal sAppCodeName As String, ByVal sAppVersion As String) As Boolean
        Return mbLogado
    End Function

    ''' <summary>The stand-in has no version server: there is never a new version to download.</summary>
    Public Function BaixarVersao() As Boolean
        Return False
    End Function

    Public Sub SetaAmbienteOffLine(ByVal iAmbiente As Integer)
        If Not mbLogado Then miAmbiente = iAmbiente
    End Sub

    ''' <summary>
    ''' Locks the session until its operator signs in again; giving up ends the session, and the
    ''' program is told so through its Evento_Logoff.
    ''' </summary>
    Public Sub BloquearSistema()
        If Not mbLogado Then Exit Sub
        Using oFrm As New FrmLogon(AppTitle & " - Sessão bloqueada", msOperador, msCliente)
            If oFrm.ShowDialog() = DialogResult.OK Then Exit Sub
        End Using
        EfetuaLogoff()
        If moSysComVBNet IsNot Nothing Then moSysComVBNet.Evento_Logoff()
    End Sub

    Public Sub TrocaSenha()
        MsgBox("A sessão local não tem senha própria: a senha é trocada no servidor de autenticação.", MsgBoxStyle.Information, AppTitle)
    End Sub

    ''' <summary>The stand-in sends no mainframe transaction, so there is none to cancel.</summary>
    Public Sub CancelaTransacao()
    End Sub

    ''' <summary>The stand-in session has no idle lock whose timer would be reset.</summary>
    Public Sub ZeraTimeoutBloqueio()
    End Sub

    Public Sub Finaliza()
        EfetuaLogoff()
        moSysComVBNet = Nothing
    End Sub

#End Region

    Public Function CreateCAutoModulos() As CAutoModulos
        moAutoModulos = New CAutoModulos(Me)
        Return moAutoModulos
    End Function

    ''' <summary>The session's local tables: one GDD for the whole session.</summary>
    Public Function CreateGDD() As GDD
        If moGDD Is Nothing Then moGDD = New GDD(Me)
        Return moGDD
    End Function

End Class
