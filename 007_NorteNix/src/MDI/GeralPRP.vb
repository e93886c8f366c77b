' Base class an application derives from to supply its module identity and settings through the
' MustOverride properties, while it lazily builds and caches the application info and the ManutBD
' database handler. The application info comes from the entry assembly and CodeName; the ManutBD
' is built from GDDModuloID and GDDVersaoModulo on first request and kept until FinalLogoff or
' FinalizaAplicacao finalizes and drops it, after which the next request builds a fresh one.
' TrataBD and MenuClicado wrap failures in exceptions with a message about the step that failed.
Imports NorteNix.Util
Imports NorteNix.MDI.GDD
Namespace MDI
Public MustInherit Class GeralPRP
    Private moApp As AppInfo = Nothing
    Dim moTrataBD As ManutBD = Nothing
    'Property's obrigatórios
    Public Overridable Function Modulo() As AppInfo
        ' Built on first call and reused afterwards; CodeName must already answer correctly when
        ' this runs, since the cached object keeps the name it was built with.
        If moApp Is Nothing Then moApp = New AppInfo(System.Reflection.Assembly.GetEntryAssembly(), CodeName)
        Return moApp
    End Function
    Public MustOverride ReadOnly Property CodeName() As String
    Public Overridable ReadOnly Property TituloMDI() As String
        Get
            Return Modulo.Title()
        End Get
    End Property
    Public ReadOnly Property AppTitle() As String
        Get
            Return Modulo.Title()
        End Get
    End Property
    Public ReadOnly Property AppVersion() As String
        Get
            Dim sComents As String

            Dim iMajor As Integer
            Dim iMinor As Integer
            Dim iRevis As Integer
            Dim sRetorno As String

            iMajor = Modulo.Major()
            iMinor = Modulo.Minor()
            iRevis = Modulo.Revision()

            ' Minor is padded to two digits and a nonzero revision to four: Major 2, Minor 5,
            ' Revision 12 gives "2.05.0012"; with Revision 0 it gives "2.05".
            sRetorno = iMajor & "." & Format(iMinor, "00")

            If iRevis > 0 Then
                sRetorno &= "." & Format(iRevis, "0000")
            End If

            sComents = Modulo.Comments()
            ' The match ignores case, so comments "Beta 3" turn "2.05" into "2.05 Beta 3"; other
            ' comments are left out.
            If sComents.ToUpper().Contains("BETA") Then
                sRetorno &= " " & sComents
            End If
            Return sRetorno

        End Get
    End Property
    Public MustOverride ReadOnly Property AtivarProgressaoNosPrControls() As Boolean
    Public MustOverride ReadOnly Property UsarPRBarraStatus() As Boolean
    Public MustOverride ReadOnly Property GDDModuloID() As String
    Public MustOverride ReadOnly Property GDDVersaoModulo() As Short
    Public MustOverride ReadOnly Property UsarMTM() As Boolean
    Public MustOverride ReadOnly Property SistemaCALMETEC() As Boolean
    Public MustOverride ReadOnly Property IsOffline() As Boolean
    Public MustOverride ReadOnly Property AmbienteOffLine() As Byte
    Public MustOverride ReadOnly Property ArquivoINI() As String
    Public MustOverride ReadOnly Property WindowPadraoMTM() As String
    Public MustOverride ReadOnly Property ExibirMenuPreferencias() As Boolean
    Public MustOverride ReadOnly Property ExibirJanelaUltimasAlteracoesSistema() As Boolean
    'Metodos opcionais
    Public Function getManutBD() As ManutBD
        If moTrataBD Is Nothing Then moTrataBD = New ManutBD(GDDModuloID, GDDVersaoModulo, False)
        Return moTrataBD
    End Function
    Public Overridable Function TrataBD() As Object
        Try
            Return getManutBD.pTrataBDvb6
        Catch ex As Exception
            Throw New Exception("Erro no retorno no objeto TrataBD da PRP dessa Aplicação!", ex)
        End Try
    End Function
    Public Overridable Function VerificaCaminho() As Boolean
        Try
            ' Returns True unless reading the shared components path throws, in which case the
            ' error is rethrown wrapped rather than returning False.
            VerificaCaminho = False

            Dim sCaminho As String = Util.Paths.CaminhoComponentesCompartilhados

            sCaminho &= IIf(Right(sCaminho, 1) = "\", "", "\")

            VerificaCaminho = True
            Exit Function

        Catch ex As Exception
            Throw New Exception("Erro na verificação de caminhos da PRP dessa Aplicação!", ex)
        End Try
    End Function
    Overridable Sub MenuClicado(ByVal sTool As String)
        Try
            FunGen.getMDI.objManutAM.ClickMenu(sTool)
        Catch ex As Exception
            Throw New Exception("Erro no clique do menu '" & sTool & "'", ex)
        End Try
    End Sub
    Friend Overridable Sub IniciaLogon()
        'Nada
    End Sub
    Friend Overridable Sub FinalLogon()
        'Nada
    End Sub
    Friend Overridable Sub FinalLogoff()
        ' Finalizes and drops the cached object. The next getManutBD builds a new one.
        If Not moTrataBD Is Nothing Then moTrataBD.Finaliza()
        moTrataBD = Nothing
    End Sub
    ''' <summary>Finaliza tudo no final do sistema.</summary>
    Friend Overridable Sub FinalizaAplicacao()
        ' Unlike FinalLogoff, it also drops the cached application info, so a later Modulo call
        ' rebuilds it from the entry assembly.
        If Not moTrataBD Is Nothing Then
            moTrataBD.Finaliza()
            moTrataBD = Nothing
        End If
        If Not moApp Is Nothing Then
            moApp = Nothing
        End If
    End Sub
    Public Function MDI() As Object
        Return FunGen.getMDI
    End Function
End Class
End Namespace
