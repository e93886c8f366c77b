Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Xunit

' The settings file (TELTALIX/D1/Comum/prCaminhos.ini of the current folder) is one for all the
' tests, and PathsTests writes it too: the collections run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The server stand-in (stubs/Servidor, built beside the tests) started on a free loopback port,
''' the program's settings file pointing the web services (SERVWS) at it and naming the operator
''' of the session ([Sessao]), and the program itself (mdiPRP) started and logged on.
''' </summary>
Public Class ServidorFixture
    Implements IDisposable

    Public Const CREDENCIADO As String = "24001"
    Private ReadOnly moServidor As Process
    Public MDI As PRPCDV.mdiPRP

    Public Sub New()
        Dim porta As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start() : porta = CType(l.LocalEndpoint, IPEndPoint).Port : l.Stop()

        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Servidor.exe")
        Dim mono = Type.GetType("Mono.Runtime") IsNot Nothing
        moServidor = New Process With {.StartInfo = New ProcessStartInfo(If(mono, "mono", exe), If(mono, """" & exe & """ ", "") & porta) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}}
        Dim pronto As New ManualResetEventSlim()
        AddHandler moServidor.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing AndAlso e.Data.StartsWith("Servidor em") Then pronto.Set()
        AddHandler moServidor.ErrorDataReceived, Sub(s, e)
                                                 End Sub
        moServidor.Start()
        moServidor.BeginOutputReadLine() : moServidor.BeginErrorReadLine()
        If Not pronto.Wait(TimeSpan.FromSeconds(60)) Then Throw New Exception("O servidor de teste não iniciou.")

        IO.Directory.CreateDirectory("TELTALIX/D1/Comum")
        IO.File.WriteAllLines("TELTALIX/D1/Comum/prCaminhos.ini", {"[TELTALIXCaminhos]", "AMLOCAL=.\", "SERVWS=http://127.0.0.1:" & porta & "/",
                              "[Sessao]", "Operador=1001", "Cliente=" & CREDENCIADO, "NomeOperador=OPERADOR DE TESTE", "TPCREDEN=24", "ATIVCREDEN1=1", "Ambiente=1"})

        Try
            ' The program itself on a thread of its own that runs its message loop: mdiPRP logs on from
            ' its timer (session, automodules, menus). Tests reach its windows through MDI.Invoke.
            Dim ui As New Thread(Sub()
                                     MDI = New PRPCDV.mdiPRP()
                                     Application.Run(MDI)
                                 End Sub) With {.IsBackground = True}
            ui.SetApartmentState(ApartmentState.STA)
            ui.Start()
            Dim limite As Date = Now.AddSeconds(120)
            Do Until NorteNix.Servidor.FunServ.getMTM IsNot Nothing AndAlso NorteNix.Servidor.FunServ.getMTM.Logado
                If Now > limite Then Throw New Exception("Logon não efetuado.")
                Thread.Sleep(100)
            Loop
            ' The logon goes on to the dealer's system messages (a modal window, closed as the user would)
            ' and ends giving back the arrow cursor; any other window open on the way is an error.
            Do Until CBool(MDI.Invoke(Function() FechaAvisos() AndAlso MDI.Cursor Is Cursors.Arrow))
                If Now > limite Then Throw New Exception("Logon não concluído.")
                Thread.Sleep(100)
            Loop
        Catch
            ' A logon that fails leaves no server behind.
            moServidor.Kill()
            Throw
        End Try
    End Sub

    ''' <summary>True when no window but the system messages was open; those it closes.</summary>
    Private Function FechaAvisos() As Boolean
        For Each janela As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
            janela.Close()
            If Not TypeOf janela Is SELTETOR.FrmAvisos Then
                Throw New Exception("Janela no logon: " & String.Join(" ", janela.Controls.Cast(Of Control).Select(Function(c) c.Text)))
            End If
        Next
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        MDI.Invoke(Sub() NorteNix.Servidor.FunServ.getMTM.EfetuaLogoff())
        If Not moServidor.HasExited Then moServidor.Kill()
        moServidor.Dispose()
    End Sub
End Class

<CollectionDefinition("Servidor")>
Public Class ServidorColecao
    Implements ICollectionFixture(Of ServidorFixture)
End Class
