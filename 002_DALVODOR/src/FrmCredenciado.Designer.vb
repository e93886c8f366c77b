<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCredenciado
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
        Me.gpbSubGrupo = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbSim = New System.Windows.Forms.RadioButton()
        Me.txtNomeCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.rbNao = New System.Windows.Forms.RadioButton()
        Me.txtCodCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.rbAndamento = New System.Windows.Forms.RadioButton()
        Me.gpbSubGrupo.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbSubGrupo
        '
        Me.gpbSubGrupo.Controls.Add(Me.Label1)
        Me.gpbSubGrupo.Controls.Add(Me.rbSim)
        Me.gpbSubGrupo.Controls.Add(Me.txtNomeCredenciado)
        Me.gpbSubGrupo.Controls.Add(Me.rbAndamento)
        Me.gpbSubGrupo.Controls.Add(Me.rbNao)
        Me.gpbSubGrupo.Controls.Add(Me.txtCodCredenciado)
        Me.gpbSubGrupo.Location = New System.Drawing.Point(6, 6)
        Me.gpbSubGrupo.Name = "gpbSubGrupo"
        Me.gpbSubGrupo.Size = New System.Drawing.Size(428, 120)
        Me.gpbSubGrupo.TabIndex = 1
        Me.gpbSubGrupo.TabStop = False
        Me.gpbSubGrupo.Text = "Credenciado"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 1153
        Me.Label1.Text = "Integrado (Nfe):"
        '
        'rbSim
        '
        Me.rbSim.AutoSize = True
        Me.rbSim.Location = New System.Drawing.Point(124, 84)
        Me.rbSim.Name = "rbSim"
        Me.rbSim.Size = New System.Drawing.Size(42, 17)
        Me.rbSim.TabIndex = 1152
        Me.rbSim.Text = "Sim"
        Me.rbSim.UseVisualStyleBackColor = True
        '
        'txtNomeCredenciado
        '
        Me.txtNomeCredenciado.AcceptsReturn = False
        Me.txtNomeCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeCredenciado.CaracteresAceitos = ""
        Me.txtNomeCredenciado.CaracteresNaoAceitos = ""
        Me.txtNomeCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCredenciado.LabelText = "Nome Credenciado:"
        Me.txtNomeCredenciado.LeftControl = 110
        Me.txtNomeCredenciado.Location = New System.Drawing.Point(15, 55)
        Me.txtNomeCredenciado.Mask = ""
        Me.txtNomeCredenciado.MaxLength = 0
        Me.txtNomeCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeCredenciado.Multiline = False
        Me.txtNomeCredenciado.Name = "txtNomeCredenciado"
        Me.txtNomeCredenciado.NoBorderReadOnly = True
        Me.txtNomeCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeCredenciado.ReadOnly = True
        Me.txtNomeCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeCredenciado.SelTextNoFoco = False
        Me.txtNomeCredenciado.Size = New System.Drawing.Size(203, 20)
        Me.txtNomeCredenciado.SomenteMaiusculas = True
        Me.txtNomeCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoDefine
        Me.txtNomeCredenciado.TabIndex = 0
        Me.txtNomeCredenciado.TabStop = False
        Me.txtNomeCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCredenciado.TextMask = ""
        Me.txtNomeCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.OutrasMascaras
        Me.txtNomeCredenciado.ToolTipText = ""
        '
        'rbNao
        '
        Me.rbNao.AutoSize = True
        Me.rbNao.Location = New System.Drawing.Point(275, 84)
        Me.rbNao.Name = "rbNao"
        Me.rbNao.Size = New System.Drawing.Size(45, 17)
        Me.rbNao.TabIndex = 1151
        Me.rbNao.Text = "Não"
        Me.rbNao.UseVisualStyleBackColor = True
        '
        'txtCodCredenciado
        '
        Me.txtCodCredenciado.AcceptsReturn = False
        Me.txtCodCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodCredenciado.CaracteresAceitos = ""
        Me.txtCodCredenciado.CaracteresNaoAceitos = ""
        Me.txtCodCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodCredenciado.LabelText = "Cod Credenciado:"
        Me.txtCodCredenciado.LeftControl = 110
        Me.txtCodCredenciado.Location = New System.Drawing.Point(16, 29)
        Me.txtCodCredenciado.Mask = ""
        Me.txtCodCredenciado.MaxLength = 0
        Me.txtCodCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodCredenciado.Multiline = False
        Me.txtCodCredenciado.Name = "txtCodCredenciado"
        Me.txtCodCredenciado.NoBorderReadOnly = True
        Me.txtCodCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodCredenciado.ReadOnly = True
        Me.txtCodCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodCredenciado.SelTextNoFoco = False
        Me.txtCodCredenciado.Size = New System.Drawing.Size(203, 20)
        Me.txtCodCredenciado.SomenteMaiusculas = True
        Me.txtCodCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoDefine
        Me.txtCodCredenciado.TabIndex = 0
        Me.txtCodCredenciado.TabStop = False
        Me.txtCodCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodCredenciado.TextMask = ""
        Me.txtCodCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.OutrasMascaras
        Me.txtCodCredenciado.ToolTipText = ""
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Normal
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(196, 135)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 2
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'rbAndamento
        '
        Me.rbAndamento.AutoSize = True
        Me.rbAndamento.Location = New System.Drawing.Point(172, 84)
        Me.rbAndamento.Name = "rbAndamento"
        Me.rbAndamento.Size = New System.Drawing.Size(97, 17)
        Me.rbAndamento.TabIndex = 1151
        Me.rbAndamento.Text = "Em Andamento"
        Me.rbAndamento.UseVisualStyleBackColor = True
        '
        'FrmCredenciado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 169)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gpbSubGrupo)
        Me.MinimumSize = New System.Drawing.Size(348, 101)
        Me.Name = "FrmCredenciado"
        Me.Text = "Editar Credenciado"
        Me.gpbSubGrupo.ResumeLayout(False)
        Me.gpbSubGrupo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbSubGrupo As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbNao As System.Windows.Forms.RadioButton
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents rbAndamento As System.Windows.Forms.RadioButton
End Class
