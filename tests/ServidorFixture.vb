Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports Xunit

' The settings file (TELTALIX/D1/Comum/prCaminhos.ini of the current folder) is one for all the
' tests, and PathsTests writes it too: the collections run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The operators of ../shared/JOBS.md: the dealer 24001, the central administration and support.</summary>
Public Enum Operador
    Credenciado
    Administracao
    Suporte
End Enum

''' <summary>
''' The server stand-in (stubs/Servidor, built beside the tests) started on a free loopback port,
''' the program's settings file pointing the web services (SERVWS) at it and naming the operator
''' of the session ([Sessao]), and the program itself (mdiPRP) started and logged on. Tests reach
''' its windows on its own UI thread (NaTela, Dispara, Menu, Responde).
''' </summary>
Public Class ServidorFixture
    Implements IDisposable

    Public Const CREDENCIADO As String = "24001"
    Private Shared ReadOnly SESSOES As New Dictionary(Of Operador, String()) From {
        {Operador.Credenciado, {"Operador=1001", "Cliente=" & CREDENCIADO, "NomeOperador=OPERADOR DE TESTE", "TPCREDEN=24", "ATIVCREDEN1=1"}},
        {Operador.Administracao, {"Operador=2001", "Cliente=CALMETEC", "NomeOperador=ADMINISTRADOR DE TESTE", "TPCREDEN=0"}},
        {Operador.Suporte, {"Operador=3001", "Cliente=TELTALIX", "NomeOperador=SUPORTE DE TESTE", "TPCREDEN=0"}}}
    Private ReadOnly moServidor As Process
    Private ReadOnly miPorta As Integer
    Private moOperador As Operador = Operador.Credenciado
    Private moPendente As IAsyncResult
    Private ReadOnly moUI As Thread
    Public MDI As PRPCDV.mdiPRP
    Private moUltima As Form

    Public Sub New()
        ' The program's web-service calls wait on pool threads: a busy machine must not leave them short.
        ThreadPool.SetMinThreads(16, 16)
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start() : miPorta = CType(l.LocalEndpoint, IPEndPoint).Port : l.Stop()

        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Servidor.exe")
        Dim mono = Type.GetType("Mono.Runtime") IsNot Nothing
        moServidor = New Process With {.StartInfo = New ProcessStartInfo(If(mono, "mono", exe), If(mono, """" & exe & """ ", "") & miPorta) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}}
        Dim pronto As New ManualResetEventSlim()
        AddHandler moServidor.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing AndAlso e.Data.StartsWith("Servidor em") Then pronto.Set()
        AddHandler moServidor.ErrorDataReceived, Sub(s, e)
                                                 End Sub
        moServidor.Start()
        moServidor.BeginOutputReadLine() : moServidor.BeginErrorReadLine()
        If Not pronto.Wait(TimeSpan.FromSeconds(60)) Then Throw New Exception("O servidor de teste não iniciou.")

        EscreveSessao(moOperador)
        Try
            ' The program itself on a thread of its own that runs its message loop: mdiPRP logs on from
            ' its timer (session, automodules, menus).
            moUI = New Thread(Sub()
                                  MDI = New PRPCDV.mdiPRP()
                                  Application.Run(MDI)
                              End Sub) With {.IsBackground = True}
            moUI.SetApartmentState(ApartmentState.STA)
            moUI.Start()
            AguardaLogon()
        Catch
            ' A logon that fails leaves no server behind.
            moServidor.Kill()
            Throw
        End Try
    End Sub

    Private Sub EscreveSessao(ByVal quem As Operador)
        IO.Directory.CreateDirectory("TELTALIX/D1/Comum")
        IO.File.WriteAllLines("TELTALIX/D1/Comum/prCaminhos.ini", {"[TELTALIXCaminhos]", "AMLOCAL=.\", "SERVWS=http://127.0.0.1:" & miPorta & "/",
                              "[Sessao]", "Ambiente=1"}.Concat(SESSOES(quem)))
    End Sub

    Private Sub AguardaLogon()
        Dim limite As Date = Now.AddSeconds(120)
        Do Until MDI IsNot Nothing AndAlso NorteNix.Servidor.FunServ.getMTM IsNot Nothing AndAlso NorteNix.Servidor.FunServ.getMTM.Logado
            If Now > limite Then Throw New Exception("Logon não efetuado.")
            Thread.Sleep(100)
        Loop
        ' The logon goes on to the dealer's system messages (a modal window, closed as the user would)
        ' and ends giving back the arrow cursor; any other window open on the way is an error.
        Do Until NaTela(Function() FechaAvisos() AndAlso MDI.Cursor Is Cursors.Arrow)
            If Now > limite Then Throw New Exception("Logon não concluído.")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>True when no window but the system messages was open; those it closes.</summary>
    Private Function FechaAvisos() As Boolean
        For Each janela As Form In Modais()
            janela.Close()
            If Not TypeOf janela Is SELTETOR.FrmAvisos Then Throw New Exception("Janela no logon: " & Mensagem(janela))
        Next
        Return True
    End Function

    ''' <summary>Signs the program on as that operator, as a user does: Arquivo › Logoff, then Logon
    ''' with the session the settings file names.</summary>
    Public Sub Entra(ByVal quem As Operador)
        If quem = moOperador Then Return
        NaTela(Function()
                   FechaModais()
                   For Each f In MDI.MdiChildren
                       f.Close()
                   Next
                   ItemMenu("mnuALogoff").PerformClick()
                   Return True
               End Function)
        EscreveSessao(quem)
        moOperador = quem
        MDI.BeginInvoke(Sub() ItemMenu("mnuALogon").PerformClick())
        AguardaLogon()
    End Sub

    ''' <summary>The program's menu item of that name (found on the UI thread).</summary>
    Public Function ItemMenu(ByVal sNome As String) As ToolStripMenuItem
        Dim itens As New List(Of ToolStripItem)
        For Each ms As MenuStrip In MDI.Controls.OfType(Of MenuStrip)()
            itens.AddRange(ms.Items.Cast(Of ToolStripItem))
        Next
        Dim i As Integer = 0
        Do While i < itens.Count
            If TypeOf itens(i) Is ToolStripMenuItem Then itens.AddRange(CType(itens(i), ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem))
            i += 1
        Loop
        Return itens.OfType(Of ToolStripMenuItem).First(Function(m) m.Name = sNome)
    End Function

    ''' <summary>Runs on the program's UI thread. A modal window (a message, an error) would hold the
    ''' test: past the deadline it is closed and the test fails naming it.</summary>
    Public Function NaTela(Of T)(ByVal acao As Func(Of T)) As T
        Dim r = MDI.BeginInvoke(acao)
        If Not r.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)) Then
            Dim abertas = String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType.Name & " '" & f.Text & "'" & If(f.Modal, " (modal: " & Mensagem(f) & ")", "")))
            MDI.BeginInvoke(New Func(Of String)(AddressOf FechaModais))
            Throw New Sdk.XunitException("A tela não respondeu; janelas abertas: " & abertas)
        End If
        Return CType(MDI.EndInvoke(r), T)
    End Function

    ''' <summary>Starts an action on the UI thread (a click, a menu item) and waits for it to end,
    ''' or for the modal window it opens (a message, a dialog), which it returns, still open.</summary>
    Public Function Dispara(ByVal acao As Action) As Form
        Dim antes = NaTela(Function() Modais())
        moPendente = MDI.BeginInvoke(acao)
        Return Aguarda(antes)
    End Function

    ''' <summary>Clicks the button of that text on the top modal window, then waits as Dispara does:
    ''' for the action that opened it to end, or for the next modal window.</summary>
    Public Function Responde(ByVal sBotao As String) As Form
        Dim antes = NaTela(Function() Modais())
        ' The window last given back, while open (Mono lists a dialog created before its owner first);
        ' it is no new window when it stays open, asking before it closes.
        Dim topo = If(antes.Contains(moUltima), moUltima, antes.Last)
        Dim botao = NaTela(Function() Todos(topo).OfType(Of Button).First(Function(b) b.Visible AndAlso
                               String.Equals(b.Text.Replace("&", ""), sBotao, StringComparison.OrdinalIgnoreCase)))
        MDI.BeginInvoke(Sub() botao.PerformClick())
        Return Aguarda(antes)
    End Function

    Private Function Aguarda(ByVal antes As List(Of Form)) As Form
        Dim limite As Date = Now.AddSeconds(60)
        Do
            If moPendente.AsyncWaitHandle.WaitOne(100) Then
                MDI.EndInvoke(moPendente)
                Return Nothing
            End If
            Dim nova = NaTela(Function() Modais().FirstOrDefault(Function(f) Not antes.Contains(f)))
            If nova IsNot Nothing Then moUltima = nova : Return nova
            If Now > limite Then NaTela(Function() FechaModais()) : Throw New Sdk.XunitException("A ação não terminou.")
        Loop
    End Function

    ''' <summary>Acts on the program's UI thread.</summary>
    Public Sub Age(ByVal acao As Action)
        NaTela(Function()
                   acao()
                   Return True
               End Function)
    End Sub

    '''
    ''' Waits until the condition holds: what an action does after the window the fixture saw it
    ''' open (the program's waits let queued calls run in between).
    '''
    Public Sub Espera(ByVal pronto As Func(Of Boolean))
        Dim limite As Date = Now.AddSeconds(60)
        Do Until NaTela(pronto)
            If Now > limite Then Throw New Sdk.XunitException("A ação não terminou.")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>Closes the windows a test opened (those still open).</summary>
    Public Sub Fecha(ByVal ParamArray telas As Form())
        Age(Sub()
                For Each tela In telas.Where(Function(t) t IsNot Nothing AndAlso Not t.IsDisposed)
                    tela.Close()
                Next
            End Sub)
    End Sub

    ''' <summary>Clicks the menu item and gives the window it opened (a new MDI child or a modal window).</summary>
    Public Function Menu(ByVal sNome As String) As Form
        Dim antes = NaTela(Function() Application.OpenForms.Cast(Of Form).ToList())
        Dim item = NaTela(Function() ItemMenu(sNome))
        Assert.True(NaTela(Function() item.Enabled AndAlso item.Available), sNome & " desabilitado")
        Dim modal = Dispara(Sub() item.PerformClick())
        Return If(modal, NaTela(Function() Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) Not antes.Contains(f))))
    End Function

    Private Shared Function Modais() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.Modal).ToList()
    End Function

    Private Shared Function FechaModais() As String
        Dim abertas = Modais()
        abertas.ForEach(Sub(f) f.Close())
        Return String.Join(", ", abertas.Select(Function(f) f.Text))
    End Function

    ''' <summary>What a window says: a message box's text (it draws it itself), else its controls' texts.</summary>
    Public Shared Function Mensagem(ByVal janela As Form) As String
        If janela.GetType.Name.Contains("MessageBox") Then
            Return String.Join(" | ", janela.GetType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
                               Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(janela))).Where(Function(s) Not String.IsNullOrEmpty(s)))
        End If
        Return String.Join(" | ", Todos(janela).Where(Function(c) c.Visible AndAlso c.Text <> "").Select(Function(c) c.Text))
    End Function

    Public Shared Function Todos(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(k) {k}.Concat(Todos(k)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Age(Sub() NorteNix.Servidor.FunServ.getMTM.EfetuaLogoff())
            ' The program's message loop ends with the tests: left running into the test domain's unload,
            ' Mono aborted its thread inside a drawing call, and the test host never exited.
            MDI.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
            moUI.Join(TimeSpan.FromSeconds(60))
        Finally
            If Not moServidor.HasExited Then moServidor.Kill()
            moServidor.Dispose()
        End Try
    End Sub
End Class

<CollectionDefinition("Servidor")>
Public Class ServidorColecao
    Implements ICollectionFixture(Of ServidorFixture)
End Class

''' <summary>Finding and acting on a screen's controls (call them on the UI thread, inside NaTela).</summary>
Public Module Tela
    Public Function Campo(ByVal tela As Control, ByVal nome As String) As Control
        Return tela.Controls.Find(nome, True).Single()
    End Function

    ''' <summary>The button of that name: itself, or the one inside a prButton.</summary>
    Public Function Botao(ByVal tela As Control, ByVal nome As String) As Button
        Dim c = Campo(tela, nome)
        Return If(TryCast(c, Button), ServidorFixture.Todos(c).OfType(Of Button).Single())
    End Function

    Public Function Textos(ByVal tela As Control, ByVal ParamArray nomes As String()) As String()
        Return nomes.Select(Function(n) Campo(tela, n).Text).ToArray()
    End Function

    ''' <summary>The grid of a list (a DataGridView itself, or the one inside a prDataGrid).</summary>
    Public Function Grade(ByVal c As Control) As DataGridView
        Return If(TryCast(c, DataGridView), ServidorFixture.Todos(c).OfType(Of DataGridView).First())
    End Function

    ''' <summary>Picks a row of a list as the user's click does: current cell and selection.</summary>
    Public Function Seleciona(ByVal c As Control, ByVal linha As Integer) As DataGridViewRow
        Dim g = Grade(c)
        g.ClearSelection()
        g.CurrentCell = g.Rows(linha).Cells.Cast(Of DataGridViewCell).First(Function(x) x.Visible)
        g.Rows(linha).Selected = True
        Return g.Rows(linha)
    End Function

    Public Function Coluna(ByVal c As Control, ByVal sColuna As String) As String()
        Return Grade(c).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(If(r.Cells(sColuna).FormattedValue, ""))).ToArray()
    End Function
End Module
