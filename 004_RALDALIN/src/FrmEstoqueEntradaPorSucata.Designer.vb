Imports SELTETOR

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueEntradaPorSucata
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEstoqueEntradaPorSucata))
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.btnLimpar = New NorteNix.Controls.Gerais.prButton
        Me.btnSalvarNovo = New NorteNix.Controls.Gerais.prButton
        Me.btnSalvar = New NorteNix.Controls.Gerais.prButton
        Me.pnlTabs = New System.Windows.Forms.Panel
        Me.prValidacoes = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gboxNotaFiscal = New System.Windows.Forms.GroupBox
        Me.txtNFCodigo = New NorteNix.Controls.Gerais.prMask
        Me.txtNFDocumento = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.rbCPF = New System.Windows.Forms.RadioButton
        Me.rbCNPJ = New System.Windows.Forms.RadioButton
        Me.btnLocalizarNF = New NorteNix.Controls.Gerais.prButton
        Me.txtNFSerie = New NorteNix.Controls.Gerais.prMask
        Me.txtNFNumero = New NorteNix.Controls.Gerais.prMask
        Me.txtMarcaModeloAno = New NorteNix.Controls.Gerais.prMask
        Me.txtTPVeiculo = New NorteNix.Controls.Gerais.prMask
        Me.pnlSearch = New System.Windows.Forms.Panel
        Me.cboPlacas = New NorteNix.Controls.Gerais.prCombo
        Me.tabConjChassiMonobloco = New System.Windows.Forms.TabPage
        Me.CdvTVGChassi = New SELTETOR.CdvTVGSucata
        Me.tabEstoqueEntrada = New System.Windows.Forms.TabControl
        Me.pnlBotoes.SuspendLayout()
        Me.pnlTabs.SuspendLayout()
        Me.gboxNotaFiscal.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        Me.tabConjChassiMonobloco.SuspendLayout()
        Me.tabEstoqueEntrada.SuspendLayout()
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
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Cinco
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
        'prValidacoes
        '
        Me.prValidacoes.CodigoErro = Nothing
        Me.prValidacoes.IntervaloValidacaoAutomatica = 0
        Me.prValidacoes.ValidacaoAutomatica = False
        '
        'gboxNotaFiscal
        '
        Me.gboxNotaFiscal.Controls.Add(Me.txtNFCodigo)
        Me.gboxNotaFiscal.Controls.Add(Me.txtNFDocumento)
        Me.gboxNotaFiscal.Controls.Add(Me.rbCPF)
        Me.gboxNotaFiscal.Controls.Add(Me.rbCNPJ)
        Me.gboxNotaFiscal.Controls.Add(Me.btnLocalizarNF)
        Me.gboxNotaFiscal.Controls.Add(Me.txtNFSerie)
        Me.gboxNotaFiscal.Controls.Add(Me.txtNFNumero)
        Me.gboxNotaFiscal.Location = New System.Drawing.Point(3, 3)
        Me.gboxNotaFiscal.Name = "gboxNotaFiscal"
        Me.gboxNotaFiscal.Size = New System.Drawing.Size(676, 40)
        Me.gboxNotaFiscal.TabIndex = 0
        Me.gboxNotaFiscal.TabStop = False
        Me.gboxNotaFiscal.Text = "Nota Fiscal"
        '
        'txtNFCodigo
        '
        Me.txtNFCodigo.AcceptsReturn = False
        Me.txtNFCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFCodigo.CaracteresAceitos = ""
        Me.txtNFCodigo.CaracteresNaoAceitos = ""
        Me.txtNFCodigo.Enabled = False
        Me.txtNFCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNFCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFCodigo.LabelText = "Código:"
        Me.txtNFCodigo.LeftControl = 45
        Me.txtNFCodigo.Location = New System.Drawing.Point(260, 14)
        Me.txtNFCodigo.Mask = ""
        Me.txtNFCodigo.MaxLength = 5
        Me.txtNFCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFCodigo.Multiline = False
        Me.txtNFCodigo.Name = "txtNFCodigo"
        Me.txtNFCodigo.NoBorderReadOnly = True
        Me.txtNFCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFCodigo.ReadOnly = True
        Me.txtNFCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFCodigo.SelTextNoFoco = True
        Me.txtNFCodigo.Size = New System.Drawing.Size(113, 20)
        Me.txtNFCodigo.SomenteMaiusculas = True
        Me.txtNFCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNFCodigo.TabIndex = 2
        Me.txtNFCodigo.TabStop = False
        Me.txtNFCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFCodigo.TextMask = ""
        Me.txtNFCodigo.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaractere
        Me.txtNFCodigo.ToolTipText = ""
        '
        'txtNFDocumento
        '
        Me.txtNFDocumento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFDocumento.Enabled = False
        Me.txtNFDocumento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNFDocumento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFDocumento.LabelText = ""
        Me.txtNFDocumento.LeftControl = 0
        Me.txtNFDocumento.Location = New System.Drawing.Point(507, 13)
        Me.txtNFDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNFDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFDocumento.Name = "txtNFDocumento"
        Me.txtNFDocumento.NoBorderReadOnly = False
        Me.txtNFDocumento.ReadOnly = True
        Me.txtNFDocumento.SelTextNoFoco = False
        Me.txtNFDocumento.Size = New System.Drawing.Size(118, 20)
        Me.txtNFDocumento.TabIndex = 3
        Me.txtNFDocumento.TabStop = False
        Me.txtNFDocumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFDocumento.TextMask = "   .   .   -"
        Me.txtNFDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtNFDocumento.ToolTipText = ""
        '
        'rbCPF
        '
        Me.rbCPF.AutoSize = True
        Me.rbCPF.Enabled = False
        Me.rbCPF.Location = New System.Drawing.Point(461, 14)
        Me.rbCPF.Name = "rbCPF"
        Me.rbCPF.Size = New System.Drawing.Size(45, 17)
        Me.rbCPF.TabIndex = 6
        Me.rbCPF.TabStop = True
        Me.rbCPF.Text = "CPF"
        Me.rbCPF.UseVisualStyleBackColor = True
        '
        'rbCNPJ
        '
        Me.rbCNPJ.AutoSize = True
        Me.rbCNPJ.Checked = True
        Me.rbCNPJ.Enabled = False
        Me.rbCNPJ.Location = New System.Drawing.Point(408, 14)
        Me.rbCNPJ.Name = "rbCNPJ"
        Me.rbCNPJ.Size = New System.Drawing.Size(52, 17)
        Me.rbCNPJ.TabIndex = 5
        Me.rbCNPJ.TabStop = True
        Me.rbCNPJ.Text = "CNPJ"
        Me.rbCNPJ.UseVisualStyleBackColor = True
        '
        'btnLocalizarNF
        '
        Me.btnLocalizarNF.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLocalizarNF.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLocalizarNF.Image = CType(resources.GetObject("btnLocalizarNF.Image"), System.Drawing.Image)
        Me.btnLocalizarNF.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarNF.Location = New System.Drawing.Point(647, 11)
        Me.btnLocalizarNF.LockFormOnClick = False
        Me.btnLocalizarNF.Name = "btnLocalizarNF"
        Me.btnLocalizarNF.Size = New System.Drawing.Size(23, 23)
        Me.btnLocalizarNF.TabIndex = 3
        Me.btnLocalizarNF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarNF.ToolTipText = ""
        '
        'txtNFSerie
        '
        Me.txtNFSerie.AcceptsReturn = False
        Me.txtNFSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFSerie.CaracteresAceitos = ""
        Me.txtNFSerie.CaracteresNaoAceitos = ""
        Me.txtNFSerie.Enabled = False
        Me.txtNFSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNFSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSerie.LabelText = "Série:"
        Me.txtNFSerie.LeftControl = 37
        Me.txtNFSerie.Location = New System.Drawing.Point(168, 14)
        Me.txtNFSerie.Mask = ""
        Me.txtNFSerie.MaxLength = 3
        Me.txtNFSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFSerie.Multiline = False
        Me.txtNFSerie.Name = "txtNFSerie"
        Me.txtNFSerie.NoBorderReadOnly = True
        Me.txtNFSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFSerie.ReadOnly = True
        Me.txtNFSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFSerie.SelTextNoFoco = True
        Me.txtNFSerie.Size = New System.Drawing.Size(68, 20)
        Me.txtNFSerie.SomenteMaiusculas = True
        Me.txtNFSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNFSerie.TabIndex = 1
        Me.txtNFSerie.TabStop = False
        Me.txtNFSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSerie.TextMask = ""
        Me.txtNFSerie.Tipo = NorteNix.Controls.TipoDigitacao.NumeroInteiro
        Me.txtNFSerie.ToolTipText = ""
        '
        'txtNFNumero
        '
        Me.txtNFNumero.AcceptsReturn = False
        Me.txtNFNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFNumero.CaracteresAceitos = ""
        Me.txtNFNumero.CaracteresNaoAceitos = ""
        Me.txtNFNumero.Enabled = False
        Me.txtNFNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNFNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFNumero.LabelText = "Número:"
        Me.txtNFNumero.LeftControl = 50
        Me.txtNFNumero.Location = New System.Drawing.Point(4, 14)
        Me.txtNFNumero.Mask = ""
        Me.txtNFNumero.MaxLength = 50
        Me.txtNFNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFNumero.Multiline = False
        Me.txtNFNumero.Name = "txtNFNumero"
        Me.txtNFNumero.NoBorderReadOnly = True
        Me.txtNFNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFNumero.ReadOnly = True
        Me.txtNFNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFNumero.SelTextNoFoco = True
        Me.txtNFNumero.Size = New System.Drawing.Size(137, 20)
        Me.txtNFNumero.SomenteMaiusculas = True
        Me.txtNFNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNFNumero.TabIndex = 0
        Me.txtNFNumero.TabStop = False
        Me.txtNFNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFNumero.TextMask = ""
        Me.txtNFNumero.Tipo = NorteNix.Controls.TipoDigitacao.Todos
        Me.txtNFNumero.ToolTipText = ""
        '
        'txtMarcaModeloAno
        '
        Me.txtMarcaModeloAno.AcceptsReturn = False
        Me.txtMarcaModeloAno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarcaModeloAno.CaracteresAceitos = ""
        Me.txtMarcaModeloAno.CaracteresNaoAceitos = ""
        Me.txtMarcaModeloAno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtMarcaModeloAno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModeloAno.LabelText = "Marca/Modelo/Ano:"
        Me.txtMarcaModeloAno.LeftControl = 110
        Me.txtMarcaModeloAno.Location = New System.Drawing.Point(171, 51)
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
        Me.txtMarcaModeloAno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtMarcaModeloAno.TabIndex = 7
        Me.txtMarcaModeloAno.TabStop = False
        Me.txtMarcaModeloAno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModeloAno.TextMask = ""
        Me.txtMarcaModeloAno.Tipo = NorteNix.Controls.TipoDigitacao.CaracterAlfanumerico
        Me.txtMarcaModeloAno.ToolTipText = ""
        '
        'txtTPVeiculo
        '
        Me.txtTPVeiculo.AcceptsReturn = False
        Me.txtTPVeiculo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTPVeiculo.CaracteresAceitos = ""
        Me.txtTPVeiculo.CaracteresNaoAceitos = ""
        Me.txtTPVeiculo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTPVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTPVeiculo.LabelText = "Tipo Veículo:"
        Me.txtTPVeiculo.LeftControl = 77
        Me.txtTPVeiculo.Location = New System.Drawing.Point(171, 77)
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
        Me.txtTPVeiculo.Size = New System.Drawing.Size(396, 20)
        Me.txtTPVeiculo.SomenteMaiusculas = True
        Me.txtTPVeiculo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtTPVeiculo.TabIndex = 8
        Me.txtTPVeiculo.TabStop = False
        Me.txtTPVeiculo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTPVeiculo.TextMask = ""
        Me.txtTPVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.CaracterAlfanumerico
        Me.txtTPVeiculo.ToolTipText = ""
        '
        'pnlSearch
        '
        Me.pnlSearch.Controls.Add(Me.cboPlacas)
        Me.pnlSearch.Controls.Add(Me.txtTPVeiculo)
        Me.pnlSearch.Controls.Add(Me.txtMarcaModeloAno)
        Me.pnlSearch.Controls.Add(Me.gboxNotaFiscal)
        Me.pnlSearch.Location = New System.Drawing.Point(2, 2)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(682, 103)
        Me.pnlSearch.TabIndex = 0
        '
        'cboPlacas
        '
        Me.cboPlacas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboPlacas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboPlacas.ColDelim = ";"
        Me.cboPlacas.DisplayMember = ""
        Me.cboPlacas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPlacas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboPlacas.LabelText = "Placa:"
        Me.cboPlacas.LeftControl = 45
        Me.cboPlacas.Location = New System.Drawing.Point(7, 51)
        Me.cboPlacas.MaxLength = 0
        Me.cboPlacas.Name = "cboPlacas"
        Me.cboPlacas.NomeChaveHistorico = ""
        Me.cboPlacas.ReadOnly = False
        Me.cboPlacas.Size = New System.Drawing.Size(137, 21)
        Me.cboPlacas.SomenteMaiusculas = False
        Me.cboPlacas.Sorted = False
        Me.cboPlacas.TabIndex = 9
        Me.cboPlacas.Tipo = NorteNix.Controls.TipoDigitacao.CaracterAlfanumerico
        Me.cboPlacas.ToolTipText = ""
        Me.cboPlacas.UsarHistorico = False
        Me.cboPlacas.ValueCol = 0
        Me.cboPlacas.ValueMember = ""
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
        Me.CdvTVGChassi.TipoAbaSucata = SELTETOR.tpAbaEstoqueEntradaPorSucata.ChassiMonobloco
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
        Me.gboxNotaFiscal.ResumeLayout(False)
        Me.gboxNotaFiscal.PerformLayout()
        Me.pnlSearch.ResumeLayout(False)
        Me.tabConjChassiMonobloco.ResumeLayout(False)
        Me.tabEstoqueEntrada.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents pnlTabs As System.Windows.Forms.Panel
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvarNovo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacoes As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents gboxNotaFiscal As System.Windows.Forms.GroupBox
    Friend WithEvents btnLocalizarNF As NorteNix.Controls.Gerais.prButton
    Friend WithEvents txtNFSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNFNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtMarcaModeloAno As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTPVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlSearch As System.Windows.Forms.Panel
    Friend WithEvents rbCPF As System.Windows.Forms.RadioButton
    Friend WithEvents rbCNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents txtNFDocumento As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents txtNFCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboPlacas As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents tabEstoqueEntrada As System.Windows.Forms.TabControl
    Friend WithEvents tabConjChassiMonobloco As System.Windows.Forms.TabPage
    Friend WithEvents CdvTVGChassi As SELTETOR.CdvTVGSucata

End Class
