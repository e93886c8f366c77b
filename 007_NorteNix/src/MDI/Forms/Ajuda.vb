' Shows a wiki help page in an embedded browser, picking the page from a window title. Each
' constructor runs designer setup and then Inicializa, which builds the page name and navigates
' webAjuda. The origin form is kept so the authorizations button can open Autorizacoes for it.
Namespace MDI.Forms
Friend Class Ajuda
    ''' <summary>
    ''' Nothing when built from a title alone; passed unchanged to Autorizacoes.
    ''' </summary>
    Private moFrmOrigem As Object = Nothing
    Private Const URL_HELP As String = "https://wiki.example/index.php"

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal sTituloJanela As String)
        Me.New()
        ' There is no origin form here, so the authorizations button is hidden.
        btnAutorizacoes.Enabled = False
        btnAutorizacoes.Visible = False
        Inicializa(sTituloJanela)
    End Sub

    Public Sub New(ByVal frmOrigem As Object)
        Me.New()
        moFrmOrigem = frmOrigem
        ' No form, or the MDI parent itself, falls back to the general topics page.
        If moFrmOrigem Is Nothing Or TypeOf moFrmOrigem Is BaseMDI Then
            Inicializa("")
        Else
            ' frmOrigem is Object, so Text is resolved late-bound at run time.
            Inicializa(frmOrigem.Text)
        End If
    End Sub

    Public Sub Login()
        Dim lsURL As String = "https://wiki.example/index.php?title=Especial:Autenticar-se&action=submitlogin&type=login"
        Dim lsIni As String = Util.Paths.CaminhoD1("prCaminhos.ini")
        ' User, password and domain come from the Ajuda section of the ini file, each defaulting
        ' to empty, and go out as a form-encoded POST body.
        Dim lsPostData As String = String.Format("wpName={0}&wpPassword={1}&wpDomain={2}", Util.ArquivoIni.Le("Ajuda", "Usuario", lsIni, ""), Util.ArquivoIni.Le("Ajuda", "Senha", lsIni, ""), Util.ArquivoIni.Le("Ajuda", "Dominio", lsIni, ""))
        Dim postDataBytes As Byte() = System.Text.Encoding.Default.GetBytes(lsPostData)
        Dim lsAdditionalHeaders As String = "Content-Type: application/x-www-form-urlencoded" & vbCrLf
        Me.webAjuda.Navigate(lsURL, "", postDataBytes, lsAdditionalHeaders)
    End Sub

    Private Sub Inicializa(ByVal sTitulo As String)
        Dim sSufixoJanela As String
        Dim sURL As String = URL_HELP & "/"

        If sTitulo.Equals("") Then
            Me.Text = "Tópicos de Ajuda"
            If Not Util.FunGen.getPRP Is Nothing Then sURL &= Util.FunGen.getPRP.CodeName
        Else
            If sTitulo.Contains("[") Then
                sSufixoJanela = sTitulo
                ' Drops any bracketed suffix, so "Clientes [Edição]" becomes "Clientes".
                sTitulo = sSufixoJanela.Split("["c)(0).Trim
            End If
            Me.Text = "Ajuda: " & sTitulo
            ' Example: "Cadastro de Clientes" gives Janela_Cadastro_de_Clientes, which becomes
            ' CodeName_-_Janela_Cadastro_de_Clientes when getPRP is set.
            sSufixoJanela = "Janela_" & sTitulo.Replace(" ", "_")
            If Not Util.FunGen.getPRP Is Nothing Then
                sSufixoJanela = Util.FunGen.getPRP.CodeName & "_-_" & sSufixoJanela
            End If
            sURL &= sSufixoJanela
        End If
        webAjuda.Navigate(sURL)

    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnAutorizacoes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutorizacoes.Click
        Try
            Dim frmAutorizacoes As New Forms.Autorizacoes(moFrmOrigem)
            Util.FunGen.ShowForm(frmAutorizacoes, False)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
End Namespace
