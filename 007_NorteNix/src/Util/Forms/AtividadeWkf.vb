' Shows the details of one workflow activity. The constructor builds the window title from the
' activity name, loads the activity into PrAtividades1 by its id, and fills the text boxes from
' what that control loaded. When the control raises ProximaAtividadeAcionada, a Yes/No prompt
' decides whether the event is marked as executed.
Namespace Util.Forms
Friend Class AtividadeWkf

    Friend Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal atividade As NorteNix.Servidor.Webservices.WorkflowWS.atividadeED)

        Me.New()


        Dim nomeAtividadeSemCodigo As String

        nomeAtividadeSemCodigo = atividade.nomeAtividade

        ' Keeps only the text after the first "]", cut at any later "]". For example, "[12]
        ' Aprovar" becomes "Aprovar". A name without "]" is used whole.
        If nomeAtividadeSemCodigo.Contains("]") Then
            nomeAtividadeSemCodigo = nomeAtividadeSemCodigo.Split("]")(1).Trim
        End If

        Me.Text = "Detalhes da atividade " & nomeAtividadeSemCodigo & " de " & NorteNix.Servidor.FunServ.getMTM.NomeOperador

        ' The text boxes are read back from the control, so the argument supplies only the id and
        ' the title name.
        Me.PrAtividades1.CarregaAtividade(atividade.idAtividade)

        Me.txtID.Text = PrAtividades1.getAtividade.idAtividade
        Me.txtNome.Text = PrAtividades1.getAtividade.nomeAtividade
        Me.txtInicio.Text = PrAtividades1.getAtividade.dataInicioAtividade

    End Sub

    Private Sub PrButton1_Click(ByVal Sender As Object, ByVal e As System.EventArgs)

        Dim atividade As New NorteNix.Servidor.Webservices.WorkflowWS.atividadeED

        atividade.idAtividade = Sender.name
        atividade.nomeAtividade = Sender.Text

        MsgBox("Executar atividade " & atividade.idAtividade & " - " & atividade.nomeAtividade & "!")
    End Sub

    Private Sub PrAtividades1_ProximaAtividadeAcionada(ByVal sender As Object, ByVal e As NorteNix.Controls.Workflow.prAtividades.ProximaAtividadeAcionadaEventArgs) Handles PrAtividades1.ProximaAtividadeAcionada
        If MsgBox("Executar atividade " & e.ProximaAtividade.idAtividade & " - " & e.ProximaAtividade.nomeAtividade & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            MsgBox("Executada com sucesso!")
            ' Set only on Yes; on No the flag keeps the value it arrived with.
            e.ExecutadaComSucesso = True
        End If
    End Sub

    Private Sub btnSair_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub
End Class
End Namespace
