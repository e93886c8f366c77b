<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFavoritoTipoVeiculo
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
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask
        Me.txtDescricao = New NorteNix.Controls.Gerais.prMask
        Me.txtSituacao = New NorteNix.Controls.Gerais.prMask
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 173)
        Me.pnlRodape.Size = New System.Drawing.Size(535, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.txtCodigo)
        Me.pnlForm.Controls.Add(Me.txtSituacao)
        Me.pnlForm.Controls.Add(Me.txtDescricao)
        Me.pnlForm.Controls.Add(Me.txtCredenciado)
        Me.pnlForm.Size = New System.Drawing.Size(535, 112)
        '
        'prOk
        '
        Me.prOk.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Normal
        Me.prOk.Location = New System.Drawing.Point(294, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.ds
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 3
        Me.prOk.ToolTipText = ""
        '
        'txtCredenciado
        '
        Me.txtCredenciado.AcceptsReturn = False
        Me.txtCredenciado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciado.CaracteresAceitos = ""
        Me.txtCredenciado.CaracteresNaoAceitos = ""
        Me.txtCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.LabelText = "Credenciado:"
        Me.txtCredenciado.LeftControl = 130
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
        Me.txtCredenciado.Size = New System.Drawing.Size(517, 20)
        Me.txtCredenciado.SomenteMaiusculas = True
        Me.txtCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.TabCaracGeral
        Me.txtCredenciado.TabIndex = 0
        Me.txtCredenciado.TabStop = False
        Me.txtCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.TextMask = ""
        Me.txtCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtCredenciado.ToolTipText = ""
        '
        'txtDescricao
        '
        Me.txtDescricao.AcceptsReturn = False
        Me.txtDescricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.CaracteresAceitos = ""
        Me.txtDescricao.CaracteresNaoAceitos = ""
        Me.txtDescricao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDescricao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.LabelText = "Descrição Tipo Veículo:"
        Me.txtDescricao.LeftControl = 130
        Me.txtDescricao.Location = New System.Drawing.Point(6, 64)
        Me.txtDescricao.Mask = ""
        Me.txtDescricao.MaxLength = 0
        Me.txtDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescricao.Multiline = False
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.NoBorderReadOnly = True
        Me.txtDescricao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDescricao.ReadOnly = True
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescricao.SelTextNoFoco = False
        Me.txtDescricao.Size = New System.Drawing.Size(517, 20)
        Me.txtDescricao.SomenteMaiusculas = True
        Me.txtDescricao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.TabCaracGeral
        Me.txtDescricao.TabIndex = 1
        Me.txtDescricao.TabStop = False
        Me.txtDescricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.TextMask = ""
        Me.txtDescricao.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtDescricao.ToolTipText = ""
        '
        'txtSituacao
        '
        Me.txtSituacao.AcceptsReturn = False
        Me.txtSituacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSituacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacao.CaracteresAceitos = ""
        Me.txtSituacao.CaracteresNaoAceitos = ""
        Me.txtSituacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.LabelText = "Situação Tipo Veículo:"
        Me.txtSituacao.LeftControl = 130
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
        Me.txtSituacao.Size = New System.Drawing.Size(517, 20)
        Me.txtSituacao.SomenteMaiusculas = True
        Me.txtSituacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.TabCaracGeral
        Me.txtSituacao.TabIndex = 2
        Me.txtSituacao.TabStop = False
        Me.txtSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.TextMask = ""
        Me.txtSituacao.Tipo = NorteNix.Controls.TipoDigitacao.Texto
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
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.LabelText = "Código Tipo Veículo:"
        Me.txtCodigo.LeftControl = 130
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
        Me.txtCodigo.Size = New System.Drawing.Size(517, 20)
        Me.txtCodigo.SomenteMaiusculas = True
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.TabCaracGeral
        Me.txtCodigo.TabIndex = 3
        Me.txtCodigo.TabStop = False
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtCodigo.ToolTipText = ""
        '
        'FrmFavoritoTipoVeiculo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(535, 202)
        Me.Name = "FrmFavoritoTipoVeiculo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtDescricao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtSituacao As NorteNix.Controls.Gerais.prMask
End Class
