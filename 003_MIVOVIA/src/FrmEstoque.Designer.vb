Partial Class FrmEstoque
    Inherits NorteNix.MDI.Forms.BaseDadosControle

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEstoque))
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.PrMask1 = New NorteNix.Controls.Gerais.prMask()
        Me.txtSituacao = New NorteNix.Controls.Gerais.prMask()
        Me.pnFiltros = New System.Windows.Forms.Panel()
        Me.tcDetalhes = New System.Windows.Forms.TabControl()
        Me.tpGeral = New System.Windows.Forms.TabPage()
        Me.gbpResponsavel = New System.Windows.Forms.GroupBox()
        Me.txtTipoValidacao = New NorteNix.Controls.Gerais.prMask()
        Me.txtDtValidacaoResponsavel = New NorteNix.Controls.Gerais.prMask()
        Me.txtRgResponsavel = New NorteNix.Controls.Gerais.prMask()
        Me.gbVeiculo = New System.Windows.Forms.GroupBox()
        Me.lbPendenteValidacao = New System.Windows.Forms.Label()
        Me.txtVeiculoChassi = New NorteNix.Controls.Gerais.prMask()
        Me.txtVeiculoPlaca = New NorteNix.Controls.Gerais.prMask()
        Me.txtVeiculoCertidao = New NorteNix.Controls.Gerais.prMask()
        Me.txtVeiculoAnoModelo = New NorteNix.Controls.Gerais.prMask()
        Me.txtVeiculoMarcaModelo = New NorteNix.Controls.Gerais.prMask()
        Me.gbGeral = New System.Windows.Forms.GroupBox()
        Me.txtSituacaoPeca = New NorteNix.Controls.Gerais.prMask()
        Me.txtGeralComponenteDesmontado = New NorteNix.Controls.Gerais.prMask()
        Me.cbSituacaoPeca = New NorteNix.Controls.Gerais.prCombo()
        Me.txtObs = New NorteNix.Controls.Gerais.prMask()
        Me.dhGeralDataEntrada = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtGeralComponenteAcoplado = New NorteNix.Controls.Gerais.prMask()
        Me.txtGeralEtiquetaEmitida = New NorteNix.Controls.Gerais.prMask()
        Me.txtGeralComponente = New NorteNix.Controls.Gerais.prMask()
        Me.txtGeralSequencial = New NorteNix.Controls.Gerais.prMask()
        Me.tpNotaFiscal = New System.Windows.Forms.TabPage()
        Me.gbNfe = New System.Windows.Forms.GroupBox()
        Me.txtDataInclusao = New NorteNix.Controls.Gerais.prMask()
        Me.txtChaveAcessoNfe = New NorteNix.Controls.Gerais.prMask()
        Me.gbNotaFiscal = New System.Windows.Forms.GroupBox()
        Me.txtTipoOperacaoEntrada = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaFiscalCod = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaFiscalNomeRazaoSocial = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaFiscalCPFCNPJ = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaFiscalSerieNNF = New NorteNix.Controls.Gerais.prMask()
        Me.gbNotaFiscalSaida = New System.Windows.Forms.GroupBox()
        Me.txtNotaFiscalSaidaNomeRazaoSocial = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaFiscalSaidaCPFCNPJ = New NorteNix.Controls.Gerais.prMask()
        Me.txtTipoOperacaoSaida = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaFiscalSaidaSerieNNF = New NorteNix.Controls.Gerais.prMask()
        Me.tpDerivados = New System.Windows.Forms.TabPage()
        Me.gbxEstoqueDerivados = New System.Windows.Forms.GroupBox()
        Me.lsvEstoqueDerivados = New System.Windows.Forms.ListView()
        Me.nomeComponente = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.indAcoplado = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ilTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.tpMovimentacao = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lsvEstoqueMovimentacao = New System.Windows.Forms.ListView()
        Me.colCodigoNF = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colNumeroSerieNF = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colTipoNota = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colTipoOperacao = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colSituacaoNota = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colData = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnCredenciado = New System.Windows.Forms.Panel()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.tcDetalhes.SuspendLayout()
        Me.tpGeral.SuspendLayout()
        Me.gbpResponsavel.SuspendLayout()
        Me.gbVeiculo.SuspendLayout()
        Me.gbGeral.SuspendLayout()
        Me.tpNotaFiscal.SuspendLayout()
        Me.gbNfe.SuspendLayout()
        Me.gbNotaFiscal.SuspendLayout()
        Me.gbNotaFiscalSaida.SuspendLayout()
        Me.tpDerivados.SuspendLayout()
        Me.gbxEstoqueDerivados.SuspendLayout()
        Me.tpMovimentacao.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 661)
        Me.pnlRodape.Margin = New System.Windows.Forms.Padding(5)
        Me.pnlRodape.Size = New System.Drawing.Size(948, 36)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.pnCredenciado)
        Me.pnlForm.Controls.Add(Me.pnFiltros)
        Me.pnlForm.Margin = New System.Windows.Forms.Padding(5)
        Me.pnlForm.Size = New System.Drawing.Size(948, 661)
        '
        'txtCredenciado
        '
        Me.txtCredenciado.AcceptsReturn = False
        Me.txtCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciado.CaracteresAceitos = ""
        Me.txtCredenciado.CaracteresNaoAceitos = ""
        Me.txtCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.LabelText = "Credenciado:"
        Me.txtCredenciado.LeftControl = 94
        Me.txtCredenciado.Location = New System.Drawing.Point(13, 9)
        Me.txtCredenciado.Margin = New System.Windows.Forms.Padding(5)
        Me.txtCredenciado.Mask = ""
        Me.txtCredenciado.MaxLength = 0
        Me.txtCredenciado.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtCredenciado.Multiline = False
        Me.txtCredenciado.Name = "txtCredenciado"
        Me.txtCredenciado.NoBorderReadOnly = False
        Me.txtCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCredenciado.ReadOnly = False
        Me.txtCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCredenciado.SelTextNoFoco = False
        Me.txtCredenciado.Size = New System.Drawing.Size(320, 25)
        Me.txtCredenciado.SomenteMaiusculas = True
        Me.txtCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtCredenciado.TabIndex = 0
        Me.txtCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.TextMask = ""
        Me.txtCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtCredenciado.ToolTipText = ""
        '
        'PrMask1
        '
        Me.PrMask1.AcceptsReturn = False
        Me.PrMask1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrMask1.CaracteresAceitos = ""
        Me.PrMask1.CaracteresNaoAceitos = ""
        Me.PrMask1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.PrMask1.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrMask1.LabelText = ""
        Me.PrMask1.LeftControl = 0
        Me.PrMask1.Location = New System.Drawing.Point(0, 0)
        Me.PrMask1.Margin = New System.Windows.Forms.Padding(5)
        Me.PrMask1.Mask = ""
        Me.PrMask1.MaxLength = 0
        Me.PrMask1.MinimumSize = New System.Drawing.Size(7, 25)
        Me.PrMask1.Multiline = False
        Me.PrMask1.Name = "PrMask1"
        Me.PrMask1.NoBorderReadOnly = False
        Me.PrMask1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PrMask1.ReadOnly = False
        Me.PrMask1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.PrMask1.SelTextNoFoco = False
        Me.PrMask1.Size = New System.Drawing.Size(133, 25)
        Me.PrMask1.SomenteMaiusculas = True
        Me.PrMask1.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.PrMask1.TabIndex = 4
        Me.PrMask1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrMask1.TextMask = ""
        Me.PrMask1.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.PrMask1.ToolTipText = ""
        '
        'txtSituacao
        '
        Me.txtSituacao.AcceptsReturn = False
        Me.txtSituacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSituacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacao.CaracteresAceitos = ""
        Me.txtSituacao.CaracteresNaoAceitos = ""
        Me.txtSituacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.LabelText = "Situação:"
        Me.txtSituacao.LeftControl = 69
        Me.txtSituacao.Location = New System.Drawing.Point(12, 578)
        Me.txtSituacao.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSituacao.Mask = ""
        Me.txtSituacao.MaxLength = 0
        Me.txtSituacao.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtSituacao.Multiline = False
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtSituacao.NoBorderReadOnly = False
        Me.txtSituacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacao.ReadOnly = False
        Me.txtSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacao.SelTextNoFoco = False
        Me.txtSituacao.Size = New System.Drawing.Size(276, 25)
        Me.txtSituacao.SomenteMaiusculas = True
        Me.txtSituacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtSituacao.TabIndex = 4
        Me.txtSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.TextMask = ""
        Me.txtSituacao.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtSituacao.ToolTipText = ""
        '
        'pnFiltros
        '
        Me.pnFiltros.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnFiltros.Controls.Add(Me.tcDetalhes)
        Me.pnFiltros.Controls.Add(Me.txtSituacao)
        Me.pnFiltros.Location = New System.Drawing.Point(9, 42)
        Me.pnFiltros.Margin = New System.Windows.Forms.Padding(4)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(932, 614)
        Me.pnFiltros.TabIndex = 5
        '
        'tcDetalhes
        '
        Me.tcDetalhes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcDetalhes.Controls.Add(Me.tpGeral)
        Me.tcDetalhes.Controls.Add(Me.tpNotaFiscal)
        Me.tcDetalhes.Controls.Add(Me.tpDerivados)
        Me.tcDetalhes.Controls.Add(Me.tpMovimentacao)
        Me.tcDetalhes.Location = New System.Drawing.Point(7, 7)
        Me.tcDetalhes.Margin = New System.Windows.Forms.Padding(4)
        Me.tcDetalhes.Name = "tcDetalhes"
        Me.tcDetalhes.SelectedIndex = 0
        Me.tcDetalhes.Size = New System.Drawing.Size(921, 564)
        Me.tcDetalhes.TabIndex = 7
        '
        'tpGeral
        '
        Me.tpGeral.BackColor = System.Drawing.SystemColors.Control
        Me.tpGeral.Controls.Add(Me.gbpResponsavel)
        Me.tpGeral.Controls.Add(Me.gbVeiculo)
        Me.tpGeral.Controls.Add(Me.gbGeral)
        Me.tpGeral.Location = New System.Drawing.Point(4, 25)
        Me.tpGeral.Margin = New System.Windows.Forms.Padding(4)
        Me.tpGeral.Name = "tpGeral"
        Me.tpGeral.Padding = New System.Windows.Forms.Padding(4)
        Me.tpGeral.Size = New System.Drawing.Size(913, 535)
        Me.tpGeral.TabIndex = 1
        Me.tpGeral.Text = "Geral"
        '
        'gbpResponsavel
        '
        Me.gbpResponsavel.Controls.Add(Me.txtTipoValidacao)
        Me.gbpResponsavel.Controls.Add(Me.txtDtValidacaoResponsavel)
        Me.gbpResponsavel.Controls.Add(Me.txtRgResponsavel)
        Me.gbpResponsavel.Location = New System.Drawing.Point(8, 427)
        Me.gbpResponsavel.Margin = New System.Windows.Forms.Padding(4)
        Me.gbpResponsavel.Name = "gbpResponsavel"
        Me.gbpResponsavel.Padding = New System.Windows.Forms.Padding(4)
        Me.gbpResponsavel.Size = New System.Drawing.Size(680, 92)
        Me.gbpResponsavel.TabIndex = 4
        Me.gbpResponsavel.TabStop = False
        Me.gbpResponsavel.Text = "Responsável Técnico"
        '
        'txtTipoValidacao
        '
        Me.txtTipoValidacao.AcceptsReturn = False
        Me.txtTipoValidacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipoValidacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoValidacao.CaracteresAceitos = ""
        Me.txtTipoValidacao.CaracteresNaoAceitos = ""
        Me.txtTipoValidacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTipoValidacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoValidacao.LabelText = "Tipo Validação:"
        Me.txtTipoValidacao.LeftControl = 109
        Me.txtTipoValidacao.Location = New System.Drawing.Point(8, 55)
        Me.txtTipoValidacao.Margin = New System.Windows.Forms.Padding(5)
        Me.txtTipoValidacao.Mask = ""
        Me.txtTipoValidacao.MaxLength = 0
        Me.txtTipoValidacao.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtTipoValidacao.Multiline = False
        Me.txtTipoValidacao.Name = "txtTipoValidacao"
        Me.txtTipoValidacao.NoBorderReadOnly = False
        Me.txtTipoValidacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoValidacao.ReadOnly = False
        Me.txtTipoValidacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoValidacao.SelTextNoFoco = False
        Me.txtTipoValidacao.Size = New System.Drawing.Size(336, 25)
        Me.txtTipoValidacao.SomenteMaiusculas = True
        Me.txtTipoValidacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtTipoValidacao.TabIndex = 1
        Me.txtTipoValidacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoValidacao.TextMask = ""
        Me.txtTipoValidacao.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtTipoValidacao.ToolTipText = ""
        '
        'txtDtValidacaoResponsavel
        '
        Me.txtDtValidacaoResponsavel.AcceptsReturn = False
        Me.txtDtValidacaoResponsavel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDtValidacaoResponsavel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDtValidacaoResponsavel.CaracteresAceitos = ""
        Me.txtDtValidacaoResponsavel.CaracteresNaoAceitos = ""
        Me.txtDtValidacaoResponsavel.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDtValidacaoResponsavel.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtValidacaoResponsavel.LabelText = "Data Validação:"
        Me.txtDtValidacaoResponsavel.LeftControl = 110
        Me.txtDtValidacaoResponsavel.Location = New System.Drawing.Point(9, 23)
        Me.txtDtValidacaoResponsavel.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDtValidacaoResponsavel.Mask = ""
        Me.txtDtValidacaoResponsavel.MaxLength = 0
        Me.txtDtValidacaoResponsavel.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtDtValidacaoResponsavel.Multiline = False
        Me.txtDtValidacaoResponsavel.Name = "txtDtValidacaoResponsavel"
        Me.txtDtValidacaoResponsavel.NoBorderReadOnly = False
        Me.txtDtValidacaoResponsavel.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDtValidacaoResponsavel.ReadOnly = False
        Me.txtDtValidacaoResponsavel.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDtValidacaoResponsavel.SelTextNoFoco = False
        Me.txtDtValidacaoResponsavel.Size = New System.Drawing.Size(336, 25)
        Me.txtDtValidacaoResponsavel.SomenteMaiusculas = True
        Me.txtDtValidacaoResponsavel.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtDtValidacaoResponsavel.TabIndex = 1
        Me.txtDtValidacaoResponsavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtValidacaoResponsavel.TextMask = ""
        Me.txtDtValidacaoResponsavel.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtDtValidacaoResponsavel.ToolTipText = ""
        '
        'txtRgResponsavel
        '
        Me.txtRgResponsavel.AcceptsReturn = False
        Me.txtRgResponsavel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRgResponsavel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRgResponsavel.CaracteresAceitos = ""
        Me.txtRgResponsavel.CaracteresNaoAceitos = ""
        Me.txtRgResponsavel.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtRgResponsavel.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRgResponsavel.LabelText = "RG:"
        Me.txtRgResponsavel.LeftControl = 50
        Me.txtRgResponsavel.Location = New System.Drawing.Point(361, 23)
        Me.txtRgResponsavel.Margin = New System.Windows.Forms.Padding(5)
        Me.txtRgResponsavel.Mask = ""
        Me.txtRgResponsavel.MaxLength = 0
        Me.txtRgResponsavel.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtRgResponsavel.Multiline = False
        Me.txtRgResponsavel.Name = "txtRgResponsavel"
        Me.txtRgResponsavel.NoBorderReadOnly = False
        Me.txtRgResponsavel.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRgResponsavel.ReadOnly = False
        Me.txtRgResponsavel.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRgResponsavel.SelTextNoFoco = False
        Me.txtRgResponsavel.Size = New System.Drawing.Size(303, 25)
        Me.txtRgResponsavel.SomenteMaiusculas = True
        Me.txtRgResponsavel.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtRgResponsavel.TabIndex = 0
        Me.txtRgResponsavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRgResponsavel.TextMask = ""
        Me.txtRgResponsavel.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtRgResponsavel.ToolTipText = ""
        '
        'gbVeiculo
        '
        Me.gbVeiculo.Controls.Add(Me.lbPendenteValidacao)
        Me.gbVeiculo.Controls.Add(Me.txtVeiculoChassi)
        Me.gbVeiculo.Controls.Add(Me.txtVeiculoPlaca)
        Me.gbVeiculo.Controls.Add(Me.txtVeiculoCertidao)
        Me.gbVeiculo.Controls.Add(Me.txtVeiculoAnoModelo)
        Me.gbVeiculo.Controls.Add(Me.txtVeiculoMarcaModelo)
        Me.gbVeiculo.Location = New System.Drawing.Point(8, 233)
        Me.gbVeiculo.Margin = New System.Windows.Forms.Padding(4)
        Me.gbVeiculo.Name = "gbVeiculo"
        Me.gbVeiculo.Padding = New System.Windows.Forms.Padding(4)
        Me.gbVeiculo.Size = New System.Drawing.Size(680, 187)
        Me.gbVeiculo.TabIndex = 4
        Me.gbVeiculo.TabStop = False
        Me.gbVeiculo.Text = "Veículo"
        '
        'lbPendenteValidacao
        '
        Me.lbPendenteValidacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.216!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPendenteValidacao.ForeColor = System.Drawing.Color.Red
        Me.lbPendenteValidacao.Location = New System.Drawing.Point(380, 19)
        Me.lbPendenteValidacao.Name = "lbPendenteValidacao"
        Me.lbPendenteValidacao.Size = New System.Drawing.Size(253, 91)
        Me.lbPendenteValidacao.TabIndex = 3
        Me.lbPendenteValidacao.Text = "Anexo está ausente ou pendente de validação pelo CALMETEC !"
        Me.lbPendenteValidacao.Visible = False
        '
        'txtVeiculoChassi
        '
        Me.txtVeiculoChassi.AcceptsReturn = False
        Me.txtVeiculoChassi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeiculoChassi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoChassi.CaracteresAceitos = ""
        Me.txtVeiculoChassi.CaracteresNaoAceitos = ""
        Me.txtVeiculoChassi.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtVeiculoChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoChassi.LabelText = "Chassi:"
        Me.txtVeiculoChassi.LeftControl = 90
        Me.txtVeiculoChassi.Location = New System.Drawing.Point(8, 54)
        Me.txtVeiculoChassi.Margin = New System.Windows.Forms.Padding(5)
        Me.txtVeiculoChassi.Mask = ""
        Me.txtVeiculoChassi.MaxLength = 0
        Me.txtVeiculoChassi.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtVeiculoChassi.Multiline = False
        Me.txtVeiculoChassi.Name = "txtVeiculoChassi"
        Me.txtVeiculoChassi.NoBorderReadOnly = False
        Me.txtVeiculoChassi.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoChassi.ReadOnly = False
        Me.txtVeiculoChassi.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoChassi.SelTextNoFoco = False
        Me.txtVeiculoChassi.Size = New System.Drawing.Size(336, 25)
        Me.txtVeiculoChassi.SomenteMaiusculas = True
        Me.txtVeiculoChassi.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtVeiculoChassi.TabIndex = 2
        Me.txtVeiculoChassi.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoChassi.TextMask = ""
        Me.txtVeiculoChassi.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtVeiculoChassi.ToolTipText = ""
        '
        'txtVeiculoPlaca
        '
        Me.txtVeiculoPlaca.AcceptsReturn = False
        Me.txtVeiculoPlaca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeiculoPlaca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoPlaca.CaracteresAceitos = ""
        Me.txtVeiculoPlaca.CaracteresNaoAceitos = ""
        Me.txtVeiculoPlaca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtVeiculoPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoPlaca.LabelText = "Placa:"
        Me.txtVeiculoPlaca.LeftControl = 90
        Me.txtVeiculoPlaca.Location = New System.Drawing.Point(8, 23)
        Me.txtVeiculoPlaca.Margin = New System.Windows.Forms.Padding(5)
        Me.txtVeiculoPlaca.Mask = ""
        Me.txtVeiculoPlaca.MaxLength = 0
        Me.txtVeiculoPlaca.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtVeiculoPlaca.Multiline = False
        Me.txtVeiculoPlaca.Name = "txtVeiculoPlaca"
        Me.txtVeiculoPlaca.NoBorderReadOnly = False
        Me.txtVeiculoPlaca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoPlaca.ReadOnly = False
        Me.txtVeiculoPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoPlaca.SelTextNoFoco = False
        Me.txtVeiculoPlaca.Size = New System.Drawing.Size(336, 25)
        Me.txtVeiculoPlaca.SomenteMaiusculas = True
        Me.txtVeiculoPlaca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtVeiculoPlaca.TabIndex = 2
        Me.txtVeiculoPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoPlaca.TextMask = ""
        Me.txtVeiculoPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtVeiculoPlaca.ToolTipText = ""
        '
        'txtVeiculoCertidao
        '
        Me.txtVeiculoCertidao.AcceptsReturn = False
        Me.txtVeiculoCertidao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeiculoCertidao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoCertidao.CaracteresAceitos = ""
        Me.txtVeiculoCertidao.CaracteresNaoAceitos = ""
        Me.txtVeiculoCertidao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtVeiculoCertidao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoCertidao.LabelText = "Certidão Baixa:"
        Me.txtVeiculoCertidao.LeftControl = 104
        Me.txtVeiculoCertidao.Location = New System.Drawing.Point(9, 149)
        Me.txtVeiculoCertidao.Margin = New System.Windows.Forms.Padding(5)
        Me.txtVeiculoCertidao.Mask = ""
        Me.txtVeiculoCertidao.MaxLength = 0
        Me.txtVeiculoCertidao.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtVeiculoCertidao.Multiline = False
        Me.txtVeiculoCertidao.Name = "txtVeiculoCertidao"
        Me.txtVeiculoCertidao.NoBorderReadOnly = False
        Me.txtVeiculoCertidao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoCertidao.ReadOnly = False
        Me.txtVeiculoCertidao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoCertidao.SelTextNoFoco = False
        Me.txtVeiculoCertidao.Size = New System.Drawing.Size(336, 25)
        Me.txtVeiculoCertidao.SomenteMaiusculas = True
        Me.txtVeiculoCertidao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtVeiculoCertidao.TabIndex = 1
        Me.txtVeiculoCertidao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoCertidao.TextMask = ""
        Me.txtVeiculoCertidao.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtVeiculoCertidao.ToolTipText = ""
        '
        'txtVeiculoAnoModelo
        '
        Me.txtVeiculoAnoModelo.AcceptsReturn = False
        Me.txtVeiculoAnoModelo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeiculoAnoModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoAnoModelo.CaracteresAceitos = ""
        Me.txtVeiculoAnoModelo.CaracteresNaoAceitos = ""
        Me.txtVeiculoAnoModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtVeiculoAnoModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoAnoModelo.LabelText = "Ano Modelo:"
        Me.txtVeiculoAnoModelo.LeftControl = 90
        Me.txtVeiculoAnoModelo.Location = New System.Drawing.Point(8, 117)
        Me.txtVeiculoAnoModelo.Margin = New System.Windows.Forms.Padding(5)
        Me.txtVeiculoAnoModelo.Mask = ""
        Me.txtVeiculoAnoModelo.MaxLength = 0
        Me.txtVeiculoAnoModelo.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtVeiculoAnoModelo.Multiline = False
        Me.txtVeiculoAnoModelo.Name = "txtVeiculoAnoModelo"
        Me.txtVeiculoAnoModelo.NoBorderReadOnly = False
        Me.txtVeiculoAnoModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoAnoModelo.ReadOnly = False
        Me.txtVeiculoAnoModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoAnoModelo.SelTextNoFoco = False
        Me.txtVeiculoAnoModelo.Size = New System.Drawing.Size(336, 25)
        Me.txtVeiculoAnoModelo.SomenteMaiusculas = True
        Me.txtVeiculoAnoModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtVeiculoAnoModelo.TabIndex = 1
        Me.txtVeiculoAnoModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoAnoModelo.TextMask = ""
        Me.txtVeiculoAnoModelo.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtVeiculoAnoModelo.ToolTipText = ""
        '
        'txtVeiculoMarcaModelo
        '
        Me.txtVeiculoMarcaModelo.AcceptsReturn = False
        Me.txtVeiculoMarcaModelo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeiculoMarcaModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoMarcaModelo.CaracteresAceitos = ""
        Me.txtVeiculoMarcaModelo.CaracteresNaoAceitos = ""
        Me.txtVeiculoMarcaModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtVeiculoMarcaModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoMarcaModelo.LabelText = "Marca / Modelo:"
        Me.txtVeiculoMarcaModelo.LeftControl = 110
        Me.txtVeiculoMarcaModelo.Location = New System.Drawing.Point(8, 85)
        Me.txtVeiculoMarcaModelo.Margin = New System.Windows.Forms.Padding(5)
        Me.txtVeiculoMarcaModelo.Mask = ""
        Me.txtVeiculoMarcaModelo.MaxLength = 0
        Me.txtVeiculoMarcaModelo.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtVeiculoMarcaModelo.Multiline = False
        Me.txtVeiculoMarcaModelo.Name = "txtVeiculoMarcaModelo"
        Me.txtVeiculoMarcaModelo.NoBorderReadOnly = False
        Me.txtVeiculoMarcaModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoMarcaModelo.ReadOnly = False
        Me.txtVeiculoMarcaModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoMarcaModelo.SelTextNoFoco = False
        Me.txtVeiculoMarcaModelo.Size = New System.Drawing.Size(336, 25)
        Me.txtVeiculoMarcaModelo.SomenteMaiusculas = True
        Me.txtVeiculoMarcaModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtVeiculoMarcaModelo.TabIndex = 0
        Me.txtVeiculoMarcaModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoMarcaModelo.TextMask = ""
        Me.txtVeiculoMarcaModelo.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtVeiculoMarcaModelo.ToolTipText = ""
        '
        'gbGeral
        '
        Me.gbGeral.Controls.Add(Me.txtSituacaoPeca)
        Me.gbGeral.Controls.Add(Me.txtGeralComponenteDesmontado)
        Me.gbGeral.Controls.Add(Me.cbSituacaoPeca)
        Me.gbGeral.Controls.Add(Me.txtObs)
        Me.gbGeral.Controls.Add(Me.dhGeralDataEntrada)
        Me.gbGeral.Controls.Add(Me.txtGeralComponenteAcoplado)
        Me.gbGeral.Controls.Add(Me.txtGeralEtiquetaEmitida)
        Me.gbGeral.Controls.Add(Me.txtGeralComponente)
        Me.gbGeral.Controls.Add(Me.txtGeralSequencial)
        Me.gbGeral.Location = New System.Drawing.Point(8, 7)
        Me.gbGeral.Margin = New System.Windows.Forms.Padding(4)
        Me.gbGeral.Name = "gbGeral"
        Me.gbGeral.Padding = New System.Windows.Forms.Padding(4)
        Me.gbGeral.Size = New System.Drawing.Size(680, 218)
        Me.gbGeral.TabIndex = 2
        Me.gbGeral.TabStop = False
        '
        'txtSituacaoPeca
        '
        Me.txtSituacaoPeca.AcceptsReturn = False
        Me.txtSituacaoPeca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSituacaoPeca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacaoPeca.CaracteresAceitos = ""
        Me.txtSituacaoPeca.CaracteresNaoAceitos = ""
        Me.txtSituacaoPeca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtSituacaoPeca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacaoPeca.LabelText = "Situação componente:"
        Me.txtSituacaoPeca.LeftControl = 147
        Me.txtSituacaoPeca.Location = New System.Drawing.Point(371, 86)
        Me.txtSituacaoPeca.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSituacaoPeca.Mask = ""
        Me.txtSituacaoPeca.MaxLength = 0
        Me.txtSituacaoPeca.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtSituacaoPeca.Multiline = False
        Me.txtSituacaoPeca.Name = "txtSituacaoPeca"
        Me.txtSituacaoPeca.NoBorderReadOnly = False
        Me.txtSituacaoPeca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacaoPeca.ReadOnly = False
        Me.txtSituacaoPeca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacaoPeca.SelTextNoFoco = False
        Me.txtSituacaoPeca.Size = New System.Drawing.Size(293, 25)
        Me.txtSituacaoPeca.SomenteMaiusculas = True
        Me.txtSituacaoPeca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtSituacaoPeca.TabIndex = 8
        Me.txtSituacaoPeca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacaoPeca.TextMask = ""
        Me.txtSituacaoPeca.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtSituacaoPeca.ToolTipText = ""
        '
        'txtGeralComponenteDesmontado
        '
        Me.txtGeralComponenteDesmontado.AcceptsReturn = False
        Me.txtGeralComponenteDesmontado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGeralComponenteDesmontado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGeralComponenteDesmontado.CaracteresAceitos = ""
        Me.txtGeralComponenteDesmontado.CaracteresNaoAceitos = ""
        Me.txtGeralComponenteDesmontado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtGeralComponenteDesmontado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralComponenteDesmontado.LabelText = "Desmontado totalmente:"
        Me.txtGeralComponenteDesmontado.LeftControl = 159
        Me.txtGeralComponenteDesmontado.Location = New System.Drawing.Point(371, 118)
        Me.txtGeralComponenteDesmontado.Margin = New System.Windows.Forms.Padding(5)
        Me.txtGeralComponenteDesmontado.Mask = ""
        Me.txtGeralComponenteDesmontado.MaxLength = 0
        Me.txtGeralComponenteDesmontado.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtGeralComponenteDesmontado.Multiline = False
        Me.txtGeralComponenteDesmontado.Name = "txtGeralComponenteDesmontado"
        Me.txtGeralComponenteDesmontado.NoBorderReadOnly = False
        Me.txtGeralComponenteDesmontado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtGeralComponenteDesmontado.ReadOnly = False
        Me.txtGeralComponenteDesmontado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtGeralComponenteDesmontado.SelTextNoFoco = False
        Me.txtGeralComponenteDesmontado.Size = New System.Drawing.Size(293, 25)
        Me.txtGeralComponenteDesmontado.SomenteMaiusculas = True
        Me.txtGeralComponenteDesmontado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtGeralComponenteDesmontado.TabIndex = 7
        Me.txtGeralComponenteDesmontado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralComponenteDesmontado.TextMask = ""
        Me.txtGeralComponenteDesmontado.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtGeralComponenteDesmontado.ToolTipText = ""
        '
        'cbSituacaoPeca
        '
        Me.cbSituacaoPeca.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbSituacaoPeca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbSituacaoPeca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbSituacaoPeca.ColDelim = ";"
        Me.cbSituacaoPeca.DisplayMember = ""
        Me.cbSituacaoPeca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSituacaoPeca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbSituacaoPeca.LabelText = "Situação componente:"
        Me.cbSituacaoPeca.LeftControl = 147
        Me.cbSituacaoPeca.Location = New System.Drawing.Point(371, 85)
        Me.cbSituacaoPeca.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbSituacaoPeca.MaxLength = 0
        Me.cbSituacaoPeca.Name = "cbSituacaoPeca"
        Me.cbSituacaoPeca.NomeChaveHistorico = ""
        Me.cbSituacaoPeca.ReadOnly = False
        Me.cbSituacaoPeca.Size = New System.Drawing.Size(293, 24)
        Me.cbSituacaoPeca.SomenteMaiusculas = False
        Me.cbSituacaoPeca.Sorted = False
        Me.cbSituacaoPeca.TabIndex = 4
        Me.cbSituacaoPeca.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.cbSituacaoPeca.ToolTipText = ""
        Me.cbSituacaoPeca.UsarHistorico = False
        Me.cbSituacaoPeca.ValueCol = 0
        Me.cbSituacaoPeca.ValueMember = ""
        '
        'txtObs
        '
        Me.txtObs.AcceptsReturn = False
        Me.txtObs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObs.CaracteresAceitos = ""
        Me.txtObs.CaracteresNaoAceitos = ""
        Me.txtObs.CausesValidation = False
        Me.txtObs.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtObs.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObs.LabelText = "Observações:"
        Me.txtObs.LeftControl = 115
        Me.txtObs.Location = New System.Drawing.Point(9, 150)
        Me.txtObs.Margin = New System.Windows.Forms.Padding(5)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLength = 70
        Me.txtObs.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObs.ReadOnly = False
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObs.SelTextNoFoco = False
        Me.txtObs.Size = New System.Drawing.Size(655, 62)
        Me.txtObs.SomenteMaiusculas = True
        Me.txtObs.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtObs.TabIndex = 6
        Me.txtObs.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObs.TextMask = ""
        Me.txtObs.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtObs.ToolTipText = ""
        '
        'dhGeralDataEntrada
        '
        Me.dhGeralDataEntrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dhGeralDataEntrada.AutoTab = False
        Me.dhGeralDataEntrada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhGeralDataEntrada.DataMaxima = "Hoje"
        Me.dhGeralDataEntrada.DataMinima = ""
        Me.dhGeralDataEntrada.ExibeCalendario = True
        Me.dhGeralDataEntrada.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.dhGeralDataEntrada.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhGeralDataEntrada.LabelText = "Data Entrada:"
        Me.dhGeralDataEntrada.LeftControl = 110
        Me.dhGeralDataEntrada.Location = New System.Drawing.Point(371, 20)
        Me.dhGeralDataEntrada.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.dhGeralDataEntrada.MinimumSize = New System.Drawing.Size(7, 25)
        Me.dhGeralDataEntrada.Name = "dhGeralDataEntrada"
        Me.dhGeralDataEntrada.NoBorderReadOnly = False
        Me.dhGeralDataEntrada.Obrigatorio = False
        Me.dhGeralDataEntrada.ReadOnly = False
        Me.dhGeralDataEntrada.SelTextNoFoco = False
        Me.dhGeralDataEntrada.Size = New System.Drawing.Size(293, 25)
        Me.dhGeralDataEntrada.TabIndex = 1
        Me.dhGeralDataEntrada.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhGeralDataEntrada.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dhGeralDataEntrada.ToolTipText = ""
        '
        'txtGeralComponenteAcoplado
        '
        Me.txtGeralComponenteAcoplado.AcceptsReturn = False
        Me.txtGeralComponenteAcoplado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGeralComponenteAcoplado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGeralComponenteAcoplado.CaracteresAceitos = ""
        Me.txtGeralComponenteAcoplado.CaracteresNaoAceitos = ""
        Me.txtGeralComponenteAcoplado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtGeralComponenteAcoplado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralComponenteAcoplado.LabelText = "Componente Acoplado:"
        Me.txtGeralComponenteAcoplado.LeftControl = 155
        Me.txtGeralComponenteAcoplado.Location = New System.Drawing.Point(9, 118)
        Me.txtGeralComponenteAcoplado.Margin = New System.Windows.Forms.Padding(5)
        Me.txtGeralComponenteAcoplado.Mask = ""
        Me.txtGeralComponenteAcoplado.MaxLength = 0
        Me.txtGeralComponenteAcoplado.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtGeralComponenteAcoplado.Multiline = False
        Me.txtGeralComponenteAcoplado.Name = "txtGeralComponenteAcoplado"
        Me.txtGeralComponenteAcoplado.NoBorderReadOnly = False
        Me.txtGeralComponenteAcoplado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtGeralComponenteAcoplado.ReadOnly = False
        Me.txtGeralComponenteAcoplado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtGeralComponenteAcoplado.SelTextNoFoco = False
        Me.txtGeralComponenteAcoplado.Size = New System.Drawing.Size(336, 25)
        Me.txtGeralComponenteAcoplado.SomenteMaiusculas = True
        Me.txtGeralComponenteAcoplado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtGeralComponenteAcoplado.TabIndex = 5
        Me.txtGeralComponenteAcoplado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralComponenteAcoplado.TextMask = ""
        Me.txtGeralComponenteAcoplado.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtGeralComponenteAcoplado.ToolTipText = ""
        '
        'txtGeralEtiquetaEmitida
        '
        Me.txtGeralEtiquetaEmitida.AcceptsReturn = False
        Me.txtGeralEtiquetaEmitida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGeralEtiquetaEmitida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGeralEtiquetaEmitida.CaracteresAceitos = ""
        Me.txtGeralEtiquetaEmitida.CaracteresNaoAceitos = ""
        Me.txtGeralEtiquetaEmitida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtGeralEtiquetaEmitida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralEtiquetaEmitida.LabelText = "Etiqueta Emitida:"
        Me.txtGeralEtiquetaEmitida.LeftControl = 113
        Me.txtGeralEtiquetaEmitida.Location = New System.Drawing.Point(9, 85)
        Me.txtGeralEtiquetaEmitida.Margin = New System.Windows.Forms.Padding(5)
        Me.txtGeralEtiquetaEmitida.Mask = ""
        Me.txtGeralEtiquetaEmitida.MaxLength = 0
        Me.txtGeralEtiquetaEmitida.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtGeralEtiquetaEmitida.Multiline = False
        Me.txtGeralEtiquetaEmitida.Name = "txtGeralEtiquetaEmitida"
        Me.txtGeralEtiquetaEmitida.NoBorderReadOnly = False
        Me.txtGeralEtiquetaEmitida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtGeralEtiquetaEmitida.ReadOnly = False
        Me.txtGeralEtiquetaEmitida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtGeralEtiquetaEmitida.SelTextNoFoco = False
        Me.txtGeralEtiquetaEmitida.Size = New System.Drawing.Size(336, 25)
        Me.txtGeralEtiquetaEmitida.SomenteMaiusculas = True
        Me.txtGeralEtiquetaEmitida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtGeralEtiquetaEmitida.TabIndex = 3
        Me.txtGeralEtiquetaEmitida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralEtiquetaEmitida.TextMask = ""
        Me.txtGeralEtiquetaEmitida.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtGeralEtiquetaEmitida.ToolTipText = ""
        '
        'txtGeralComponente
        '
        Me.txtGeralComponente.AcceptsReturn = False
        Me.txtGeralComponente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGeralComponente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGeralComponente.CaracteresAceitos = ""
        Me.txtGeralComponente.CaracteresNaoAceitos = ""
        Me.txtGeralComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtGeralComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralComponente.LabelText = "Componente:"
        Me.txtGeralComponente.LeftControl = 93
        Me.txtGeralComponente.Location = New System.Drawing.Point(9, 52)
        Me.txtGeralComponente.Margin = New System.Windows.Forms.Padding(5)
        Me.txtGeralComponente.Mask = ""
        Me.txtGeralComponente.MaxLength = 0
        Me.txtGeralComponente.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtGeralComponente.Multiline = False
        Me.txtGeralComponente.Name = "txtGeralComponente"
        Me.txtGeralComponente.NoBorderReadOnly = False
        Me.txtGeralComponente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtGeralComponente.ReadOnly = False
        Me.txtGeralComponente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtGeralComponente.SelTextNoFoco = False
        Me.txtGeralComponente.Size = New System.Drawing.Size(655, 25)
        Me.txtGeralComponente.SomenteMaiusculas = True
        Me.txtGeralComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtGeralComponente.TabIndex = 2
        Me.txtGeralComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralComponente.TextMask = ""
        Me.txtGeralComponente.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtGeralComponente.ToolTipText = ""
        '
        'txtGeralSequencial
        '
        Me.txtGeralSequencial.AcceptsReturn = False
        Me.txtGeralSequencial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGeralSequencial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGeralSequencial.CaracteresAceitos = ""
        Me.txtGeralSequencial.CaracteresNaoAceitos = ""
        Me.txtGeralSequencial.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtGeralSequencial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralSequencial.LabelText = "Código:"
        Me.txtGeralSequencial.LeftControl = 60
        Me.txtGeralSequencial.Location = New System.Drawing.Point(9, 18)
        Me.txtGeralSequencial.Margin = New System.Windows.Forms.Padding(5)
        Me.txtGeralSequencial.Mask = ""
        Me.txtGeralSequencial.MaxLength = 0
        Me.txtGeralSequencial.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtGeralSequencial.Multiline = False
        Me.txtGeralSequencial.Name = "txtGeralSequencial"
        Me.txtGeralSequencial.NoBorderReadOnly = False
        Me.txtGeralSequencial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtGeralSequencial.ReadOnly = False
        Me.txtGeralSequencial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtGeralSequencial.SelTextNoFoco = False
        Me.txtGeralSequencial.Size = New System.Drawing.Size(336, 25)
        Me.txtGeralSequencial.SomenteMaiusculas = True
        Me.txtGeralSequencial.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtGeralSequencial.TabIndex = 0
        Me.txtGeralSequencial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtGeralSequencial.TextMask = ""
        Me.txtGeralSequencial.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtGeralSequencial.ToolTipText = ""
        '
        'tpNotaFiscal
        '
        Me.tpNotaFiscal.BackColor = System.Drawing.SystemColors.Control
        Me.tpNotaFiscal.Controls.Add(Me.gbNfe)
        Me.tpNotaFiscal.Controls.Add(Me.gbNotaFiscal)
        Me.tpNotaFiscal.Controls.Add(Me.gbNotaFiscalSaida)
        Me.tpNotaFiscal.Location = New System.Drawing.Point(4, 25)
        Me.tpNotaFiscal.Margin = New System.Windows.Forms.Padding(4)
        Me.tpNotaFiscal.Name = "tpNotaFiscal"
        Me.tpNotaFiscal.Padding = New System.Windows.Forms.Padding(4)
        Me.tpNotaFiscal.Size = New System.Drawing.Size(765, 61)
        Me.tpNotaFiscal.TabIndex = 3
        Me.tpNotaFiscal.Text = "Nota Fiscal"
        '
        'gbNfe
        '
        Me.gbNfe.Controls.Add(Me.txtDataInclusao)
        Me.gbNfe.Controls.Add(Me.txtChaveAcessoNfe)
        Me.gbNfe.Location = New System.Drawing.Point(8, 356)
        Me.gbNfe.Margin = New System.Windows.Forms.Padding(4)
        Me.gbNfe.Name = "gbNfe"
        Me.gbNfe.Padding = New System.Windows.Forms.Padding(4)
        Me.gbNfe.Size = New System.Drawing.Size(680, 90)
        Me.gbNfe.TabIndex = 7
        Me.gbNfe.TabStop = False
        Me.gbNfe.Text = "Reserva"
        '
        'txtDataInclusao
        '
        Me.txtDataInclusao.AcceptsReturn = False
        Me.txtDataInclusao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataInclusao.CaracteresAceitos = ""
        Me.txtDataInclusao.CaracteresNaoAceitos = ""
        Me.txtDataInclusao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataInclusao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataInclusao.LabelText = "Data Inclusão:"
        Me.txtDataInclusao.LeftControl = 98
        Me.txtDataInclusao.Location = New System.Drawing.Point(8, 55)
        Me.txtDataInclusao.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDataInclusao.Mask = ""
        Me.txtDataInclusao.MaxLength = 0
        Me.txtDataInclusao.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtDataInclusao.Multiline = False
        Me.txtDataInclusao.Name = "txtDataInclusao"
        Me.txtDataInclusao.NoBorderReadOnly = False
        Me.txtDataInclusao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataInclusao.ReadOnly = False
        Me.txtDataInclusao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataInclusao.SelTextNoFoco = False
        Me.txtDataInclusao.Size = New System.Drawing.Size(277, 25)
        Me.txtDataInclusao.SomenteMaiusculas = True
        Me.txtDataInclusao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtDataInclusao.TabIndex = 1
        Me.txtDataInclusao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataInclusao.TextMask = ""
        Me.txtDataInclusao.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtDataInclusao.ToolTipText = ""
        '
        'txtChaveAcessoNfe
        '
        Me.txtChaveAcessoNfe.AcceptsReturn = False
        Me.txtChaveAcessoNfe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChaveAcessoNfe.CaracteresAceitos = ""
        Me.txtChaveAcessoNfe.CaracteresNaoAceitos = ""
        Me.txtChaveAcessoNfe.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtChaveAcessoNfe.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveAcessoNfe.LabelText = "Chave Acesso:"
        Me.txtChaveAcessoNfe.LeftControl = 104
        Me.txtChaveAcessoNfe.Location = New System.Drawing.Point(8, 23)
        Me.txtChaveAcessoNfe.Margin = New System.Windows.Forms.Padding(5)
        Me.txtChaveAcessoNfe.Mask = ""
        Me.txtChaveAcessoNfe.MaxLength = 0
        Me.txtChaveAcessoNfe.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtChaveAcessoNfe.Multiline = False
        Me.txtChaveAcessoNfe.Name = "txtChaveAcessoNfe"
        Me.txtChaveAcessoNfe.NoBorderReadOnly = False
        Me.txtChaveAcessoNfe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChaveAcessoNfe.ReadOnly = False
        Me.txtChaveAcessoNfe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChaveAcessoNfe.SelTextNoFoco = False
        Me.txtChaveAcessoNfe.Size = New System.Drawing.Size(617, 25)
        Me.txtChaveAcessoNfe.SomenteMaiusculas = True
        Me.txtChaveAcessoNfe.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtChaveAcessoNfe.TabIndex = 0
        Me.txtChaveAcessoNfe.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveAcessoNfe.TextMask = ""
        Me.txtChaveAcessoNfe.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtChaveAcessoNfe.ToolTipText = ""
        '
        'gbNotaFiscal
        '
        Me.gbNotaFiscal.Controls.Add(Me.txtTipoOperacaoEntrada)
        Me.gbNotaFiscal.Controls.Add(Me.txtNotaFiscalCod)
        Me.gbNotaFiscal.Controls.Add(Me.txtNotaFiscalNomeRazaoSocial)
        Me.gbNotaFiscal.Controls.Add(Me.txtNotaFiscalCPFCNPJ)
        Me.gbNotaFiscal.Controls.Add(Me.txtNotaFiscalSerieNNF)
        Me.gbNotaFiscal.Location = New System.Drawing.Point(8, 7)
        Me.gbNotaFiscal.Margin = New System.Windows.Forms.Padding(4)
        Me.gbNotaFiscal.Name = "gbNotaFiscal"
        Me.gbNotaFiscal.Padding = New System.Windows.Forms.Padding(4)
        Me.gbNotaFiscal.Size = New System.Drawing.Size(680, 177)
        Me.gbNotaFiscal.TabIndex = 3
        Me.gbNotaFiscal.TabStop = False
        Me.gbNotaFiscal.Text = "Nota Fiscal Compra/Transferência"
        '
        'txtTipoOperacaoEntrada
        '
        Me.txtTipoOperacaoEntrada.AcceptsReturn = False
        Me.txtTipoOperacaoEntrada.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipoOperacaoEntrada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoOperacaoEntrada.CaracteresAceitos = ""
        Me.txtTipoOperacaoEntrada.CaracteresNaoAceitos = ""
        Me.txtTipoOperacaoEntrada.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTipoOperacaoEntrada.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoOperacaoEntrada.LabelText = "Tipo Operação:"
        Me.txtTipoOperacaoEntrada.LeftControl = 108
        Me.txtTipoOperacaoEntrada.Location = New System.Drawing.Point(12, 25)
        Me.txtTipoOperacaoEntrada.Margin = New System.Windows.Forms.Padding(5)
        Me.txtTipoOperacaoEntrada.Mask = ""
        Me.txtTipoOperacaoEntrada.MaxLength = 0
        Me.txtTipoOperacaoEntrada.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtTipoOperacaoEntrada.Multiline = False
        Me.txtTipoOperacaoEntrada.Name = "txtTipoOperacaoEntrada"
        Me.txtTipoOperacaoEntrada.NoBorderReadOnly = False
        Me.txtTipoOperacaoEntrada.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoOperacaoEntrada.ReadOnly = False
        Me.txtTipoOperacaoEntrada.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoOperacaoEntrada.SelTextNoFoco = False
        Me.txtTipoOperacaoEntrada.Size = New System.Drawing.Size(336, 25)
        Me.txtTipoOperacaoEntrada.SomenteMaiusculas = True
        Me.txtTipoOperacaoEntrada.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtTipoOperacaoEntrada.TabIndex = 3
        Me.txtTipoOperacaoEntrada.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoOperacaoEntrada.TextMask = ""
        Me.txtTipoOperacaoEntrada.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtTipoOperacaoEntrada.ToolTipText = ""
        '
        'txtNotaFiscalCod
        '
        Me.txtNotaFiscalCod.AcceptsReturn = False
        Me.txtNotaFiscalCod.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotaFiscalCod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaFiscalCod.CaracteresAceitos = ""
        Me.txtNotaFiscalCod.CaracteresNaoAceitos = ""
        Me.txtNotaFiscalCod.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaFiscalCod.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalCod.LabelText = "Código NF:"
        Me.txtNotaFiscalCod.LeftControl = 80
        Me.txtNotaFiscalCod.Location = New System.Drawing.Point(12, 54)
        Me.txtNotaFiscalCod.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNotaFiscalCod.Mask = ""
        Me.txtNotaFiscalCod.MaxLength = 0
        Me.txtNotaFiscalCod.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtNotaFiscalCod.Multiline = False
        Me.txtNotaFiscalCod.Name = "txtNotaFiscalCod"
        Me.txtNotaFiscalCod.NoBorderReadOnly = False
        Me.txtNotaFiscalCod.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaFiscalCod.ReadOnly = False
        Me.txtNotaFiscalCod.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaFiscalCod.SelTextNoFoco = False
        Me.txtNotaFiscalCod.Size = New System.Drawing.Size(336, 25)
        Me.txtNotaFiscalCod.SomenteMaiusculas = True
        Me.txtNotaFiscalCod.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaFiscalCod.TabIndex = 3
        Me.txtNotaFiscalCod.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalCod.TextMask = ""
        Me.txtNotaFiscalCod.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtNotaFiscalCod.ToolTipText = ""
        '
        'txtNotaFiscalNomeRazaoSocial
        '
        Me.txtNotaFiscalNomeRazaoSocial.AcceptsReturn = False
        Me.txtNotaFiscalNomeRazaoSocial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotaFiscalNomeRazaoSocial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaFiscalNomeRazaoSocial.CaracteresAceitos = ""
        Me.txtNotaFiscalNomeRazaoSocial.CaracteresNaoAceitos = ""
        Me.txtNotaFiscalNomeRazaoSocial.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaFiscalNomeRazaoSocial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalNomeRazaoSocial.LabelText = "Razão Social/Nome:"
        Me.txtNotaFiscalNomeRazaoSocial.LeftControl = 138
        Me.txtNotaFiscalNomeRazaoSocial.Location = New System.Drawing.Point(12, 143)
        Me.txtNotaFiscalNomeRazaoSocial.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNotaFiscalNomeRazaoSocial.Mask = ""
        Me.txtNotaFiscalNomeRazaoSocial.MaxLength = 0
        Me.txtNotaFiscalNomeRazaoSocial.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtNotaFiscalNomeRazaoSocial.Multiline = False
        Me.txtNotaFiscalNomeRazaoSocial.Name = "txtNotaFiscalNomeRazaoSocial"
        Me.txtNotaFiscalNomeRazaoSocial.NoBorderReadOnly = False
        Me.txtNotaFiscalNomeRazaoSocial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaFiscalNomeRazaoSocial.ReadOnly = False
        Me.txtNotaFiscalNomeRazaoSocial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaFiscalNomeRazaoSocial.SelTextNoFoco = False
        Me.txtNotaFiscalNomeRazaoSocial.Size = New System.Drawing.Size(617, 25)
        Me.txtNotaFiscalNomeRazaoSocial.SomenteMaiusculas = True
        Me.txtNotaFiscalNomeRazaoSocial.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaFiscalNomeRazaoSocial.TabIndex = 2
        Me.txtNotaFiscalNomeRazaoSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalNomeRazaoSocial.TextMask = ""
        Me.txtNotaFiscalNomeRazaoSocial.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtNotaFiscalNomeRazaoSocial.ToolTipText = ""
        '
        'txtNotaFiscalCPFCNPJ
        '
        Me.txtNotaFiscalCPFCNPJ.AcceptsReturn = False
        Me.txtNotaFiscalCPFCNPJ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotaFiscalCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaFiscalCPFCNPJ.CaracteresAceitos = ""
        Me.txtNotaFiscalCPFCNPJ.CaracteresNaoAceitos = ""
        Me.txtNotaFiscalCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaFiscalCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalCPFCNPJ.LabelText = "CNPJ/CPF:"
        Me.txtNotaFiscalCPFCNPJ.LeftControl = 80
        Me.txtNotaFiscalCPFCNPJ.Location = New System.Drawing.Point(12, 113)
        Me.txtNotaFiscalCPFCNPJ.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNotaFiscalCPFCNPJ.Mask = ""
        Me.txtNotaFiscalCPFCNPJ.MaxLength = 0
        Me.txtNotaFiscalCPFCNPJ.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtNotaFiscalCPFCNPJ.Multiline = False
        Me.txtNotaFiscalCPFCNPJ.Name = "txtNotaFiscalCPFCNPJ"
        Me.txtNotaFiscalCPFCNPJ.NoBorderReadOnly = False
        Me.txtNotaFiscalCPFCNPJ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaFiscalCPFCNPJ.ReadOnly = False
        Me.txtNotaFiscalCPFCNPJ.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaFiscalCPFCNPJ.SelTextNoFoco = False
        Me.txtNotaFiscalCPFCNPJ.Size = New System.Drawing.Size(512, 25)
        Me.txtNotaFiscalCPFCNPJ.SomenteMaiusculas = True
        Me.txtNotaFiscalCPFCNPJ.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaFiscalCPFCNPJ.TabIndex = 1
        Me.txtNotaFiscalCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalCPFCNPJ.TextMask = ""
        Me.txtNotaFiscalCPFCNPJ.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtNotaFiscalCPFCNPJ.ToolTipText = ""
        '
        'txtNotaFiscalSerieNNF
        '
        Me.txtNotaFiscalSerieNNF.AcceptsReturn = False
        Me.txtNotaFiscalSerieNNF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotaFiscalSerieNNF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaFiscalSerieNNF.CaracteresAceitos = ""
        Me.txtNotaFiscalSerieNNF.CaracteresNaoAceitos = ""
        Me.txtNotaFiscalSerieNNF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaFiscalSerieNNF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalSerieNNF.LabelText = "Número/Série:"
        Me.txtNotaFiscalSerieNNF.LeftControl = 100
        Me.txtNotaFiscalSerieNNF.Location = New System.Drawing.Point(12, 84)
        Me.txtNotaFiscalSerieNNF.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNotaFiscalSerieNNF.Mask = ""
        Me.txtNotaFiscalSerieNNF.MaxLength = 0
        Me.txtNotaFiscalSerieNNF.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtNotaFiscalSerieNNF.Multiline = False
        Me.txtNotaFiscalSerieNNF.Name = "txtNotaFiscalSerieNNF"
        Me.txtNotaFiscalSerieNNF.NoBorderReadOnly = False
        Me.txtNotaFiscalSerieNNF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaFiscalSerieNNF.ReadOnly = False
        Me.txtNotaFiscalSerieNNF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaFiscalSerieNNF.SelTextNoFoco = False
        Me.txtNotaFiscalSerieNNF.Size = New System.Drawing.Size(336, 25)
        Me.txtNotaFiscalSerieNNF.SomenteMaiusculas = True
        Me.txtNotaFiscalSerieNNF.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaFiscalSerieNNF.TabIndex = 0
        Me.txtNotaFiscalSerieNNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalSerieNNF.TextMask = ""
        Me.txtNotaFiscalSerieNNF.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtNotaFiscalSerieNNF.ToolTipText = ""
        '
        'gbNotaFiscalSaida
        '
        Me.gbNotaFiscalSaida.Controls.Add(Me.txtNotaFiscalSaidaNomeRazaoSocial)
        Me.gbNotaFiscalSaida.Controls.Add(Me.txtNotaFiscalSaidaCPFCNPJ)
        Me.gbNotaFiscalSaida.Controls.Add(Me.txtTipoOperacaoSaida)
        Me.gbNotaFiscalSaida.Controls.Add(Me.txtNotaFiscalSaidaSerieNNF)
        Me.gbNotaFiscalSaida.Location = New System.Drawing.Point(8, 192)
        Me.gbNotaFiscalSaida.Margin = New System.Windows.Forms.Padding(4)
        Me.gbNotaFiscalSaida.Name = "gbNotaFiscalSaida"
        Me.gbNotaFiscalSaida.Padding = New System.Windows.Forms.Padding(4)
        Me.gbNotaFiscalSaida.Size = New System.Drawing.Size(680, 156)
        Me.gbNotaFiscalSaida.TabIndex = 5
        Me.gbNotaFiscalSaida.TabStop = False
        Me.gbNotaFiscalSaida.Text = "Nota Fiscal Venda/Transferência/Envio Conserto"
        '
        'txtNotaFiscalSaidaNomeRazaoSocial
        '
        Me.txtNotaFiscalSaidaNomeRazaoSocial.AcceptsReturn = False
        Me.txtNotaFiscalSaidaNomeRazaoSocial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotaFiscalSaidaNomeRazaoSocial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaFiscalSaidaNomeRazaoSocial.CaracteresAceitos = ""
        Me.txtNotaFiscalSaidaNomeRazaoSocial.CaracteresNaoAceitos = ""
        Me.txtNotaFiscalSaidaNomeRazaoSocial.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaFiscalSaidaNomeRazaoSocial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalSaidaNomeRazaoSocial.LabelText = "Razão Social/Nome:"
        Me.txtNotaFiscalSaidaNomeRazaoSocial.LeftControl = 138
        Me.txtNotaFiscalSaidaNomeRazaoSocial.Location = New System.Drawing.Point(9, 119)
        Me.txtNotaFiscalSaidaNomeRazaoSocial.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNotaFiscalSaidaNomeRazaoSocial.Mask = ""
        Me.txtNotaFiscalSaidaNomeRazaoSocial.MaxLength = 0
        Me.txtNotaFiscalSaidaNomeRazaoSocial.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtNotaFiscalSaidaNomeRazaoSocial.Multiline = False
        Me.txtNotaFiscalSaidaNomeRazaoSocial.Name = "txtNotaFiscalSaidaNomeRazaoSocial"
        Me.txtNotaFiscalSaidaNomeRazaoSocial.NoBorderReadOnly = False
        Me.txtNotaFiscalSaidaNomeRazaoSocial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaFiscalSaidaNomeRazaoSocial.ReadOnly = False
        Me.txtNotaFiscalSaidaNomeRazaoSocial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaFiscalSaidaNomeRazaoSocial.SelTextNoFoco = False
        Me.txtNotaFiscalSaidaNomeRazaoSocial.Size = New System.Drawing.Size(617, 25)
        Me.txtNotaFiscalSaidaNomeRazaoSocial.SomenteMaiusculas = True
        Me.txtNotaFiscalSaidaNomeRazaoSocial.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaFiscalSaidaNomeRazaoSocial.TabIndex = 2
        Me.txtNotaFiscalSaidaNomeRazaoSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalSaidaNomeRazaoSocial.TextMask = ""
        Me.txtNotaFiscalSaidaNomeRazaoSocial.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtNotaFiscalSaidaNomeRazaoSocial.ToolTipText = ""
        '
        'txtNotaFiscalSaidaCPFCNPJ
        '
        Me.txtNotaFiscalSaidaCPFCNPJ.AcceptsReturn = False
        Me.txtNotaFiscalSaidaCPFCNPJ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotaFiscalSaidaCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaFiscalSaidaCPFCNPJ.CaracteresAceitos = ""
        Me.txtNotaFiscalSaidaCPFCNPJ.CaracteresNaoAceitos = ""
        Me.txtNotaFiscalSaidaCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaFiscalSaidaCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalSaidaCPFCNPJ.LabelText = "CNPJ/CPF:"
        Me.txtNotaFiscalSaidaCPFCNPJ.LeftControl = 80
        Me.txtNotaFiscalSaidaCPFCNPJ.Location = New System.Drawing.Point(9, 87)
        Me.txtNotaFiscalSaidaCPFCNPJ.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNotaFiscalSaidaCPFCNPJ.Mask = ""
        Me.txtNotaFiscalSaidaCPFCNPJ.MaxLength = 0
        Me.txtNotaFiscalSaidaCPFCNPJ.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtNotaFiscalSaidaCPFCNPJ.Multiline = False
        Me.txtNotaFiscalSaidaCPFCNPJ.Name = "txtNotaFiscalSaidaCPFCNPJ"
        Me.txtNotaFiscalSaidaCPFCNPJ.NoBorderReadOnly = False
        Me.txtNotaFiscalSaidaCPFCNPJ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaFiscalSaidaCPFCNPJ.ReadOnly = False
        Me.txtNotaFiscalSaidaCPFCNPJ.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaFiscalSaidaCPFCNPJ.SelTextNoFoco = False
        Me.txtNotaFiscalSaidaCPFCNPJ.Size = New System.Drawing.Size(512, 25)
        Me.txtNotaFiscalSaidaCPFCNPJ.SomenteMaiusculas = True
        Me.txtNotaFiscalSaidaCPFCNPJ.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaFiscalSaidaCPFCNPJ.TabIndex = 1
        Me.txtNotaFiscalSaidaCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalSaidaCPFCNPJ.TextMask = ""
        Me.txtNotaFiscalSaidaCPFCNPJ.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtNotaFiscalSaidaCPFCNPJ.ToolTipText = ""
        '
        'txtTipoOperacaoSaida
        '
        Me.txtTipoOperacaoSaida.AcceptsReturn = False
        Me.txtTipoOperacaoSaida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipoOperacaoSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoOperacaoSaida.CaracteresAceitos = ""
        Me.txtTipoOperacaoSaida.CaracteresNaoAceitos = ""
        Me.txtTipoOperacaoSaida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTipoOperacaoSaida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoOperacaoSaida.LabelText = "Tipo Operação:"
        Me.txtTipoOperacaoSaida.LeftControl = 108
        Me.txtTipoOperacaoSaida.Location = New System.Drawing.Point(9, 23)
        Me.txtTipoOperacaoSaida.Margin = New System.Windows.Forms.Padding(5)
        Me.txtTipoOperacaoSaida.Mask = ""
        Me.txtTipoOperacaoSaida.MaxLength = 0
        Me.txtTipoOperacaoSaida.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtTipoOperacaoSaida.Multiline = False
        Me.txtTipoOperacaoSaida.Name = "txtTipoOperacaoSaida"
        Me.txtTipoOperacaoSaida.NoBorderReadOnly = False
        Me.txtTipoOperacaoSaida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoOperacaoSaida.ReadOnly = False
        Me.txtTipoOperacaoSaida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoOperacaoSaida.SelTextNoFoco = False
        Me.txtTipoOperacaoSaida.Size = New System.Drawing.Size(336, 25)
        Me.txtTipoOperacaoSaida.SomenteMaiusculas = True
        Me.txtTipoOperacaoSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtTipoOperacaoSaida.TabIndex = 0
        Me.txtTipoOperacaoSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoOperacaoSaida.TextMask = ""
        Me.txtTipoOperacaoSaida.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtTipoOperacaoSaida.ToolTipText = ""
        '
        'txtNotaFiscalSaidaSerieNNF
        '
        Me.txtNotaFiscalSaidaSerieNNF.AcceptsReturn = False
        Me.txtNotaFiscalSaidaSerieNNF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotaFiscalSaidaSerieNNF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaFiscalSaidaSerieNNF.CaracteresAceitos = ""
        Me.txtNotaFiscalSaidaSerieNNF.CaracteresNaoAceitos = ""
        Me.txtNotaFiscalSaidaSerieNNF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaFiscalSaidaSerieNNF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalSaidaSerieNNF.LabelText = "Número/Série:"
        Me.txtNotaFiscalSaidaSerieNNF.LeftControl = 100
        Me.txtNotaFiscalSaidaSerieNNF.Location = New System.Drawing.Point(9, 55)
        Me.txtNotaFiscalSaidaSerieNNF.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNotaFiscalSaidaSerieNNF.Mask = ""
        Me.txtNotaFiscalSaidaSerieNNF.MaxLength = 0
        Me.txtNotaFiscalSaidaSerieNNF.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtNotaFiscalSaidaSerieNNF.Multiline = False
        Me.txtNotaFiscalSaidaSerieNNF.Name = "txtNotaFiscalSaidaSerieNNF"
        Me.txtNotaFiscalSaidaSerieNNF.NoBorderReadOnly = False
        Me.txtNotaFiscalSaidaSerieNNF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaFiscalSaidaSerieNNF.ReadOnly = False
        Me.txtNotaFiscalSaidaSerieNNF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaFiscalSaidaSerieNNF.SelTextNoFoco = False
        Me.txtNotaFiscalSaidaSerieNNF.Size = New System.Drawing.Size(336, 25)
        Me.txtNotaFiscalSaidaSerieNNF.SomenteMaiusculas = True
        Me.txtNotaFiscalSaidaSerieNNF.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaFiscalSaidaSerieNNF.TabIndex = 0
        Me.txtNotaFiscalSaidaSerieNNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaFiscalSaidaSerieNNF.TextMask = ""
        Me.txtNotaFiscalSaidaSerieNNF.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtNotaFiscalSaidaSerieNNF.ToolTipText = ""
        '
        'tpDerivados
        '
        Me.tpDerivados.BackColor = System.Drawing.SystemColors.Control
        Me.tpDerivados.Controls.Add(Me.gbxEstoqueDerivados)
        Me.tpDerivados.Location = New System.Drawing.Point(4, 25)
        Me.tpDerivados.Margin = New System.Windows.Forms.Padding(4)
        Me.tpDerivados.Name = "tpDerivados"
        Me.tpDerivados.Padding = New System.Windows.Forms.Padding(4)
        Me.tpDerivados.Size = New System.Drawing.Size(765, 61)
        Me.tpDerivados.TabIndex = 4
        Me.tpDerivados.Text = "Derivados"
        '
        'gbxEstoqueDerivados
        '
        Me.gbxEstoqueDerivados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxEstoqueDerivados.Controls.Add(Me.lsvEstoqueDerivados)
        Me.gbxEstoqueDerivados.Location = New System.Drawing.Point(8, 7)
        Me.gbxEstoqueDerivados.Margin = New System.Windows.Forms.Padding(4)
        Me.gbxEstoqueDerivados.Name = "gbxEstoqueDerivados"
        Me.gbxEstoqueDerivados.Padding = New System.Windows.Forms.Padding(4)
        Me.gbxEstoqueDerivados.Size = New System.Drawing.Size(857, 1750)
        Me.gbxEstoqueDerivados.TabIndex = 13
        Me.gbxEstoqueDerivados.TabStop = False
        '
        'lsvEstoqueDerivados
        '
        Me.lsvEstoqueDerivados.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lsvEstoqueDerivados.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.nomeComponente, Me.indAcoplado})
        Me.lsvEstoqueDerivados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvEstoqueDerivados.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvEstoqueDerivados.HideSelection = False
        Me.lsvEstoqueDerivados.Location = New System.Drawing.Point(4, 19)
        Me.lsvEstoqueDerivados.Margin = New System.Windows.Forms.Padding(4)
        Me.lsvEstoqueDerivados.MultiSelect = False
        Me.lsvEstoqueDerivados.Name = "lsvEstoqueDerivados"
        Me.lsvEstoqueDerivados.Size = New System.Drawing.Size(849, 1727)
        Me.lsvEstoqueDerivados.SmallImageList = Me.ilTreeView
        Me.lsvEstoqueDerivados.TabIndex = 12
        Me.lsvEstoqueDerivados.UseCompatibleStateImageBehavior = False
        Me.lsvEstoqueDerivados.View = System.Windows.Forms.View.Details
        '
        'nomeComponente
        '
        Me.nomeComponente.Text = "Componente"
        Me.nomeComponente.Width = 275
        '
        'indAcoplado
        '
        Me.indAcoplado.Text = "Acoplado"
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
        'tpMovimentacao
        '
        Me.tpMovimentacao.BackColor = System.Drawing.SystemColors.Control
        Me.tpMovimentacao.Controls.Add(Me.GroupBox1)
        Me.tpMovimentacao.Location = New System.Drawing.Point(4, 25)
        Me.tpMovimentacao.Margin = New System.Windows.Forms.Padding(4)
        Me.tpMovimentacao.Name = "tpMovimentacao"
        Me.tpMovimentacao.Padding = New System.Windows.Forms.Padding(4)
        Me.tpMovimentacao.Size = New System.Drawing.Size(765, 61)
        Me.tpMovimentacao.TabIndex = 6
        Me.tpMovimentacao.Text = "Movimentação"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lsvEstoqueMovimentacao)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(857, 1750)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'lsvEstoqueMovimentacao
        '
        Me.lsvEstoqueMovimentacao.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lsvEstoqueMovimentacao.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCodigoNF, Me.colNumeroSerieNF, Me.colTipoNota, Me.colTipoOperacao, Me.colSituacaoNota, Me.colData})
        Me.lsvEstoqueMovimentacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvEstoqueMovimentacao.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvEstoqueMovimentacao.HideSelection = False
        Me.lsvEstoqueMovimentacao.Location = New System.Drawing.Point(4, 19)
        Me.lsvEstoqueMovimentacao.Margin = New System.Windows.Forms.Padding(4)
        Me.lsvEstoqueMovimentacao.MultiSelect = False
        Me.lsvEstoqueMovimentacao.Name = "lsvEstoqueMovimentacao"
        Me.lsvEstoqueMovimentacao.Size = New System.Drawing.Size(849, 1727)
        Me.lsvEstoqueMovimentacao.TabIndex = 12
        Me.lsvEstoqueMovimentacao.UseCompatibleStateImageBehavior = False
        Me.lsvEstoqueMovimentacao.View = System.Windows.Forms.View.Details
        '
        'colCodigoNF
        '
        Me.colCodigoNF.Text = "Código NF"
        Me.colCodigoNF.Width = 80
        '
        'colNumeroSerieNF
        '
        Me.colNumeroSerieNF.Text = "Número/Série"
        Me.colNumeroSerieNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.colNumeroSerieNF.Width = 100
        '
        'colTipoNota
        '
        Me.colTipoNota.Text = "Tipo Nota"
        Me.colTipoNota.Width = 95
        '
        'colTipoOperacao
        '
        Me.colTipoOperacao.Text = "Tipo Operação"
        Me.colTipoOperacao.Width = 110
        '
        'colSituacaoNota
        '
        Me.colSituacaoNota.Text = "Situação Nota Fiscal"
        Me.colSituacaoNota.Width = 120
        '
        'colData
        '
        Me.colData.Text = "Data"
        Me.colData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.colData.Width = 115
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.txtCredenciado)
        Me.pnCredenciado.Location = New System.Drawing.Point(9, 5)
        Me.pnCredenciado.Margin = New System.Windows.Forms.Padding(4)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(652, 37)
        Me.pnCredenciado.TabIndex = 6
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Largura75
        Me.prOk.Location = New System.Drawing.Point(626, 4)
        Me.prOk.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.horizontal
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 28)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'FrmEstoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 772)
        Me.Controls.Add(Me.PrMask1)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(966, 151)
        Me.Name = "FrmEstoque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalhes Estoque"
        Me.Controls.SetChildIndex(Me.PrMask1, 0)
        Me.Controls.SetChildIndex(Me.pnlRodape, 0)
        Me.Controls.SetChildIndex(Me.pnlForm, 0)
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnFiltros.ResumeLayout(False)
        Me.tcDetalhes.ResumeLayout(False)
        Me.tpGeral.ResumeLayout(False)
        Me.gbpResponsavel.ResumeLayout(False)
        Me.gbVeiculo.ResumeLayout(False)
        Me.gbGeral.ResumeLayout(False)
        Me.tpNotaFiscal.ResumeLayout(False)
        Me.gbNfe.ResumeLayout(False)
        Me.gbNotaFiscal.ResumeLayout(False)
        Me.gbNotaFiscalSaida.ResumeLayout(False)
        Me.tpDerivados.ResumeLayout(False)
        Me.gbxEstoqueDerivados.ResumeLayout(False)
        Me.tpMovimentacao.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnCredenciado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
