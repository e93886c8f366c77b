<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPeca
    Inherits NorteNix.MDI.Forms.BaseDadosControle

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPeca))
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.txtNomeReduzido = New NorteNix.Controls.Gerais.prMask
        Me.txtNomeCompleto = New NorteNix.Controls.Gerais.prMask
        Me.txtIndDiversa = New NorteNix.Controls.Gerais.prMask
        Me.txtSituacao = New NorteNix.Controls.Gerais.prMask
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask
        Me.txtObs = New NorteNix.Controls.Gerais.prMask
        Me.pnlApta = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.rbAptaNao = New System.Windows.Forms.RadioButton
        Me.rbAptaSim = New System.Windows.Forms.RadioButton
        Me.lblAptaReposicao = New System.Windows.Forms.Label
        Me.pnlAptaLabel = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pnlDiverso = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.rbDiversaNao = New System.Windows.Forms.RadioButton
        Me.rbDiversaSim = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.pnlApta.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlAptaLabel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlDiverso.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 314)
        Me.pnlRodape.Size = New System.Drawing.Size(581, 29)
        Me.pnlRodape.TabIndex = 0
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.GroupBox1)
        Me.pnlForm.Size = New System.Drawing.Size(581, 253)
        Me.pnlForm.TabIndex = 0
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes._75
        Me.prOk.Location = New System.Drawing.Point(340, 1)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Direita
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'txtNomeReduzido
        '
        Me.txtNomeReduzido.AcceptsReturn = False
        Me.txtNomeReduzido.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeReduzido.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeReduzido.CaracteresAceitos = ""
        Me.txtNomeReduzido.CaracteresNaoAceitos = ""
        Me.txtNomeReduzido.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeReduzido.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeReduzido.LabelText = "Nome Reduzido:"
        Me.txtNomeReduzido.LeftControl = 110
        Me.txtNomeReduzido.Location = New System.Drawing.Point(7, 37)
        Me.txtNomeReduzido.Mask = ""
        Me.txtNomeReduzido.MaxLength = 30
        Me.txtNomeReduzido.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeReduzido.Multiline = False
        Me.txtNomeReduzido.Name = "txtNomeReduzido"
        Me.txtNomeReduzido.NoBorderReadOnly = True
        Me.txtNomeReduzido.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeReduzido.ReadOnly = True
        Me.txtNomeReduzido.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeReduzido.SelTextNoFoco = False
        Me.txtNomeReduzido.Size = New System.Drawing.Size(550, 20)
        Me.txtNomeReduzido.SomenteMaiusculas = False
        Me.txtNomeReduzido.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Genérica
        Me.txtNomeReduzido.TabIndex = 1
        Me.txtNomeReduzido.TabStop = False
        Me.txtNomeReduzido.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeReduzido.TextMask = ""
        Me.txtNomeReduzido.Tipo = NorteNix.Controls.TipoDigitacao.GeraÇão
        Me.txtNomeReduzido.ToolTipText = ""
        '
        'txtNomeCompleto
        '
        Me.txtNomeCompleto.AcceptsReturn = False
        Me.txtNomeCompleto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeCompleto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeCompleto.CaracteresAceitos = ""
        Me.txtNomeCompleto.CaracteresNaoAceitos = ""
        Me.txtNomeCompleto.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeCompleto.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCompleto.LabelText = "Nome Completo:"
        Me.txtNomeCompleto.LeftControl = 110
        Me.txtNomeCompleto.Location = New System.Drawing.Point(7, 63)
        Me.txtNomeCompleto.Mask = ""
        Me.txtNomeCompleto.MaxLength = 200
        Me.txtNomeCompleto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeCompleto.Multiline = True
        Me.txtNomeCompleto.Name = "txtNomeCompleto"
        Me.txtNomeCompleto.NoBorderReadOnly = True
        Me.txtNomeCompleto.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeCompleto.ReadOnly = True
        Me.txtNomeCompleto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeCompleto.SelTextNoFoco = False
        Me.txtNomeCompleto.Size = New System.Drawing.Size(550, 20)
        Me.txtNomeCompleto.SomenteMaiusculas = False
        Me.txtNomeCompleto.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Genérica
        Me.txtNomeCompleto.TabIndex = 2
        Me.txtNomeCompleto.TabStop = False
        Me.txtNomeCompleto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCompleto.TextMask = ""
        Me.txtNomeCompleto.Tipo = NorteNix.Controls.TipoDigitacao.GeraÇão
        Me.txtNomeCompleto.ToolTipText = ""
        '
        'txtIndDiversa
        '
        Me.txtIndDiversa.AcceptsReturn = False
        Me.txtIndDiversa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIndDiversa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIndDiversa.CaracteresAceitos = ""
        Me.txtIndDiversa.CaracteresNaoAceitos = ""
        Me.txtIndDiversa.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIndDiversa.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIndDiversa.LabelText = "Diversos:"
        Me.txtIndDiversa.LeftControl = 110
        Me.txtIndDiversa.Location = New System.Drawing.Point(7, 115)
        Me.txtIndDiversa.Mask = ""
        Me.txtIndDiversa.MaximumSize = New System.Drawing.Size(550, 20)
        Me.txtIndDiversa.MaxLength = 0
        Me.txtIndDiversa.MinimumSize = New System.Drawing.Size(550, 20)
        Me.txtIndDiversa.Multiline = False
        Me.txtIndDiversa.Name = "txtIndDiversa"
        Me.txtIndDiversa.NoBorderReadOnly = True
        Me.txtIndDiversa.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIndDiversa.ReadOnly = True
        Me.txtIndDiversa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIndDiversa.SelTextNoFoco = False
        Me.txtIndDiversa.Size = New System.Drawing.Size(550, 20)
        Me.txtIndDiversa.SomenteMaiusculas = False
        Me.txtIndDiversa.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Genérica
        Me.txtIndDiversa.TabIndex = 2
        Me.txtIndDiversa.TabStop = False
        Me.txtIndDiversa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIndDiversa.TextMask = ""
        Me.txtIndDiversa.Tipo = NorteNix.Controls.TipoDigitacao.GeraÇão
        Me.txtIndDiversa.ToolTipText = ""
        '
        'txtSituacao
        '
        Me.txtSituacao.AcceptsReturn = False
        Me.txtSituacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSituacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacao.CaracteresAceitos = ""
        Me.txtSituacao.CaracteresNaoAceitos = ""
        Me.txtSituacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.LabelText = "Situação:"
        Me.txtSituacao.LeftControl = 110
        Me.txtSituacao.Location = New System.Drawing.Point(7, 89)
        Me.txtSituacao.Mask = ""
        Me.txtSituacao.MaxLength = 0
        Me.txtSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacao.Multiline = False
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtSituacao.NoBorderReadOnly = True
        Me.txtSituacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacao.ReadOnly = True
        Me.txtSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacao.SelTextNoFoco = False
        Me.txtSituacao.Size = New System.Drawing.Size(550, 20)
        Me.txtSituacao.SomenteMaiusculas = False
        Me.txtSituacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Genérica
        Me.txtSituacao.TabIndex = 3
        Me.txtSituacao.TabStop = False
        Me.txtSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.TextMask = ""
        Me.txtSituacao.Tipo = NorteNix.Controls.TipoDigitacao.GeraÇão
        Me.txtSituacao.ToolTipText = ""
        '
        'txtCodigo
        '
        Me.txtCodigo.AcceptsReturn = False
        Me.txtCodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.CaracteresAceitos = ""
        Me.txtCodigo.CaracteresNaoAceitos = ""
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 110
        Me.txtCodigo.Location = New System.Drawing.Point(7, 11)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLength = 0
        Me.txtCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigo.Multiline = False
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.NoBorderReadOnly = True
        Me.txtCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigo.ReadOnly = True
        Me.txtCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigo.SelTextNoFoco = False
        Me.txtCodigo.Size = New System.Drawing.Size(556, 20)
        Me.txtCodigo.SomenteMaiusculas = False
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Genérica
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TabStop = False
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.GeraÇão
        Me.txtCodigo.ToolTipText = ""
        '
        'txtObs
        '
        Me.txtObs.AcceptsReturn = False
        Me.txtObs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObs.CaracteresAceitos = ""
        Me.txtObs.CaracteresNaoAceitos = ""
        Me.txtObs.CausesValidation = False
        Me.txtObs.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtObs.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObs.LabelText = "Observações:"
        Me.txtObs.LeftControl = 108
        Me.txtObs.Location = New System.Drawing.Point(7, 165)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLength = 4000
        Me.txtObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObs.ReadOnly = False
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObs.SelTextNoFoco = False
        Me.txtObs.Size = New System.Drawing.Size(550, 72)
        Me.txtObs.SomenteMaiusculas = True
        Me.txtObs.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Genérica
        Me.txtObs.TabIndex = 8
        Me.txtObs.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObs.TextMask = ""
        Me.txtObs.Tipo = NorteNix.Controls.TipoDigitacao.GeraÇão
        Me.txtObs.ToolTipText = ""
        '
        'pnlApta
        '
        Me.pnlApta.Controls.Add(Me.rbAptaSim)
        Me.pnlApta.Controls.Add(Me.Panel1)
        Me.pnlApta.Controls.Add(Me.rbAptaNao)
        Me.pnlApta.Location = New System.Drawing.Point(116, 138)
        Me.pnlApta.Name = "pnlApta"
        Me.pnlApta.Size = New System.Drawing.Size(112, 23)
        Me.pnlApta.TabIndex = 1157
        Me.pnlApta.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Location = New System.Drawing.Point(8, -42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(112, 23)
        Me.Panel1.TabIndex = 1158
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(51, 3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton1.TabIndex = 1151
        Me.RadioButton1.Text = "Não"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(42, 17)
        Me.RadioButton2.TabIndex = 1152
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Sim"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'rbAptaNao
        '
        Me.rbAptaNao.AutoSize = True
        Me.rbAptaNao.Location = New System.Drawing.Point(51, 3)
        Me.rbAptaNao.Name = "rbAptaNao"
        Me.rbAptaNao.Size = New System.Drawing.Size(45, 17)
        Me.rbAptaNao.TabIndex = 7
        Me.rbAptaNao.Text = "Não"
        Me.rbAptaNao.UseVisualStyleBackColor = True
        '
        'rbAptaSim
        '
        Me.rbAptaSim.AutoSize = True
        Me.rbAptaSim.Checked = True
        Me.rbAptaSim.Location = New System.Drawing.Point(3, 3)
        Me.rbAptaSim.Name = "rbAptaSim"
        Me.rbAptaSim.Size = New System.Drawing.Size(42, 17)
        Me.rbAptaSim.TabIndex = 6
        Me.rbAptaSim.TabStop = True
        Me.rbAptaSim.Text = "Sim"
        Me.rbAptaSim.UseVisualStyleBackColor = True
        '
        'lblAptaReposicao
        '
        Me.lblAptaReposicao.AutoSize = True
        Me.lblAptaReposicao.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblAptaReposicao.Location = New System.Drawing.Point(1, 5)
        Me.lblAptaReposicao.Name = "lblAptaReposicao"
        Me.lblAptaReposicao.Size = New System.Drawing.Size(27, 13)
        Me.lblAptaReposicao.TabIndex = 0
        Me.lblAptaReposicao.Text = "Não"
        '
        'pnlAptaLabel
        '
        Me.pnlAptaLabel.Controls.Add(Me.lblAptaReposicao)
        Me.pnlAptaLabel.Location = New System.Drawing.Point(116, 138)
        Me.pnlAptaLabel.Name = "pnlAptaLabel"
        Me.pnlAptaLabel.Size = New System.Drawing.Size(112, 23)
        Me.pnlAptaLabel.TabIndex = 1156
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlApta)
        Me.GroupBox1.Controls.Add(Me.txtCodigo)
        Me.GroupBox1.Controls.Add(Me.pnlDiverso)
        Me.GroupBox1.Controls.Add(Me.pnlAptaLabel)
        Me.GroupBox1.Controls.Add(Me.txtNomeReduzido)
        Me.GroupBox1.Controls.Add(Me.txtNomeCompleto)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtIndDiversa)
        Me.GroupBox1.Controls.Add(Me.txtObs)
        Me.GroupBox1.Controls.Add(Me.txtSituacao)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(569, 250)
        Me.GroupBox1.TabIndex = 1158
        Me.GroupBox1.TabStop = False
        '
        'pnlDiverso
        '
        Me.pnlDiverso.Controls.Add(Me.Panel3)
        Me.pnlDiverso.Controls.Add(Me.rbDiversaNao)
        Me.pnlDiverso.Controls.Add(Me.rbDiversaSim)
        Me.pnlDiverso.Location = New System.Drawing.Point(116, 113)
        Me.pnlDiverso.Name = "pnlDiverso"
        Me.pnlDiverso.Size = New System.Drawing.Size(112, 23)
        Me.pnlDiverso.TabIndex = 1157
        Me.pnlDiverso.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton3)
        Me.Panel3.Controls.Add(Me.RadioButton4)
        Me.Panel3.Location = New System.Drawing.Point(8, -42)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(112, 23)
        Me.Panel3.TabIndex = 1158
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(51, 3)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton3.TabIndex = 1151
        Me.RadioButton3.Text = "Não"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(42, 17)
        Me.RadioButton4.TabIndex = 1152
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Sim"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'rbDiversaNao
        '
        Me.rbDiversaNao.AutoSize = True
        Me.rbDiversaNao.Location = New System.Drawing.Point(51, 3)
        Me.rbDiversaNao.Name = "rbDiversaNao"
        Me.rbDiversaNao.Size = New System.Drawing.Size(45, 17)
        Me.rbDiversaNao.TabIndex = 5
        Me.rbDiversaNao.Text = "Não"
        Me.rbDiversaNao.UseVisualStyleBackColor = True
        '
        'rbDiversaSim
        '
        Me.rbDiversaSim.AutoSize = True
        Me.rbDiversaSim.Checked = True
        Me.rbDiversaSim.Location = New System.Drawing.Point(3, 3)
        Me.rbDiversaSim.Name = "rbDiversaSim"
        Me.rbDiversaSim.Size = New System.Drawing.Size(42, 17)
        Me.rbDiversaSim.TabIndex = 4
        Me.rbDiversaSim.TabStop = True
        Me.rbDiversaSim.Text = "Sim"
        Me.rbDiversaSim.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Apta à Reposição:"
        '
        'FrmPeca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(581, 343)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(0, 0)
        Me.Name = "FrmPeca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalhes Peça"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlApta.ResumeLayout(False)
        Me.pnlApta.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlAptaLabel.ResumeLayout(False)
        Me.pnlAptaLabel.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlDiverso.ResumeLayout(False)
        Me.pnlDiverso.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtSituacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtIndDiversa As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeCompleto As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeReduzido As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtObs As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlApta As System.Windows.Forms.Panel
    Friend WithEvents rbAptaNao As System.Windows.Forms.RadioButton
    Friend WithEvents rbAptaSim As System.Windows.Forms.RadioButton
    Friend WithEvents pnlAptaLabel As System.Windows.Forms.Panel
    Friend WithEvents lblAptaReposicao As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlDiverso As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbDiversaNao As System.Windows.Forms.RadioButton
    Friend WithEvents rbDiversaSim As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
