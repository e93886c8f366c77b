<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNotaFiscalSaida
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNotaFiscalSaida))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pnlBotoes = New System.Windows.Forms.Panel()
        Me.btnDetalhes = New NorteNix.Controls.Gerais.prButton()
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton()
        Me.btnPesquisar = New NorteNix.Controls.Gerais.prButton()
        Me.btnSalvar = New NorteNix.Controls.Gerais.prButton()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.pnlFiltros = New System.Windows.Forms.Panel()
        Me.btnLimpar = New NorteNix.Controls.Gerais.prButton()
        Me.grpBoxCliente = New System.Windows.Forms.GroupBox()
        Me.rbTpDocumento_CPF = New System.Windows.Forms.RadioButton()
        Me.rbTpDocumento_CNPJ = New System.Windows.Forms.RadioButton()
        Me.txtClienteNome = New NorteNix.Controls.Gerais.prMask()
        Me.txtClienteCPFCNPJ = New NorteNix.Controls.Gerais.prCPFCNPJ()
        Me.grpBoxNotaFiscal = New System.Windows.Forms.GroupBox()
        Me.txtProtocoloCancelamentoNfe = New NorteNix.Controls.Gerais.prMask()
        Me.txtProtocoloNfe = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaDataEmissao = New NorteNix.Controls.Gerais.prDataHora()
        Me.cbTipoOperacao = New NorteNix.Controls.Gerais.prCombo()
        Me.txtNotaSerie = New NorteNix.Controls.Gerais.prMask()
        Me.txtChaveNfe = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaCFOP = New NorteNix.Controls.Gerais.prMask()
        Me.txtTipoOperacao = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaNumero = New NorteNix.Controls.Gerais.prMask()
        Me.pnlBase = New System.Windows.Forms.Panel()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgNotaFiscal = New System.Windows.Forms.DataGridView()
        Me.colCheckBox = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colNroIntEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colComponente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPlacaChassi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMarcaModeloAno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSitEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDetalhe = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.colMensagem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNotaRetorno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtValorNF = New NorteNix.Controls.Gerais.prMask()
        Me.pnlBotoes.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        Me.grpBoxCliente.SuspendLayout()
        Me.grpBoxNotaFiscal.SuspendLayout()
        CType(Me.dtgNotaFiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBotoes
        '
        Me.pnlBotoes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBotoes.Controls.Add(Me.btnDetalhes)
        Me.pnlBotoes.Controls.Add(Me.btnRemover)
        Me.pnlBotoes.Controls.Add(Me.btnPesquisar)
        Me.pnlBotoes.Controls.Add(Me.btnSalvar)
        Me.pnlBotoes.Controls.Add(Me.prOk)
        Me.pnlBotoes.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlBotoes.Location = New System.Drawing.Point(1121, 0)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(89, 481)
        Me.pnlBotoes.TabIndex = 1
        '
        'btnDetalhes
        '
        Me.btnDetalhes.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDetalhes.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnDetalhes.Image = Nothing
        Me.btnDetalhes.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDetalhes.Location = New System.Drawing.Point(6, 196)
        Me.btnDetalhes.LockFormOnClick = False
        Me.btnDetalhes.Name = "btnDetalhes"
        Me.btnDetalhes.Size = New System.Drawing.Size(75, 23)
        Me.btnDetalhes.TabIndex = 8
        Me.btnDetalhes.Text = "Detalhes"
        Me.btnDetalhes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDetalhes.ToolTipText = ""
        '
        'btnRemover
        '
        Me.btnRemover.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemover.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemover.Image = Nothing
        Me.btnRemover.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.Location = New System.Drawing.Point(6, 167)
        Me.btnRemover.LockFormOnClick = False
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(75, 23)
        Me.btnRemover.TabIndex = 7
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.ToolTipText = ""
        '
        'btnPesquisar
        '
        Me.btnPesquisar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPesquisar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnPesquisar.Image = Nothing
        Me.btnPesquisar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPesquisar.Location = New System.Drawing.Point(6, 138)
        Me.btnPesquisar.LockFormOnClick = False
        Me.btnPesquisar.Name = "btnPesquisar"
        Me.btnPesquisar.Size = New System.Drawing.Size(75, 23)
        Me.btnPesquisar.TabIndex = 6
        Me.btnPesquisar.Text = "Pesquisar"
        Me.btnPesquisar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPesquisar.ToolTipText = ""
        '
        'btnSalvar
        '
        Me.btnSalvar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSalvar.Image = Nothing
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.Location = New System.Drawing.Point(6, 109)
        Me.btnSalvar.LockFormOnClick = False
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvar.TabIndex = 5
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Media
        Me.prOk.Location = New System.Drawing.Point(6, 9)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(75, 81)
        Me.prOk.TabIndex = 4
        Me.prOk.ToolTipText = ""
        '
        'pnlFiltros
        '
        Me.pnlFiltros.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlFiltros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFiltros.Controls.Add(Me.btnLimpar)
        Me.pnlFiltros.Controls.Add(Me.grpBoxCliente)
        Me.pnlFiltros.Controls.Add(Me.grpBoxNotaFiscal)
        Me.pnlFiltros.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFiltros.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pnlFiltros.Location = New System.Drawing.Point(0, 0)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(1121, 211)
        Me.pnlFiltros.TabIndex = 2
        '
        'btnLimpar
        '
        Me.btnLimpar.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnLimpar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimpar.Image = CType(resources.GetObject("btnLimpar.Image"), System.Drawing.Image)
        Me.btnLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.Location = New System.Drawing.Point(1089, 180)
        Me.btnLimpar.LockFormOnClick = False
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(24, 23)
        Me.btnLimpar.TabIndex = 7
        Me.btnLimpar.TabStop = False
        Me.btnLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.ToolTipText = "Limpar"
        '
        'grpBoxCliente
        '
        Me.grpBoxCliente.Controls.Add(Me.rbTpDocumento_CPF)
        Me.grpBoxCliente.Controls.Add(Me.rbTpDocumento_CNPJ)
        Me.grpBoxCliente.Controls.Add(Me.txtClienteNome)
        Me.grpBoxCliente.Controls.Add(Me.txtClienteCPFCNPJ)
        Me.grpBoxCliente.Location = New System.Drawing.Point(12, 9)
        Me.grpBoxCliente.Name = "grpBoxCliente"
        Me.grpBoxCliente.Size = New System.Drawing.Size(749, 82)
        Me.grpBoxCliente.TabIndex = 0
        Me.grpBoxCliente.TabStop = False
        Me.grpBoxCliente.Text = " Dados Cliente "
        '
        'rbTpDocumento_CPF
        '
        Me.rbTpDocumento_CPF.AutoSize = True
        Me.rbTpDocumento_CPF.Location = New System.Drawing.Point(65, 18)
        Me.rbTpDocumento_CPF.Name = "rbTpDocumento_CPF"
        Me.rbTpDocumento_CPF.Size = New System.Drawing.Size(45, 17)
        Me.rbTpDocumento_CPF.TabIndex = 1
        Me.rbTpDocumento_CPF.TabStop = True
        Me.rbTpDocumento_CPF.Text = "CPF"
        Me.rbTpDocumento_CPF.UseVisualStyleBackColor = True
        '
        'rbTpDocumento_CNPJ
        '
        Me.rbTpDocumento_CNPJ.AutoSize = True
        Me.rbTpDocumento_CNPJ.Checked = True
        Me.rbTpDocumento_CNPJ.Location = New System.Drawing.Point(6, 18)
        Me.rbTpDocumento_CNPJ.Name = "rbTpDocumento_CNPJ"
        Me.rbTpDocumento_CNPJ.Size = New System.Drawing.Size(52, 17)
        Me.rbTpDocumento_CNPJ.TabIndex = 0
        Me.rbTpDocumento_CNPJ.TabStop = True
        Me.rbTpDocumento_CNPJ.Text = "CNPJ"
        Me.rbTpDocumento_CNPJ.UseVisualStyleBackColor = True
        '
        'txtClienteNome
        '
        Me.txtClienteNome.AcceptsReturn = False
        Me.txtClienteNome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtClienteNome.CaracteresAceitos = ""
        Me.txtClienteNome.CaracteresNaoAceitos = ""
        Me.txtClienteNome.CausesValidation = False
        Me.txtClienteNome.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtClienteNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtClienteNome.LabelText = "Nome/Razão Social:"
        Me.txtClienteNome.LeftControl = 120
        Me.txtClienteNome.Location = New System.Drawing.Point(6, 45)
        Me.txtClienteNome.Mask = ""
        Me.txtClienteNome.MaxLength = 100
        Me.txtClienteNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtClienteNome.Multiline = False
        Me.txtClienteNome.Name = "txtClienteNome"
        Me.txtClienteNome.NoBorderReadOnly = False
        Me.txtClienteNome.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtClienteNome.ReadOnly = False
        Me.txtClienteNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtClienteNome.SelTextNoFoco = False
        Me.txtClienteNome.Size = New System.Drawing.Size(399, 20)
        Me.txtClienteNome.SomenteMaiusculas = True
        Me.txtClienteNome.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtClienteNome.TabIndex = 3
        Me.txtClienteNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtClienteNome.TextMask = ""
        Me.txtClienteNome.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtClienteNome.ToolTipText = ""
        '
        'txtClienteCPFCNPJ
        '
        Me.txtClienteCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtClienteCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtClienteCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtClienteCPFCNPJ.LabelText = ""
        Me.txtClienteCPFCNPJ.LeftControl = 0
        Me.txtClienteCPFCNPJ.Location = New System.Drawing.Point(126, 18)
        Me.txtClienteCPFCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.txtClienteCPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtClienteCPFCNPJ.Name = "txtClienteCPFCNPJ"
        Me.txtClienteCPFCNPJ.NoBorderReadOnly = False
        Me.txtClienteCPFCNPJ.ReadOnly = False
        Me.txtClienteCPFCNPJ.SelTextNoFoco = False
        Me.txtClienteCPFCNPJ.Size = New System.Drawing.Size(115, 20)
        Me.txtClienteCPFCNPJ.TabIndex = 2
        Me.txtClienteCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtClienteCPFCNPJ.TextMask = "   .   .   -"
        Me.txtClienteCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtClienteCPFCNPJ.ToolTipText = ""
        '
        'grpBoxNotaFiscal
        '
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtProtocoloCancelamentoNfe)
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtProtocoloNfe)
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtNotaDataEmissao)
        Me.grpBoxNotaFiscal.Controls.Add(Me.cbTipoOperacao)
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtNotaSerie)
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtChaveNfe)
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtValorNF)
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtNotaCFOP)
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtTipoOperacao)
        Me.grpBoxNotaFiscal.Controls.Add(Me.txtNotaNumero)
        Me.grpBoxNotaFiscal.Location = New System.Drawing.Point(12, 93)
        Me.grpBoxNotaFiscal.Name = "grpBoxNotaFiscal"
        Me.grpBoxNotaFiscal.Size = New System.Drawing.Size(749, 105)
        Me.grpBoxNotaFiscal.TabIndex = 1
        Me.grpBoxNotaFiscal.TabStop = False
        Me.grpBoxNotaFiscal.Text = " Dados Nota "
        '
        'txtProtocoloCancelamentoNfe
        '
        Me.txtProtocoloCancelamentoNfe.AcceptsReturn = False
        Me.txtProtocoloCancelamentoNfe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProtocoloCancelamentoNfe.CaracteresAceitos = ""
        Me.txtProtocoloCancelamentoNfe.CaracteresNaoAceitos = ""
        Me.txtProtocoloCancelamentoNfe.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtProtocoloCancelamentoNfe.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProtocoloCancelamentoNfe.LabelText = "Protocolo Cancel. NFe:"
        Me.txtProtocoloCancelamentoNfe.LeftControl = 120
        Me.txtProtocoloCancelamentoNfe.Location = New System.Drawing.Point(496, 73)
        Me.txtProtocoloCancelamentoNfe.Mask = ""
        Me.txtProtocoloCancelamentoNfe.MaxLength = 10
        Me.txtProtocoloCancelamentoNfe.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProtocoloCancelamentoNfe.Multiline = False
        Me.txtProtocoloCancelamentoNfe.Name = "txtProtocoloCancelamentoNfe"
        Me.txtProtocoloCancelamentoNfe.NoBorderReadOnly = False
        Me.txtProtocoloCancelamentoNfe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProtocoloCancelamentoNfe.ReadOnly = False
        Me.txtProtocoloCancelamentoNfe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProtocoloCancelamentoNfe.SelTextNoFoco = False
        Me.txtProtocoloCancelamentoNfe.Size = New System.Drawing.Size(237, 20)
        Me.txtProtocoloCancelamentoNfe.SomenteMaiusculas = True
        Me.txtProtocoloCancelamentoNfe.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtProtocoloCancelamentoNfe.TabIndex = 7
        Me.txtProtocoloCancelamentoNfe.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProtocoloCancelamentoNfe.TextMask = ""
        Me.txtProtocoloCancelamentoNfe.Tipo = NorteNix.Controls.TipoDigitacao.Numeros
        Me.txtProtocoloCancelamentoNfe.ToolTipText = ""
        '
        'txtProtocoloNfe
        '
        Me.txtProtocoloNfe.AcceptsReturn = False
        Me.txtProtocoloNfe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProtocoloNfe.CaracteresAceitos = ""
        Me.txtProtocoloNfe.CaracteresNaoAceitos = ""
        Me.txtProtocoloNfe.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtProtocoloNfe.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProtocoloNfe.LabelText = "Protocolo NFe:"
        Me.txtProtocoloNfe.LeftControl = 85
        Me.txtProtocoloNfe.Location = New System.Drawing.Point(496, 47)
        Me.txtProtocoloNfe.Mask = ""
        Me.txtProtocoloNfe.MaxLength = 10
        Me.txtProtocoloNfe.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProtocoloNfe.Multiline = False
        Me.txtProtocoloNfe.Name = "txtProtocoloNfe"
        Me.txtProtocoloNfe.NoBorderReadOnly = False
        Me.txtProtocoloNfe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProtocoloNfe.ReadOnly = False
        Me.txtProtocoloNfe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProtocoloNfe.SelTextNoFoco = False
        Me.txtProtocoloNfe.Size = New System.Drawing.Size(202, 20)
        Me.txtProtocoloNfe.SomenteMaiusculas = True
        Me.txtProtocoloNfe.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtProtocoloNfe.TabIndex = 5
        Me.txtProtocoloNfe.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProtocoloNfe.TextMask = ""
        Me.txtProtocoloNfe.Tipo = NorteNix.Controls.TipoDigitacao.Numeros
        Me.txtProtocoloNfe.ToolTipText = ""
        '
        'txtNotaDataEmissao
        '
        Me.txtNotaDataEmissao.AutoTab = False
        Me.txtNotaDataEmissao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaDataEmissao.DataMaxima = "Hoje"
        Me.txtNotaDataEmissao.DataMinima = ""
        Me.txtNotaDataEmissao.ExibeCalendario = True
        Me.txtNotaDataEmissao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaDataEmissao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaDataEmissao.LabelText = "Data Emissão:"
        Me.txtNotaDataEmissao.LeftControl = 85
        Me.txtNotaDataEmissao.Location = New System.Drawing.Point(267, 22)
        Me.txtNotaDataEmissao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaDataEmissao.Name = "txtNotaDataEmissao"
        Me.txtNotaDataEmissao.NoBorderReadOnly = False
        Me.txtNotaDataEmissao.Obrigatorio = False
        Me.txtNotaDataEmissao.ReadOnly = False
        Me.txtNotaDataEmissao.SelTextNoFoco = False
        Me.txtNotaDataEmissao.Size = New System.Drawing.Size(197, 20)
        Me.txtNotaDataEmissao.TabIndex = 1
        Me.txtNotaDataEmissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaDataEmissao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Mes
        Me.txtNotaDataEmissao.ToolTipText = ""
        '
        'cbTipoOperacao
        '
        Me.cbTipoOperacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbTipoOperacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbTipoOperacao.ColDelim = ";"
        Me.cbTipoOperacao.DisplayMember = ""
        Me.cbTipoOperacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoOperacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbTipoOperacao.LabelText = "Tipo Operação:"
        Me.cbTipoOperacao.LeftControl = 85
        Me.cbTipoOperacao.Location = New System.Drawing.Point(6, 21)
        Me.cbTipoOperacao.MaxLength = 0
        Me.cbTipoOperacao.Name = "cbTipoOperacao"
        Me.cbTipoOperacao.NomeChaveHistorico = ""
        Me.cbTipoOperacao.ReadOnly = False
        Me.cbTipoOperacao.Size = New System.Drawing.Size(235, 21)
        Me.cbTipoOperacao.SomenteMaiusculas = False
        Me.cbTipoOperacao.Sorted = False
        Me.cbTipoOperacao.TabIndex = 0
        Me.cbTipoOperacao.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.cbTipoOperacao.ToolTipText = ""
        Me.cbTipoOperacao.UsarHistorico = False
        Me.cbTipoOperacao.ValueCol = CType(0, Long)
        Me.cbTipoOperacao.ValueMember = ""
        '
        'txtNotaSerie
        '
        Me.txtNotaSerie.AcceptsReturn = False
        Me.txtNotaSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaSerie.CaracteresAceitos = ""
        Me.txtNotaSerie.CaracteresNaoAceitos = ""
        Me.txtNotaSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaSerie.LabelText = ""
        Me.txtNotaSerie.LeftControl = 0
        Me.txtNotaSerie.Location = New System.Drawing.Point(188, 47)
        Me.txtNotaSerie.Mask = ""
        Me.txtNotaSerie.MaxLength = 3
        Me.txtNotaSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaSerie.Multiline = False
        Me.txtNotaSerie.Name = "txtNotaSerie"
        Me.txtNotaSerie.NoBorderReadOnly = False
        Me.txtNotaSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaSerie.ReadOnly = False
        Me.txtNotaSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaSerie.SelTextNoFoco = False
        Me.txtNotaSerie.Size = New System.Drawing.Size(53, 20)
        Me.txtNotaSerie.SomenteMaiusculas = True
        Me.txtNotaSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtNotaSerie.TabIndex = 4
        Me.txtNotaSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaSerie.TextMask = ""
        Me.txtNotaSerie.Tipo = NorteNix.Controls.TipoDigitacao.NumerosLetras
        Me.txtNotaSerie.ToolTipText = ""
        '
        'txtChaveNfe
        '
        Me.txtChaveNfe.AcceptsReturn = False
        Me.txtChaveNfe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChaveNfe.CaracteresAceitos = ""
        Me.txtChaveNfe.CaracteresNaoAceitos = ""
        Me.txtChaveNfe.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtChaveNfe.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfe.LabelText = "Chave NFe:"
        Me.txtChaveNfe.LeftControl = 85
        Me.txtChaveNfe.Location = New System.Drawing.Point(6, 73)
        Me.txtChaveNfe.Mask = ""
        Me.txtChaveNfe.MaxLength = 44
        Me.txtChaveNfe.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChaveNfe.Multiline = False
        Me.txtChaveNfe.Name = "txtChaveNfe"
        Me.txtChaveNfe.NoBorderReadOnly = False
        Me.txtChaveNfe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChaveNfe.ReadOnly = False
        Me.txtChaveNfe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChaveNfe.SelTextNoFoco = False
        Me.txtChaveNfe.Size = New System.Drawing.Size(411, 20)
        Me.txtChaveNfe.SomenteMaiusculas = True
        Me.txtChaveNfe.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtChaveNfe.TabIndex = 6
        Me.txtChaveNfe.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfe.TextMask = ""
        Me.txtChaveNfe.Tipo = NorteNix.Controls.TipoDigitacao.Numeros
        Me.txtChaveNfe.ToolTipText = ""
        '
        'txtNotaCFOP
        '
        Me.txtNotaCFOP.AcceptsReturn = False
        Me.txtNotaCFOP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaCFOP.CaracteresAceitos = ""
        Me.txtNotaCFOP.CaracteresNaoAceitos = ""
        Me.txtNotaCFOP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaCFOP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaCFOP.LabelText = "CFOP:"
        Me.txtNotaCFOP.LeftControl = 85
        Me.txtNotaCFOP.Location = New System.Drawing.Point(496, 22)
        Me.txtNotaCFOP.Mask = ""
        Me.txtNotaCFOP.MaxLength = 10
        Me.txtNotaCFOP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaCFOP.Multiline = False
        Me.txtNotaCFOP.Name = "txtNotaCFOP"
        Me.txtNotaCFOP.NoBorderReadOnly = False
        Me.txtNotaCFOP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaCFOP.ReadOnly = False
        Me.txtNotaCFOP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaCFOP.SelTextNoFoco = False
        Me.txtNotaCFOP.Size = New System.Drawing.Size(154, 20)
        Me.txtNotaCFOP.SomenteMaiusculas = True
        Me.txtNotaCFOP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtNotaCFOP.TabIndex = 2
        Me.txtNotaCFOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaCFOP.TextMask = ""
        Me.txtNotaCFOP.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtNotaCFOP.ToolTipText = ""
        '
        'txtTipoOperacao
        '
        Me.txtTipoOperacao.AcceptsReturn = False
        Me.txtTipoOperacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoOperacao.CaracteresAceitos = ""
        Me.txtTipoOperacao.CaracteresNaoAceitos = ""
        Me.txtTipoOperacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTipoOperacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoOperacao.LabelText = "Tipo Operação:"
        Me.txtTipoOperacao.LeftControl = 85
        Me.txtTipoOperacao.Location = New System.Drawing.Point(6, 22)
        Me.txtTipoOperacao.Mask = ""
        Me.txtTipoOperacao.MaxLength = 15
        Me.txtTipoOperacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoOperacao.Multiline = False
        Me.txtTipoOperacao.Name = "txtTipoOperacao"
        Me.txtTipoOperacao.NoBorderReadOnly = False
        Me.txtTipoOperacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoOperacao.ReadOnly = False
        Me.txtTipoOperacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoOperacao.SelTextNoFoco = False
        Me.txtTipoOperacao.Size = New System.Drawing.Size(235, 20)
        Me.txtTipoOperacao.SomenteMaiusculas = True
        Me.txtTipoOperacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtTipoOperacao.TabIndex = 0
        Me.txtTipoOperacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoOperacao.TextMask = ""
        Me.txtTipoOperacao.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtTipoOperacao.ToolTipText = ""
        '
        'txtNotaNumero
        '
        Me.txtNotaNumero.AcceptsReturn = False
        Me.txtNotaNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaNumero.CaracteresAceitos = ""
        Me.txtNotaNumero.CaracteresNaoAceitos = ""
        Me.txtNotaNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNotaNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaNumero.LabelText = "Número/Série:"
        Me.txtNotaNumero.LeftControl = 85
        Me.txtNotaNumero.Location = New System.Drawing.Point(6, 47)
        Me.txtNotaNumero.Mask = ""
        Me.txtNotaNumero.MaxLength = 10
        Me.txtNotaNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaNumero.Multiline = False
        Me.txtNotaNumero.Name = "txtNotaNumero"
        Me.txtNotaNumero.NoBorderReadOnly = False
        Me.txtNotaNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaNumero.ReadOnly = False
        Me.txtNotaNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaNumero.SelTextNoFoco = False
        Me.txtNotaNumero.Size = New System.Drawing.Size(176, 20)
        Me.txtNotaNumero.SomenteMaiusculas = True
        Me.txtNotaNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtNotaNumero.TabIndex = 3
        Me.txtNotaNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaNumero.TextMask = ""
        Me.txtNotaNumero.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtNotaNumero.ToolTipText = ""
        '
        'pnlBase
        '
        Me.pnlBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBase.Location = New System.Drawing.Point(0, 449)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(1121, 32)
        Me.pnlBase.TabIndex = 4
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'dtgNotaFiscal
        '
        Me.dtgNotaFiscal.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dtgNotaFiscal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgNotaFiscal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgNotaFiscal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCheckBox, Me.colNroIntEstoque, Me.colComponente, Me.colPlacaChassi, Me.colMarcaModeloAno, Me.colSitEstoque, Me.colDetalhe, Me.colMensagem, Me.colNotaRetorno})
        Me.dtgNotaFiscal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgNotaFiscal.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dtgNotaFiscal.Location = New System.Drawing.Point(0, 211)
        Me.dtgNotaFiscal.Name = "dtgNotaFiscal"
        Me.dtgNotaFiscal.RowHeadersWidth = 24
        Me.dtgNotaFiscal.Size = New System.Drawing.Size(1121, 238)
        Me.dtgNotaFiscal.TabIndex = 0
        '
        'colCheckBox
        '
        Me.colCheckBox.HeaderText = ""
        Me.colCheckBox.Name = "colCheckBox"
        Me.colCheckBox.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colCheckBox.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.colCheckBox.Width = 20
        '
        'colNroIntEstoque
        '
        Me.colNroIntEstoque.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colNroIntEstoque.DataPropertyName = "nroSequencialCdv"
        Me.colNroIntEstoque.HeaderText = "Código"
        Me.colNroIntEstoque.Name = "colNroIntEstoque"
        Me.colNroIntEstoque.Width = 50
        '
        'colComponente
        '
        Me.colComponente.HeaderText = "Componente"
        Me.colComponente.Name = "colComponente"
        Me.colComponente.ReadOnly = True
        Me.colComponente.Width = 200
        '
        'colPlacaChassi
        '
        Me.colPlacaChassi.HeaderText = "Placa/Chassi"
        Me.colPlacaChassi.Name = "colPlacaChassi"
        Me.colPlacaChassi.ReadOnly = True
        Me.colPlacaChassi.Width = 150
        '
        'colMarcaModeloAno
        '
        Me.colMarcaModeloAno.HeaderText = "Marca/Modelo/Ano"
        Me.colMarcaModeloAno.Name = "colMarcaModeloAno"
        Me.colMarcaModeloAno.ReadOnly = True
        Me.colMarcaModeloAno.Width = 200
        '
        'colSitEstoque
        '
        Me.colSitEstoque.HeaderText = "Situação Estoque"
        Me.colSitEstoque.Name = "colSitEstoque"
        Me.colSitEstoque.ReadOnly = True
        Me.colSitEstoque.Width = 120
        '
        'colDetalhe
        '
        Me.colDetalhe.HeaderText = "Detalhes Componente"
        Me.colDetalhe.Name = "colDetalhe"
        Me.colDetalhe.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colDetalhe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colMensagem
        '
        Me.colMensagem.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colMensagem.HeaderText = "Mensagem"
        Me.colMensagem.Name = "colMensagem"
        '
        'colNotaRetorno
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colNotaRetorno.DefaultCellStyle = DataGridViewCellStyle1
        Me.colNotaRetorno.HeaderText = "NF Retorno Código/Número/Série"
        Me.colNotaRetorno.Name = "colNotaRetorno"
        '
        'txtValorNF
        '
        Me.txtValorNF.AcceptsReturn = False
        Me.txtValorNF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtValorNF.CaracteresAceitos = ""
        Me.txtValorNF.CaracteresNaoAceitos = ""
        Me.txtValorNF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtValorNF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtValorNF.LabelText = "Valor NF (R$):"
        Me.txtValorNF.LeftControl = 85
        Me.txtValorNF.Location = New System.Drawing.Point(267, 46)
        Me.txtValorNF.Mask = ""
        Me.txtValorNF.MaxLength = 10
        Me.txtValorNF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtValorNF.Multiline = False
        Me.txtValorNF.Name = "txtValorNF"
        Me.txtValorNF.NoBorderReadOnly = False
        Me.txtValorNF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtValorNF.ReadOnly = True
        Me.txtValorNF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtValorNF.SelTextNoFoco = False
        Me.txtValorNF.Size = New System.Drawing.Size(197, 20)
        Me.txtValorNF.SomenteMaiusculas = True
        Me.txtValorNF.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoTrata
        Me.txtValorNF.TabIndex = 2
        Me.txtValorNF.TabStop = False
        Me.txtValorNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtValorNF.TextMask = ""
        Me.txtValorNF.Tipo = NorteNix.Controls.TipoDigitacao.Valor
        Me.txtValorNF.ToolTipText = ""
        '
        'FrmNotaFiscalSaida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1210, 481)
        Me.Controls.Add(Me.dtgNotaFiscal)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Name = "FrmNotaFiscalSaida"
        Me.Text = "FrmNotaFiscalSaida"
        Me.pnlBotoes.ResumeLayout(False)
        Me.pnlFiltros.ResumeLayout(False)
        Me.grpBoxCliente.ResumeLayout(False)
        Me.grpBoxCliente.PerformLayout()
        Me.grpBoxNotaFiscal.ResumeLayout(False)
        CType(Me.dtgNotaFiscal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents grpBoxNotaFiscal As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotaDataEmissao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtNotaSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaCFOP As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlBase As System.Windows.Forms.Panel
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents dtgNotaFiscal As System.Windows.Forms.DataGridView
    Friend WithEvents grpBoxCliente As System.Windows.Forms.GroupBox
    Friend WithEvents txtClienteCPFCNPJ As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents rbTpDocumento_CPF As System.Windows.Forms.RadioButton
    Friend WithEvents rbTpDocumento_CNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents txtClienteNome As NorteNix.Controls.Gerais.prMask
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnPesquisar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnDetalhes As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents txtChaveNfe As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTipoOperacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cbTipoOperacao As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents colCheckBox As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colNroIntEstoque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colComponente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPlacaChassi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMarcaModeloAno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSitEstoque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDetalhe As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents colMensagem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNotaRetorno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtProtocoloNfe As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtProtocoloCancelamentoNfe As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtValorNF As NorteNix.Controls.Gerais.prMask

End Class
