''' <summary>
''' Dialog that collects a justification text for a stock deletion and tells the caller whether to
''' proceed. The constructor switches the layout straight to the justification panel. Excluir
''' accepts text longer than three characters, stores it and sets Prosseguir before closing, while
''' Não clears it. The caller reads JustificativaExclusao and Prosseguir after the form closes.
''' </summary>
Public Class FrmJustificativaExclusao

#Region "Variáveis Locais"

    Dim m_justificativaExcluscao As String
    ''' <summary>
    ''' Stays False unless Excluir succeeds, so closing the form any other way reads as "do not
    ''' proceed".
    ''' </summary>
    Dim m_prosseguir As Boolean

#End Region

#Region "Propriedades Públicas"

    Public Property JustificativaExclusao() As String
        Get
            Return m_justificativaExcluscao
        End Get
        Set(ByVal value As String)
            m_justificativaExcluscao = value
            ' The setter also fills the text box, so a preset value appears as editable default
            ' text.
            txtJustificativa.Text = m_justificativaExcluscao
        End Set
    End Property

    Public ReadOnly Property Prosseguir() As Boolean
        Get
            Return m_prosseguir
        End Get
    End Property

#End Region

#Region "Construtores"

    Public Sub New(ByVal bPlural As Boolean)
        Me.InitializeComponent()
        Justificativa()
    End Sub

#End Region

#Region "Metodos Locais"

    Private Sub Justificativa()

        ' The height is set to 210 and the button panel is moved to y=134, so the space of the
        ' hidden message panel is removed.
        Me.Size = New System.Drawing.Size(Me.Width, 210)
        pnlBotoes.Location = New System.Drawing.Point(1, 134)
        pnlMensagem.Visible = False
        pnlJustificativa.Visible = True
        btnSim.Visible = False
        btnExcluir.Visible = True
        Me.Text = "Exclusão de Estoque - Justificativa"

    End Sub

#End Region

#Region "Acoes em controles"

    Private Sub btnSim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSim.Click

        Justificativa()

    End Sub

    Private Sub btnExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcluir.Click

        ' At least four characters are required, and spaces count. "abc" is rejected with a
        ' warning and the form stays open.
        If txtJustificativa.Text.Length > 3 Then

            m_justificativaExcluscao = txtJustificativa.Text
            m_prosseguir = True

            Me.Close()

        Else

            CCdvGen.Aviso("É obrigatório infomar uma justificativa!", Me.Text, MsgBoxStyle.OkOnly)

        End If

    End Sub

    Private Sub btnNao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNao.Click

        m_prosseguir = False
        Me.Close()

    End Sub

#End Region

End Class
