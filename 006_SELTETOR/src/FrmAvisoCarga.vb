' Asks whether to load the vehicle type, model and component tables now. Yes runs the three
' ListasEstaticas loads with a progress bar, and No skips them. Both paths record the outcome in
' CarregamentoCompleto, can set LembrarDecisao, then close the form.
Imports NorteNix.Util

Public Class FrmAvisoCarga

    Public Sub New()

        Try
            ' This call is required by the designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            pnlBarra.Visible = False
            pnlBotoes.Visible = True
            ' The form opens showing only the buttons, so its height is reduced by the hidden bar
            ' panel's height to avoid empty space.
            Me.Height -= pnlBarra.Height

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub btnSim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSim.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            pnlBarra.Visible = True
            pnlBotoes.Visible = False
            ' Swaps the panel heights so the form fits the progress bar instead of the buttons.
            Me.Height -= pnlBotoes.Height
            Me.Height += pnlBarra.Height
            ' LembrarDecisao is only ever set to True here, never cleared.
            If chkLembrar.Checked Then LembrarDecisao = True
            CarregaListaTiposVeiculo()
            ' Progress values are fixed steps after each load, not measured from the work done.
            pgbCarregamento.Value = 70
            CarregarListaModelos()
            pgbCarregamento.Value = 90
            CarregarListaComponentes()
            pgbCarregamento.Value = 100
            CarregamentoCompleto = True
            Me.Close()
        Catch ex As Exception
            ' A failure in any load marks the whole set incomplete, though lists loaded before the
            ' failure stay in the cache.
            CCdvGen.Aviso("Não foi possível concluir o carregamento! Tente novamente mais tarde.", "Carregamento local de tabelas", MsgBoxStyle.OkOnly)
            CarregamentoCompleto = False
            Me.Close()
        End Try
    End Sub

    Private Sub btnNao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNao.Click
        If chkLembrar.Checked Then LembrarDecisao = True
        CarregamentoCompleto = False
        Me.Close()
    End Sub
End Class
