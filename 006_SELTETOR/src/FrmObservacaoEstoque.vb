''' <summary>
''' Asks for a stock observation. The constructor calls Observacao, which resizes the form, hides
''' the message panel and Sim button, and shows the justification panel with Salvar. Salvar stores
''' the typed text and sets Prosseguir only when the text is long enough. Não closes with Prosseguir
''' False. Callers read TextoInformado and Prosseguir after the form closes.
''' </summary>
Public Class FrmObservacaoEstoque

#Region " Propriedades "
    Private m_textoInformado As String
    Public Property TextoInformado() As String
        Get
            Return m_textoInformado
        End Get
        Set(ByVal value As String)
            m_textoInformado = value
            ' Also copies the value into the text box, so setting it before showing the form
            ' pre-fills the observation.
            txtTextoInformado.Text = m_textoInformado
        End Set
    End Property

    Private m_prosseguir As Boolean
    Public ReadOnly Property Prosseguir() As Boolean
        Get
            Return m_prosseguir
        End Get
    End Property
#End Region

#Region " Metodos "


    Sub New(ByVal bPlural As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Observacao()

    End Sub

    Private Sub Observacao()
        Me.Size = New Size(Me.Width, 210)
        pnlBotoes.Location = New Point(1, 134)
        pnlMensagem.Visible = False
        pnlJustificativa.Visible = True
        btnSim.Visible = False
        btnSalvar.Visible = True
        Me.Text = "Observações de Estoque"
    End Sub

    Private Sub btnSim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSim.Click
        Observacao()
    End Sub

    Private Sub btnExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click

        ' Requires more than five characters, spaces included: "abcde" (5) is rejected and keeps
        ' the form open, while "abcdef" (6) is accepted.
        If Not (txtTextoInformado.Text.Length > 5) Then
            CCdvGen.Aviso("É obrigatório infomar uma observação!", Me.Text, MsgBoxStyle.OkOnly)
        Else
            m_textoInformado = txtTextoInformado.Text
            m_prosseguir = True
            Me.Close()
        End If
    End Sub

    Private Sub btnNao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNao.Click
        m_prosseguir = False
        Me.Close()
    End Sub
#End Region

End Class
