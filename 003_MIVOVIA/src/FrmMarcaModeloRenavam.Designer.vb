<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMarcaModeloRenavam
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMarcaModeloRenavam))
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.gboxRENAVAM = New System.Windows.Forms.GroupBox
        Me.txtTipoVeiculoRENAVAM = New NorteNix.Controls.Gerais.prMask
        Me.txtMarcaModelo = New NorteNix.Controls.Gerais.prMask
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask
        Me.gboxVinculacao = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cboTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.pnlModelo = New System.Windows.Forms.Panel
        Me.btnLimparModelo = New NorteNix.Controls.Gerais.prButton
        Me.btnEditarModelo = New NorteNix.Controls.Gerais.prButton
        Me.btnNovoModelo = New NorteNix.Controls.Gerais.prButton
        Me.cboModelo = New NorteNix.Controls.Gerais.prCombo
        Me.pnlMarca = New System.Windows.Forms.Panel
        Me.btnLimparMarca = New NorteNix.Controls.Gerais.prButton
        Me.btnEditarMarca = New NorteNix.Controls.Gerais.prButton
        Me.btnNovaMarca = New NorteNix.Controls.Gerais.prButton
        Me.cboMarca = New NorteNix.Controls.Gerais.prCombo
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.gboxRENAVAM.SuspendLayout()
        Me.gboxVinculacao.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlModelo.SuspendLayout()
        Me.pnlMarca.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 287)
        Me.pnlRodape.Size = New System.Drawing.Size(541, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.gboxVinculacao)
        Me.pnlForm.Controls.Add(Me.gboxRENAVAM)
        Me.pnlForm.Size = New System.Drawing.Size(541, 226)
        Me.pnlForm.TabIndex = 0
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Default
        Me.prOk.Location = New System.Drawing.Point(300, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Direita
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'gboxRENAVAM
        '
        Me.gboxRENAVAM.Controls.Add(Me.txtTipoVeiculoRENAVAM)
        Me.gboxRENAVAM.Controls.Add(Me.txtMarcaModelo)
        Me.gboxRENAVAM.Controls.Add(Me.txtCodigo)
        Me.gboxRENAVAM.Location = New System.Drawing.Point(12, 12)
        Me.gboxRENAVAM.Name = "gboxRENAVAM"
        Me.gboxRENAVAM.Size = New System.Drawing.Size(517, 100)
        Me.gboxRENAVAM.TabIndex = 0
        Me.gboxRENAVAM.TabStop = False
        Me.gboxRENAVAM.Text = "Dados RENAVAM"
        '
        'txtTipoVeiculoRENAVAM
        '
        Me.txtTipoVeiculoRENAVAM.AcceptsReturn = False
        Me.txtTipoVeiculoRENAVAM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoVeiculoRENAVAM.CaracteresAceitos = ""
        Me.txtTipoVeiculoRENAVAM.CaracteresNaoAceitos = ""
        Me.txtTipoVeiculoRENAVAM.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoVeiculoRENAVAM.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoVeiculoRENAVAM.LabelText = "Tipo Veículo:"
        Me.txtTipoVeiculoRENAVAM.LeftControl = 150
        Me.txtTipoVeiculoRENAVAM.Location = New System.Drawing.Point(17, 71)
        Me.txtTipoVeiculoRENAVAM.Mask = ""
        Me.txtTipoVeiculoRENAVAM.MaxLength = 0
        Me.txtTipoVeiculoRENAVAM.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoVeiculoRENAVAM.Multiline = False
        Me.txtTipoVeiculoRENAVAM.Name = "txtTipoVeiculoRENAVAM"
        Me.txtTipoVeiculoRENAVAM.NoBorderReadOnly = True
        Me.txtTipoVeiculoRENAVAM.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoVeiculoRENAVAM.ReadOnly = True
        Me.txtTipoVeiculoRENAVAM.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoVeiculoRENAVAM.SelTextNoFoco = False
        Me.txtTipoVeiculoRENAVAM.Size = New System.Drawing.Size(494, 20)
        Me.txtTipoVeiculoRENAVAM.SomenteMaiusculas = True
        Me.txtTipoVeiculoRENAVAM.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtTipoVeiculoRENAVAM.TabIndex = 2
        Me.txtTipoVeiculoRENAVAM.TabStop = False
        Me.txtTipoVeiculoRENAVAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoVeiculoRENAVAM.TextMask = ""
        Me.txtTipoVeiculoRENAVAM.Tipo = NorteNix.Controls.TipoDigitacao.LIVRE
        Me.txtTipoVeiculoRENAVAM.ToolTipText = ""
        '
        'txtMarcaModelo
        '
        Me.txtMarcaModelo.AcceptsReturn = False
        Me.txtMarcaModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarcaModelo.CaracteresAceitos = ""
        Me.txtMarcaModelo.CaracteresNaoAceitos = ""
        Me.txtMarcaModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarcaModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModelo.LabelText = "Marca / Modelo:"
        Me.txtMarcaModelo.LeftControl = 150
        Me.txtMarcaModelo.Location = New System.Drawing.Point(17, 45)
        Me.txtMarcaModelo.Mask = ""
        Me.txtMarcaModelo.MaxLength = 0
        Me.txtMarcaModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarcaModelo.Multiline = False
        Me.txtMarcaModelo.Name = "txtMarcaModelo"
        Me.txtMarcaModelo.NoBorderReadOnly = True
        Me.txtMarcaModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarcaModelo.ReadOnly = True
        Me.txtMarcaModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarcaModelo.SelTextNoFoco = False
        Me.txtMarcaModelo.Size = New System.Drawing.Size(494, 20)
        Me.txtMarcaModelo.SomenteMaiusculas = True
        Me.txtMarcaModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtMarcaModelo.TabIndex = 1
        Me.txtMarcaModelo.TabStop = False
        Me.txtMarcaModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModelo.TextMask = ""
        Me.txtMarcaModelo.Tipo = NorteNix.Controls.TipoDigitacao.LIVRE
        Me.txtMarcaModelo.ToolTipText = ""
        '
        'txtCodigo
        '
        Me.txtCodigo.AcceptsReturn = False
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.CaracteresAceitos = ""
        Me.txtCodigo.CaracteresNaoAceitos = ""
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 150
        Me.txtCodigo.Location = New System.Drawing.Point(17, 19)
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
        Me.txtCodigo.Size = New System.Drawing.Size(494, 20)
        Me.txtCodigo.SomenteMaiusculas = True
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TabStop = False
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.LIVRE
        Me.txtCodigo.ToolTipText = ""
        '
        'gboxVinculacao
        '
        Me.gboxVinculacao.Controls.Add(Me.Panel1)
        Me.gboxVinculacao.Controls.Add(Me.pnlModelo)
        Me.gboxVinculacao.Controls.Add(Me.pnlMarca)
        Me.gboxVinculacao.Location = New System.Drawing.Point(12, 118)
        Me.gboxVinculacao.Name = "gboxVinculacao"
        Me.gboxVinculacao.Size = New System.Drawing.Size(517, 104)
        Me.gboxVinculacao.TabIndex = 1
        Me.gboxVinculacao.TabStop = False
        Me.gboxVinculacao.Text = "Dados Validação"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cboTipoVeiculo)
        Me.Panel1.Location = New System.Drawing.Point(6, 74)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(505, 21)
        Me.Panel1.TabIndex = 4
        '
        'cboTipoVeiculo
        '
        Me.cboTipoVeiculo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipoVeiculo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipoVeiculo.ColDelim = ";"
        Me.cboTipoVeiculo.DisplayMember = ""
        Me.cboTipoVeiculo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipoVeiculo.LabelText = "Tipo de Veículo:"
        Me.cboTipoVeiculo.LeftControl = 150
        Me.cboTipoVeiculo.Location = New System.Drawing.Point(11, 0)
        Me.cboTipoVeiculo.MaxLength = 0
        Me.cboTipoVeiculo.Name = "cboTipoVeiculo"
        Me.cboTipoVeiculo.NomeChaveHistorico = ""
        Me.cboTipoVeiculo.ReadOnly = False
        Me.cboTipoVeiculo.Size = New System.Drawing.Size(359, 21)
        Me.cboTipoVeiculo.SomenteMaiusculas = False
        Me.cboTipoVeiculo.Sorted = True
        Me.cboTipoVeiculo.TabIndex = 4
        Me.cboTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.LIVRE
        Me.cboTipoVeiculo.ToolTipText = ""
        Me.cboTipoVeiculo.UsarHistorico = False
        Me.cboTipoVeiculo.ValueCol = 0
        Me.cboTipoVeiculo.ValueMember = ""
        '
        'pnlModelo
        '
        Me.pnlModelo.Controls.Add(Me.btnLimparModelo)
        Me.pnlModelo.Controls.Add(Me.btnEditarModelo)
        Me.pnlModelo.Controls.Add(Me.btnNovoModelo)
        Me.pnlModelo.Controls.Add(Me.cboModelo)
        Me.pnlModelo.Location = New System.Drawing.Point(6, 47)
        Me.pnlModelo.Name = "pnlModelo"
        Me.pnlModelo.Size = New System.Drawing.Size(505, 21)
        Me.pnlModelo.TabIndex = 2
        '
        'btnLimparModelo
        '
        Me.btnLimparModelo.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnLimparModelo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimparModelo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimparModelo.Image = CType(resources.GetObject("btnLimparModelo.Image"), System.Drawing.Image)
        Me.btnLimparModelo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimparModelo.Location = New System.Drawing.Point(427, -1)
        Me.btnLimparModelo.LockFormOnClick = False
        Me.btnLimparModelo.Name = "btnLimparModelo"
        Me.btnLimparModelo.Size = New System.Drawing.Size(24, 23)
        Me.btnLimparModelo.TabIndex = 3
        Me.btnLimparModelo.TabStop = False
        Me.btnLimparModelo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimparModelo.ToolTipText = "Limpar"
        '
        'btnEditarModelo
        '
        Me.btnEditarModelo.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnEditarModelo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEditarModelo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnEditarModelo.Image = CType(resources.GetObject("btnEditarModelo.Image"), System.Drawing.Image)
        Me.btnEditarModelo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditarModelo.Location = New System.Drawing.Point(403, -1)
        Me.btnEditarModelo.LockFormOnClick = False
        Me.btnEditarModelo.Name = "btnEditarModelo"
        Me.btnEditarModelo.Size = New System.Drawing.Size(24, 23)
        Me.btnEditarModelo.TabIndex = 2
        Me.btnEditarModelo.TabStop = False
        Me.btnEditarModelo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditarModelo.ToolTipText = "Editar"
        '
        'btnNovoModelo
        '
        Me.btnNovoModelo.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnNovoModelo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNovoModelo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnNovoModelo.Image = CType(resources.GetObject("btnNovoModelo.Image"), System.Drawing.Image)
        Me.btnNovoModelo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNovoModelo.Location = New System.Drawing.Point(379, -1)
        Me.btnNovoModelo.LockFormOnClick = False
        Me.btnNovoModelo.Name = "btnNovoModelo"
        Me.btnNovoModelo.Size = New System.Drawing.Size(24, 23)
        Me.btnNovoModelo.TabIndex = 1
        Me.btnNovoModelo.TabStop = False
        Me.btnNovoModelo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNovoModelo.ToolTipText = "Novo"
        '
        'cboModelo
        '
        Me.cboModelo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboModelo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboModelo.ColDelim = ";"
        Me.cboModelo.DisplayMember = ""
        Me.cboModelo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboModelo.LabelText = "Modelo:"
        Me.cboModelo.LeftControl = 150
        Me.cboModelo.Location = New System.Drawing.Point(11, 0)
        Me.cboModelo.MaxLength = 0
        Me.cboModelo.Name = "cboModelo"
        Me.cboModelo.NomeChaveHistorico = ""
        Me.cboModelo.ReadOnly = False
        Me.cboModelo.Size = New System.Drawing.Size(359, 21)
        Me.cboModelo.SomenteMaiusculas = False
        Me.cboModelo.Sorted = True
        Me.cboModelo.TabIndex = 0
        Me.cboModelo.Tipo = NorteNix.Controls.TipoDigitacao.LIVRE
        Me.cboModelo.ToolTipText = ""
        Me.cboModelo.UsarHistorico = False
        Me.cboModelo.ValueCol = 0
        Me.cboModelo.ValueMember = ""
        '
        'pnlMarca
        '
        Me.pnlMarca.Controls.Add(Me.btnLimparMarca)
        Me.pnlMarca.Controls.Add(Me.btnEditarMarca)
        Me.pnlMarca.Controls.Add(Me.btnNovaMarca)
        Me.pnlMarca.Controls.Add(Me.cboMarca)
        Me.pnlMarca.Location = New System.Drawing.Point(6, 19)
        Me.pnlMarca.Name = "pnlMarca"
        Me.pnlMarca.Size = New System.Drawing.Size(505, 21)
        Me.pnlMarca.TabIndex = 0
        '
        'btnLimparMarca
        '
        Me.btnLimparMarca.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnLimparMarca.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimparMarca.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimparMarca.Image = CType(resources.GetObject("btnLimparMarca.Image"), System.Drawing.Image)
        Me.btnLimparMarca.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimparMarca.Location = New System.Drawing.Point(427, -1)
        Me.btnLimparMarca.LockFormOnClick = False
        Me.btnLimparMarca.Name = "btnLimparMarca"
        Me.btnLimparMarca.Size = New System.Drawing.Size(24, 23)
        Me.btnLimparMarca.TabIndex = 3
        Me.btnLimparMarca.TabStop = False
        Me.btnLimparMarca.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimparMarca.ToolTipText = "Limpar"
        '
        'btnEditarMarca
        '
        Me.btnEditarMarca.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnEditarMarca.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEditarMarca.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnEditarMarca.Image = CType(resources.GetObject("btnEditarMarca.Image"), System.Drawing.Image)
        Me.btnEditarMarca.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditarMarca.Location = New System.Drawing.Point(403, -1)
        Me.btnEditarMarca.LockFormOnClick = False
        Me.btnEditarMarca.Name = "btnEditarMarca"
        Me.btnEditarMarca.Size = New System.Drawing.Size(24, 23)
        Me.btnEditarMarca.TabIndex = 2
        Me.btnEditarMarca.TabStop = False
        Me.btnEditarMarca.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditarMarca.ToolTipText = "Editar"
        '
        'btnNovaMarca
        '
        Me.btnNovaMarca.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnNovaMarca.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNovaMarca.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnNovaMarca.Image = CType(resources.GetObject("btnNovaMarca.Image"), System.Drawing.Image)
        Me.btnNovaMarca.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNovaMarca.Location = New System.Drawing.Point(379, -1)
        Me.btnNovaMarca.LockFormOnClick = False
        Me.btnNovaMarca.Name = "btnNovaMarca"
        Me.btnNovaMarca.Size = New System.Drawing.Size(24, 23)
        Me.btnNovaMarca.TabIndex = 1
        Me.btnNovaMarca.TabStop = False
        Me.btnNovaMarca.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNovaMarca.ToolTipText = "Novo"
        '
        'cboMarca
        '
        Me.cboMarca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboMarca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMarca.ColDelim = ";"
        Me.cboMarca.DisplayMember = ""
        Me.cboMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboMarca.LabelText = "Marca:"
        Me.cboMarca.LeftControl = 150
        Me.cboMarca.Location = New System.Drawing.Point(11, 0)
        Me.cboMarca.MaxLength = 0
        Me.cboMarca.Name = "cboMarca"
        Me.cboMarca.NomeChaveHistorico = ""
        Me.cboMarca.ReadOnly = False
        Me.cboMarca.Size = New System.Drawing.Size(359, 21)
        Me.cboMarca.SomenteMaiusculas = False
        Me.cboMarca.Sorted = True
        Me.cboMarca.TabIndex = 0
        Me.cboMarca.Tipo = NorteNix.Controls.TipoDigitacao.LIVRE
        Me.cboMarca.ToolTipText = ""
        Me.cboMarca.UsarHistorico = False
        Me.cboMarca.ValueCol = 0
        Me.cboMarca.ValueMember = ""
        '
        'FrmMarcaModeloRenavam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(541, 316)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMarcaModeloRenavam"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar Marca / Modelo RENAVAM"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.gboxRENAVAM.ResumeLayout(False)
        Me.gboxVinculacao.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlModelo.ResumeLayout(False)
        Me.pnlMarca.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gboxRENAVAM As System.Windows.Forms.GroupBox
    Friend WithEvents txtTipoVeiculoRENAVAM As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtMarcaModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents gboxVinculacao As System.Windows.Forms.GroupBox
    Friend WithEvents pnlModelo As System.Windows.Forms.Panel
    Friend WithEvents btnLimparModelo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnEditarModelo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnNovoModelo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents cboModelo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnlMarca As System.Windows.Forms.Panel
    Friend WithEvents btnLimparMarca As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnEditarMarca As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnNovaMarca As NorteNix.Controls.Gerais.prButton
    Friend WithEvents cboMarca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboTipoVeiculo As NorteNix.Controls.Gerais.prCombo
End Class
