''' <summary>
''' Dialog that collects an inventory observation: a caller may prefill TextoInformado, shows the
''' form, then reads Prosseguir and TextoInformado once it closes. Saving stores the text and sets
''' Prosseguir, while the No button closes with Prosseguir false.
''' </summary>
Public Class FrmObservacaoInventario

    Private m_textoInformado As String
    Private m_prosseguir As Boolean

    Public Property TextoInformado() As String
        Get
            Return m_textoInformado
        End Get
        Set(ByVal value As String)
            m_textoInformado = value
            ' The setter also fills the text box, so a value assigned before showing the dialog
            ' appears as editable text.
            txtTextoInformado.Text = m_textoInformado
        End Set
    End Property

    Public ReadOnly Property Prosseguir() As Boolean
        Get
            ' This stays false unless saving succeeds, including when the window is closed another
            ' way.
            Return m_prosseguir
        End Get
    End Property

    Public Sub New(ByVal bPlural As Boolean)
        InitializeComponent()

        Observacao()
    End Sub

    Private Sub Observacao()
        ' The form height is set to 210 and the button panel is moved to y 134 so the buttons sit
        ' below the justification panel once the message panel is hidden.
        Me.Size = New Size(Me.Width, 210)
        pnlBotoes.Location = New Point(1, 134)
        pnlMensagem.Visible = False
        pnlJustificativa.Visible = True
        btnSim.Visible = False
        btnSalvar.Visible = True
        Me.Text = "Observações de Inventário"
    End Sub

    Private Sub btnSim_Click(sender As System.Object, e As System.EventArgs) Handles btnSim.Click
        Observacao()
    End Sub

    Private Sub btnExcluir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalvar.Click
        ' The text must be longer than five characters: "abcde" shows the warning and keeps the
        ' form open, while "abcdef" is accepted.
        If txtTextoInformado.Text.Length > 5 Then
            m_textoInformado = txtTextoInformado.Text
            m_prosseguir = True
            Me.Close()
        Else
            CCdvGen.Aviso("É obrigatório infomar uma observação!", Text, MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub btnNao_Click(sender As System.Object, e As System.EventArgs) Handles btnNao.Click
        m_prosseguir = False
        Me.Close()
    End Sub
End Class
