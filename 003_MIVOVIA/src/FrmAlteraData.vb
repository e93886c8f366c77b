' A dialog that sets one date on every selected credentialed person. The tpAlteracaoCredenciado
' value passed in chooses which date it is: the block date, the certificate requirement date or
' the plate requirement date. The constructor uses that value to set the title and label, stores
' the list and creates the PessoaSoapClient. Confirm checks that the date box is not blank.
' alteraCredenciado then calls the service method that matches the type with the parsed date,
' shows the result and raises credenciadoAtualizado on success.
Imports SELTETOR
Imports SELTETOR.CdvPessoaSoapWS
Imports NorteNix
Imports NorteNix.Util

Public Class FrmAlteraData

    Private mPessoaRN As CdvPessoaSoapWS.PessoaSoapClient
    Private mListaCredenciados As List(Of pessoaED)
    ''' <summary>
    ''' This value is set once in the constructor and chooses both the captions and the service
    ''' call.
    ''' </summary>
    Private mTpAlteracao As tpAlteracaoCredenciado

    Public Event credenciadoAtualizado()

    Public Sub New(listaCredenciados As List(Of pessoaED), tpAlteracao As tpAlteracaoCredenciado)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        mTpAlteracao = tpAlteracao
        ' Any other value leaves the designer's title and label unchanged.
        If mTpAlteracao = tpAlteracaoCredenciado.AlteraDataBloqueio Then
            Me.Text = "Alterar Data de Bloqueio"
            lblMensagem.Text = "Data de Bloqueio para os credenciados selecionados:"
        ElseIf mTpAlteracao = tpAlteracaoCredenciado.AlteraDataCertidao Then
            Me.Text = "Alterar Data para Exigência da Certidão"
            lblMensagem.Text = "Exigência de Certidão para os credenciados selecionados:"
        ElseIf mTpAlteracao = tpAlteracaoCredenciado.AlteraDataPlaca Then
            Me.Text = "Alterar Data para Exigência da Placa"
            lblMensagem.Text = "Exigência de Placa para os credenciados selecionados:"
        End If

        ' An empty or Nothing list only shows a notice and returns early, so the service client
        ' stays unset.
        If Not listaCredenciados Is Nothing AndAlso listaCredenciados.Count > 0 Then
            mListaCredenciados = listaCredenciados
        Else
            CCdvGen.Aviso("Nenhum credenciado selecionado", Me.Text, MsgBoxStyle.Information)
            Return
        End If
        mPessoaRN = CType(CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient)), CdvPessoaSoapWS.PessoaSoapClient)

    End Sub

    Private Sub alteraCredenciado()
        Try
            ' sucesso starts as False, so a type that matches no branch makes no service call and
            ' shows the error message.
            Dim sucesso As Boolean = False
            If mTpAlteracao = tpAlteracaoCredenciado.AlteraDataBloqueio Then
                ' All three branches read the same txtDataBloqueio box. CDate converts its
                ' TextMask, and text it cannot parse throws, which the Catch below handles.
                sucesso = mPessoaRN.alteraDataLimiteLegado(mListaCredenciados.ToArray(), CDate(txtDataBloqueio.TextMask))
            ElseIf mTpAlteracao = tpAlteracaoCredenciado.AlteraDataCertidao Then
                sucesso = mPessoaRN.alteraExigenciaCertidao(mListaCredenciados.ToArray(), CDate(txtDataBloqueio.TextMask))
            ElseIf mTpAlteracao = tpAlteracaoCredenciado.AlteraDataPlaca Then
                sucesso = mPessoaRN.alteraExigenciaPlaca(mListaCredenciados.ToArray(), CDate(txtDataBloqueio.TextMask))
            End If
            If sucesso Then
                CCdvGen.Aviso("Credenciados alterados com sucesso!", Me.Text, MsgBoxStyle.OkOnly)
                ' The event is raised only after the service reports success.
                RaiseEvent credenciadoAtualizado()
            Else
                CCdvGen.Aviso("Erro ao alterar credenciados!", Me.Text, MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnConfirmar_Click(sender As Object, e As EventArgs) Handles btnConfirmar.Click
        Try
            ' The blank check reads Text, while the conversion in alteraCredenciado reads
            ' TextMask.
            If Not String.IsNullOrEmpty(txtDataBloqueio.Text) Then
                alteraCredenciado()
                ' The form closes after any attempt, because alteraCredenciado handles its own
                ' errors. A blank date keeps the form open.
                Me.Close()
            Else
                CCdvGen.Aviso("A data não pode estar em branco!", Me.Text, MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
End Class
