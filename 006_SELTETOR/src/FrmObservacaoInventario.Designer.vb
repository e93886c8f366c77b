<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmObservacaoInventario
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlMensagem = New System.Windows.Forms.Panel()
        Me.lblMensagem = New System.Windows.Forms.Label()
        Me.btnNao = New System.Windows.Forms.Button()
        Me.pnlBotoes = New System.Windows.Forms.Panel()
        Me.btnSim = New System.Windows.Forms.Button()
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.pnlJustificativa = New System.Windows.Forms.Panel()
        Me.txtTextoInformado = New NorteNix.Controls.Gerais.prMask()
        Me.pnlMensagem.SuspendLayout()
        Me.pnlBotoes.SuspendLayout()
        Me.pnlJustificativa.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMensagem
        '
        Me.pnlMensagem.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlMensagem.Controls.Add(Me.lblMensagem)
        Me.pnlMensagem.Location = New System.Drawing.Point(1, 1)
        Me.pnlMensagem.Name = "pnlMensagem"
        Me.pnlMensagem.Size = New System.Drawing.Size(416, 59)
        Me.pnlMensagem.TabIndex = 1
        '
        'lblMensagem
        '
        Me.lblMensagem.Location = New System.Drawing.Point(11, 2)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.Size = New System.Drawing.Size(395, 47)
        Me.lblMensagem.TabIndex = 1
        Me.lblMensagem.Text = "Deseja confirmar a observação para os itens selecionados?"
        Me.lblMensagem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNao
        '
        Me.btnNao.Location = New System.Drawing.Point(335, 6)
        Me.btnNao.Name = "btnNao"
        Me.btnNao.Size = New System.Drawing.Size(75, 23)
        Me.btnNao.TabIndex = 0
        Me.btnNao.Text = "Não"
        Me.btnNao.UseVisualStyleBackColor = True
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.btnSim)
        Me.pnlBotoes.Controls.Add(Me.btnSalvar)
        Me.pnlBotoes.Controls.Add(Me.btnNao)
        Me.pnlBotoes.Location = New System.Drawing.Point(1, 134)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(416, 35)
        Me.pnlBotoes.TabIndex = 2
        '
        'btnSim
        '
        Me.btnSim.Location = New System.Drawing.Point(256, 6)
        Me.btnSim.Name = "btnSim"
        Me.btnSim.Size = New System.Drawing.Size(75, 23)
        Me.btnSim.TabIndex = 1
        Me.btnSim.Text = "Sim"
        Me.btnSim.UseVisualStyleBackColor = True
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(256, 6)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvar.TabIndex = 1
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.UseVisualStyleBackColor = True
        Me.btnSalvar.Visible = False
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'pnlJustificativa
        '
        Me.pnlJustificativa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlJustificativa.Controls.Add(Me.txtTextoInformado)
        Me.pnlJustificativa.Location = New System.Drawing.Point(1, 1)
        Me.pnlJustificativa.Name = "pnlJustificativa"
        Me.pnlJustificativa.Size = New System.Drawing.Size(416, 133)
        Me.pnlJustificativa.TabIndex = 1
        Me.pnlJustificativa.Visible = False
        '
        'txtTextoInformado
        '
        Me.txtTextoInformado.AcceptsReturn = False
        Me.txtTextoInformado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTextoInformado.CaracteresAceitos = ""
        Me.txtTextoInformado.CaracteresNaoAceitos = ""
        Me.txtTextoInformado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTextoInformado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTextoInformado.LabelText = ""
        Me.txtTextoInformado.LeftControl = 0
        Me.txtTextoInformado.Location = New System.Drawing.Point(5, 5)
        Me.txtTextoInformado.Mask = ""
        Me.txtTextoInformado.MaxLength = 0
        Me.txtTextoInformado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTextoInformado.Multiline = True
        Me.txtTextoInformado.Name = "txtTextoInformado"
        Me.txtTextoInformado.NoBorderReadOnly = False
        Me.txtTextoInformado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTextoInformado.ReadOnly = False
        Me.txtTextoInformado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTextoInformado.SelTextNoFoco = False
        Me.txtTextoInformado.Size = New System.Drawing.Size(405, 122)
        Me.txtTextoInformado.SomenteMaiusculas = True
        Me.txtTextoInformado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Compativel
        Me.txtTextoInformado.TabIndex = 1
        Me.txtTextoInformado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTextoInformado.TextMask = ""
        Me.txtTextoInformado.Tipo = NorteNix.Controls.TipoDigitacao.SempreMaiusculo
        Me.txtTextoInformado.ToolTipText = ""
        '
        'FrmObservacaoInventario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 171)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.pnlMensagem)
        Me.Controls.Add(Me.pnlJustificativa)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(433, 210)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(433, 133)
        Me.Name = "FrmObservacaoEstoque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Excluir Estoque"
        Me.pnlMensagem.ResumeLayout(False)
        Me.pnlBotoes.ResumeLayout(False)
        Me.pnlJustificativa.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMensagem As System.Windows.Forms.Panel
    Friend WithEvents btnNao As System.Windows.Forms.Button
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents pnlJustificativa As System.Windows.Forms.Panel
    Friend WithEvents txtTextoInformado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblMensagem As System.Windows.Forms.Label
    Friend WithEvents btnSim As System.Windows.Forms.Button
End Class
