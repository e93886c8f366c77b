<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGrupo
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
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGrupo))
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.gpbGrupo = New System.Windows.Forms.GroupBox
        Me.lstComponentesGrupo = New System.Windows.Forms.ListBox
        Me.btnRemoverTodos = New NorteNix.Controls.Gerais.prButton
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton
        Me.btnAdicionarTodos = New NorteNix.Controls.Gerais.prButton
        Me.btnAdicionar = New NorteNix.Controls.Gerais.prButton
        Me.lblSelecionados = New System.Windows.Forms.Label
        Me.lblDisponiveis = New System.Windows.Forms.Label
        Me.lstComponentesDisponiveis = New System.Windows.Forms.ListBox
        Me.txtNomeGrupo = New NorteNix.Controls.Gerais.prMask
        Me.txtCodigoGrupo = New NorteNix.Controls.Gerais.prMask
        Me.cboTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gpbGrupo.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Normal
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(437, 344)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 4
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'gpbGrupo
        '
        Me.gpbGrupo.Controls.Add(Me.lstComponentesGrupo)
        Me.gpbGrupo.Controls.Add(Me.btnRemoverTodos)
        Me.gpbGrupo.Controls.Add(Me.btnRemover)
        Me.gpbGrupo.Controls.Add(Me.btnAdicionarTodos)
        Me.gpbGrupo.Controls.Add(Me.btnAdicionar)
        Me.gpbGrupo.Controls.Add(Me.lblSelecionados)
        Me.gpbGrupo.Controls.Add(Me.lblDisponiveis)
        Me.gpbGrupo.Controls.Add(Me.lstComponentesDisponiveis)
        Me.gpbGrupo.Controls.Add(Me.txtNomeGrupo)
        Me.gpbGrupo.Controls.Add(Me.txtCodigoGrupo)
        Me.gpbGrupo.Controls.Add(Me.cboTipoVeiculo)
        Me.gpbGrupo.Location = New System.Drawing.Point(6, 6)
        Me.gpbGrupo.Name = "gpbGrupo"
        Me.gpbGrupo.Size = New System.Drawing.Size(671, 332)
        Me.gpbGrupo.TabIndex = 5
        Me.gpbGrupo.TabStop = False
        Me.gpbGrupo.Text = "Grupo"
        '
        'lstComponentesGrupo
        '
        Me.lstComponentesGrupo.DisplayMember = "nomeReduzido"
        Me.lstComponentesGrupo.FormattingEnabled = True
        Me.lstComponentesGrupo.Location = New System.Drawing.Point(354, 101)
        Me.lstComponentesGrupo.Name = "lstComponentesGrupo"
        Me.lstComponentesGrupo.Size = New System.Drawing.Size(300, 212)
        Me.lstComponentesGrupo.Sorted = True
        Me.lstComponentesGrupo.TabIndex = 1115
        Me.lstComponentesGrupo.ValueMember = "NroIntComponente"
        '
        'btnRemoverTodos
        '
        Me.btnRemoverTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemoverTodos.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemoverTodos.Image = CType(resources.GetObject("btnRemoverTodos.Image"), System.Drawing.Image)
        Me.btnRemoverTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemoverTodos.Location = New System.Drawing.Point(326, 239)
        Me.btnRemoverTodos.LockFormOnClick = False
        Me.btnRemoverTodos.Name = "btnRemoverTodos"
        Me.btnRemoverTodos.Size = New System.Drawing.Size(22, 22)
        Me.btnRemoverTodos.TabIndex = 1114
        Me.btnRemoverTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemoverTodos.ToolTipText = ""
        '
        'btnRemover
        '
        Me.btnRemover.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemover.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemover.Image = CType(resources.GetObject("btnRemover.Image"), System.Drawing.Image)
        Me.btnRemover.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.Location = New System.Drawing.Point(326, 211)
        Me.btnRemover.LockFormOnClick = False
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(22, 22)
        Me.btnRemover.TabIndex = 1113
        Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.ToolTipText = ""
        '
        'btnAdicionarTodos
        '
        Me.btnAdicionarTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdicionarTodos.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAdicionarTodos.Image = CType(resources.GetObject("btnAdicionarTodos.Image"), System.Drawing.Image)
        Me.btnAdicionarTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionarTodos.Location = New System.Drawing.Point(326, 145)
        Me.btnAdicionarTodos.LockFormOnClick = False
        Me.btnAdicionarTodos.Name = "btnAdicionarTodos"
        Me.btnAdicionarTodos.Size = New System.Drawing.Size(22, 22)
        Me.btnAdicionarTodos.TabIndex = 1111
        Me.btnAdicionarTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionarTodos.ToolTipText = ""
        '
        'btnAdicionar
        '
        Me.btnAdicionar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdicionar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAdicionar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdicionar.Image = CType(resources.GetObject("btnAdicionar.Image"), System.Drawing.Image)
        Me.btnAdicionar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionar.Location = New System.Drawing.Point(326, 173)
        Me.btnAdicionar.LockFormOnClick = False
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(22, 22)
        Me.btnAdicionar.TabIndex = 1112
        Me.btnAdicionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionar.ToolTipText = ""
        '
        'lblSelecionados
        '
        Me.lblSelecionados.AutoSize = True
        Me.lblSelecionados.Location = New System.Drawing.Point(351, 82)
        Me.lblSelecionados.Name = "lblSelecionados"
        Me.lblSelecionados.Size = New System.Drawing.Size(200, 13)
        Me.lblSelecionados.TabIndex = 1110
        Me.lblSelecionados.Text = "Componentes selecionados para o grupo"
        '
        'lblDisponiveis
        '
        Me.lblDisponiveis.AutoSize = True
        Me.lblDisponiveis.Location = New System.Drawing.Point(17, 82)
        Me.lblDisponiveis.Name = "lblDisponiveis"
        Me.lblDisponiveis.Size = New System.Drawing.Size(131, 13)
        Me.lblDisponiveis.TabIndex = 1110
        Me.lblDisponiveis.Text = "Componentes Disponíveis"
        '
        'lstComponentesDisponiveis
        '
        Me.lstComponentesDisponiveis.DisplayMember = "nomeReduzido"
        Me.lstComponentesDisponiveis.FormattingEnabled = True
        Me.lstComponentesDisponiveis.Location = New System.Drawing.Point(19, 101)
        Me.lstComponentesDisponiveis.Name = "lstComponentesDisponiveis"
        Me.lstComponentesDisponiveis.Size = New System.Drawing.Size(300, 212)
        Me.lstComponentesDisponiveis.Sorted = True
        Me.lstComponentesDisponiveis.TabIndex = 6
        Me.lstComponentesDisponiveis.ValueMember = "codTipoVeiculo"
        '
        'txtNomeGrupo
        '
        Me.txtNomeGrupo.AcceptsReturn = False
        Me.txtNomeGrupo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeGrupo.CaracteresAceitos = ""
        Me.txtNomeGrupo.CaracteresNaoAceitos = ""
        Me.txtNomeGrupo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeGrupo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNomeGrupo.LabelText = "Nome grupo:"
        Me.txtNomeGrupo.LeftControl = 78
        Me.txtNomeGrupo.Location = New System.Drawing.Point(16, 46)
        Me.txtNomeGrupo.Mask = ""
        Me.txtNomeGrupo.MaxLength = 100
        Me.txtNomeGrupo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeGrupo.Multiline = False
        Me.txtNomeGrupo.Name = "txtNomeGrupo"
        Me.txtNomeGrupo.NoBorderReadOnly = False
        Me.txtNomeGrupo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeGrupo.ReadOnly = False
        Me.txtNomeGrupo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeGrupo.SelTextNoFoco = False
        Me.txtNomeGrupo.Size = New System.Drawing.Size(303, 20)
        Me.txtNomeGrupo.SomenteMaiusculas = True
        Me.txtNomeGrupo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNomeGrupo.TabIndex = 1109
        Me.txtNomeGrupo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeGrupo.TextMask = ""
        Me.txtNomeGrupo.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNomeGrupo.ToolTipText = ""
        '
        'txtCodigoGrupo
        '
        Me.txtCodigoGrupo.AcceptsReturn = False
        Me.txtCodigoGrupo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigoGrupo.CaracteresAceitos = ""
        Me.txtCodigoGrupo.CaracteresNaoAceitos = ""
        Me.txtCodigoGrupo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodigoGrupo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCodigoGrupo.LabelText = "Código grupo:"
        Me.txtCodigoGrupo.LeftControl = 78
        Me.txtCodigoGrupo.Location = New System.Drawing.Point(16, 19)
        Me.txtCodigoGrupo.Mask = ""
        Me.txtCodigoGrupo.MaxLength = 0
        Me.txtCodigoGrupo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigoGrupo.Multiline = False
        Me.txtCodigoGrupo.Name = "txtCodigoGrupo"
        Me.txtCodigoGrupo.NoBorderReadOnly = False
        Me.txtCodigoGrupo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigoGrupo.ReadOnly = False
        Me.txtCodigoGrupo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigoGrupo.SelTextNoFoco = False
        Me.txtCodigoGrupo.Size = New System.Drawing.Size(200, 20)
        Me.txtCodigoGrupo.SomenteMaiusculas = True
        Me.txtCodigoGrupo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtCodigoGrupo.TabIndex = 1108
        Me.txtCodigoGrupo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigoGrupo.TextMask = ""
        Me.txtCodigoGrupo.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtCodigoGrupo.ToolTipText = ""
        '
        'cboTipoVeiculo
        '
        Me.cboTipoVeiculo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipoVeiculo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipoVeiculo.ColDelim = ";"
        Me.cboTipoVeiculo.DisplayMember = ""
        Me.cboTipoVeiculo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipoVeiculo.LabelText = "Tipo Veículo:"
        Me.cboTipoVeiculo.LeftControl = 78
        Me.cboTipoVeiculo.Location = New System.Drawing.Point(351, 46)
        Me.cboTipoVeiculo.MaxLength = 0
        Me.cboTipoVeiculo.Name = "cboTipoVeiculo"
        Me.cboTipoVeiculo.NomeChaveHistorico = ""
        Me.cboTipoVeiculo.ReadOnly = False
        Me.cboTipoVeiculo.Size = New System.Drawing.Size(303, 21)
        Me.cboTipoVeiculo.SomenteMaiusculas = False
        Me.cboTipoVeiculo.Sorted = True
        Me.cboTipoVeiculo.TabIndex = 1107
        Me.cboTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.cboTipoVeiculo.ToolTipText = ""
        Me.cboTipoVeiculo.UsarHistorico = False
        Me.cboTipoVeiculo.ValueCol = 1
        Me.cboTipoVeiculo.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmGrupo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(683, 379)
        Me.Controls.Add(Me.gpbGrupo)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Name = "FrmGrupo"
        Me.Text = "Novo Grupo"
        Me.gpbGrupo.ResumeLayout(False)
        Me.gpbGrupo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbGrupo As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodigoGrupo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboTipoVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtNomeGrupo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDisponiveis As System.Windows.Forms.Label
    Friend WithEvents lstComponentesDisponiveis As System.Windows.Forms.ListBox
    Friend WithEvents lstComponentesGrupo As System.Windows.Forms.ListBox
    Friend WithEvents btnRemoverTodos As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAdicionarTodos As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents lblSelecionados As System.Windows.Forms.Label
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
