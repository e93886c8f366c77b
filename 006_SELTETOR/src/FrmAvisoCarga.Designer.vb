<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAvisoCarga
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
        Me.pgbCarregamento = New System.Windows.Forms.ProgressBar
        Me.pnlBarra = New System.Windows.Forms.Panel
        Me.pnlMensagem = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblMensagem = New System.Windows.Forms.Label
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.chkLembrar = New System.Windows.Forms.CheckBox
        Me.btnNao = New System.Windows.Forms.Button
        Me.btnSim = New System.Windows.Forms.Button
        Me.pnlBarra.SuspendLayout()
        Me.pnlMensagem.SuspendLayout()
        Me.pnlBotoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'pgbCarregamento
        '
        Me.pgbCarregamento.Location = New System.Drawing.Point(12, 11)
        Me.pgbCarregamento.Name = "pgbCarregamento"
        Me.pgbCarregamento.Size = New System.Drawing.Size(394, 23)
        Me.pgbCarregamento.TabIndex = 2
        Me.pgbCarregamento.UseWaitCursor = True
        Me.pgbCarregamento.Value = 30
        '
        'pnlBarra
        '
        Me.pnlBarra.Controls.Add(Me.pgbCarregamento)
        Me.pnlBarra.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBarra.Location = New System.Drawing.Point(0, 130)
        Me.pnlBarra.Name = "pnlBarra"
        Me.pnlBarra.Size = New System.Drawing.Size(418, 45)
        Me.pnlBarra.TabIndex = 2
        Me.pnlBarra.UseWaitCursor = True
        '
        'pnlMensagem
        '
        Me.pnlMensagem.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlMensagem.Controls.Add(Me.Label1)
        Me.pnlMensagem.Controls.Add(Me.lblMensagem)
        Me.pnlMensagem.Location = New System.Drawing.Point(0, 0)
        Me.pnlMensagem.Name = "pnlMensagem"
        Me.pnlMensagem.Size = New System.Drawing.Size(417, 85)
        Me.pnlMensagem.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(11, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(402, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "A carga das tabelas não é obrigatória mas, em alguns casos, torna o funcionamento" & _
            " das telas mais rápido."
        '
        'lblMensagem
        '
        Me.lblMensagem.Location = New System.Drawing.Point(11, 2)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.Size = New System.Drawing.Size(395, 47)
        Me.lblMensagem.TabIndex = 0
        Me.lblMensagem.Text = "Deseja realizar a carga das tabelas de TIPO/MARCA/MODELO/COMPONENTE neste momento?"
        Me.lblMensagem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.chkLembrar)
        Me.pnlBotoes.Controls.Add(Me.btnNao)
        Me.pnlBotoes.Controls.Add(Me.btnSim)
        Me.pnlBotoes.Location = New System.Drawing.Point(0, 85)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(417, 45)
        Me.pnlBotoes.TabIndex = 4
        '
        'chkLembrar
        '
        Me.chkLembrar.AutoSize = True
        Me.chkLembrar.Checked = True
        Me.chkLembrar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLembrar.Location = New System.Drawing.Point(12, 14)
        Me.chkLembrar.Name = "chkLembrar"
        Me.chkLembrar.Size = New System.Drawing.Size(135, 17)
        Me.chkLembrar.TabIndex = 1
        Me.chkLembrar.Text = "Lembrar minha decisão"
        Me.chkLembrar.UseVisualStyleBackColor = True
        Me.chkLembrar.Visible = False
        '
        'btnNao
        '
        Me.btnNao.Location = New System.Drawing.Point(338, 10)
        Me.btnNao.Name = "btnNao"
        Me.btnNao.Size = New System.Drawing.Size(75, 23)
        Me.btnNao.TabIndex = 0
        Me.btnNao.Text = "Não"
        Me.btnNao.UseVisualStyleBackColor = True
        '
        'btnSim
        '
        Me.btnSim.Location = New System.Drawing.Point(257, 10)
        Me.btnSim.Name = "btnSim"
        Me.btnSim.Size = New System.Drawing.Size(75, 23)
        Me.btnSim.TabIndex = 0
        Me.btnSim.Text = "Sim"
        Me.btnSim.UseVisualStyleBackColor = True
        '
        'FrmAvisoCarga
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 175)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.pnlMensagem)
        Me.Controls.Add(Me.pnlBarra)
        Me.Name = "FrmAvisoCarga"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carregando TIPO/MARCA/MODELO/COMPONENTE..."
        Me.pnlBarra.ResumeLayout(False)
        Me.pnlMensagem.ResumeLayout(False)
        Me.pnlBotoes.ResumeLayout(False)
        Me.pnlBotoes.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pgbCarregamento As System.Windows.Forms.ProgressBar
    Friend WithEvents pnlBarra As System.Windows.Forms.Panel
    Friend WithEvents pnlMensagem As System.Windows.Forms.Panel
    Friend WithEvents lblMensagem As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents chkLembrar As System.Windows.Forms.CheckBox
    Friend WithEvents btnNao As System.Windows.Forms.Button
    Friend WithEvents btnSim As System.Windows.Forms.Button
End Class
