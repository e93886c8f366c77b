<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfirmaAvaliacao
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
        Me.pnlBotoes = New System.Windows.Forms.Panel()
        Me.btnConfirmar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.pnlMensagem = New System.Windows.Forms.Panel()
        Me.cbStatusAvaliacao = New NorteNix.Controls.Gerais.prCombo()
        Me.lblMensagem = New System.Windows.Forms.Label()
        Me.pnlBotoes.SuspendLayout()
        Me.pnlMensagem.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.btnConfirmar)
        Me.pnlBotoes.Controls.Add(Me.btnCancelar)
        Me.pnlBotoes.Location = New System.Drawing.Point(1, 53)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(506, 35)
        Me.pnlBotoes.TabIndex = 2
        '
        'btnConfirmar
        '
        Me.btnConfirmar.Location = New System.Drawing.Point(340, 7)
        Me.btnConfirmar.Name = "btnConfirmar"
        Me.btnConfirmar.Size = New System.Drawing.Size(75, 23)
        Me.btnConfirmar.TabIndex = 1
        Me.btnConfirmar.Text = "Confirmar"
        Me.btnConfirmar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(421, 7)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 0
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'pnlMensagem
        '
        Me.pnlMensagem.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlMensagem.Controls.Add(Me.cbStatusAvaliacao)
        Me.pnlMensagem.Controls.Add(Me.lblMensagem)
        Me.pnlMensagem.Location = New System.Drawing.Point(1, 1)
        Me.pnlMensagem.Name = "pnlMensagem"
        Me.pnlMensagem.Size = New System.Drawing.Size(506, 54)
        Me.pnlMensagem.TabIndex = 1
        '
        'cbStatusAvaliacao
        '
        Me.cbStatusAvaliacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbStatusAvaliacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbStatusAvaliacao.ColDelim = ";"
        Me.cbStatusAvaliacao.DisplayMember = ""
        Me.cbStatusAvaliacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStatusAvaliacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbStatusAvaliacao.LabelText = ""
        Me.cbStatusAvaliacao.LeftControl = 0
        Me.cbStatusAvaliacao.Location = New System.Drawing.Point(270, 16)
        Me.cbStatusAvaliacao.MaxLength = 0
        Me.cbStatusAvaliacao.Name = "cbStatusAvaliacao"
        Me.cbStatusAvaliacao.NomeChaveHistorico = ""
        Me.cbStatusAvaliacao.ReadOnly = False
        Me.cbStatusAvaliacao.Size = New System.Drawing.Size(226, 21)
        Me.cbStatusAvaliacao.SomenteMaiusculas = False
        Me.cbStatusAvaliacao.Sorted = False
        Me.cbStatusAvaliacao.TabIndex = 2
        Me.cbStatusAvaliacao.Tipo = NorteNix.Controls.TipoDigitacao.Combo
        Me.cbStatusAvaliacao.ToolTipText = ""
        Me.cbStatusAvaliacao.UsarHistorico = False
        Me.cbStatusAvaliacao.ValueCol = 0
        Me.cbStatusAvaliacao.ValueMember = ""
        '
        'lblMensagem
        '
        Me.lblMensagem.Location = New System.Drawing.Point(7, 2)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.Size = New System.Drawing.Size(395, 47)
        Me.lblMensagem.TabIndex = 0
        Me.lblMensagem.Text = "Defina uma situação para os estoques selecionados:"
        Me.lblMensagem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmConfirmaAvaliacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 88)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.pnlMensagem)
        Me.Name = "FrmConfirmaAvaliacao"
        Me.Text = "Avaliação de Estoque"
        Me.pnlBotoes.ResumeLayout(False)
        Me.pnlMensagem.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents btnConfirmar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents pnlMensagem As System.Windows.Forms.Panel
    Friend WithEvents lblMensagem As System.Windows.Forms.Label
    Friend WithEvents cbStatusAvaliacao As NorteNix.Controls.Gerais.prCombo
End Class
