' A dialog that turns the indExigeRT flag on or off for the credentialed people the caller passes
' in, sending the whole list to the PessoaSoapClient web service in one call. The constructor
' stores the list and creates the service client. Both Ativar and Inativar go through
' alteraCredenciado with the Sim or Não description, then close the form. On success
' credenciadoAtualizado is raised so the owner can react to the change.
Imports SELTETOR
Imports SELTETOR.CdvPessoaSoapWS
Imports NorteNix
Imports NorteNix.Util

Public Class FrmAlteraAtivaRT

    Private mPessoaRN As CdvPessoaSoapWS.PessoaSoapClient
    Private mListaCredenciados As List(Of pessoaED)

    Public Event credenciadoAtualizado()

    Public Sub New(listaCredenciados As List(Of pessoaED))

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' An empty or Nothing list only shows a notice and returns early, so the list and the
        ' service client stay unset.
        If Not listaCredenciados Is Nothing AndAlso listaCredenciados.Count > 0 Then
            mListaCredenciados = listaCredenciados
            ' The button for the current state is disabled only when a single person is selected.
            ' With several people, both buttons stay enabled.
            If listaCredenciados.Count = 1 Then
                ' indExigeRT holds the description text, so it is compared with
                ' EnumDescription(Sim). Equal means the flag is already on, so Ativar is disabled.
                If CCdvGen.EnumDescription(tpIndSimNao.Sim).Equals(listaCredenciados(0).indExigeRT) Then
                    btnAtivar.Enabled = False
                Else
                    btnInativar.Enabled = False
                End If
            End If
        Else
            CCdvGen.Aviso("Nenhum credenciado selecionado", Me.Text, MsgBoxStyle.Information)
            Return
        End If
        mPessoaRN = CType(CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient)), CdvPessoaSoapWS.PessoaSoapClient)

    End Sub

    Private Sub alteraCredenciado(sStatus As String)
        Try
            ' sStatus is the Sim or Não description. The Boolean result chooses between the
            ' success and error messages.
            Dim sucesso As Boolean = mPessoaRN.alteraExigenciaRT(mListaCredenciados.ToArray(), sStatus)
            If sucesso Then
                CCdvGen.Aviso("Credenciados alterados com sucesso!", Me.Text, MsgBoxStyle.OkOnly)
                RaiseEvent credenciadoAtualizado()
            Else
                CCdvGen.Aviso("Erro ao alterar credenciados!", Me.Text, MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAtivar_Click(sender As Object, e As EventArgs) Handles btnAtivar.Click
        Try
            alteraCredenciado(CCdvGen.EnumDescription(tpIndSimNao.Sim))
            ' Close runs whatever the outcome, because alteraCredenciado catches its own
            ' exceptions.
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnInativar_Click(sender As Object, e As EventArgs) Handles btnInativar.Click
        Try
            alteraCredenciado(CCdvGen.EnumDescription(tpIndSimNao.Não))
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
End Class
