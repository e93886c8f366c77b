<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponente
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmComponente))
        Me.txtTipoVeiculo = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponente = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponenteOrig = New NorteNix.Controls.Gerais.prMask()
        Me.txtMonitorado = New NorteNix.Controls.Gerais.prMask()
        Me.txtPrincipal = New NorteNix.Controls.Gerais.prMask()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.ilTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.btnSoldarenExcludente = New NorteNix.Controls.Gerais.prButton()
        Me.btnSoldarenOriginario = New NorteNix.Controls.Gerais.prButton()
        Me.lstExcludentes = New System.Windows.Forms.ListBox()
        Me.lblExcludentes = New System.Windows.Forms.Label()
        Me.prQtdMax = New NorteNix.Controls.Gerais.prMask()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pnlPrazoInclusao = New System.Windows.Forms.Panel()
        Me.rbPrazoNao = New System.Windows.Forms.RadioButton()
        Me.rbPrazoSim = New System.Windows.Forms.RadioButton()
        Me.pnlExigeRT = New System.Windows.Forms.Panel()
        Me.rdoRTNao = New System.Windows.Forms.RadioButton()
        Me.rdoRTSim = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlRespeitaBloqueio = New System.Windows.Forms.Panel()
        Me.rdoBloqueioNao = New System.Windows.Forms.RadioButton()
        Me.rdoBloqueioSim = New System.Windows.Forms.RadioButton()
        Me.pnlDesmonteObrigatorio = New System.Windows.Forms.Panel()
        Me.rdoDesmonteObrigatorioNao = New System.Windows.Forms.RadioButton()
        Me.rdoDesmonteObrigatorioSim = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDesmonteObrigatorio = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lsvDerivadas = New System.Windows.Forms.ListView()
        Me.nomeComponente = New System.Windows.Forms.ColumnHeader()
        Me.indMonitorada = New System.Windows.Forms.ColumnHeader()
        Me.indPrincipal = New System.Windows.Forms.ColumnHeader()
        Me.qtdMaxPermitida = New System.Windows.Forms.ColumnHeader()
        Me.nroIntComponente = New System.Windows.Forms.ColumnHeader()
        Me.txtNumOrdenacao = New NorteNix.Controls.Gerais.prMask()
        Me.btnExcludenteNovo = New NorteNix.Controls.Gerais.prButton()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlPrazoInclusao.SuspendLayout()
        Me.pnlExigeRT.SuspendLayout()
        Me.pnlRespeitaBloqueio.SuspendLayout()
        Me.pnlDesmonteObrigatorio.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 498)
        Me.pnlRodape.Size = New System.Drawing.Size(614, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.btnExcludenteNovo)
        Me.pnlForm.Controls.Add(Me.TabControl1)
        Me.pnlForm.Controls.Add(Me.txtNumOrdenacao)
        Me.pnlForm.Controls.Add(Me.prQtdMax)
        Me.pnlForm.Controls.Add(Me.lblExcludentes)
        Me.pnlForm.Controls.Add(Me.lstExcludentes)
        Me.pnlForm.Controls.Add(Me.btnSoldarenOriginario)
        Me.pnlForm.Controls.Add(Me.btnSoldarenExcludente)
        Me.pnlForm.Controls.Add(Me.txtPrincipal)
        Me.pnlForm.Controls.Add(Me.txtMonitorado)
        Me.pnlForm.Controls.Add(Me.txtComponenteOrig)
        Me.pnlForm.Controls.Add(Me.txtComponente)
        Me.pnlForm.Controls.Add(Me.txtTipoVeiculo)
        Me.pnlForm.Size = New System.Drawing.Size(614, 437)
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
        Me.txtTipoVeiculo.Location = New System.Drawing.Point(6, 12)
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
        Me.txtTipoVeiculo.Size = New System.Drawing.Size(546, 20)
        Me.txtTipoVeiculo.SomenteMaiusculas = False
        Me.txtTipoVeiculo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tbNenhum
        Me.txtTipoVeiculo.TabIndex = 0
        Me.txtTipoVeiculo.TabStop = False
        Me.txtTipoVeiculo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoVeiculo.TextMask = ""
        Me.txtTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.tdTexto
        Me.txtTipoVeiculo.ToolTipText = ""
        '
        'txtComponente
        '
        Me.txtComponente.AcceptsReturn = False
        Me.txtComponente.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtComponente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponente.CaracteresAceitos = ""
        Me.txtComponente.CaracteresNaoAceitos = ""
        Me.txtComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.LabelText = "Componente:"
        Me.txtComponente.LeftControl = 150
        Me.txtComponente.Location = New System.Drawing.Point(6, 38)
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
        Me.txtComponente.Size = New System.Drawing.Size(596, 20)
        Me.txtComponente.SomenteMaiusculas = False
        Me.txtComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tbNenhum
        Me.txtComponente.TabIndex = 1
        Me.txtComponente.TabStop = False
        Me.txtComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.TextMask = ""
        Me.txtComponente.Tipo = NorteNix.Controls.TipoDigitacao.tdTexto
        Me.txtComponente.ToolTipText = ""
        '
        'txtComponenteOrig
        '
        Me.txtComponenteOrig.AcceptsReturn = False
        Me.txtComponenteOrig.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtComponenteOrig.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponenteOrig.CaracteresAceitos = ""
        Me.txtComponenteOrig.CaracteresNaoAceitos = ""
        Me.txtComponenteOrig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComponenteOrig.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComponenteOrig.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteOrig.LabelText = "Componente Originário:"
        Me.txtComponenteOrig.LeftControl = 150
        Me.txtComponenteOrig.Location = New System.Drawing.Point(6, 64)
        Me.txtComponenteOrig.Mask = ""
        Me.txtComponenteOrig.MaxLength = 0
        Me.txtComponenteOrig.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComponenteOrig.Multiline = False
        Me.txtComponenteOrig.Name = "txtComponenteOrig"
        Me.txtComponenteOrig.NoBorderReadOnly = False
        Me.txtComponenteOrig.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComponenteOrig.ReadOnly = True
        Me.txtComponenteOrig.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComponenteOrig.SelTextNoFoco = False
        Me.txtComponenteOrig.Size = New System.Drawing.Size(579, 20)
        Me.txtComponenteOrig.SomenteMaiusculas = False
        Me.txtComponenteOrig.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tbNenhum
        Me.txtComponenteOrig.TabIndex = 2
        Me.txtComponenteOrig.TabStop = False
        Me.txtComponenteOrig.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteOrig.TextMask = ""
        Me.txtComponenteOrig.Tipo = NorteNix.Controls.TipoDigitacao.tdTexto
        Me.txtComponenteOrig.ToolTipText = ""
        '
        'txtMonitorado
        '
        Me.txtMonitorado.AcceptsReturn = False
        Me.txtMonitorado.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtMonitorado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMonitorado.CaracteresAceitos = ""
        Me.txtMonitorado.CaracteresNaoAceitos = ""
        Me.txtMonitorado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMonitorado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMonitorado.LabelText = "Monitorado:"
        Me.txtMonitorado.LeftControl = 150
        Me.txtMonitorado.Location = New System.Drawing.Point(6, 140)
        Me.txtMonitorado.Mask = ""
        Me.txtMonitorado.MaxLength = 0
        Me.txtMonitorado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMonitorado.Multiline = False
        Me.txtMonitorado.Name = "txtMonitorado"
        Me.txtMonitorado.NoBorderReadOnly = True
        Me.txtMonitorado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMonitorado.ReadOnly = True
        Me.txtMonitorado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMonitorado.SelTextNoFoco = False
        Me.txtMonitorado.Size = New System.Drawing.Size(596, 20)
        Me.txtMonitorado.SomenteMaiusculas = False
        Me.txtMonitorado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tbNenhum
        Me.txtMonitorado.TabIndex = 4
        Me.txtMonitorado.TabStop = False
        Me.txtMonitorado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMonitorado.TextMask = ""
        Me.txtMonitorado.Tipo = NorteNix.Controls.TipoDigitacao.tdTexto
        Me.txtMonitorado.ToolTipText = ""
        '
        'txtPrincipal
        '
        Me.txtPrincipal.AcceptsReturn = False
        Me.txtPrincipal.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrincipal.CaracteresAceitos = ""
        Me.txtPrincipal.CaracteresNaoAceitos = ""
        Me.txtPrincipal.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPrincipal.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPrincipal.LabelText = "Principal:"
        Me.txtPrincipal.LeftControl = 150
        Me.txtPrincipal.Location = New System.Drawing.Point(6, 166)
        Me.txtPrincipal.Mask = ""
        Me.txtPrincipal.MaxLength = 0
        Me.txtPrincipal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPrincipal.Multiline = False
        Me.txtPrincipal.Name = "txtPrincipal"
        Me.txtPrincipal.NoBorderReadOnly = True
        Me.txtPrincipal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPrincipal.ReadOnly = True
        Me.txtPrincipal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPrincipal.SelTextNoFoco = False
        Me.txtPrincipal.Size = New System.Drawing.Size(596, 20)
        Me.txtPrincipal.SomenteMaiusculas = False
        Me.txtPrincipal.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tbNenhum
        Me.txtPrincipal.TabIndex = 5
        Me.txtPrincipal.TabStop = False
        Me.txtPrincipal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPrincipal.TextMask = ""
        Me.txtPrincipal.Tipo = NorteNix.Controls.TipoDigitacao.tdTexto
        Me.txtPrincipal.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.PadraoVisual
        Me.prOk.Location = New System.Drawing.Point(373, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.DireitaEsquerda
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 2
        Me.prOk.ToolTipText = ""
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
        'btnSoldarenExcludente
        '
        Me.btnSoldarenExcludente.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnSoldarenExcludente.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSoldarenExcludente.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSoldarenExcludente.Image = Nothing
        Me.btnSoldarenExcludente.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSoldarenExcludente.Location = New System.Drawing.Point(587, 114)
        Me.btnSoldarenExcludente.LockFormOnClick = False
        Me.btnSoldarenExcludente.Name = "btnSoldarenExcludente"
        Me.btnSoldarenExcludente.Size = New System.Drawing.Size(24, 20)
        Me.btnSoldarenExcludente.TabIndex = 14
        Me.btnSoldarenExcludente.TabStop = False
        Me.btnSoldarenExcludente.Text = "..."
        Me.btnSoldarenExcludente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSoldarenExcludente.ToolTipText = "Detalhes do Componente Excludente"
        '
        'btnSoldarenOriginario
        '
        Me.btnSoldarenOriginario.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnSoldarenOriginario.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSoldarenOriginario.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSoldarenOriginario.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSoldarenOriginario.Image = Nothing
        Me.btnSoldarenOriginario.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSoldarenOriginario.Location = New System.Drawing.Point(587, 64)
        Me.btnSoldarenOriginario.LockFormOnClick = False
        Me.btnSoldarenOriginario.Name = "btnSoldarenOriginario"
        Me.btnSoldarenOriginario.Size = New System.Drawing.Size(24, 20)
        Me.btnSoldarenOriginario.TabIndex = 15
        Me.btnSoldarenOriginario.TabStop = False
        Me.btnSoldarenOriginario.Text = "..."
        Me.btnSoldarenOriginario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSoldarenOriginario.ToolTipText = "Detalhes do Componente Originário"
        '
        'lstExcludentes
        '
        Me.lstExcludentes.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lstExcludentes.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lstExcludentes.FormattingEnabled = True
        Me.lstExcludentes.Location = New System.Drawing.Point(156, 91)
        Me.lstExcludentes.Name = "lstExcludentes"
        Me.lstExcludentes.Size = New System.Drawing.Size(429, 43)
        Me.lstExcludentes.TabIndex = 16
        '
        'lblExcludentes
        '
        Me.lblExcludentes.AutoSize = True
        Me.lblExcludentes.Location = New System.Drawing.Point(6, 91)
        Me.lblExcludentes.Name = "lblExcludentes"
        Me.lblExcludentes.Size = New System.Drawing.Size(136, 13)
        Me.lblExcludentes.TabIndex = 17
        Me.lblExcludentes.Text = "Componentes Excludentes:"
        '
        'prQtdMax
        '
        Me.prQtdMax.AcceptsReturn = False
        Me.prQtdMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prQtdMax.CaracteresAceitos = ""
        Me.prQtdMax.CaracteresNaoAceitos = ""
        Me.prQtdMax.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prQtdMax.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prQtdMax.LabelText = "Qtd. Max. Permitida:"
        Me.prQtdMax.LeftControl = 150
        Me.prQtdMax.Location = New System.Drawing.Point(6, 192)
        Me.prQtdMax.Mask = ""
        Me.prQtdMax.MaxLength = 0
        Me.prQtdMax.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prQtdMax.Multiline = False
        Me.prQtdMax.Name = "prQtdMax"
        Me.prQtdMax.NoBorderReadOnly = False
        Me.prQtdMax.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prQtdMax.ReadOnly = True
        Me.prQtdMax.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prQtdMax.SelTextNoFoco = False
        Me.prQtdMax.Size = New System.Drawing.Size(231, 20)
        Me.prQtdMax.SomenteMaiusculas = False
        Me.prQtdMax.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tbNenhum
        Me.prQtdMax.TabIndex = 18
        Me.prQtdMax.TabStop = False
        Me.prQtdMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prQtdMax.TextMask = ""
        Me.prQtdMax.Tipo = NorteNix.Controls.TipoDigitacao.tdTexto
        Me.prQtdMax.ToolTipText = ""
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 247)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(605, 184)
        Me.TabControl1.TabIndex = 19
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.pnlPrazoInclusao)
        Me.TabPage1.Controls.Add(Me.pnlExigeRT)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.pnlRespeitaBloqueio)
        Me.TabPage1.Controls.Add(Me.pnlDesmonteObrigatorio)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lblDesmonteObrigatorio)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(597, 158)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Indicadores"
        '
        'pnlPrazoInclusao
        '
        Me.pnlPrazoInclusao.Controls.Add(Me.rbPrazoNao)
        Me.pnlPrazoInclusao.Controls.Add(Me.rbPrazoSim)
        Me.pnlPrazoInclusao.Location = New System.Drawing.Point(146, 90)
        Me.pnlPrazoInclusao.Name = "pnlPrazoInclusao"
        Me.pnlPrazoInclusao.Size = New System.Drawing.Size(283, 21)
        Me.pnlPrazoInclusao.TabIndex = 17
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
        'pnlExigeRT
        '
        Me.pnlExigeRT.Controls.Add(Me.rdoRTNao)
        Me.pnlExigeRT.Controls.Add(Me.rdoRTSim)
        Me.pnlExigeRT.Location = New System.Drawing.Point(146, 64)
        Me.pnlExigeRT.Name = "pnlExigeRT"
        Me.pnlExigeRT.Size = New System.Drawing.Size(283, 21)
        Me.pnlExigeRT.TabIndex = 18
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
        Me.Label3.Location = New System.Drawing.Point(6, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Prazo para Inclusão:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Exige RT:"
        '
        'pnlRespeitaBloqueio
        '
        Me.pnlRespeitaBloqueio.Controls.Add(Me.rdoBloqueioNao)
        Me.pnlRespeitaBloqueio.Controls.Add(Me.rdoBloqueioSim)
        Me.pnlRespeitaBloqueio.Location = New System.Drawing.Point(146, 38)
        Me.pnlRespeitaBloqueio.Name = "pnlRespeitaBloqueio"
        Me.pnlRespeitaBloqueio.Size = New System.Drawing.Size(283, 21)
        Me.pnlRespeitaBloqueio.TabIndex = 13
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
        Me.pnlDesmonteObrigatorio.Location = New System.Drawing.Point(146, 13)
        Me.pnlDesmonteObrigatorio.Name = "pnlDesmonteObrigatorio"
        Me.pnlDesmonteObrigatorio.Size = New System.Drawing.Size(283, 21)
        Me.pnlDesmonteObrigatorio.TabIndex = 14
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
        Me.Label1.Location = New System.Drawing.Point(6, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Respeita Bloqueio:"
        '
        'lblDesmonteObrigatorio
        '
        Me.lblDesmonteObrigatorio.AutoSize = True
        Me.lblDesmonteObrigatorio.Location = New System.Drawing.Point(6, 16)
        Me.lblDesmonteObrigatorio.Name = "lblDesmonteObrigatorio"
        Me.lblDesmonteObrigatorio.Size = New System.Drawing.Size(112, 13)
        Me.lblDesmonteObrigatorio.TabIndex = 12
        Me.lblDesmonteObrigatorio.Text = "Desmonte Obrigatório:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.lsvDerivadas)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(597, 158)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Peças Derivadas"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lsvDerivadas
        '
        Me.lsvDerivadas.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.lsvDerivadas.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lsvDerivadas.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.nomeComponente, Me.indMonitorada, Me.indPrincipal, Me.qtdMaxPermitida, Me.nroIntComponente})
        Me.lsvDerivadas.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvDerivadas.HideSelection = False
        Me.lsvDerivadas.Location = New System.Drawing.Point(3, 2)
        Me.lsvDerivadas.MultiSelect = False
        Me.lsvDerivadas.Name = "lsvDerivadas"
        Me.lsvDerivadas.Size = New System.Drawing.Size(591, 152)
        Me.lsvDerivadas.SmallImageList = Me.ilTreeView
        Me.lsvDerivadas.TabIndex = 12
        Me.lsvDerivadas.UseCompatibleStateImageBehavior = False
        Me.lsvDerivadas.View = System.Windows.Forms.View.Details
        '
        'nomeComponente
        '
        Me.nomeComponente.Text = "Componente"
        Me.nomeComponente.Width = 112
        '
        'indMonitorada
        '
        Me.indMonitorada.Text = "Monitorado"
        Me.indMonitorada.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.indMonitorada.Width = 66
        '
        'indPrincipal
        '
        Me.indPrincipal.Text = "Principal"
        Me.indPrincipal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.indPrincipal.Width = 55
        '
        'qtdMaxPermitida
        '
        Me.qtdMaxPermitida.Text = "Qtd. Máx. Permitida"
        Me.qtdMaxPermitida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.qtdMaxPermitida.Width = 105
        '
        'nroIntComponente
        '
        Me.nroIntComponente.Text = ""
        Me.nroIntComponente.Width = 0
        '
        'txtNumOrdenacao
        '
        Me.txtNumOrdenacao.AcceptsReturn = False
        Me.txtNumOrdenacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumOrdenacao.CaracteresAceitos = ""
        Me.txtNumOrdenacao.CaracteresNaoAceitos = ""
        Me.txtNumOrdenacao.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNumOrdenacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumOrdenacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumOrdenacao.LabelText = "Número Ordenação:"
        Me.txtNumOrdenacao.LeftControl = 150
        Me.txtNumOrdenacao.Location = New System.Drawing.Point(6, 218)
        Me.txtNumOrdenacao.Mask = ""
        Me.txtNumOrdenacao.MaxLength = 0
        Me.txtNumOrdenacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumOrdenacao.Multiline = False
        Me.txtNumOrdenacao.Name = "txtNumOrdenacao"
        Me.txtNumOrdenacao.NoBorderReadOnly = False
        Me.txtNumOrdenacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumOrdenacao.ReadOnly = True
        Me.txtNumOrdenacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumOrdenacao.SelTextNoFoco = False
        Me.txtNumOrdenacao.Size = New System.Drawing.Size(231, 20)
        Me.txtNumOrdenacao.SomenteMaiusculas = False
        Me.txtNumOrdenacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tbNenhum
        Me.txtNumOrdenacao.TabIndex = 18
        Me.txtNumOrdenacao.TabStop = False
        Me.txtNumOrdenacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumOrdenacao.TextMask = ""
        Me.txtNumOrdenacao.Tipo = NorteNix.Controls.TipoDigitacao.tdTexto
        Me.txtNumOrdenacao.ToolTipText = ""
        '
        'btnExcludenteNovo
        '
        Me.btnExcludenteNovo.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnExcludenteNovo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnExcludenteNovo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnExcludenteNovo.Image = CType(resources.GetObject("btnExcludenteNovo.Image"), System.Drawing.Image)
        Me.btnExcludenteNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnExcludenteNovo.Location = New System.Drawing.Point(587, 90)
        Me.btnExcludenteNovo.LockFormOnClick = False
        Me.btnExcludenteNovo.Name = "btnExcludenteNovo"
        Me.btnExcludenteNovo.Size = New System.Drawing.Size(24, 23)
        Me.btnExcludenteNovo.TabIndex = 20
        Me.btnExcludenteNovo.TabStop = False
        Me.btnExcludenteNovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnExcludenteNovo.ToolTipText = "Novo"
        '
        'FrmComponente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(614, 527)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(0, 0)
        Me.Name = "FrmComponente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalhes Componente"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlForm.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.pnlPrazoInclusao.ResumeLayout(False)
        Me.pnlPrazoInclusao.PerformLayout()
        Me.pnlExigeRT.ResumeLayout(False)
        Me.pnlExigeRT.PerformLayout()
        Me.pnlRespeitaBloqueio.ResumeLayout(False)
        Me.pnlRespeitaBloqueio.PerformLayout()
        Me.pnlDesmonteObrigatorio.ResumeLayout(False)
        Me.pnlDesmonteObrigatorio.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtTipoVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtPrincipal As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtMonitorado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponenteOrig As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents ilTreeView As System.Windows.Forms.ImageList
    Friend WithEvents btnSoldarenExcludente As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSoldarenOriginario As NorteNix.Controls.Gerais.prButton
    Friend WithEvents lstExcludentes As System.Windows.Forms.ListBox
    Friend WithEvents lblExcludentes As System.Windows.Forms.Label
    Friend WithEvents prQtdMax As NorteNix.Controls.Gerais.prMask
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lsvDerivadas As System.Windows.Forms.ListView
    Friend WithEvents nomeComponente As System.Windows.Forms.ColumnHeader
    Friend WithEvents indMonitorada As System.Windows.Forms.ColumnHeader
    Friend WithEvents indPrincipal As System.Windows.Forms.ColumnHeader
    Friend WithEvents qtdMaxPermitida As System.Windows.Forms.ColumnHeader
    Friend WithEvents nroIntComponente As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlPrazoInclusao As System.Windows.Forms.Panel
    Friend WithEvents rbPrazoNao As System.Windows.Forms.RadioButton
    Friend WithEvents rbPrazoSim As System.Windows.Forms.RadioButton
    Friend WithEvents pnlExigeRT As System.Windows.Forms.Panel
    Friend WithEvents rdoRTNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRTSim As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlRespeitaBloqueio As System.Windows.Forms.Panel
    Friend WithEvents rdoBloqueioNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBloqueioSim As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDesmonteObrigatorio As System.Windows.Forms.Panel
    Friend WithEvents rdoDesmonteObrigatorioNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDesmonteObrigatorioSim As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDesmonteObrigatorio As System.Windows.Forms.Label
    Friend WithEvents txtNumOrdenacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents btnExcludenteNovo As NorteNix.Controls.Gerais.prButton
End Class
