' Loads one peça by its internal number through a web service client, fills read-only detail
' fields with it, and keeps the returned record for the OK button. In Excluir mode the form is
' locked. In Alterar mode, OK sends the edited observation back through the same record. The
' constructor must query before MontaTela runs, since MontaTela reads mPecaED.
Option Strict Off
Option Explicit On

Imports NorteNix.Util
Imports NorteNix.Servidor
Imports SELTETOR

Public Class FrmPeca
    Private mPecaRN As CdvPecaWS.CdvPecaRNImplClient = FunServ.CreateObjWebService(GetType(CdvPecaWS.CdvPecaRNImplClient))
    'Dados da Peça
    Private mPecaED As CdvPecaWS.pecaED

    Private mTpTela As tpAcaoTela


    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal nroIntPeca As Long)
        MyBase.New()

        'Essa chamada é necessária para o Windows Form Designer.
        InitializeComponent()

        Try
            'Consulta a peca no BD
            mPecaED = New CdvPecaWS.pecaED
            mPecaED.nroIntPeca = nroIntPeca
            ' Without the Specified flag set, the XML serializer leaves the number out of the
            ' request.
            mPecaED.nroIntPecaSpecified = True
            ' The query's result replaces the request object; a Nothing result raises the
            ' exception below, which TrataErro handles, so MontaTela never runs.
            mPecaED = mPecaRN.consultaSimples(mPecaED)

            mTpTela = tpTela

            If (mPecaED Is Nothing) Then _
                Throw New Exception("Peça não foi encontrada.")

            'Monta tela com os dados encontrados
            MontaTela()

            If mTpTela = tpAcaoTela.Excluir Then
                CCdvGen.SetaFormDetalhes(Me, False)

                'Força campo observação a ficar visível caso 
                'tenha algum texto na mesma
                If (Not String.IsNullOrEmpty(Me.mPecaED.txtObs)) Then
                    Me.txtObs.ReadOnly = True
                Else
                    ' An empty observation is hidden rather than shown as a blank locked box.
                    Me.txtObs.Visible = False
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub MontaTela()
        Try
            Me.Text = String.Format("Detalhes Peça [{0}]", mPecaED.nroIntPeca)

            Me.DadosControle = mPecaED.controlePropriedades

            Me.txtCodigo.Text = mPecaED.nroIntPeca.ToString()
            ' Trim throws if the name is Nothing; TrataErro catches it, leaving the remaining
            ' fields unfilled.
            Me.txtNomeReduzido.Text = mPecaED.nomeReduzido.Trim
            Me.txtNomeCompleto.Text = mPecaED.nomeCompleto.Trim
            Me.txtSituacao.Text = CCdvGen.BuscaDescricaoSituacao(mPecaED.tpSituacao)
            Me.txtIndDiversa.Text = CCdvGen.BuscaDescricaoSimNao(mPecaED.indDiversa)
            Me.txtObs.Text = mPecaED.txtObs

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Dim obs As String

        ' A Nothing observation counts as "", so an untouched empty text box is not taken as a
        ' change.
        If (Not mPecaED.txtObs Is Nothing) Then obs = mPecaED.txtObs Else obs = ""
        ' Only Alterar mode with changed text calls altera; any other case just closes the form.
        If (mTpTela = tpAcaoTela.Alterar AndAlso obs <> Me.txtObs.Text) Then
            mPecaED.txtObs = Me.txtObs.Text
            mPecaRN.altera(mPecaED)
            MsgBox("Peça alterada com sucesso!", MsgBoxStyle.OkOnly, "Confirmação de operação")
        End If
        Me.Close()
    End Sub
End Class
