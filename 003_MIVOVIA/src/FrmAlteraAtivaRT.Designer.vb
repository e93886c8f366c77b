<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAlteraAtivaRT
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMensagem = New System.Windows.Forms.Panel()
        Me.lblMensagem = New System.Windows.Forms.Label()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnInativar = New System.Windows.Forms.Button()
        Me.btnAtivar = New System.Windows.Forms.Button()
        Me.pnlBotoes = New System.Windows.Forms.Panel()
        Me.pnlMensagem.SuspendLayout()
        Me.pnlBotoes.SuspendLayout()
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
        Me.lblMensagem.TabIndex = 0
        Me.lblMensagem.Text = "Selecione a ação que você deseja executar para os credenciados selecionados:"
        Me.lblMensagem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'btnInativar
        '
        Me.btnInativar.Location = New System.Drawing.Point(241, 7)
        Me.btnInativar.Name = "btnInativar"
        Me.btnInativar.Size = New System.Drawing.Size(88, 23)
        Me.btnInativar.TabIndex = 1
        Me.btnInativar.Text = "Não Exigir RT"
        Me.btnInativar.UseVisualStyleBackColor = True
        '
        'btnAtivar
        '
        Me.btnAtivar.Location = New System.Drawing.Point(160, 7)
        Me.btnAtivar.Name = "btnAtivar"
        Me.btnAtivar.Size = New System.Drawing.Size(75, 23)
        Me.btnAtivar.TabIndex = 2
        Me.btnAtivar.Text = "Exigir RT"
        Me.btnAtivar.UseVisualStyleBackColor = True
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.btnAtivar)
        Me.pnlBotoes.Controls.Add(Me.btnInativar)
        Me.pnlBotoes.Controls.Add(Me.btnCancelar)
        Me.pnlBotoes.Location = New System.Drawing.Point(1, 59)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(416, 35)
        Me.pnlBotoes.TabIndex = 2
        '
        'FrmAlteraAtivaRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 95)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.pnlMensagem)
        Me.Name = "FrmAlteraAtivaRT"
        Me.Text = "Alterar Exigência de RT"
        Me.pnlMensagem.ResumeLayout(False)
        Me.pnlBotoes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMensagem As System.Windows.Forms.Panel
    Friend WithEvents lblMensagem As System.Windows.Forms.Label
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnInativar As System.Windows.Forms.Button
    Friend WithEvents btnAtivar As System.Windows.Forms.Button
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
End Class
