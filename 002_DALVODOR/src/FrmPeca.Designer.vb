<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPeca
    Inherits NorteNix.MDI.Forms.BaseDadosControle

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 288)
        Me.pnlRodape.Size = New System.Drawing.Size(508, 29)
        Me.pnlRodape.TabIndex = 0
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.txtObs)
        Me.pnlForm.Controls.Add(Me.txtCodigo)
        Me.pnlForm.Controls.Add(Me.txtSituacao)
        Me.pnlForm.Controls.Add(Me.txtIndDiversa)
        Me.pnlForm.Controls.Add(Me.txtNomeCompleto)
        Me.pnlForm.Controls.Add(Me.txtNomeReduzido)
        Me.pnlForm.Size = New System.Drawing.Size(508, 227)
        Me.pnlForm.TabIndex = 0
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Padrao
        Me.prOk.Location = New System.Drawing.Point(267, 3)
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
        Me.txtNomeReduzido.Location = New System.Drawing.Point(6, 38)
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
        Me.txtNomeReduzido.Size = New System.Drawing.Size(491, 20)
        Me.txtNomeReduzido.SomenteMaiusculas = False
        Me.txtNomeReduzido.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtNomeReduzido.TabIndex = 0
        Me.txtNomeReduzido.TabStop = False
        Me.txtNomeReduzido.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeReduzido.TextMask = ""
        Me.txtNomeReduzido.Tipo = NorteNix.Controls.TipoDigitacao.Nenhum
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
        Me.txtNomeCompleto.Location = New System.Drawing.Point(6, 64)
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
        Me.txtNomeCompleto.Size = New System.Drawing.Size(491, 20)
        Me.txtNomeCompleto.SomenteMaiusculas = False
        Me.txtNomeCompleto.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtNomeCompleto.TabIndex = 1
        Me.txtNomeCompleto.TabStop = False
        Me.txtNomeCompleto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCompleto.TextMask = ""
        Me.txtNomeCompleto.Tipo = NorteNix.Controls.TipoDigitacao.Nenhum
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
        Me.txtIndDiversa.Location = New System.Drawing.Point(6, 90)
        Me.txtIndDiversa.Mask = ""
        Me.txtIndDiversa.MaxLength = 0
        Me.txtIndDiversa.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIndDiversa.Multiline = False
        Me.txtIndDiversa.Name = "txtIndDiversa"
        Me.txtIndDiversa.NoBorderReadOnly = True
        Me.txtIndDiversa.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIndDiversa.ReadOnly = True
        Me.txtIndDiversa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIndDiversa.SelTextNoFoco = False
        Me.txtIndDiversa.Size = New System.Drawing.Size(491, 20)
        Me.txtIndDiversa.SomenteMaiusculas = False
        Me.txtIndDiversa.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtIndDiversa.TabIndex = 2
        Me.txtIndDiversa.TabStop = False
        Me.txtIndDiversa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIndDiversa.TextMask = ""
        Me.txtIndDiversa.Tipo = NorteNix.Controls.TipoDigitacao.Nenhum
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
        Me.txtSituacao.Location = New System.Drawing.Point(6, 116)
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
        Me.txtSituacao.Size = New System.Drawing.Size(491, 20)
        Me.txtSituacao.SomenteMaiusculas = False
        Me.txtSituacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtSituacao.TabIndex = 3
        Me.txtSituacao.TabStop = False
        Me.txtSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.TextMask = ""
        Me.txtSituacao.Tipo = NorteNix.Controls.TipoDigitacao.Nenhum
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
        Me.txtCodigo.Location = New System.Drawing.Point(6, 12)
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
        Me.txtCodigo.Size = New System.Drawing.Size(490, 20)
        Me.txtCodigo.SomenteMaiusculas = False
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtCodigo.TabIndex = 4
        Me.txtCodigo.TabStop = False
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Nenhum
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
        Me.txtObs.LeftControl = 115
        Me.txtObs.Location = New System.Drawing.Point(3, 142)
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
        Me.txtObs.Size = New System.Drawing.Size(493, 72)
        Me.txtObs.SomenteMaiusculas = True
        Me.txtObs.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtObs.TabIndex = 7
        Me.txtObs.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObs.TextMask = ""
        Me.txtObs.Tipo = NorteNix.Controls.TipoDigitacao.Nenhum
        Me.txtObs.ToolTipText = ""
        '
        'FrmPeca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(508, 317)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(0, 0)
        Me.Name = "FrmPeca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalhes Peça"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtSituacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtIndDiversa As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeCompleto As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeReduzido As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtObs As NorteNix.Controls.Gerais.prMask
End Class
