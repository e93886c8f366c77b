<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfirmaDesmonte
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
        Me.pnlBotoes = New System.Windows.Forms.Panel()
        Me.btnDesacoplar = New System.Windows.Forms.Button()
        Me.btnDesmontar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.lblMensagem = New System.Windows.Forms.Label()
        Me.pnlMensagem = New System.Windows.Forms.Panel()
        Me.pnlBotoes.SuspendLayout()
        Me.pnlMensagem.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.btnDesacoplar)
        Me.pnlBotoes.Controls.Add(Me.btnDesmontar)
        Me.pnlBotoes.Controls.Add(Me.btnCancelar)
        Me.pnlBotoes.Location = New System.Drawing.Point(1, 59)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(416, 35)
        Me.pnlBotoes.TabIndex = 0
        '
        'btnDesacoplar
        '
        Me.btnDesacoplar.Location = New System.Drawing.Point(106, 7)
        Me.btnDesacoplar.Name = "btnDesacoplar"
        Me.btnDesacoplar.Size = New System.Drawing.Size(75, 23)
        Me.btnDesacoplar.TabIndex = 2
        Me.btnDesacoplar.Text = "Desacoplar"
        Me.btnDesacoplar.UseVisualStyleBackColor = True
        '
        'btnDesmontar
        '
        Me.btnDesmontar.Location = New System.Drawing.Point(187, 7)
        Me.btnDesmontar.Name = "btnDesmontar"
        Me.btnDesmontar.Size = New System.Drawing.Size(142, 23)
        Me.btnDesmontar.TabIndex = 1
        Me.btnDesmontar.Text = "Desmontar Componentes"
        Me.btnDesmontar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(335, 7)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 0
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'lblMensagem
        '
        Me.lblMensagem.Location = New System.Drawing.Point(11, 2)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.Size = New System.Drawing.Size(395, 47)
        Me.lblMensagem.TabIndex = 0
        Me.lblMensagem.Text = "Você deseja desacoplar essa peça de sua origem ou desmontar os componentes dessa p" & _
            "eça?"
        Me.lblMensagem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMensagem
        '
        Me.pnlMensagem.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlMensagem.Controls.Add(Me.lblMensagem)
        Me.pnlMensagem.Location = New System.Drawing.Point(1, 1)
        Me.pnlMensagem.Name = "pnlMensagem"
        Me.pnlMensagem.Size = New System.Drawing.Size(416, 59)
        Me.pnlMensagem.TabIndex = 0
        '
        'FrmConfirmaDesmonte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 95)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.pnlMensagem)
        Me.Name = "FrmConfirmaDesmonte"
        Me.Text = "Confirmar Desmonte"
        Me.pnlBotoes.ResumeLayout(False)
        Me.pnlMensagem.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents btnDesacoplar As System.Windows.Forms.Button
    Friend WithEvents btnDesmontar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents lblMensagem As System.Windows.Forms.Label
    Friend WithEvents pnlMensagem As System.Windows.Forms.Panel
End Class
