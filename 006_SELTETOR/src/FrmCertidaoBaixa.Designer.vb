<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCertidaoBaixa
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

    'OBSERVAçÂO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblVeiculo = New System.Windows.Forms.Label
        Me.txtCertidao = New NorteNix.Controls.Gerais.prMask
        Me.btnSalvar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.SuspendLayout()
        '
        'lblVeiculo
        '
        Me.lblVeiculo.Location = New System.Drawing.Point(11, 9)
        Me.lblVeiculo.Name = "lblVeiculo"
        Me.lblVeiculo.Size = New System.Drawing.Size(395, 20)
        Me.lblVeiculo.TabIndex = 0
        Me.lblVeiculo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCertidao
        '
        Me.txtCertidao.LabelText = "Certidão de Baixa:"
        Me.txtCertidao.LeftControl = 110
        Me.txtCertidao.Location = New System.Drawing.Point(11, 38)
        Me.txtCertidao.MaxLength = 30
        Me.txtCertidao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCertidao.Name = "txtCertidao"
        Me.txtCertidao.Size = New System.Drawing.Size(300, 20)
        Me.txtCertidao.SomenteMaiusculas = True
        Me.txtCertidao.TabIndex = 1
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(250, 72)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvar.TabIndex = 2
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(331, 72)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 3
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'prValidacao
        '
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmCertidaoBaixa
        '
        Me.AcceptButton = Me.btnSalvar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(417, 105)
        Me.Controls.Add(Me.lblVeiculo)
        Me.Controls.Add(Me.txtCertidao)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCertidaoBaixa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certidão de Baixa"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblVeiculo As System.Windows.Forms.Label
    Friend WithEvents txtCertidao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider

End Class
