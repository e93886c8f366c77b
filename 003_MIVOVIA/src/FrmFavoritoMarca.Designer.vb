<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFavoritoMarca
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask()
        Me.txtMarca = New NorteNix.Controls.Gerais.prMask()
        Me.txtSituacao = New NorteNix.Controls.Gerais.prMask()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 177)
        Me.pnlRodape.Size = New System.Drawing.Size(545, 29)
        Me.pnlRodape.TabIndex = 0
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.txtSituacao)
        Me.pnlForm.Controls.Add(Me.txtMarca)
        Me.pnlForm.Controls.Add(Me.txtCodigo)
        Me.pnlForm.Controls.Add(Me.txtCredenciado)
        Me.pnlForm.Size = New System.Drawing.Size(545, 116)
        Me.pnlForm.TabIndex = 0
        '
        'txtCredenciado
        '
        Me.txtCredenciado.AcceptsReturn = False
        Me.txtCredenciado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciado.CaracteresAceitos = ""
        Me.txtCredenciado.CaracteresNaoAceitos = ""
        Me.txtCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.LabelText = "Credenciado:"
        Me.txtCredenciado.LeftControl = 100
        Me.txtCredenciado.Location = New System.Drawing.Point(6, 12)
        Me.txtCredenciado.Mask = ""
        Me.txtCredenciado.MaxLength = 0
        Me.txtCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCredenciado.Multiline = False
        Me.txtCredenciado.Name = "txtCredenciado"
        Me.txtCredenciado.NoBorderReadOnly = True
        Me.txtCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCredenciado.ReadOnly = True
        Me.txtCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCredenciado.SelTextNoFoco = False
        Me.txtCredenciado.Size = New System.Drawing.Size(527, 20)
        Me.txtCredenciado.SomenteMaiusculas = True
        Me.txtCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtCredenciado.TabIndex = 0
        Me.txtCredenciado.TabStop = False
        Me.txtCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.TextMask = ""
        Me.txtCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtCredenciado.ToolTipText = ""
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
        Me.txtCodigo.LeftControl = 100
        Me.txtCodigo.Location = New System.Drawing.Point(6, 38)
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
        Me.txtCodigo.Size = New System.Drawing.Size(527, 20)
        Me.txtCodigo.SomenteMaiusculas = True
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.TabStop = False
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtCodigo.ToolTipText = ""
        '
        'txtMarca
        '
        Me.txtMarca.AcceptsReturn = False
        Me.txtMarca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarca.CaracteresAceitos = ""
        Me.txtMarca.CaracteresNaoAceitos = ""
        Me.txtMarca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarca.LabelText = "Marca:"
        Me.txtMarca.LeftControl = 100
        Me.txtMarca.Location = New System.Drawing.Point(6, 64)
        Me.txtMarca.Mask = ""
        Me.txtMarca.MaxLength = 0
        Me.txtMarca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarca.Multiline = False
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.NoBorderReadOnly = True
        Me.txtMarca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarca.ReadOnly = True
        Me.txtMarca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarca.SelTextNoFoco = False
        Me.txtMarca.Size = New System.Drawing.Size(527, 20)
        Me.txtMarca.SomenteMaiusculas = True
        Me.txtMarca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtMarca.TabIndex = 2
        Me.txtMarca.TabStop = False
        Me.txtMarca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarca.TextMask = ""
        Me.txtMarca.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtMarca.ToolTipText = ""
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
        Me.txtSituacao.LeftControl = 100
        Me.txtSituacao.Location = New System.Drawing.Point(6, 90)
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
        Me.txtSituacao.Size = New System.Drawing.Size(527, 20)
        Me.txtSituacao.SomenteMaiusculas = True
        Me.txtSituacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtSituacao.TabIndex = 3
        Me.txtSituacao.TabStop = False
        Me.txtSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.TextMask = ""
        Me.txtSituacao.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtSituacao.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.PequenoTamanho
        Me.prOk.Location = New System.Drawing.Point(299, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.CancelarOk
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 3
        Me.prOk.ToolTipText = ""
        '
        'FrmFavoritoMarca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(545, 206)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FrmFavoritoMarca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtMarca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtSituacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
End Class
