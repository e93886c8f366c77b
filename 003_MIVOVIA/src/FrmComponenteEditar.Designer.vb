<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponenteEditar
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmComponenteEditar))
        Me.txtTipoVeiculo = New NorteNix.Controls.Gerais.prMask
        Me.txtComponente = New NorteNix.Controls.Gerais.prMask
        Me.txtComponenteOrig = New NorteNix.Controls.Gerais.prMask
        Me.txtNroOrdenacao = New NorteNix.Controls.Gerais.prMask
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.gbxGeral = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rbPrazoNao = New System.Windows.Forms.RadioButton
        Me.rbPrazoSim = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rdoRTNao = New System.Windows.Forms.RadioButton
        Me.rdoRTSim = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoBloqueioNao = New System.Windows.Forms.RadioButton
        Me.rdoBloqueioSim = New System.Windows.Forms.RadioButton
        Me.pnlDesmonteObrigatorio = New System.Windows.Forms.Panel
        Me.rdoDesmonteObrigatorioNao = New System.Windows.Forms.RadioButton
        Me.rdoDesmonteObrigatorioSim = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDesmonteObrigatorio = New System.Windows.Forms.Label
        Me.txtQtdMaxima = New NorteNix.Controls.Gerais.prMask
        Me.ilTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.gbxGeral.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlDesmonteObrigatorio.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 332)
        Me.pnlRodape.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlRodape.Size = New System.Drawing.Size(711, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.gbxGeral)
        Me.pnlForm.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlForm.Size = New System.Drawing.Size(711, 271)
        '
        'txtTipoVeiculo
        '
        Me.txtTipoVeiculo.AcceptsReturn = False
        Me.txtTipoVeiculo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoVeiculo.CaracteresAceitos = ""
        Me.txtTipoVeiculo.CaracteresNaoAceitos = ""
        Me.txtTipoVeiculo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoVeiculo.LabelText = "Tipo Veículo:"
        Me.txtTipoVeiculo.LeftControl = 150
        Me.txtTipoVeiculo.Location = New System.Drawing.Point(6, 19)
        Me.txtTipoVeiculo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTipoVeiculo.Mask = ""
        Me.txtTipoVeiculo.MaxLength = 0
        Me.txtTipoVeiculo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoVeiculo.Multiline = False
        Me.txtTipoVeiculo.Name = "txtTipoVeiculo"
        Me.txtTipoVeiculo.NoBorderReadOnly = True
        Me.txtTipoVeiculo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoVeiculo.ReadOnly = True
        Me.txtTipoVeiculo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoVeiculo.SelTextNoFoco = False
        Me.txtTipoVeiculo.Size = New System.Drawing.Size(541, 20)
        Me.txtTipoVeiculo.SomenteMaiusculas = False
        Me.txtTipoVeiculo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.ComTabelaCaracteres
        Me.txtTipoVeiculo.TabIndex = 0
        Me.txtTipoVeiculo.TabStop = False
        Me.txtTipoVeiculo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoVeiculo.TextMask = ""
        Me.txtTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtTipoVeiculo.ToolTipText = ""
        '
        'txtComponente
        '
        Me.txtComponente.AcceptsReturn = False
        Me.txtComponente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComponente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponente.CaracteresAceitos = ""
        Me.txtComponente.CaracteresNaoAceitos = ""
        Me.txtComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.LabelText = "Componente:"
        Me.txtComponente.LeftControl = 150
        Me.txtComponente.Location = New System.Drawing.Point(6, 45)
        Me.txtComponente.Margin = New System.Windows.Forms.Padding(4)
        Me.txtComponente.Mask = ""
        Me.txtComponente.MaxLength = 0
        Me.txtComponente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComponente.Multiline = False
        Me.txtComponente.Name = "txtComponente"
        Me.txtComponente.NoBorderReadOnly = True
        Me.txtComponente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComponente.ReadOnly = True
        Me.txtComponente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComponente.SelTextNoFoco = False
        Me.txtComponente.Size = New System.Drawing.Size(688, 20)
        Me.txtComponente.SomenteMaiusculas = False
        Me.txtComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.ComTabelaCaracteres
        Me.txtComponente.TabIndex = 1
        Me.txtComponente.TabStop = False
        Me.txtComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.TextMask = ""
        Me.txtComponente.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtComponente.ToolTipText = ""
        '
        'txtComponenteOrig
        '
        Me.txtComponenteOrig.AcceptsReturn = False
        Me.txtComponenteOrig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComponenteOrig.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponenteOrig.CaracteresAceitos = ""
        Me.txtComponenteOrig.CaracteresNaoAceitos = ""
        Me.txtComponenteOrig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComponenteOrig.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComponenteOrig.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteOrig.LabelText = "Componente Originário:"
        Me.txtComponenteOrig.LeftControl = 163
        Me.txtComponenteOrig.Location = New System.Drawing.Point(6, 71)
        Me.txtComponenteOrig.Margin = New System.Windows.Forms.Padding(4)
        Me.txtComponenteOrig.Mask = ""
        Me.txtComponenteOrig.MaxLength = 0
        Me.txtComponenteOrig.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComponenteOrig.Multiline = False
        Me.txtComponenteOrig.Name = "txtComponenteOrig"
        Me.txtComponenteOrig.NoBorderReadOnly = True
        Me.txtComponenteOrig.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComponenteOrig.ReadOnly = True
        Me.txtComponenteOrig.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComponenteOrig.SelTextNoFoco = False
        Me.txtComponenteOrig.Size = New System.Drawing.Size(688, 20)
        Me.txtComponenteOrig.SomenteMaiusculas = False
        Me.txtComponenteOrig.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.ComTabelaCaracteres
        Me.txtComponenteOrig.TabIndex = 2
        Me.txtComponenteOrig.TabStop = False
        Me.txtComponenteOrig.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteOrig.TextMask = ""
        Me.txtComponenteOrig.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtComponenteOrig.ToolTipText = ""
        '
        'txtNroOrdenacao
        '
        Me.txtNroOrdenacao.AcceptsReturn = False
        Me.txtNroOrdenacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroOrdenacao.CaracteresAceitos = ""
        Me.txtNroOrdenacao.CaracteresNaoAceitos = ""
        Me.txtNroOrdenacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNroOrdenacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroOrdenacao.LabelText = "Número Ordenação:"
        Me.txtNroOrdenacao.LeftControl = 150
        Me.txtNroOrdenacao.Location = New System.Drawing.Point(6, 97)
        Me.txtNroOrdenacao.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNroOrdenacao.Mask = ""
        Me.txtNroOrdenacao.MaxLength = 5
        Me.txtNroOrdenacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroOrdenacao.Multiline = False
        Me.txtNroOrdenacao.Name = "txtNroOrdenacao"
        Me.txtNroOrdenacao.NoBorderReadOnly = False
        Me.txtNroOrdenacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroOrdenacao.ReadOnly = False
        Me.txtNroOrdenacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroOrdenacao.SelTextNoFoco = False
        Me.txtNroOrdenacao.Size = New System.Drawing.Size(200, 20)
        Me.txtNroOrdenacao.SomenteMaiusculas = False
        Me.txtNroOrdenacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.ComTabelaCaracteres
        Me.txtNroOrdenacao.TabIndex = 4
        Me.txtNroOrdenacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroOrdenacao.TextMask = ""
        Me.txtNroOrdenacao.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNroOrdenacao.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Dock = System.Windows.Forms.DockStyle.Right
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Padrao
        Me.prOk.Location = New System.Drawing.Point(473, 0)
        Me.prOk.Margin = New System.Windows.Forms.Padding(5)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Direita
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 2
        Me.prOk.ToolTipText = ""
        '
        'gbxGeral
        '
        Me.gbxGeral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxGeral.Controls.Add(Me.Panel3)
        Me.gbxGeral.Controls.Add(Me.Panel2)
        Me.gbxGeral.Controls.Add(Me.Label3)
        Me.gbxGeral.Controls.Add(Me.Label2)
        Me.gbxGeral.Controls.Add(Me.Panel1)
        Me.gbxGeral.Controls.Add(Me.pnlDesmonteObrigatorio)
        Me.gbxGeral.Controls.Add(Me.Label1)
        Me.gbxGeral.Controls.Add(Me.lblDesmonteObrigatorio)
        Me.gbxGeral.Controls.Add(Me.txtTipoVeiculo)
        Me.gbxGeral.Controls.Add(Me.txtComponente)
        Me.gbxGeral.Controls.Add(Me.txtQtdMaxima)
        Me.gbxGeral.Controls.Add(Me.txtNroOrdenacao)
        Me.gbxGeral.Controls.Add(Me.txtComponenteOrig)
        Me.gbxGeral.Location = New System.Drawing.Point(6, 6)
        Me.gbxGeral.Name = "gbxGeral"
        Me.gbxGeral.Size = New System.Drawing.Size(699, 259)
        Me.gbxGeral.TabIndex = 12
        Me.gbxGeral.TabStop = False
        Me.gbxGeral.Text = "Geral"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbPrazoNao)
        Me.Panel3.Controls.Add(Me.rbPrazoSim)
        Me.Panel3.Location = New System.Drawing.Point(158, 229)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(283, 21)
        Me.Panel3.TabIndex = 10
        '
        'rbPrazoNao
        '
        Me.rbPrazoNao.AutoSize = True
        Me.rbPrazoNao.Checked = True
        Me.rbPrazoNao.Location = New System.Drawing.Point(58, 3)
        Me.rbPrazoNao.Name = "rbPrazoNao"
        Me.rbPrazoNao.Size = New System.Drawing.Size(45, 17)
        Me.rbPrazoNao.TabIndex = 7
        Me.rbPrazoNao.TabStop = True
        Me.rbPrazoNao.Text = "Não"
        Me.rbPrazoNao.UseVisualStyleBackColor = True
        '
        'rbPrazoSim
        '
        Me.rbPrazoSim.AutoSize = True
        Me.rbPrazoSim.Location = New System.Drawing.Point(3, 3)
        Me.rbPrazoSim.Name = "rbPrazoSim"
        Me.rbPrazoSim.Size = New System.Drawing.Size(42, 17)
        Me.rbPrazoSim.TabIndex = 7
        Me.rbPrazoSim.Text = "Sim"
        Me.rbPrazoSim.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdoRTNao)
        Me.Panel2.Controls.Add(Me.rdoRTSim)
        Me.Panel2.Location = New System.Drawing.Point(158, 203)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(283, 21)
        Me.Panel2.TabIndex = 10
        '
        'rdoRTNao
        '
        Me.rdoRTNao.AutoSize = True
        Me.rdoRTNao.Checked = True
        Me.rdoRTNao.Location = New System.Drawing.Point(58, 3)
        Me.rdoRTNao.Name = "rdoRTNao"
        Me.rdoRTNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoRTNao.TabIndex = 7
        Me.rdoRTNao.TabStop = True
        Me.rdoRTNao.Text = "Não"
        Me.rdoRTNao.UseVisualStyleBackColor = True
        '
        'rdoRTSim
        '
        Me.rdoRTSim.AutoSize = True
        Me.rdoRTSim.Location = New System.Drawing.Point(3, 3)
        Me.rdoRTSim.Name = "rdoRTSim"
        Me.rdoRTSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoRTSim.TabIndex = 7
        Me.rdoRTSim.Text = "Sim"
        Me.rdoRTSim.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Prazo para Inclusão:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Exige RT:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoBloqueioNao)
        Me.Panel1.Controls.Add(Me.rdoBloqueioSim)
        Me.Panel1.Location = New System.Drawing.Point(158, 177)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(283, 21)
        Me.Panel1.TabIndex = 8
        '
        'rdoBloqueioNao
        '
        Me.rdoBloqueioNao.AutoSize = True
        Me.rdoBloqueioNao.Location = New System.Drawing.Point(58, 3)
        Me.rdoBloqueioNao.Name = "rdoBloqueioNao"
        Me.rdoBloqueioNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoBloqueioNao.TabIndex = 7
        Me.rdoBloqueioNao.Text = "Não"
        Me.rdoBloqueioNao.UseVisualStyleBackColor = True
        '
        'rdoBloqueioSim
        '
        Me.rdoBloqueioSim.AutoSize = True
        Me.rdoBloqueioSim.Checked = True
        Me.rdoBloqueioSim.Location = New System.Drawing.Point(3, 3)
        Me.rdoBloqueioSim.Name = "rdoBloqueioSim"
        Me.rdoBloqueioSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoBloqueioSim.TabIndex = 7
        Me.rdoBloqueioSim.TabStop = True
        Me.rdoBloqueioSim.Text = "Sim"
        Me.rdoBloqueioSim.UseVisualStyleBackColor = True
        '
        'pnlDesmonteObrigatorio
        '
        Me.pnlDesmonteObrigatorio.Controls.Add(Me.rdoDesmonteObrigatorioNao)
        Me.pnlDesmonteObrigatorio.Controls.Add(Me.rdoDesmonteObrigatorioSim)
        Me.pnlDesmonteObrigatorio.Location = New System.Drawing.Point(158, 152)
        Me.pnlDesmonteObrigatorio.Name = "pnlDesmonteObrigatorio"
        Me.pnlDesmonteObrigatorio.Size = New System.Drawing.Size(283, 21)
        Me.pnlDesmonteObrigatorio.TabIndex = 8
        '
        'rdoDesmonteObrigatorioNao
        '
        Me.rdoDesmonteObrigatorioNao.AutoSize = True
        Me.rdoDesmonteObrigatorioNao.Location = New System.Drawing.Point(58, 3)
        Me.rdoDesmonteObrigatorioNao.Name = "rdoDesmonteObrigatorioNao"
        Me.rdoDesmonteObrigatorioNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoDesmonteObrigatorioNao.TabIndex = 7
        Me.rdoDesmonteObrigatorioNao.Text = "Não"
        Me.rdoDesmonteObrigatorioNao.UseVisualStyleBackColor = True
        '
        'rdoDesmonteObrigatorioSim
        '
        Me.rdoDesmonteObrigatorioSim.AutoSize = True
        Me.rdoDesmonteObrigatorioSim.Location = New System.Drawing.Point(3, 3)
        Me.rdoDesmonteObrigatorioSim.Name = "rdoDesmonteObrigatorioSim"
        Me.rdoDesmonteObrigatorioSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoDesmonteObrigatorioSim.TabIndex = 7
        Me.rdoDesmonteObrigatorioSim.Text = "Sim"
        Me.rdoDesmonteObrigatorioSim.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Respeita Bloqueio:"
        '
        'lblDesmonteObrigatorio
        '
        Me.lblDesmonteObrigatorio.AutoSize = True
        Me.lblDesmonteObrigatorio.Location = New System.Drawing.Point(7, 156)
        Me.lblDesmonteObrigatorio.Name = "lblDesmonteObrigatorio"
        Me.lblDesmonteObrigatorio.Size = New System.Drawing.Size(112, 13)
        Me.lblDesmonteObrigatorio.TabIndex = 6
        Me.lblDesmonteObrigatorio.Text = "Desmonte Obrigatório:"
        '
        'txtQtdMaxima
        '
        Me.txtQtdMaxima.AcceptsReturn = False
        Me.txtQtdMaxima.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdMaxima.CaracteresAceitos = ""
        Me.txtQtdMaxima.CaracteresNaoAceitos = ""
        Me.txtQtdMaxima.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtQtdMaxima.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdMaxima.LabelText = "Qtd. Máx. Permitida:"
        Me.txtQtdMaxima.LeftControl = 150
        Me.txtQtdMaxima.Location = New System.Drawing.Point(6, 125)
        Me.txtQtdMaxima.Margin = New System.Windows.Forms.Padding(4)
        Me.txtQtdMaxima.Mask = ""
        Me.txtQtdMaxima.MaxLength = 5
        Me.txtQtdMaxima.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdMaxima.Multiline = False
        Me.txtQtdMaxima.Name = "txtQtdMaxima"
        Me.txtQtdMaxima.NoBorderReadOnly = False
        Me.txtQtdMaxima.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtQtdMaxima.ReadOnly = False
        Me.txtQtdMaxima.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdMaxima.SelTextNoFoco = False
        Me.txtQtdMaxima.Size = New System.Drawing.Size(200, 20)
        Me.txtQtdMaxima.SomenteMaiusculas = False
        Me.txtQtdMaxima.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.ComTabelaCaracteres
        Me.txtQtdMaxima.TabIndex = 4
        Me.txtQtdMaxima.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdMaxima.TextMask = ""
        Me.txtQtdMaxima.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtQtdMaxima.ToolTipText = ""
        '
        'ilTreeView
        '
        Me.ilTreeView.ImageStream = CType(resources.GetObject("ilTreeView.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilTreeView.TransparentColor = System.Drawing.Color.Transparent
        Me.ilTreeView.Images.SetKeyName(0, "treeview_line_bottom")
        Me.ilTreeView.Images.SetKeyName(1, "treeview_line_branch")
        Me.ilTreeView.Images.SetKeyName(2, "treeview_line_flat")
        Me.ilTreeView.Images.SetKeyName(3, "treeview_line_top")
        Me.ilTreeView.Images.SetKeyName(4, "treeview_minus_bottom")
        Me.ilTreeView.Images.SetKeyName(5, "treeview_minus_branch")
        Me.ilTreeView.Images.SetKeyName(6, "treeview_minus_top")
        Me.ilTreeView.Images.SetKeyName(7, "treeview_plus_bottom")
        Me.ilTreeView.Images.SetKeyName(8, "treeview_plus_branch")
        Me.ilTreeView.Images.SetKeyName(9, "treeview_plus_top")
        '
        'FrmComponenteEditar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(711, 361)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(0, 0)
        Me.Name = "FrmComponenteEditar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar Componente"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.gbxGeral.ResumeLayout(False)
        Me.gbxGeral.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlDesmonteObrigatorio.ResumeLayout(False)
        Me.pnlDesmonteObrigatorio.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtTipoVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNroOrdenacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponenteOrig As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gbxGeral As System.Windows.Forms.GroupBox
    Friend WithEvents ilTreeView As System.Windows.Forms.ImageList
    Friend WithEvents lblDesmonteObrigatorio As System.Windows.Forms.Label
    Friend WithEvents rdoDesmonteObrigatorioSim As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDesmonteObrigatorio As System.Windows.Forms.Panel
    Friend WithEvents rdoDesmonteObrigatorioNao As System.Windows.Forms.RadioButton
    Friend WithEvents txtQtdMaxima As NorteNix.Controls.Gerais.prMask
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoBloqueioNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBloqueioSim As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdoRTNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRTSim As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rbPrazoNao As System.Windows.Forms.RadioButton
    Friend WithEvents rbPrazoSim As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
