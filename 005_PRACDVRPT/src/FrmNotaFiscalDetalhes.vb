' Shows one fiscal note record, passed to the constructor, in a detail form. The constructor keeps
' the record, rejects a null one, and fills the text boxes once through montaTela. The OK button
' only closes the form.
Imports NorteNix.MDI.Forms
Imports NorteNix.Util.FunGen
Imports SELTETOR
Imports SELTETOR.CCdvGen

Public Class FrmNotaFiscalDetalhes
    Dim mTpTela As tpAcaoTela
    Dim mIntegracaoVO As CdvNotaFiscalSoapWS.integracaoNotaFiscalVO
    Dim bSimularProducao As Boolean = True

    ''' <summary>
    ''' Tela de detalhes da Nota fiscal (Cancelada ou Normal)
    ''' </summary>
    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal integracaoVO As CdvNotaFiscalSoapWS.integracaoNotaFiscalVO)
        MyBase.New()

        Try


            InitializeComponent()

            ' Errors from the null check and from montaTela are caught here, and errors from
            ' InitializeComponent by the outer block. Both are passed to TrataErro, so the
            ' constructor itself does not throw.
            Try
                'seta as variaveis
                mTpTela = tpTela
                mIntegracaoVO = integracaoVO

                ' This check must run before montaTela, because every line there reads a member of
                ' the record.
                If mIntegracaoVO Is Nothing Then
                    Throw New Exception("Nenhuma informação a ser mostrada.")
                End If

                montaTela()
            Catch ex As Exception
                TrataErro(ex)
            End Try


        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' preenche os campos da nota fiscal no form 
    ''' </summary>
    Private Sub montaTela()

        txtTipoOperacao.Text = mIntegracaoVO.tpOperacao.Trim()
        ' ToShortDateString drops the time of day and uses the current culture's date format.
        txtNotaDataEmissao.Text = mIntegracaoVO.dthEmissao.ToShortDateString()
        txtNotaDataAquisicao.Text = mIntegracaoVO.dthAutorizacao.ToShortDateString()
        txtNotaSerie.Text = mIntegracaoVO.serie.Trim()
        txtChaveNfe.Text = mIntegracaoVO.chave.Trim()
        txtNotaNumero.Text = mIntegracaoVO.numero.ToString()
        ' F2 always shows two decimals with the current culture's separator, so 1234.5 gives "R$
        ' 1234.50" (or "R$ 1234,50").
        txtValor.Text = "R$ " + mIntegracaoVO.valor.ToString("F2")
        txtInscEstadual.Text = mIntegracaoVO.inscricaoEstadual.Trim()
        codCredenciado.Text = mIntegracaoVO.codCredenciado.Trim()

        SetaFormDetalhes(Me, False)
    End Sub

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Me.Close()
    End Sub
End Class
