<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInventarioEstoqueDetalhes
    Inherits NorteNix.MDI.Forms.BaseDadosControle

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
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.txtNomePeca = New NorteNix.Controls.Gerais.prMask()
        Me.txtDataInventario = New NorteNix.Controls.Gerais.prMask()
        Me.txtUsuario = New NorteNix.Controls.Gerais.prMask()
        Me.txtQtdAvulsas = New NorteNix.Controls.Gerais.prMask()
        Me.txtQtdAcopladas = New NorteNix.Controls.Gerais.prMask()
        Me.txtQtdTotal = New NorteNix.Controls.Gerais.prMask()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 252)
        Me.pnlRodape.Size = New System.Drawing.Size(535, 29)
        Me.pnlRodape.TabIndex = 0
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.GroupBox1)
        Me.pnlForm.Size = New System.Drawing.Size(535, 191)
        Me.pnlForm.TabIndex = 0
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Largura75
        Me.prOk.Location = New System.Drawing.Point(294, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Direita
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'txtNomePeca
        '
        Me.txtNomePeca.AcceptsReturn = False
        Me.txtNomePeca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomePeca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomePeca.CaracteresAceitos = ""
        Me.txtNomePeca.CaracteresNaoAceitos = ""
        Me.txtNomePeca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomePeca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomePeca.LabelText = "Peça Selecionada:"
        Me.txtNomePeca.LeftControl = 110
        Me.txtNomePeca.Location = New System.Drawing.Point(7, 19)
        Me.txtNomePeca.Mask = ""
        Me.txtNomePeca.MaxLength = 30
        Me.txtNomePeca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomePeca.Multiline = False
        Me.txtNomePeca.Name = "txtNomePeca"
        Me.txtNomePeca.NoBorderReadOnly = True
        Me.txtNomePeca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomePeca.ReadOnly = True
        Me.txtNomePeca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomePeca.SelTextNoFoco = False
        Me.txtNomePeca.Size = New System.Drawing.Size(510, 20)
        Me.txtNomePeca.SomenteMaiusculas = False
        Me.txtNomePeca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.SemTabela
        Me.txtNomePeca.TabIndex = 1
        Me.txtNomePeca.TabStop = False
        Me.txtNomePeca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomePeca.TextMask = ""
        Me.txtNomePeca.Tipo = NorteNix.Controls.TipoDigitacao.SemTipo
        Me.txtNomePeca.ToolTipText = ""
        '
        'txtDataInventario
        '
        Me.txtDataInventario.AcceptsReturn = False
        Me.txtDataInventario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDataInventario.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataInventario.CaracteresAceitos = ""
        Me.txtDataInventario.CaracteresNaoAceitos = ""
        Me.txtDataInventario.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataInventario.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataInventario.LabelText = "Data Última Revisão:"
        Me.txtDataInventario.LeftControl = 110
        Me.txtDataInventario.Location = New System.Drawing.Point(7, 45)
        Me.txtDataInventario.Mask = ""
        Me.txtDataInventario.MaxLength = 200
        Me.txtDataInventario.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataInventario.Multiline = True
        Me.txtDataInventario.Name = "txtDataInventario"
        Me.txtDataInventario.NoBorderReadOnly = True
        Me.txtDataInventario.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataInventario.ReadOnly = True
        Me.txtDataInventario.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataInventario.SelTextNoFoco = False
        Me.txtDataInventario.Size = New System.Drawing.Size(510, 20)
        Me.txtDataInventario.SomenteMaiusculas = False
        Me.txtDataInventario.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.SemTabela
        Me.txtDataInventario.TabIndex = 2
        Me.txtDataInventario.TabStop = False
        Me.txtDataInventario.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataInventario.TextMask = ""
        Me.txtDataInventario.Tipo = NorteNix.Controls.TipoDigitacao.SemTipo
        Me.txtDataInventario.ToolTipText = ""
        '
        'txtUsuario
        '
        Me.txtUsuario.AcceptsReturn = False
        Me.txtUsuario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUsuario.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUsuario.CaracteresAceitos = ""
        Me.txtUsuario.CaracteresNaoAceitos = ""
        Me.txtUsuario.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtUsuario.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUsuario.LabelText = "Usuário que realizou:"
        Me.txtUsuario.LeftControl = 111
        Me.txtUsuario.Location = New System.Drawing.Point(7, 71)
        Me.txtUsuario.Mask = ""
        Me.txtUsuario.MaxLength = 200
        Me.txtUsuario.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUsuario.Multiline = True
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.NoBorderReadOnly = True
        Me.txtUsuario.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUsuario.ReadOnly = True
        Me.txtUsuario.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUsuario.SelTextNoFoco = False
        Me.txtUsuario.Size = New System.Drawing.Size(510, 20)
        Me.txtUsuario.SomenteMaiusculas = False
        Me.txtUsuario.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.SemTabela
        Me.txtUsuario.TabIndex = 2
        Me.txtUsuario.TabStop = False
        Me.txtUsuario.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUsuario.TextMask = ""
        Me.txtUsuario.Tipo = NorteNix.Controls.TipoDigitacao.SemTipo
        Me.txtUsuario.ToolTipText = ""
        '
        'txtQtdAvulsas
        '
        Me.txtQtdAvulsas.AcceptsReturn = False
        Me.txtQtdAvulsas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQtdAvulsas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdAvulsas.CaracteresAceitos = ""
        Me.txtQtdAvulsas.CaracteresNaoAceitos = ""
        Me.txtQtdAvulsas.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtQtdAvulsas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdAvulsas.LabelText = "Qtd Avulsas na Data da Revisão:"
        Me.txtQtdAvulsas.LeftControl = 170
        Me.txtQtdAvulsas.Location = New System.Drawing.Point(7, 97)
        Me.txtQtdAvulsas.Mask = ""
        Me.txtQtdAvulsas.MaxLength = 200
        Me.txtQtdAvulsas.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdAvulsas.Multiline = True
        Me.txtQtdAvulsas.Name = "txtQtdAvulsas"
        Me.txtQtdAvulsas.NoBorderReadOnly = True
        Me.txtQtdAvulsas.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtQtdAvulsas.ReadOnly = True
        Me.txtQtdAvulsas.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdAvulsas.SelTextNoFoco = False
        Me.txtQtdAvulsas.Size = New System.Drawing.Size(510, 20)
        Me.txtQtdAvulsas.SomenteMaiusculas = False
        Me.txtQtdAvulsas.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.SemTabela
        Me.txtQtdAvulsas.TabIndex = 2
        Me.txtQtdAvulsas.TabStop = False
        Me.txtQtdAvulsas.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdAvulsas.TextMask = ""
        Me.txtQtdAvulsas.Tipo = NorteNix.Controls.TipoDigitacao.SemTipo
        Me.txtQtdAvulsas.ToolTipText = ""
        '
        'txtQtdAcopladas
        '
        Me.txtQtdAcopladas.AcceptsReturn = False
        Me.txtQtdAcopladas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQtdAcopladas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdAcopladas.CaracteresAceitos = ""
        Me.txtQtdAcopladas.CaracteresNaoAceitos = ""
        Me.txtQtdAcopladas.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtQtdAcopladas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdAcopladas.LabelText = "Qtd Acopladas na Data da Revisão:"
        Me.txtQtdAcopladas.LeftControl = 183
        Me.txtQtdAcopladas.Location = New System.Drawing.Point(7, 123)
        Me.txtQtdAcopladas.Mask = ""
        Me.txtQtdAcopladas.MaxLength = 200
        Me.txtQtdAcopladas.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdAcopladas.Multiline = True
        Me.txtQtdAcopladas.Name = "txtQtdAcopladas"
        Me.txtQtdAcopladas.NoBorderReadOnly = True
        Me.txtQtdAcopladas.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtQtdAcopladas.ReadOnly = True
        Me.txtQtdAcopladas.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdAcopladas.SelTextNoFoco = False
        Me.txtQtdAcopladas.Size = New System.Drawing.Size(510, 20)
        Me.txtQtdAcopladas.SomenteMaiusculas = False
        Me.txtQtdAcopladas.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.SemTabela
        Me.txtQtdAcopladas.TabIndex = 2
        Me.txtQtdAcopladas.TabStop = False
        Me.txtQtdAcopladas.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdAcopladas.TextMask = ""
        Me.txtQtdAcopladas.Tipo = NorteNix.Controls.TipoDigitacao.SemTipo
        Me.txtQtdAcopladas.ToolTipText = ""
        '
        'txtQtdTotal
        '
        Me.txtQtdTotal.AcceptsReturn = False
        Me.txtQtdTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQtdTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdTotal.CaracteresAceitos = ""
        Me.txtQtdTotal.CaracteresNaoAceitos = ""
        Me.txtQtdTotal.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtQtdTotal.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdTotal.LabelText = "Qtd Total na Data da Revisão:"
        Me.txtQtdTotal.LeftControl = 157
        Me.txtQtdTotal.Location = New System.Drawing.Point(7, 149)
        Me.txtQtdTotal.Mask = ""
        Me.txtQtdTotal.MaxLength = 200
        Me.txtQtdTotal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdTotal.Multiline = True
        Me.txtQtdTotal.Name = "txtQtdTotal"
        Me.txtQtdTotal.NoBorderReadOnly = True
        Me.txtQtdTotal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtQtdTotal.ReadOnly = True
        Me.txtQtdTotal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdTotal.SelTextNoFoco = False
        Me.txtQtdTotal.Size = New System.Drawing.Size(510, 20)
        Me.txtQtdTotal.SomenteMaiusculas = False
        Me.txtQtdTotal.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.SemTabela
        Me.txtQtdTotal.TabIndex = 2
        Me.txtQtdTotal.TabStop = False
        Me.txtQtdTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdTotal.TextMask = ""
        Me.txtQtdTotal.Tipo = NorteNix.Controls.TipoDigitacao.SemTipo
        Me.txtQtdTotal.ToolTipText = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtNomePeca)
        Me.GroupBox1.Controls.Add(Me.txtDataInventario)
        Me.GroupBox1.Controls.Add(Me.txtUsuario)
        Me.GroupBox1.Controls.Add(Me.txtQtdAcopladas)
        Me.GroupBox1.Controls.Add(Me.txtQtdAvulsas)
        Me.GroupBox1.Controls.Add(Me.txtQtdTotal)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(526, 187)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'FrmInventarioEstoqueDetalhes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 281)
        Me.Name = "FrmInventarioEstoqueDetalhes"
        Me.Text = "Detalhes Inventário"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNomePeca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDataInventario As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtUsuario As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtQtdAvulsas As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtQtdAcopladas As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtQtdTotal As NorteNix.Controls.Gerais.prMask
End Class
