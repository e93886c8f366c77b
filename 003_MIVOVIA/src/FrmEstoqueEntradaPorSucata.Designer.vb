<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueEntradaPorSucata
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlBotoes = New System.Windows.Forms.Panel()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.btnLimpar = New NorteNix.Controls.Gerais.prButton()
        Me.btnSalvarNovo = New NorteNix.Controls.Gerais.prButton()
        Me.btnSalvar = New NorteNix.Controls.Gerais.prButton()
        Me.pnlTabs = New System.Windows.Forms.Panel()
        Me.tabEstoqueEntrada = New System.Windows.Forms.TabControl()
        Me.tabConjChassiMonobloco = New System.Windows.Forms.TabPage()
        Me.CdvTVGChassi = New SELTETOR.CdvTVGSucata()
        Me.prValidacoes = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.txtMarcaModeloAno = New NorteNix.Controls.Gerais.prMask()
        Me.txtTPVeiculo = New NorteNix.Controls.Gerais.prMask()
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.CdvNotaFiscalPesquisa = New SELTETOR.CdvNotaFiscalPesquisa()
        Me.cboPlacas = New NorteNix.Controls.Gerais.prCombo()
        Me.pnlBotoes.SuspendLayout()
        Me.pnlTabs.SuspendLayout()
        Me.tabEstoqueEntrada.SuspendLayout()
        Me.tabConjChassiMonobloco.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBotoes.Controls.Add(Me.PrOkCancelarAjuda)
        Me.pnlBotoes.Controls.Add(Me.btnLimpar)
        Me.pnlBotoes.Controls.Add(Me.btnSalvarNovo)
        Me.pnlBotoes.Controls.Add(Me.btnSalvar)
        Me.pnlBotoes.Location = New System.Drawing.Point(686, 2)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(82, 396)
        Me.pnlBotoes.TabIndex = 1
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Fechar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Normal
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(3, 3)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = False
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 0
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'btnLimpar
        '
        Me.btnLimpar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimpar.Image = Nothing
        Me.btnLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.Location = New System.Drawing.Point(3, 200)
        Me.btnLimpar.LockFormOnClick = False
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
        Me.btnLimpar.TabIndex = 3
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.ToolTipText = ""
        '
        'btnSalvarNovo
        '
        Me.btnSalvarNovo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalvarNovo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSalvarNovo.Image = Nothing
        Me.btnSalvarNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvarNovo.Location = New System.Drawing.Point(3, 160)
        Me.btnSalvarNovo.LockFormOnClick = False
        Me.btnSalvarNovo.Name = "btnSalvarNovo"
        Me.btnSalvarNovo.Size = New System.Drawing.Size(75, 34)
        Me.btnSalvarNovo.TabIndex = 2
        Me.btnSalvarNovo.Text = "Salvar e Novo"
        Me.btnSalvarNovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvarNovo.ToolTipText = ""
        '
        'btnSalvar
        '
        Me.btnSalvar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSalvar.Image = Nothing
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.Location = New System.Drawing.Point(3, 131)
        Me.btnSalvar.LockFormOnClick = False
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvar.TabIndex = 1
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.ToolTipText = ""
        '
        'pnlTabs
        '
        Me.pnlTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTabs.Controls.Add(Me.tabEstoqueEntrada)
        Me.pnlTabs.Location = New System.Drawing.Point(2, 111)
        Me.pnlTabs.Name = "pnlTabs"
        Me.pnlTabs.Size = New System.Drawing.Size(684, 287)
        Me.pnlTabs.TabIndex = 3
        '
        'tabEstoqueEntrada
        '
        Me.tabEstoqueEntrada.Controls.Add(Me.tabConjChassiMonobloco)
        Me.tabEstoqueEntrada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabEstoqueEntrada.Enabled = False
        Me.tabEstoqueEntrada.HotTrack = True
        Me.tabEstoqueEntrada.Location = New System.Drawing.Point(0, 0)
        Me.tabEstoqueEntrada.Name = "tabEstoqueEntrada"
        Me.tabEstoqueEntrada.SelectedIndex = 0
        Me.tabEstoqueEntrada.Size = New System.Drawing.Size(684, 287)
        Me.tabEstoqueEntrada.TabIndex = 7
        '
        'tabConjChassiMonobloco
        '
        Me.tabConjChassiMonobloco.Controls.Add(Me.CdvTVGChassi)
        Me.tabConjChassiMonobloco.Location = New System.Drawing.Point(4, 22)
        Me.tabConjChassiMonobloco.Name = "tabConjChassiMonobloco"
        Me.tabConjChassiMonobloco.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConjChassiMonobloco.Size = New System.Drawing.Size(676, 261)
        Me.tabConjChassiMonobloco.TabIndex = 0
        Me.tabConjChassiMonobloco.Text = "Conj. Chassi/Monobloco"
        Me.tabConjChassiMonobloco.UseVisualStyleBackColor = True
        '
        'CdvTVGChassi
        '
        Me.CdvTVGChassi.Location = New System.Drawing.Point(3, 3)
        Me.CdvTVGChassi.Name = "CdvTVGChassi"
        Me.CdvTVGChassi.SalvarEmAndamento = False
        Me.CdvTVGChassi.Size = New System.Drawing.Size(670, 255)
        Me.CdvTVGChassi.TabIndex = 8
        Me.CdvTVGChassi.TipoAbaSucata = SELTETOR.tpAbaEstoqueEntradaPorSucata.Chassi
        '
        'prValidacoes
        '
        Me.prValidacoes.CodigoErro = Nothing
        Me.prValidacoes.IntervaloValidacaoAutomatica = 0
        Me.prValidacoes.ValidacaoAutomatica = False
        '
        'txtMarcaModeloAno
        '
        Me.txtMarcaModeloAno.AcceptsReturn = False
        Me.txtMarcaModeloAno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarcaModeloAno.CaracteresAceitos = ""
        Me.txtMarcaModeloAno.CaracteresNaoAceitos = ""
        Me.txtMarcaModeloAno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarcaModeloAno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModeloAno.LabelText = "Marca/Modelo/Ano:"
        Me.txtMarcaModeloAno.LeftControl = 110
        Me.txtMarcaModeloAno.Location = New System.Drawing.Point(234, 78)
        Me.txtMarcaModeloAno.Mask = ""
        Me.txtMarcaModeloAno.MaxLength = 0
        Me.txtMarcaModeloAno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarcaModeloAno.Multiline = False
        Me.txtMarcaModeloAno.Name = "txtMarcaModeloAno"
        Me.txtMarcaModeloAno.NoBorderReadOnly = True
        Me.txtMarcaModeloAno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarcaModeloAno.ReadOnly = False
        Me.txtMarcaModeloAno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarcaModeloAno.SelTextNoFoco = False
        Me.txtMarcaModeloAno.Size = New System.Drawing.Size(396, 20)
        Me.txtMarcaModeloAno.SomenteMaiusculas = True
        Me.txtMarcaModeloAno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Permitidos
        Me.txtMarcaModeloAno.TabIndex = 7
        Me.txtMarcaModeloAno.TabStop = False
        Me.txtMarcaModeloAno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModeloAno.TextMask = ""
        Me.txtMarcaModeloAno.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtMarcaModeloAno.ToolTipText = ""
        '
        'txtTPVeiculo
        '
        Me.txtTPVeiculo.AcceptsReturn = False
        Me.txtTPVeiculo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTPVeiculo.CaracteresAceitos = ""
        Me.txtTPVeiculo.CaracteresNaoAceitos = ""
        Me.txtTPVeiculo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTPVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTPVeiculo.LabelText = "Tipo Veículo:"
        Me.txtTPVeiculo.LeftControl = 77
        Me.txtTPVeiculo.Location = New System.Drawing.Point(13, 78)
        Me.txtTPVeiculo.Mask = ""
        Me.txtTPVeiculo.MaxLength = 0
        Me.txtTPVeiculo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTPVeiculo.Multiline = False
        Me.txtTPVeiculo.Name = "txtTPVeiculo"
        Me.txtTPVeiculo.NoBorderReadOnly = True
        Me.txtTPVeiculo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTPVeiculo.ReadOnly = False
        Me.txtTPVeiculo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTPVeiculo.SelTextNoFoco = False
        Me.txtTPVeiculo.Size = New System.Drawing.Size(215, 20)
        Me.txtTPVeiculo.SomenteMaiusculas = True
        Me.txtTPVeiculo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Permitidos
        Me.txtTPVeiculo.TabIndex = 8
        Me.txtTPVeiculo.TabStop = False
        Me.txtTPVeiculo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTPVeiculo.TextMask = ""
        Me.txtTPVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtTPVeiculo.ToolTipText = ""
        '
        'pnlSearch
        '
        Me.pnlSearch.Controls.Add(Me.CdvNotaFiscalPesquisa)
        Me.pnlSearch.Controls.Add(Me.cboPlacas)
        Me.pnlSearch.Controls.Add(Me.txtTPVeiculo)
        Me.pnlSearch.Controls.Add(Me.txtMarcaModeloAno)
        Me.pnlSearch.Location = New System.Drawing.Point(2, 2)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(682, 103)
        Me.pnlSearch.TabIndex = 0
        '
        'CdvNotaFiscalPesquisa
        '
        Me.CdvNotaFiscalPesquisa.Location = New System.Drawing.Point(4, 3)
        Me.CdvNotaFiscalPesquisa.Name = "CdvNotaFiscalPesquisa"
        Me.CdvNotaFiscalPesquisa.Size = New System.Drawing.Size(662, 45)
        Me.CdvNotaFiscalPesquisa.TabIndex = 10
        '
        'cboPlacas
        '
        Me.cboPlacas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboPlacas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboPlacas.ColDelim = ";"
        Me.cboPlacas.DisplayMember = ""
        Me.cboPlacas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPlacas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboPlacas.LabelText = "Placa/Chassi:"
        Me.cboPlacas.LeftControl = 78
        Me.cboPlacas.Location = New System.Drawing.Point(13, 51)
        Me.cboPlacas.MaxLength = 0
        Me.cboPlacas.Name = "cboPlacas"
        Me.cboPlacas.NomeChaveHistorico = ""
        Me.cboPlacas.ReadOnly = False
        Me.cboPlacas.Size = New System.Drawing.Size(288, 21)
        Me.cboPlacas.SomenteMaiusculas = False
        Me.cboPlacas.Sorted = False
        Me.cboPlacas.TabIndex = 9
        Me.cboPlacas.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.cboPlacas.ToolTipText = ""
        Me.cboPlacas.UsarHistorico = False
        Me.cboPlacas.ValueCol = 0
        Me.cboPlacas.ValueMember = ""
        '
        'FrmEstoqueEntradaPorSucata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 401)
        Me.Controls.Add(Me.pnlTabs)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.pnlSearch)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(708, 130)
        Me.Name = "FrmEstoqueEntradaPorSucata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Entrada de Peças por Sucata"
        Me.pnlBotoes.ResumeLayout(False)
        Me.pnlTabs.ResumeLayout(False)
        Me.tabEstoqueEntrada.ResumeLayout(False)
        Me.tabConjChassiMonobloco.ResumeLayout(False)
        Me.pnlSearch.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents pnlTabs As System.Windows.Forms.Panel
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvarNovo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacoes As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents txtMarcaModeloAno As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTPVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlSearch As System.Windows.Forms.Panel
    Friend WithEvents cboPlacas As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents tabEstoqueEntrada As System.Windows.Forms.TabControl
    Friend WithEvents tabConjChassiMonobloco As System.Windows.Forms.TabPage
    Friend WithEvents CdvTVGChassi As SELTETOR.CdvTVGSucata
    Friend WithEvents CdvNotaFiscalPesquisa As SELTETOR.CdvNotaFiscalPesquisa
End Class
