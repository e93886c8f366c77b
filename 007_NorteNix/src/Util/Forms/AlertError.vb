' Shows a modal error or alert dialog. Each constructor fills the headline box and the hidden
' details box, copies the details into msDetalhes and then calls ShowDialog, so the caller's New
' returns only after the user closes the form. For exceptions, MontaErro walks the InnerException
' chain, maps some service and timeout types to friendlier headlines, and appends each level's
' message, source, stack trace and type to the details. Double-clicking the details swaps between
' full and shortened file paths, and a save button can write the copied details to a file.
Imports System.ServiceModel

Namespace Util.Forms
Friend Class AlertError

    ''' <summary>
    ''' mbTrajetoCompleto is True while the details box shows the full text. msDetalhes holds that
    ''' full text, which is used to restore the box and is what gets saved.
    ''' </summary>
    Private mbTrajetoCompleto As Boolean = True, msDetalhes As String = ""

    Public Sub New(ByVal sTituloJanela As String, ByVal ex As Exception)

        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()

        'centraliza o picBox caveira
        picCancel.Location = New Point(12, 12)
        picCancel.Visible = True
        'esconde a caixa de detalhes
        txtDetalhes.Visible = False
        'Escreve a Mensagem
        EscreveMensagem(IIf(Not ex.Message.Trim.ToUpper.StartsWith("ERRO", StringComparison.Ordinal), "Erro: ", "") & ex.Message)
        'monta a Exception
        MontaErro(ex)
        ' The copy is taken after MontaErro, so it includes every level of the inner-exception
        ' chain.
        msDetalhes = txtDetalhes.Text
        Me.Text = sTituloJanela
        Me.ShowDialog()
    End Sub

    Public Sub New(ByVal sTituloJanela As String, ByVal sRotina As String, ByVal iCodErro As Integer, ByVal sMsgErro As String, ByVal sSource As String)

        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()

        'esconde a caixa de detalhes
        txtDetalhes.Visible = False
        'Escreve a Mensagem
        EscreveMensagem("Ocorreu um erro na rotina: " & sRotina)
        'monta as informações da Exception
        txtDetalhes.Text = "--> Mensagem: " & iCodErro.ToString & " - " & sMsgErro & vbCrLf.ToString & "--> Origem: " & sSource & vbCrLf.ToString
        msDetalhes = txtDetalhes.Text

        'centraliza o picBox caveira
        picCancel.Location = New Point(12, 12)
        picCancel.Visible = True
        Me.Text = sTituloJanela
        Me.ShowDialog()
    End Sub

    Public Sub New(ByVal sTituloJanela As String, ByVal mensagemErro As String, ByVal ex As Exception)
        ' The details default to ex.ToString, so this copy, not the formatted box text, is what a
        ' double-click restores and what Salvar writes.
        Me.New(sTituloJanela, mensagemErro, ex, ex.ToString)
    End Sub

    Public Sub New(ByVal sTituloJanela As String, ByVal mensagemErro As String, ByVal ex As Exception, ByVal detalhes As String)
        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()

        'centraliza o picBox caveira
        picCancel.Location = New Point(12, 12)
        picCancel.Visible = True
        'esconde a caixa de detalhes
        txtDetalhes.Visible = False
        'Escreve a Mensagem
        EscreveMensagem(mensagemErro)
        'monta a Exception
        MontaErro(ex)
        ' Here msDetalhes comes from the caller and may differ from the text MontaErro put in the
        ' box; the first double-click shortens this value instead.
        msDetalhes = detalhes
        Me.Text = sTituloJanela
        Me.ShowDialog()
    End Sub

    Public Sub New(ByVal sTituloJanela As String, ByVal mensagemAlerta As String)
        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()
        Me.Text = sTituloJanela
        MontaAlert(mensagemAlerta)
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Switches the form to alert mode: there is no details button, and the confirm icon takes the
    ''' cancel icon's place. It is also reached from MontaErro for a fault whose code is "alerta".
    ''' </summary>
    Private Sub MontaAlert(ByVal mensagemAlerta As String)
        'esconde a caixa de detalhes
        txtDetalhes.Visible = False
        btnDetalhes.Visible = False
        'Escreve a Mensagem
        EscreveMensagem(mensagemAlerta)
        msDetalhes = txtDetalhes.Text
        picCancel.Visible = False
        picConfirma.Location = New Point(12, 12)
        picConfirma.Visible = True
    End Sub

    ''' <summary>
    ''' ex is untyped, so its members are resolved at run time. When the box already has text, a
    ''' separator is added first, so each inner exception appears as a separate block. The type line
    ''' has no trailing line break, which is why the separator begins with one.
    ''' </summary>
    Private Sub PreencheErro(ByVal ex)
        If txtDetalhes.Text <> "" Then
            txtDetalhes.Text &= vbCrLf.ToString & "------- x -------- x -------- x -------" & vbCrLf.ToString & "Que recebeu o Erro: " & vbCrLf.ToString
        End If
        txtDetalhes.Text &= "--> Mensagem: " & ex.Message.Trim & vbCrLf.ToString
        If ex.Source IsNot Nothing Then
            txtDetalhes.Text &= "--> Origem: " & ex.Source.Trim & vbCrLf.ToString
        End If
        If ex.StackTrace IsNot Nothing Then
            txtDetalhes.Text &= "--> Trajeto: " & ex.StackTrace.Trim & vbCrLf.ToString
        End If
        txtDetalhes.Text &= "--> Tipo: " & ex.GetType.ToString

    End Sub

    ''' <summary>
    ''' Overwrites the headline, so the last mapped exception in the chain wins. For example, a
    ''' generic exception wrapping a TimeoutException ends with the headline "O servidor parece não
    ''' estar respondendo.".
    ''' </summary>
    Private Sub PreencheErro(ByVal msg As String, ByVal ex As Object)
        EscreveMensagem(msg)
        PreencheErro(ex)
    End Sub

    Private Sub MontaErro(ByVal ex)

        If TypeOf (ex) Is FaultException Then
            ' A fault with the code name "alerta" is treated as a user-facing alert, not an error,
            ' and its inner exceptions are not examined.
            If ex.Code.Name.Equals("alerta") Then
                MontaAlert(ex.Message)
            Else
                ' These checks match the Portuguese text of the service's timeout and
                ' no-listening-endpoint messages, compared in upper case.
                If ex.Message.ToUpper.Contains("O CANAL DE SOLICITAÇÃO ATINGIU O TEMPO LIMITE AO AGUARDAR UMA RESPOSTA DEPOIS") Then
                    PreencheErro("Tempo de resposta excedido.", ex)
                ElseIf ex.Message.ToUpper.Contains("NÃO HAVIA UM PONTO DE EXTREMIDADE EM ESCUTA") Then
                    PreencheErro("Servidor não respondeu à requisição.", ex)
                Else
                    PreencheErro(ex)
                End If
                If ex.InnerException IsNot Nothing Then
                    MontaErro(ex.InnerException)
                End If
            End If
        ElseIf TypeOf (ex) Is TimeoutException Then
            ' The timeout, memory and endpoint branches do not recurse, so any inner exceptions of
            ' these types are left out of the details.
            PreencheErro("O servidor parece não estar respondendo.", ex)
        ElseIf TypeOf (ex) Is OutOfMemoryException Then
            PreencheErro("Ocorreu um problema de memória no servidor.", ex)
        ElseIf TypeOf (ex) Is EndpointNotFoundException Then
            PreencheErro("Servidor indisponível.", ex)
        Else
            PreencheErro(ex)
            If ex.InnerException IsNot Nothing Then
                MontaErro(ex.InnerException)
            End If
        End If

    End Sub
    Private Sub btnDetalhes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalhes.Click
        ' Every control is anchored Top|Left before the form height changes, so the resize does
        ' not drag them. They are re-anchored afterwards for later user resizing.
        btnOK.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        btnDetalhes.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        txtMensagem.Anchor = AnchorStyles.Top Or AnchorStyles.Left

        txtMensagem.Size = New Size(txtMensagem.Size.Width, 50)
        If btnDetalhes.Visible Then
            btnOK.Location = New Point(btnOK.Location.X, 74)
        Else
            ' With the details button hidden (alert mode), OK moves into that button's horizontal
            ' slot.
            btnOK.Location = New Point(btnDetalhes.Location.X, 74)
        End If
        btnDetalhes.Location = New Point(btnDetalhes.Location.X, 74)

        ' The caption is the toggle state. Expanded height is 328 and collapsed height is 138.
        If btnDetalhes.Text.Equals("Detalhes >>") Then
            txtDetalhes.Visible = True
            btnDetalhes.Text = "<< Detalhes"
            Me.Height = 328
            txtMensagem.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            btnOK.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            btnDetalhes.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Else
            txtDetalhes.Visible = False
            btnDetalhes.Text = "Detalhes >>"
            Me.Height = 138
            btnOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            btnDetalhes.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            txtMensagem.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()

    End Sub
    Private Sub ResumeDetalhes()
        Dim text As String = msDetalhes
        Dim x, y, barra1, barra2 As Integer

        ' Shortens each path before a ".vb". If the second backslash after x comes before the next
        ' ".vb", the folder between the two backslashes becomes "...". Example: "C:\a\b\File.vb"
        ' becomes "C:\...\b\File.vb", then "C:\...\...\File.vb", and the loop stops when no second
        ' backslash remains.
        x = -1
        Do
            y = text.ToUpper.IndexOf(".VB", x + 1)
            barra1 = text.ToUpper.IndexOf("\", x + 1)
            barra2 = text.ToUpper.IndexOf("\", barra1 + 1)

            If y < 0 Or barra1 < 0 Or barra2 < 0 Then
                Exit Do
            ElseIf barra2 < y Then
                text = text.Substring(0, barra1 + 1) & "..." & text.Substring(barra2)
                ' Moving x onto the new "..." makes the next pass start at the following folder of
                ' the same path. Setting x = y instead moves on to the next ".vb".
                x = barra1 + 1
            Else
                x = y
            End If
        Loop

        ' Collapses runs of shortened folders, so "C:\...\...\File.vb" becomes "C:\...\File.vb".
        While text.IndexOf("\...\...\") >= 0
            text = text.Replace("\...\...\", "\...\")
        End While

        text = text.Replace("Object sender", "...")
        text = text.Replace("EventArgs e", "...")

        txtDetalhes.Text = text

    End Sub

    Private Sub txtDetalhes_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDetalhes.MouseDoubleClick
        If mbTrajetoCompleto Then
            ResumeDetalhes()
            mbTrajetoCompleto = False
        Else
            txtDetalhes.Text = msDetalhes
            mbTrajetoCompleto = True
        End If
    End Sub

    Private Sub EscreveMensagem(ByVal sTexto As String)
        'Escreve a Mensagem
        Try
            If sTexto <> "" Then
                ' Strips trailing characters whose code is 32 or less (spaces, line breaks, other
                ' control characters). An all-blank text ends up empty.
                While sTexto <> "" AndAlso Asc(sTexto.Substring(sTexto.Length - 1)) <= 32
                    sTexto = sTexto.Substring(0, sTexto.Length - 1)
                End While
            End If
            txtMensagem.Text = sTexto
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    Private Sub frmAlertError_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Runs the details toggle once, so the form opens in the state that follows the button's
        ' initial caption.
        btnDetalhes_Click(sender, e)
        ' Saving is offered only when getMTM exists and TeltalixLogado is set or the environment is
        ' development.
        If Servidor.FunServ.getMTM IsNot Nothing AndAlso (Servidor.FunServ.getMTM.TeltalixLogado Or Servidor.FunServ.getMTM.Ambiente = Servidor.AmbienteLogado.Desenvolvimento) Then
            btnSalvar.Visible = True
        End If
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try
            Dim strm As System.IO.StreamWriter
            Dim file As String
            ' When getPRP is Nothing, the file name starts with "Erros". The rest of the name is
            ' the date as yyyyMMdd, the time as HHmmss, then Cliente and Operador, each separated
            ' by "_".
            Dim projeto As String = "Erros"
            If FunGen.getPRP IsNot Nothing Then
                projeto = FunGen.getPRP.CodeName
            End If
            file = "\\servidor.example\projetos\DTEC\DTS\DTS\IED_Desenvolvimento\Migracao_VBNET\Erros_em_Projetos_Convertidos\" & _
            projeto & "_" & (Format(Today.Date, "yyyyMMdd")) & "_" & _
             Format(Now, "HHmmss") & "_" & Servidor.FunServ.getMTM.Cliente & "_" & Servidor.FunServ.getMTM.Operador & ".txt"
            ' The file is overwritten if it exists and is written in the system default encoding.
            ' Finally ensures the stream is closed even when Write fails.
            strm = New System.IO.StreamWriter(file, False, System.Text.Encoding.Default)
            Try
                strm.Write(msDetalhes)
            Finally
                strm.Close()
            End Try
            ' Disabling the button after a successful write allows one save per dialog. Any
            ' failure, including a missing getMTM or an unreachable folder, goes to
            ' FunGen.TrataErro instead.
            btnSalvar.Text = "Erro salvo!"
            btnSalvar.Enabled = False
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
End Namespace
