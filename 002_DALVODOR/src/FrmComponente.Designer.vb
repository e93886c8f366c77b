<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponente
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmComponente))
        Me.txtTipoVeiculo = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponente = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponenteOrig = New NorteNix.Controls.Gerais.prMask()
        Me.txtMonitorado = New NorteNix.Controls.Gerais.prMask()
        Me.txtPrincipal = New NorteNix.Controls.Gerais.prMask()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.gbxDerivadas = New System.Windows.Forms.GroupBox()
        Me.lsvDerivadas = New System.Windows.Forms.ListView()
        Me.nomeComponente = New System.Windows.Forms.ColumnHeader()
        Me.indMonitorada = New System.Windows.Forms.ColumnHeader()
        Me.indPrincipal = New System.Windows.Forms.ColumnHeader()
        Me.qtdMaxPermitida = New System.Windows.Forms.ColumnHeader()
        Me.nroIntComponente = New System.Windows.Forms.ColumnHeader()
        Me.ilTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.btnSoldarenExcludente = New NorteNix.Controls.Gerais.prButton()
        Me.btnSoldarenOriginario = New NorteNix.Controls.Gerais.prButton()
        Me.lstExcludentes = New System.Windows.Forms.ListBox()
        Me.lblExcludentes = New System.Windows.Forms.Label()
        Me.prQtdMax = New NorteNix.Controls.Gerais.prMask()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.gbxDerivadas.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 451)
        Me.pnlRodape.Size = New System.Drawing.Size(564, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.prQtdMax)
        Me.pnlForm.Controls.Add(Me.lblExcludentes)
        Me.pnlForm.Controls.Add(Me.lstExcludentes)
        Me.pnlForm.Controls.Add(Me.btnSoldarenOriginario)
        Me.pnlForm.Controls.Add(Me.btnSoldarenExcludente)
        Me.pnlForm.Controls.Add(Me.gbxDerivadas)
        Me.pnlForm.Controls.Add(Me.txtPrincipal)
        Me.pnlForm.Controls.Add(Me.txtMonitorado)
        Me.pnlForm.Controls.Add(Me.txtComponenteOrig)
        Me.pnlForm.Controls.Add(Me.txtComponente)
        Me.pnlForm.Controls.Add(Me.txtTipoVeiculo)
        Me.pnlForm.Size = New System.Drawing.Size(564, 390)
        '
        'txtTipoVeiculo
        '
        Me.txtTipoVeiculo.AcceptsReturn = False
        Me.txtTipoVeiculo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoVeiculo.CaracteresAceitos = ""
        Me.txtTipoVeiculo.CaracteresNaoAceitos = ""
        Me.txtTipoVeiculo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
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
        Me.txtTipoVeiculo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtTipoVeiculo.TabIndex = 0
        Me.txtTipoVeiculo.TabStop = False
        Me.txtTipoVeiculo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoVeiculo.TextMask = ""
        Me.txtTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Nada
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
        Me.txtComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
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
        Me.txtComponente.Size = New System.Drawing.Size(546, 20)
        Me.txtComponente.SomenteMaiusculas = False
        Me.txtComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtComponente.TabIndex = 1
        Me.txtComponente.TabStop = False
        Me.txtComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.TextMask = ""
        Me.txtComponente.Tipo = NorteNix.Controls.TipoDigitacao.Nada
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
        Me.txtComponenteOrig.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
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
        Me.txtComponenteOrig.Size = New System.Drawing.Size(529, 20)
        Me.txtComponenteOrig.SomenteMaiusculas = False
        Me.txtComponenteOrig.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtComponenteOrig.TabIndex = 2
        Me.txtComponenteOrig.TabStop = False
        Me.txtComponenteOrig.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteOrig.TextMask = ""
        Me.txtComponenteOrig.Tipo = NorteNix.Controls.TipoDigitacao.Nada
        Me.txtComponenteOrig.ToolTipText = ""
        '
        'txtMonitorado
        '
        Me.txtMonitorado.AcceptsReturn = False
        Me.txtMonitorado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMonitorado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMonitorado.CaracteresAceitos = ""
        Me.txtMonitorado.CaracteresNaoAceitos = ""
        Me.txtMonitorado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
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
        Me.txtMonitorado.Size = New System.Drawing.Size(546, 20)
        Me.txtMonitorado.SomenteMaiusculas = False
        Me.txtMonitorado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtMonitorado.TabIndex = 4
        Me.txtMonitorado.TabStop = False
        Me.txtMonitorado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMonitorado.TextMask = ""
        Me.txtMonitorado.Tipo = NorteNix.Controls.TipoDigitacao.Nada
        Me.txtMonitorado.ToolTipText = ""
        '
        'txtPrincipal
        '
        Me.txtPrincipal.AcceptsReturn = False
        Me.txtPrincipal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrincipal.CaracteresAceitos = ""
        Me.txtPrincipal.CaracteresNaoAceitos = ""
        Me.txtPrincipal.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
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
        Me.txtPrincipal.Size = New System.Drawing.Size(546, 20)
        Me.txtPrincipal.SomenteMaiusculas = False
        Me.txtPrincipal.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtPrincipal.TabIndex = 5
        Me.txtPrincipal.TabStop = False
        Me.txtPrincipal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPrincipal.TextMask = ""
        Me.txtPrincipal.Tipo = NorteNix.Controls.TipoDigitacao.Nada
        Me.txtPrincipal.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.P
        Me.prOk.Location = New System.Drawing.Point(323, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Right1
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 2
        Me.prOk.ToolTipText = ""
        '
        'gbxDerivadas
        '
        Me.gbxDerivadas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxDerivadas.Controls.Add(Me.lsvDerivadas)
        Me.gbxDerivadas.Location = New System.Drawing.Point(6, 218)
        Me.gbxDerivadas.Name = "gbxDerivadas"
        Me.gbxDerivadas.Size = New System.Drawing.Size(552, 166)
        Me.gbxDerivadas.TabIndex = 12
        Me.gbxDerivadas.TabStop = False
        Me.gbxDerivadas.Text = "Peças Derivadas"
        '
        'lsvDerivadas
        '
        Me.lsvDerivadas.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lsvDerivadas.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.nomeComponente, Me.indMonitorada, Me.indPrincipal, Me.qtdMaxPermitida, Me.nroIntComponente})
        Me.lsvDerivadas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvDerivadas.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvDerivadas.HideSelection = False
        Me.lsvDerivadas.Location = New System.Drawing.Point(3, 16)
        Me.lsvDerivadas.MultiSelect = False
        Me.lsvDerivadas.Name = "lsvDerivadas"
        Me.lsvDerivadas.Size = New System.Drawing.Size(546, 147)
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
        Me.btnSoldarenExcludente.Location = New System.Drawing.Point(537, 91)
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
        Me.btnSoldarenOriginario.Location = New System.Drawing.Point(537, 64)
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
        Me.lstExcludentes.Size = New System.Drawing.Size(379, 43)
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
        Me.prQtdMax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prQtdMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prQtdMax.CaracteresAceitos = ""
        Me.prQtdMax.CaracteresNaoAceitos = ""
        Me.prQtdMax.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prQtdMax.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prQtdMax.LabelText = "Qtd. Max. Permitida:"
        Me.prQtdMax.LeftControl = 150
        Me.prQtdMax.Location = New System.Drawing.Point(6, 192)
        Me.prQtdMax.Mask = ""
        Me.prQtdMax.MaxLength = 0
        Me.prQtdMax.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prQtdMax.Multiline = False
        Me.prQtdMax.Name = "prQtdMax"
        Me.prQtdMax.NoBorderReadOnly = True
        Me.prQtdMax.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prQtdMax.ReadOnly = True
        Me.prQtdMax.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prQtdMax.SelTextNoFoco = False
        Me.prQtdMax.Size = New System.Drawing.Size(546, 20)
        Me.prQtdMax.SomenteMaiusculas = False
        Me.prQtdMax.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.prQtdMax.TabIndex = 18
        Me.prQtdMax.TabStop = False
        Me.prQtdMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prQtdMax.TextMask = ""
        Me.prQtdMax.Tipo = NorteNix.Controls.TipoDigitacao.Nada
        Me.prQtdMax.ToolTipText = ""
        '
        'FrmComponente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(564, 480)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(0, 0)
        Me.Name = "FrmComponente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalhes Componente"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlForm.PerformLayout()
        Me.gbxDerivadas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtTipoVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtPrincipal As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtMonitorado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponenteOrig As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gbxDerivadas As System.Windows.Forms.GroupBox
    Friend WithEvents lsvDerivadas As System.Windows.Forms.ListView
    Friend WithEvents nomeComponente As System.Windows.Forms.ColumnHeader
    Friend WithEvents indMonitorada As System.Windows.Forms.ColumnHeader
    Friend WithEvents indPrincipal As System.Windows.Forms.ColumnHeader
    Friend WithEvents qtdMaxPermitida As System.Windows.Forms.ColumnHeader
    Friend WithEvents ilTreeView As System.Windows.Forms.ImageList
    Friend WithEvents btnSoldarenExcludente As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSoldarenOriginario As NorteNix.Controls.Gerais.prButton
    Friend WithEvents lstExcludentes As System.Windows.Forms.ListBox
    Friend WithEvents lblExcludentes As System.Windows.Forms.Label
    Friend WithEvents nroIntComponente As System.Windows.Forms.ColumnHeader
    Friend WithEvents prQtdMax As NorteNix.Controls.Gerais.prMask
End Class
