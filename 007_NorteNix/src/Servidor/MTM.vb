' Wraps a late-bound COM session object that performs logon and keeps session values, exposing its
' state as typed .NET members and re-raising its notifications as .NET events. One constructor
' creates and configures a new COM object and registers this wrapper with it. The other only wraps
' an object that already exists. Nearly every member forwards straight to moSysCom, so it must
' exist before use. Finaliza clears it, and after that only the members that check it for Nothing
' still run.
Namespace Servidor
Public Class MTM
    ''' <summary>
    ''' Late-bound COM object behind every member; typed properties convert its results at runtime,
    ''' and a value that cannot convert raises an exception.
    ''' </summary>
    Private moSysCom As Object = Nothing

    'PRD1LibC.CSysCom 
    ' - Esta classe realiza o logon (mtm) e também cria objetos setando-os em sessão

    'METODOS CONSTRUTOR
    '    1 - Construtor privado (foi utilizado somente para compartilhar/MTM com todos objetos. ex. pMTM.Logado)
    '    2 - Indicando o nome MTM já existente ao abrir o WebWindows


    Friend Sub New(ByVal oSysComVB6 As Object)
        ' Only stores the given object: it neither configures it nor passes this instance to it
        ' through SetaSysComVBNet.
        moSysCom = oSysComVB6
    End Sub
    Public Sub New(ByVal windowPadrao As String, ByVal appTitle As String)
        ' Creates the COM object by its ProgID and sets window, title and screen display before
        ' anything else can use it.
        moSysCom = CreateObject("PRD1LibC.CSysCom")
        moSysCom.WindowPadrao = windowPadrao
        moSysCom.AppTitle = appTitle
        moSysCom.MostraTela = False

        ' Hands this wrapper to the COM object; the public Evento_ methods below are what turn
        ' calls on this instance into its .NET events.
        moSysCom.SetaSysComVBNet(Me)

    End Sub

    'METODOS PUBLICOS
    Friend ReadOnly Property getSysComVB6() As Object
        Get
            ' Exposes the raw COM object only inside the assembly, in the form the Friend
            ' constructor accepts.
            Return moSysCom
        End Get
    End Property
    Public ReadOnly Property Logado As Boolean
        Get
            Logado = moSysCom.Logado
        End Get
    End Property
    ''' <summary>
    ''' Declared without a type, so this and CalmetecLogado return an Object holding whatever the
    ''' COM object gives.
    ''' </summary>
    Public ReadOnly Property TeltalixLogado()
        Get
            TeltalixLogado = moSysCom.TeltalixLogado
        End Get
    End Property

    Public ReadOnly Property CalmetecLogado()
        Get
            CalmetecLogado = moSysCom.CalmetecLogado
        End Get
    End Property
    Public ReadOnly Property Ambiente() As Servidor.AmbienteLogado
        Get
            Ambiente = moSysCom.Ambiente
        End Get
    End Property

    Public ReadOnly Property Cliente() As String
        Get
            Cliente = moSysCom.Cliente
        End Get
    End Property

    Public ReadOnly Property Setor() As String
        Get
            Setor = moSysCom.Setor
        End Get
    End Property

    Public ReadOnly Property Operador() As String
        Get
            Operador = moSysCom.Operador
        End Get
    End Property

    Public ReadOnly Property NomeOperador() As String
        Get
            NomeOperador = moSysCom.NomeOperador
        End Get
    End Property

    Public ReadOnly Property CodMunic() As Integer
        Get
            CodMunic = moSysCom.CodMunic
        End Get
    End Property


    Public ReadOnly Property NomeMunic() As String
        Get
            NomeMunic = moSysCom.NomeMunic
        End Get
    End Property

    Public ReadOnly Property MtmVersao() As String
        Get
            MtmVersao = moSysCom.MtmVersao
        End Get
    End Property

    Public ReadOnly Property ClienteMTM() As String
        Get
            ClienteMTM = moSysCom.ClienteMTM
        End Get
    End Property

    Public ReadOnly Property InfoOperadorParaRodapes() As String
        Get
            InfoOperadorParaRodapes = moSysCom.InfoOperadorParaRodapes
        End Get
    End Property

    Public ReadOnly Property SAMD() As String
        Get
            SAMD = moSysCom.SAMD
        End Get
    End Property


    Public Property SOE() As Boolean
        Get
            SOE = moSysCom.SOE
        End Get
        Set(ByVal value As Boolean)
            moSysCom.SOE = value
        End Set
    End Property

    Public ReadOnly Property NivelCliente() As NiveisDeUsuario
        Get
            NivelCliente = moSysCom.NivelCliente
        End Get
    End Property
    Public ReadOnly Property NIUouLSN() As String  'serve para pegar o NIU em REDES ou o LSN em ESPACOS
        Get
            ' Unlike its neighbours, reads through the nested pMTM member of the COM object rather
            ' than the object itself.
            NIUouLSN = moSysCom.pMTM.NIUouLSN
        End Get
    End Property

    Public ReadOnly Property RzSocial() As String
        Get
            RzSocial = moSysCom.RzSocial
        End Get
    End Property


    'EnumNiveis NIVEL_VISUALIZAR_CONSULTAR_OU_REGR_LOJA_ESCR_PROF_ALTERAR=7 
    'Exemplo:
    'Select Case
    '       Case pMTM.getNivelSistema("CNH2") <= EnumNiveis.NIVEL_VISUALIZAR_CONSULTAR_OU_REGR_LOJA_ESCR_PROF_ALTERAR
    '       Exit Sub
    'End Select
    Public Function getNivelSistema(ByVal sSistema As String) As Short
        ' Converts the late-bound level to Short; as in the example above, callers compare it with
        ' a threshold such as 7 and stop when at or below it.
        Return moSysCom.GetNivelSistema(sSistema)
    End Function

    ''' <summary>
    ''' The session lookup must fill sTipoCred through its second argument; when moSysCom is Nothing
    ''' or nothing is written, the starting value is returned.
    ''' </summary>
    Public ReadOnly Property TipoCredenciado()  'Ler somente na central ou trigger do credenciado logado 
        Get
            Dim sTipoCred As String = ""
            If Not moSysCom Is Nothing Then
                moSysCom.GetObjSessao("TPCREDEN", sTipoCred)
            End If

            Return sTipoCred
        End Get
    End Property

    Public ReadOnly Property AtividadesCredenciado()  'Ler somente na central ou trigger do credenciado logado
        Get

            Dim sListaVals As New List(Of String)
            Dim sValorRetorno As String

            If Not moSysCom Is Nothing Then
                ' Reads the ten fixed keys ATIVCREDEN1 to ATIVCREDEN10 and keeps only non-empty,
                ' non-zero values: 5, empty and 0 yield a list holding only 5. CInt throws on any
                ' non-numeric value.
                For iWalker = 1 To 10
                    sValorRetorno = ""
                    moSysCom.GetObjSessao("ATIVCREDEN" & iWalker, sValorRetorno)
                    If Not String.IsNullOrEmpty(sValorRetorno) Then
                        If CInt(sValorRetorno) <> 0 Then
                            sListaVals.Add(sValorRetorno)
                        End If
                    End If
                Next
            End If

            Return sListaVals
        End Get
    End Property

    Public ReadOnly Property AtividadesProfissional()  'Ler somente na central ou trigger do credenciado logado
        Get

            Dim sListaVals As New List(Of String)
            Dim sValorRetorno As String

            If Not moSysCom Is Nothing Then
                ' Same scan as AtividadesCredenciado, over ATIVPROF1 to ATIVPROF10.
                For iWalker = 1 To 10
                    sValorRetorno = ""
                    moSysCom.GetObjSessao("ATIVPROF" & iWalker, sValorRetorno)
                    If Not String.IsNullOrEmpty(sValorRetorno) Then
                        If CInt(sValorRetorno) <> 0 Then
                            sListaVals.Add(sValorRetorno)
                        End If
                    End If
                Next
            End If

            Return sListaVals
        End Get
    End Property

    Public Function BaixarVersao() As Boolean
        BaixarVersao = moSysCom.BaixarVersao
    End Function

    Public Function ValidaCredenciado(ByVal AppCodeName As String, ByVal AppVersion As String) As Boolean
        ValidaCredenciado = moSysCom.ValidaCredenciado(AppCodeName, AppVersion)
    End Function

    Public Sub SetaAmbienteOffLine(ByVal ambiente As Servidor.AmbienteLogado)
        moSysCom.SetaAmbienteOffLine(ambiente)
    End Sub

    Public Sub BloquearSistema()
        moSysCom.BloquearSistema()
    End Sub

    Public Sub TrocaSenha()
        moSysCom.TrocaSenha()
    End Sub

    Public Function EfetuaLogon() As Boolean
        EfetuaLogon = moSysCom.EfetuaLogon()
    End Function

    Public Sub EfetuaLogoff()
        moSysCom.EfetuaLogoff()
    End Sub

    Public Sub CancelaTransacao()
        moSysCom.CancelaTransacao()
    End Sub

    Public Sub Finaliza()
        If Not moSysCom Is Nothing Then
            moSysCom.Finaliza()
            ' Clearing the field makes a second Finaliza do nothing, while members that do not
            ' check for Nothing will then fail.
            moSysCom = Nothing
        End If
    End Sub

    'Especicifico de clareamento
    Public Sub ZeraTimeoutBloqueio()
        moSysCom.ZeraTimeoutBloqueio()
    End Sub
    Public Function getTicketSessao() As String
        'Especicifico de clareamento

        Dim sValorRetorno As String = ""
        If Not moSysCom Is Nothing Then
            ' Because of this order, each ticket request resets the lock timeout even when the
            ' lookup that follows returns nothing.
            moSysCom.ZeraTimeoutBloqueio() 'Vai zerar o tempo de bloqueio do MTM atual
            moSysCom.GetObjSessao("LG30JV3gT30", sValorRetorno)
        End If
        Return sValorRetorno
    End Function


    'METODOS PARA SUPORTAR EVENTOS DO MTM
    Public Event Recebendo()
    Public Event Recebido()
    Public Event Logoff()
    Public Event LogonFim()
    Public Event LogonInicio()
    Public Event Terminar()

    ''' <summary>
    ''' Each Evento_ method raises its event synchronously, so attached handlers finish before the
    ''' method returns to its caller.
    ''' </summary>
    Public Sub Evento_Recebendo()
        RaiseEvent Recebendo()
    End Sub
    Public Sub Evento_Recebido()
        RaiseEvent Recebido()
    End Sub
    Public Sub Evento_Logoff()
        RaiseEvent Logoff()
    End Sub
    Public Sub Evento_LogonFim()
        RaiseEvent LogonFim()
    End Sub
    Public Sub Evento_LogonInicio()
        RaiseEvent LogonInicio()
    End Sub
    Public Sub Evento_Terminar()
        RaiseEvent Terminar()
    End Sub
    ''' <summary>
    ''' Level codes that NivelCliente's COM value converts into; a number outside 2 to 4 still
    ''' converts but matches no named member.
    ''' </summary>
    Public Enum NiveisDeUsuario
        Dono = 2
        Usuario = 3
        Operador = 4
    End Enum


End Class

End Namespace
