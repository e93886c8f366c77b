Partial Class FrmEstoqueLista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim mnuPRLObjBaixar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim mnuPRLObjInativar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim mnuPRLObjIdentificacao As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim mnuPRLObjDesmonte As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim mnuPRLObjMontagem As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim mnuPRLObjAtivar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim mnuPRLObjRecond As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim mnuPRLObjObs As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim mnuPRLObjNaoAceita As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim colCredenciado As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colCodEstoque As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colOriginario As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colComponente As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colMarcaModelo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colModeloAno As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim Observacoes As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colPlaca As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colChassi As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colSitEstoque As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim Acoplado As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colRgRt As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colTpValidacao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colDtValidacaoDT As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim Identificacao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim nfSaida As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colNFCompra As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colNFRetorno As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colDesmonte As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colReserva As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colRecond As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim colPatio As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgEstoque = New NorteNix.Controls.Listas.prDataGrid()
        Me.pnFiltros = New System.Windows.Forms.Panel()
        Me.tabPesquisa = New System.Windows.Forms.TabControl()
        Me.tpPadrao = New System.Windows.Forms.TabPage()
        Me.gbEstoque = New System.Windows.Forms.GroupBox()
        Me.cbValidadoRT = New NorteNix.Controls.Gerais.prCombo()
        Me.cbEstoqueSituacao = New NorteNix.Controls.Gerais.prCombo()
        Me.cbOriginarioSequencial = New NorteNix.Controls.Gerais.prCombo()
        Me.txtEstoqueComponente = New NorteNix.Controls.Gerais.prMask()
        Me.cbSituacaoEtiqueta = New NorteNix.Controls.Gerais.prCombo()
        Me.cbAcoplado = New NorteNix.Controls.Gerais.prCombo()
        Me.cbEstoqueSequencial = New NorteNix.Controls.Gerais.prCombo()
        Me.cbEstoqueComponente = New NorteNix.Controls.Gerais.prCombo()
        Me.CdvVeiculo = New SELTETOR.CdvVeiculo()
        Me.tpNotaFiscal = New System.Windows.Forms.TabPage()
        Me.CdvNotaFiscalCompra = New SELTETOR.CdvNotaFiscalCompra()
        Me.tpNotaSaida = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbNFVReservado = New NorteNix.Controls.Gerais.prCombo()
        Me.cbNFVBaixado = New NorteNix.Controls.Gerais.prCombo()
        Me.txtChaveNfeVenda = New NorteNix.Controls.Gerais.prMask()
        Me.dthPeriodoSaidaAte = New NorteNix.Controls.Gerais.prDataHora()
        Me.dthPeriodoSaidaDe = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtSerieNfeVenda = New NorteNix.Controls.Gerais.prMask()
        Me.txtNumeroNfeVenda = New NorteNix.Controls.Gerais.prMask()
        Me.tpMaisFiltros = New System.Windows.Forms.TabPage()
        Me.CdvFornecedor = New SELTETOR.CdvFornecedor()
        Me.gbOutrasOpcoes = New System.Windows.Forms.GroupBox()
        Me.cbPatio = New NorteNix.Controls.Gerais.prCombo()
        Me.chkControlado = New System.Windows.Forms.CheckBox()
        Me.txtObsEstoque = New NorteNix.Controls.Gerais.prMask()
        Me.txtEstoqueSeqDe = New NorteNix.Controls.Gerais.prMask()
        Me.txtEstoqueSeqAte = New NorteNix.Controls.Gerais.prMask()
        Me.dhEstoquePeriodoEntrada = New NorteNix.Controls.Gerais.prDataHora()
        Me.dhEstoqueAte = New NorteNix.Controls.Gerais.prDataHora()
        Me.chkDesmontado = New System.Windows.Forms.CheckBox()
        Me.chkNomeReduzido = New System.Windows.Forms.CheckBox()
        Me.cbRecond = New NorteNix.Controls.Gerais.prCombo()
        Me.cbInaptas = New NorteNix.Controls.Gerais.prCombo()
        Me.tpAtalhos = New System.Windows.Forms.TabPage()
        Me.gbAtalhos = New System.Windows.Forms.GroupBox()
        Me.btNaoAceitosC = New System.Windows.Forms.Button()
        Me.btEtiquetasPendentesC = New System.Windows.Forms.Button()
        Me.cbMarcarTodos = New System.Windows.Forms.CheckBox()
        Me.pnCredenciado = New System.Windows.Forms.Panel()
        Me.gbSituacao = New System.Windows.Forms.GroupBox()
        Me.rbTodos = New System.Windows.Forms.RadioButton()
        Me.rbExcluidos = New System.Windows.Forms.RadioButton()
        Me.rbInativos = New System.Windows.Forms.RadioButton()
        Me.rbAtivos = New System.Windows.Forms.RadioButton()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.dtgEstoque.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.tabPesquisa.SuspendLayout()
        Me.tpPadrao.SuspendLayout()
        Me.gbEstoque.SuspendLayout()
        Me.tpNotaFiscal.SuspendLayout()
        Me.tpNotaSaida.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpMaisFiltros.SuspendLayout()
        Me.gbOutrasOpcoes.SuspendLayout()
        Me.tpAtalhos.SuspendLayout()
        Me.gbAtalhos.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.gbSituacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'dtgEstoque
        '
        Me.dtgEstoque.AutoSize = True
        Me.dtgEstoque.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgEstoque.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.dtgEstoque.BarraCriteriosAltura = 270
        Me.dtgEstoque.BarraCriteriosAtiva = True
        Me.dtgEstoque.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgEstoque.BarraCriteriosInfoMsg = ""
        Me.dtgEstoque.BarraCriteriosSSTab = Nothing
        Me.dtgEstoque.BotaoDetalhesAlturaBotao = 23
        Me.dtgEstoque.BotaoDetalhesGerarBotao = True
        Me.dtgEstoque.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgEstoque.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgEstoque.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgEstoque.BotaoDetalhesVisible = True
        Me.dtgEstoque.BotaoEditarAlturaBotao = 23
        Me.dtgEstoque.BotaoEditarGerarBotao = True
        Me.dtgEstoque.BotaoEditarTitulo = "Editar..."
        Me.dtgEstoque.BotaoEditarTituloBotao = "Editar..."
        Me.dtgEstoque.BotaoEditarToolTip = "Editar"
        Me.dtgEstoque.BotaoEditarVisible = True
        Me.dtgEstoque.BotaoEliminar = True
        Me.dtgEstoque.BotaoExcluirAlturaBotao = 23
        Me.dtgEstoque.BotaoExcluirGerarBotao = True
        Me.dtgEstoque.BotaoExcluirTitulo = "Excluir"
        Me.dtgEstoque.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgEstoque.BotaoExcluirToolTip = "Excluir"
        Me.dtgEstoque.BotaoExcluirVisible = True
        Me.dtgEstoque.BotaoImprimirEnabled = False
        Me.dtgEstoque.BotaoImprimirText = "Imprimir"
        Me.dtgEstoque.BotaoImprimirVisible = True
        Me.dtgEstoque.BotaoLimparVisible = True
        Me.dtgEstoque.BotaoLocalizarDefault = True
        Me.dtgEstoque.BotaoLocalizarEnabled = True
        Me.dtgEstoque.BotaoLocalizarText = "Localizar"
        Me.dtgEstoque.BotaoLocalizarVisible = True
        Me.dtgEstoque.BotaoMovBaixo = True
        Me.dtgEstoque.BotaoMovCima = True
        Me.dtgEstoque.BotaoNovoAlturaBotao = 23
        Me.dtgEstoque.BotaoNovoGerarBotao = True
        Me.dtgEstoque.BotaoNovoTitulo = "Novo..."
        Me.dtgEstoque.BotaoNovoTituloBotao = "Novo..."
        Me.dtgEstoque.BotaoNovoToolTip = "Novo"
        Me.dtgEstoque.BotaoNovoVisible = False
        Me.dtgEstoque.BotaoOkEnabled = True
        Me.dtgEstoque.BotaoOkTitulo = "OK"
        Me.dtgEstoque.BotaoRecolherVisible = True
        Me.dtgEstoque.BotaoRodapeEnabled = True
        Me.dtgEstoque.BotaoRodapeText = "Mais"
        Me.dtgEstoque.BotaoRodapeVisible = True
        Me.dtgEstoque.BotoesAlinharAoTopoDoGrid = True
        Me.dtgEstoque.BotoesFecharAjuda = True
        Me.dtgEstoque.BotoesLaterais = True
        Me.dtgEstoque.BotoesMovimentoItens = CType(0, NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.dtgEstoque.CabecalhoMultiLinha = False
        Me.dtgEstoque.CancelaImpressao = False
        Me.dtgEstoque.CheckBoxes = False
        mnuPRLObjBaixar.AlturaBotao = 23
        mnuPRLObjBaixar.BeginGroup = False
        mnuPRLObjBaixar.Checked = False
        mnuPRLObjBaixar.DefaultDblClick = False
        mnuPRLObjBaixar.DisponivelEmReadOnly = False
        mnuPRLObjBaixar.Enabled = True
        mnuPRLObjBaixar.GerarBotao = True
        mnuPRLObjBaixar.Icone = Nothing
        mnuPRLObjBaixar.ItemMenuPai = ""
        mnuPRLObjBaixar.Name = "mnuPRLObjBaixar"
        mnuPRLObjBaixar.Nome = "mnuPRLObjBaixar"
        mnuPRLObjBaixar.PossuiPermissao = True
        mnuPRLObjBaixar.Titulo = "Baixa"
        mnuPRLObjBaixar.TituloBotao = "Baixa"
        mnuPRLObjBaixar.ToolTip = ""
        mnuPRLObjBaixar.TransacoesAssociadas = ""
        mnuPRLObjBaixar.Visible = True
        mnuPRLObjInativar.AlturaBotao = 23
        mnuPRLObjInativar.BeginGroup = False
        mnuPRLObjInativar.Checked = False
        mnuPRLObjInativar.DefaultDblClick = False
        mnuPRLObjInativar.DisponivelEmReadOnly = False
        mnuPRLObjInativar.Enabled = True
        mnuPRLObjInativar.GerarBotao = True
        mnuPRLObjInativar.Icone = Nothing
        mnuPRLObjInativar.ItemMenuPai = ""
        mnuPRLObjInativar.Name = "mnuPRLObjInativar"
        mnuPRLObjInativar.Nome = "mnuPRLObjInativar"
        mnuPRLObjInativar.PossuiPermissao = True
        mnuPRLObjInativar.Titulo = "Inativar"
        mnuPRLObjInativar.TituloBotao = "Inativar"
        mnuPRLObjInativar.ToolTip = ""
        mnuPRLObjInativar.TransacoesAssociadas = ""
        mnuPRLObjInativar.Visible = False
        mnuPRLObjIdentificacao.AlturaBotao = 23
        mnuPRLObjIdentificacao.BeginGroup = False
        mnuPRLObjIdentificacao.Checked = False
        mnuPRLObjIdentificacao.DefaultDblClick = False
        mnuPRLObjIdentificacao.DisponivelEmReadOnly = False
        mnuPRLObjIdentificacao.Enabled = True
        mnuPRLObjIdentificacao.GerarBotao = True
        mnuPRLObjIdentificacao.Icone = Nothing
        mnuPRLObjIdentificacao.ItemMenuPai = ""
        mnuPRLObjIdentificacao.Name = "mnuPRLObjIdentificacao"
        mnuPRLObjIdentificacao.Nome = "mnuPRLObjIdentificacao"
        mnuPRLObjIdentificacao.PossuiPermissao = True
        mnuPRLObjIdentificacao.Titulo = "Identificação"
        mnuPRLObjIdentificacao.TituloBotao = "Identificar"
        mnuPRLObjIdentificacao.ToolTip = ""
        mnuPRLObjIdentificacao.TransacoesAssociadas = ""
        mnuPRLObjIdentificacao.Visible = True
        mnuPRLObjDesmonte.AlturaBotao = 23
        mnuPRLObjDesmonte.BeginGroup = False
        mnuPRLObjDesmonte.Checked = False
        mnuPRLObjDesmonte.DefaultDblClick = False
        mnuPRLObjDesmonte.DisponivelEmReadOnly = True
        mnuPRLObjDesmonte.Enabled = True
        mnuPRLObjDesmonte.GerarBotao = True
        mnuPRLObjDesmonte.Icone = Nothing
        mnuPRLObjDesmonte.ItemMenuPai = ""
        mnuPRLObjDesmonte.Name = "mnuPRLObjDesmonte"
        mnuPRLObjDesmonte.Nome = "mnuPRLObjDesmonte"
        mnuPRLObjDesmonte.PossuiPermissao = True
        mnuPRLObjDesmonte.Titulo = "Desmonte"
        mnuPRLObjDesmonte.TituloBotao = "Desmonte"
        mnuPRLObjDesmonte.ToolTip = ""
        mnuPRLObjDesmonte.TransacoesAssociadas = ""
        mnuPRLObjDesmonte.Visible = True
        mnuPRLObjMontagem.AlturaBotao = 23
        mnuPRLObjMontagem.BeginGroup = False
        mnuPRLObjMontagem.Checked = False
        mnuPRLObjMontagem.DefaultDblClick = False
        mnuPRLObjMontagem.DisponivelEmReadOnly = True
        mnuPRLObjMontagem.Enabled = True
        mnuPRLObjMontagem.GerarBotao = True
        mnuPRLObjMontagem.Icone = Nothing
        mnuPRLObjMontagem.ItemMenuPai = ""
        mnuPRLObjMontagem.Name = "mnuPRLObjMontagem"
        mnuPRLObjMontagem.Nome = "mnuPRLObjMontagem"
        mnuPRLObjMontagem.PossuiPermissao = True
        mnuPRLObjMontagem.Titulo = "Montagem"
        mnuPRLObjMontagem.TituloBotao = "Montagem"
        mnuPRLObjMontagem.ToolTip = ""
        mnuPRLObjMontagem.TransacoesAssociadas = ""
        mnuPRLObjMontagem.Visible = True
        mnuPRLObjAtivar.AlturaBotao = 23
        mnuPRLObjAtivar.BeginGroup = False
        mnuPRLObjAtivar.Checked = False
        mnuPRLObjAtivar.DefaultDblClick = False
        mnuPRLObjAtivar.DisponivelEmReadOnly = True
        mnuPRLObjAtivar.Enabled = True
        mnuPRLObjAtivar.GerarBotao = True
        mnuPRLObjAtivar.Icone = Nothing
        mnuPRLObjAtivar.ItemMenuPai = ""
        mnuPRLObjAtivar.Name = "mnuPRLObjAtivar"
        mnuPRLObjAtivar.Nome = "mnuPRLObjAtivar"
        mnuPRLObjAtivar.PossuiPermissao = True
        mnuPRLObjAtivar.Titulo = "Ativar"
        mnuPRLObjAtivar.TituloBotao = "Ativar"
        mnuPRLObjAtivar.ToolTip = ""
        mnuPRLObjAtivar.TransacoesAssociadas = ""
        mnuPRLObjAtivar.Visible = True
        mnuPRLObjRecond.AlturaBotao = 23
        mnuPRLObjRecond.BeginGroup = False
        mnuPRLObjRecond.Checked = False
        mnuPRLObjRecond.DefaultDblClick = False
        mnuPRLObjRecond.DisponivelEmReadOnly = True
        mnuPRLObjRecond.Enabled = True
        mnuPRLObjRecond.GerarBotao = True
        mnuPRLObjRecond.Icone = Nothing
        mnuPRLObjRecond.ItemMenuPai = ""
        mnuPRLObjRecond.Name = "mnuPRLObjRecond"
        mnuPRLObjRecond.Nome = "mnuPRLObjRecond"
        mnuPRLObjRecond.PossuiPermissao = True
        mnuPRLObjRecond.Titulo = "Recondicionar Peças"
        mnuPRLObjRecond.TituloBotao = "Recond."
        mnuPRLObjRecond.ToolTip = ""
        mnuPRLObjRecond.TransacoesAssociadas = ""
        mnuPRLObjRecond.Visible = True
        mnuPRLObjObs.AlturaBotao = 23
        mnuPRLObjObs.BeginGroup = False
        mnuPRLObjObs.Checked = False
        mnuPRLObjObs.DefaultDblClick = False
        mnuPRLObjObs.DisponivelEmReadOnly = True
        mnuPRLObjObs.Enabled = True
        mnuPRLObjObs.GerarBotao = True
        mnuPRLObjObs.Icone = Nothing
        mnuPRLObjObs.ItemMenuPai = ""
        mnuPRLObjObs.Name = "mnuPRLObjObs"
        mnuPRLObjObs.Nome = "mnuPRLObjObs"
        mnuPRLObjObs.PossuiPermissao = True
        mnuPRLObjObs.Titulo = "Obs"
        mnuPRLObjObs.TituloBotao = "Obs"
        mnuPRLObjObs.ToolTip = ""
        mnuPRLObjObs.TransacoesAssociadas = ""
        mnuPRLObjObs.Visible = True
        mnuPRLObjNaoAceita.AlturaBotao = 23
        mnuPRLObjNaoAceita.BeginGroup = False
        mnuPRLObjNaoAceita.Checked = False
        mnuPRLObjNaoAceita.DefaultDblClick = False
        mnuPRLObjNaoAceita.DisponivelEmReadOnly = True
        mnuPRLObjNaoAceita.Enabled = True
        mnuPRLObjNaoAceita.GerarBotao = True
        mnuPRLObjNaoAceita.Icone = Nothing
        mnuPRLObjNaoAceita.ItemMenuPai = ""
        mnuPRLObjNaoAceita.Name = "mnuPRLObjNaoAceita"
        mnuPRLObjNaoAceita.Nome = "mnuPRLObjNaoAceita"
        mnuPRLObjNaoAceita.PossuiPermissao = True
        mnuPRLObjNaoAceita.Titulo = "Não Aceita"
        mnuPRLObjNaoAceita.TituloBotao = "Não Aceita"
        mnuPRLObjNaoAceita.ToolTip = ""
        mnuPRLObjNaoAceita.TransacoesAssociadas = ""
        mnuPRLObjNaoAceita.Visible = True
        Me.dtgEstoque.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {mnuPRLObjBaixar, mnuPRLObjInativar, mnuPRLObjIdentificacao, mnuPRLObjDesmonte, mnuPRLObjMontagem, mnuPRLObjAtivar, mnuPRLObjRecond, mnuPRLObjNaoAceita, mnuPRLObjObs})
        Me.dtgEstoque.ColumnHeadersVisible = True
        colCredenciado.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colCredenciado.ColunaFinal = -1
        colCredenciado.ColunaInicial = -1
        colCredenciado.ColunaPai = ""
        colCredenciado.DataPropertyName = "CodCredenciado"
        colCredenciado.HeaderText = "Credenciado"
        colCredenciado.Historico_PRCombos = ""
        colCredenciado.Mascara = ""
        colCredenciado.MontaCelulaPorEvento = False
        colCredenciado.Mostrar_Codigo_Dominio = False
        colCredenciado.Name = "colCredenciado"
        colCredenciado.Nivel = 0
        colCredenciado.Ordenavel = True
        colCredenciado.ReadOnly = True
        colCredenciado.Somatorio = False
        colCredenciado.Tabela_Dominio = ""
        colCredenciado.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colCredenciado.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colCredenciado.Visible = True
        colCredenciado.Width = 100
        colCodEstoque.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colCodEstoque.ColunaFinal = -1
        colCodEstoque.ColunaInicial = -1
        colCodEstoque.ColunaPai = ""
        colCodEstoque.DataPropertyName = "nroSequencialCdv"
        colCodEstoque.HeaderText = "Cod. Estoque"
        colCodEstoque.Historico_PRCombos = ""
        colCodEstoque.Mascara = ""
        colCodEstoque.MontaCelulaPorEvento = False
        colCodEstoque.Mostrar_Codigo_Dominio = False
        colCodEstoque.Name = "colCodEstoque"
        colCodEstoque.Nivel = 0
        colCodEstoque.Ordenavel = True
        colCodEstoque.ReadOnly = True
        colCodEstoque.Somatorio = False
        colCodEstoque.Tabela_Dominio = ""
        colCodEstoque.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colCodEstoque.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colCodEstoque.Visible = True
        colCodEstoque.Width = 50
        colOriginario.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colOriginario.ColunaFinal = -1
        colOriginario.ColunaInicial = -1
        colOriginario.ColunaPai = ""
        colOriginario.DataPropertyName = ""
        colOriginario.HeaderText = "Originário"
        colOriginario.Historico_PRCombos = ""
        colOriginario.Mascara = ""
        colOriginario.MontaCelulaPorEvento = True
        colOriginario.Mostrar_Codigo_Dominio = False
        colOriginario.Name = "colOriginario"
        colOriginario.Nivel = 0
        colOriginario.Ordenavel = True
        colOriginario.ReadOnly = True
        colOriginario.Somatorio = False
        colOriginario.Tabela_Dominio = ""
        colOriginario.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colOriginario.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colOriginario.Visible = True
        colOriginario.Width = 100
        colComponente.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colComponente.ColunaFinal = -1
        colComponente.ColunaInicial = -1
        colComponente.ColunaPai = ""
        colComponente.DataPropertyName = ""
        colComponente.HeaderText = "Componente"
        colComponente.Historico_PRCombos = ""
        colComponente.Mascara = ""
        colComponente.MontaCelulaPorEvento = True
        colComponente.Mostrar_Codigo_Dominio = False
        colComponente.Name = "colComponente"
        colComponente.Nivel = 0
        colComponente.Ordenavel = True
        colComponente.ReadOnly = True
        colComponente.Somatorio = False
        colComponente.Tabela_Dominio = ""
        colComponente.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colComponente.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colComponente.Visible = True
        colComponente.Width = 100
        colMarcaModelo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colMarcaModelo.ColunaFinal = -1
        colMarcaModelo.ColunaInicial = -1
        colMarcaModelo.ColunaPai = ""
        colMarcaModelo.DataPropertyName = ""
        colMarcaModelo.HeaderText = "Marca/Modelo"
        colMarcaModelo.Historico_PRCombos = ""
        colMarcaModelo.Mascara = ""
        colMarcaModelo.MontaCelulaPorEvento = True
        colMarcaModelo.Mostrar_Codigo_Dominio = False
        colMarcaModelo.Name = "colMarcaModelo"
        colMarcaModelo.Nivel = 0
        colMarcaModelo.Ordenavel = True
        colMarcaModelo.ReadOnly = True
        colMarcaModelo.Somatorio = False
        colMarcaModelo.Tabela_Dominio = ""
        colMarcaModelo.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colMarcaModelo.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colMarcaModelo.Visible = True
        colMarcaModelo.Width = 100
        colModeloAno.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colModeloAno.ColunaFinal = -1
        colModeloAno.ColunaInicial = -1
        colModeloAno.ColunaPai = ""
        colModeloAno.DataPropertyName = ""
        colModeloAno.HeaderText = "Ano"
        colModeloAno.Historico_PRCombos = ""
        colModeloAno.Mascara = ""
        colModeloAno.MontaCelulaPorEvento = True
        colModeloAno.Mostrar_Codigo_Dominio = False
        colModeloAno.Name = "colModeloAno"
        colModeloAno.Nivel = 0
        colModeloAno.Ordenavel = True
        colModeloAno.ReadOnly = True
        colModeloAno.Somatorio = False
        colModeloAno.Tabela_Dominio = ""
        colModeloAno.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colModeloAno.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colModeloAno.Visible = True
        colModeloAno.Width = 50
        Observacoes.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Observacoes.ColunaFinal = -1
        Observacoes.ColunaInicial = -1
        Observacoes.ColunaPai = ""
        Observacoes.DataPropertyName = ""
        Observacoes.HeaderText = "Observações"
        Observacoes.Historico_PRCombos = ""
        Observacoes.Mascara = ""
        Observacoes.MontaCelulaPorEvento = True
        Observacoes.Mostrar_Codigo_Dominio = False
        Observacoes.Name = "Observacoes"
        Observacoes.Nivel = 0
        Observacoes.Ordenavel = True
        Observacoes.ReadOnly = True
        Observacoes.Somatorio = False
        Observacoes.Tabela_Dominio = ""
        Observacoes.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        Observacoes.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        Observacoes.Visible = True
        Observacoes.Width = 100
        colPlaca.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colPlaca.ColunaFinal = -1
        colPlaca.ColunaInicial = -1
        colPlaca.ColunaPai = ""
        colPlaca.DataPropertyName = "txtPlaca"
        colPlaca.HeaderText = "Placa"
        colPlaca.Historico_PRCombos = ""
        colPlaca.Mascara = ""
        colPlaca.MontaCelulaPorEvento = False
        colPlaca.Mostrar_Codigo_Dominio = False
        colPlaca.Name = "colPlaca"
        colPlaca.Nivel = 0
        colPlaca.Ordenavel = True
        colPlaca.ReadOnly = True
        colPlaca.Somatorio = False
        colPlaca.Tabela_Dominio = ""
        colPlaca.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colPlaca.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colPlaca.Visible = True
        colPlaca.Width = 50
        colChassi.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colChassi.ColunaFinal = -1
        colChassi.ColunaInicial = -1
        colChassi.ColunaPai = ""
        colChassi.DataPropertyName = "txtChassi"
        colChassi.HeaderText = "Chassi"
        colChassi.Historico_PRCombos = ""
        colChassi.Mascara = ""
        colChassi.MontaCelulaPorEvento = False
        colChassi.Mostrar_Codigo_Dominio = False
        colChassi.Name = "colChassi"
        colChassi.Nivel = 0
        colChassi.Ordenavel = True
        colChassi.ReadOnly = True
        colChassi.Somatorio = False
        colChassi.Tabela_Dominio = ""
        colChassi.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colChassi.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colChassi.Visible = True
        colChassi.Width = 100
        colSitEstoque.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colSitEstoque.ColunaFinal = -1
        colSitEstoque.ColunaInicial = -1
        colSitEstoque.ColunaPai = ""
        colSitEstoque.DataPropertyName = "codSitPecaEstoque"
        colSitEstoque.HeaderText = "Sit. Estoque"
        colSitEstoque.Historico_PRCombos = ""
        colSitEstoque.Mascara = ""
        colSitEstoque.MontaCelulaPorEvento = True
        colSitEstoque.Mostrar_Codigo_Dominio = False
        colSitEstoque.Name = "colSitEstoque"
        colSitEstoque.Nivel = 0
        colSitEstoque.Ordenavel = True
        colSitEstoque.ReadOnly = True
        colSitEstoque.Somatorio = False
        colSitEstoque.Tabela_Dominio = ""
        colSitEstoque.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colSitEstoque.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colSitEstoque.Visible = True
        colSitEstoque.Width = 100
        Acoplado.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Acoplado.ColunaFinal = -1
        Acoplado.ColunaInicial = -1
        Acoplado.ColunaPai = ""
        Acoplado.DataPropertyName = ""
        Acoplado.HeaderText = "Acoplado"
        Acoplado.Historico_PRCombos = ""
        Acoplado.Mascara = ""
        Acoplado.MontaCelulaPorEvento = True
        Acoplado.Mostrar_Codigo_Dominio = False
        Acoplado.Name = "Acoplado"
        Acoplado.Nivel = 0
        Acoplado.Ordenavel = True
        Acoplado.ReadOnly = True
        Acoplado.Somatorio = False
        Acoplado.Tabela_Dominio = ""
        Acoplado.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        Acoplado.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        Acoplado.Visible = True
        Acoplado.Width = 100
        colRgRt.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colRgRt.ColunaFinal = -1
        colRgRt.ColunaInicial = -1
        colRgRt.ColunaPai = ""
        colRgRt.DataPropertyName = "nroRgRt"
        colRgRt.HeaderText = "RT"
        colRgRt.Historico_PRCombos = ""
        colRgRt.Mascara = ""
        colRgRt.MontaCelulaPorEvento = False
        colRgRt.Mostrar_Codigo_Dominio = False
        colRgRt.Name = "colRgRt"
        colRgRt.Nivel = 0
        colRgRt.Ordenavel = True
        colRgRt.ReadOnly = True
        colRgRt.Somatorio = False
        colRgRt.Tabela_Dominio = ""
        colRgRt.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colRgRt.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colRgRt.Visible = False
        colRgRt.Width = 100
        colTpValidacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colTpValidacao.ColunaFinal = -1
        colTpValidacao.ColunaInicial = -1
        colTpValidacao.ColunaPai = ""
        colTpValidacao.DataPropertyName = ""
        colTpValidacao.HeaderText = "Tipo Validação(RT)"
        colTpValidacao.Historico_PRCombos = ""
        colTpValidacao.Mascara = ""
        colTpValidacao.MontaCelulaPorEvento = True
        colTpValidacao.Mostrar_Codigo_Dominio = False
        colTpValidacao.Name = "colTpValidacao"
        colTpValidacao.Nivel = 0
        colTpValidacao.Ordenavel = True
        colTpValidacao.ReadOnly = True
        colTpValidacao.Somatorio = False
        colTpValidacao.Tabela_Dominio = ""
        colTpValidacao.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colTpValidacao.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colTpValidacao.Visible = True
        colTpValidacao.Width = 120
        colDtValidacaoDT.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colDtValidacaoDT.ColunaFinal = -1
        colDtValidacaoDT.ColunaInicial = -1
        colDtValidacaoDT.ColunaPai = ""
        colDtValidacaoDT.DataPropertyName = ""
        colDtValidacaoDT.HeaderText = "Data Validação(RT)"
        colDtValidacaoDT.Historico_PRCombos = ""
        colDtValidacaoDT.Mascara = ""
        colDtValidacaoDT.MontaCelulaPorEvento = True
        colDtValidacaoDT.Mostrar_Codigo_Dominio = False
        colDtValidacaoDT.Name = "colDtValidacaoDT"
        colDtValidacaoDT.Nivel = 0
        colDtValidacaoDT.Ordenavel = True
        colDtValidacaoDT.ReadOnly = True
        colDtValidacaoDT.Somatorio = False
        colDtValidacaoDT.Tabela_Dominio = ""
        colDtValidacaoDT.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colDtValidacaoDT.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colDtValidacaoDT.Visible = True
        colDtValidacaoDT.Width = 120
        Identificacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Identificacao.ColunaFinal = -1
        Identificacao.ColunaInicial = -1
        Identificacao.ColunaPai = ""
        Identificacao.DataPropertyName = ""
        Identificacao.HeaderText = "Identificação"
        Identificacao.Historico_PRCombos = ""
        Identificacao.Mascara = ""
        Identificacao.MontaCelulaPorEvento = True
        Identificacao.Mostrar_Codigo_Dominio = False
        Identificacao.Name = "Identificacao"
        Identificacao.Nivel = 0
        Identificacao.Ordenavel = True
        Identificacao.ReadOnly = True
        Identificacao.Somatorio = False
        Identificacao.Tabela_Dominio = ""
        Identificacao.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        Identificacao.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        Identificacao.Visible = True
        Identificacao.Width = 90
        nfSaida.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        nfSaida.ColunaFinal = -1
        nfSaida.ColunaInicial = -1
        nfSaida.ColunaPai = ""
        nfSaida.DataPropertyName = ""
        nfSaida.HeaderText = "NF Saída Número/Série"
        nfSaida.Historico_PRCombos = ""
        nfSaida.Mascara = ""
        nfSaida.MontaCelulaPorEvento = True
        nfSaida.Mostrar_Codigo_Dominio = False
        nfSaida.Name = "nfSaida"
        nfSaida.Nivel = 0
        nfSaida.Ordenavel = True
        nfSaida.ReadOnly = True
        nfSaida.Somatorio = False
        nfSaida.Tabela_Dominio = ""
        nfSaida.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        nfSaida.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        nfSaida.Visible = True
        nfSaida.Width = 90
        colNFCompra.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colNFCompra.ColunaFinal = -1
        colNFCompra.ColunaInicial = -1
        colNFCompra.ColunaPai = ""
        colNFCompra.DataPropertyName = ""
        colNFCompra.HeaderText = "NF Compra Código/Número/Série"
        colNFCompra.Historico_PRCombos = ""
        colNFCompra.Mascara = ""
        colNFCompra.MontaCelulaPorEvento = True
        colNFCompra.Mostrar_Codigo_Dominio = False
        colNFCompra.Name = "colNFCompra"
        colNFCompra.Nivel = 0
        colNFCompra.Ordenavel = True
        colNFCompra.ReadOnly = True
        colNFCompra.Somatorio = False
        colNFCompra.Tabela_Dominio = ""
        colNFCompra.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colNFCompra.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colNFCompra.Visible = True
        colNFCompra.Width = 100
        colNFRetorno.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colNFRetorno.ColunaFinal = -1
        colNFRetorno.ColunaInicial = -1
        colNFRetorno.ColunaPai = ""
        colNFRetorno.DataPropertyName = ""
        colNFRetorno.HeaderText = "NF Retorno Código/Número/Série"
        colNFRetorno.Historico_PRCombos = ""
        colNFRetorno.Mascara = ""
        colNFRetorno.MontaCelulaPorEvento = True
        colNFRetorno.Mostrar_Codigo_Dominio = False
        colNFRetorno.Name = "colNFRetorno"
        colNFRetorno.Nivel = 0
        colNFRetorno.Ordenavel = True
        colNFRetorno.ReadOnly = True
        colNFRetorno.Somatorio = False
        colNFRetorno.Tabela_Dominio = ""
        colNFRetorno.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colNFRetorno.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colNFRetorno.Visible = True
        colNFRetorno.Width = 100
        colDesmonte.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colDesmonte.ColunaFinal = -1
        colDesmonte.ColunaInicial = -1
        colDesmonte.ColunaPai = ""
        colDesmonte.DataPropertyName = ""
        colDesmonte.HeaderText = "Totalmente Desmontado"
        colDesmonte.Historico_PRCombos = ""
        colDesmonte.Mascara = ""
        colDesmonte.MontaCelulaPorEvento = True
        colDesmonte.Mostrar_Codigo_Dominio = False
        colDesmonte.Name = "colDesmonte"
        colDesmonte.Nivel = 0
        colDesmonte.Ordenavel = True
        colDesmonte.ReadOnly = True
        colDesmonte.Somatorio = False
        colDesmonte.Tabela_Dominio = ""
        colDesmonte.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colDesmonte.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colDesmonte.Visible = False
        colDesmonte.Width = 60
        colReserva.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colReserva.ColunaFinal = -1
        colReserva.ColunaInicial = -1
        colReserva.ColunaPai = ""
        colReserva.DataPropertyName = ""
        colReserva.HeaderText = "Reservado"
        colReserva.Historico_PRCombos = ""
        colReserva.Mascara = ""
        colReserva.MontaCelulaPorEvento = True
        colReserva.Mostrar_Codigo_Dominio = False
        colReserva.Name = "colReserva"
        colReserva.Nivel = 0
        colReserva.Ordenavel = True
        colReserva.ReadOnly = True
        colReserva.Somatorio = False
        colReserva.Tabela_Dominio = ""
        colReserva.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colReserva.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colReserva.Visible = False
        colReserva.Width = 60
        colRecond.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colRecond.ColunaFinal = -1
        colRecond.ColunaInicial = -1
        colRecond.ColunaPai = ""
        colRecond.DataPropertyName = ""
        colRecond.HeaderText = "Recondicionado"
        colRecond.Historico_PRCombos = ""
        colRecond.Mascara = ""
        colRecond.MontaCelulaPorEvento = True
        colRecond.Mostrar_Codigo_Dominio = False
        colRecond.Name = "colRecond"
        colRecond.Nivel = 0
        colRecond.Ordenavel = True
        colRecond.ReadOnly = True
        colRecond.Somatorio = False
        colRecond.Tabela_Dominio = ""
        colRecond.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colRecond.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colRecond.Visible = True
        colRecond.Width = 100
        colPatio.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colPatio.ColunaFinal = -1
        colPatio.ColunaInicial = -1
        colPatio.ColunaPai = ""
        colPatio.DataPropertyName = "txtPatio"
        colPatio.HeaderText = "Pátio"
        colPatio.Historico_PRCombos = ""
        colPatio.Mascara = ""
        colPatio.MontaCelulaPorEvento = False
        colPatio.Mostrar_Codigo_Dominio = False
        colPatio.Name = "colPatio"
        colPatio.Nivel = 0
        colPatio.Ordenavel = True
        colPatio.ReadOnly = True
        colPatio.Somatorio = False
        colPatio.Tabela_Dominio = ""
        colPatio.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colPatio.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colPatio.Visible = True
        colPatio.Width = 100
        Me.dtgEstoque.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {colCredenciado, colCodEstoque, colOriginario, colComponente, colMarcaModelo, colModeloAno, Observacoes, colPlaca, colChassi, colSitEstoque, Acoplado, colRgRt, colTpValidacao, colDtValidacaoDT, Identificacao, nfSaida, colNFCompra, colNFRetorno, colDesmonte, colReserva, colRecond, colPatio})
        Me.dtgEstoque.ContadorPlural = "itens listados"
        Me.dtgEstoque.ContadorSingular = "item listado"
        Me.dtgEstoque.Controls.Add(Me.pnFiltros)
        Me.dtgEstoque.Controls.Add(Me.pnCredenciado)
        Me.dtgEstoque.Dialogo = False

        Me.dtgEstoque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgEstoque.GridLines = False
        Me.dtgEstoque.InfoStatus = ""
        Me.dtgEstoque.LaguraBotoesLaterais = CType(75, NorteNix.Controls.Listas.enLarguraBotoesLaterais)
        Me.dtgEstoque.LinhaColunaBaseZERO = True
        Me.dtgEstoque.ListaDragImage = Nothing
        Me.dtgEstoque.Location = New System.Drawing.Point(0, 0)
        Me.dtgEstoque.MargemLateralExterna = 7
        Me.dtgEstoque.MargemVerticalExterna = 3
        Me.dtgEstoque.Margin = New System.Windows.Forms.Padding(7)
        Me.dtgEstoque.MultiSelect = True
        Me.dtgEstoque.Name = "dtgEstoque"
        Me.dtgEstoque.NaoSelecionar = False
        Me.dtgEstoque.NiveisTreeView = ""
        Me.dtgEstoque.OrientacaoImpressao = CType(0, NorteNix.Util.Relatorios.OrientacaoImpressao)
        Me.dtgEstoque.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgEstoque.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgEstoque.PermitirOrdenacaoPorColuna = True
        Me.dtgEstoque.PodeCopiar = True
        Me.dtgEstoque.ReadOnly = False
        Me.dtgEstoque.Size = New System.Drawing.Size(1137, 914)
        Me.dtgEstoque.SmallIcons = Nothing
        Me.dtgEstoque.StatusBarVisible = True
        Me.dtgEstoque.TabIndex = 0
        Me.dtgEstoque.TipoDeVisualizacaoSelecionado = CType(1, NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao)
        Me.dtgEstoque.TituloItemTreeView = ""
        Me.dtgEstoque.ToolTipText = ""
        Me.dtgEstoque.TotalizacaoAtiva = False
        Me.dtgEstoque.VisualizacaoListaArvore = False
        '
        'pnFiltros
        '
        Me.pnFiltros.Controls.Add(Me.tabPesquisa)
        Me.pnFiltros.Controls.Add(Me.cbMarcarTodos)
        Me.pnFiltros.Location = New System.Drawing.Point(3, 53)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(781, 215)
        Me.pnFiltros.TabIndex = 1205
        '
        'tabPesquisa
        '
        Me.tabPesquisa.Controls.Add(Me.tpPadrao)
        Me.tabPesquisa.Controls.Add(Me.tpNotaFiscal)
        Me.tabPesquisa.Controls.Add(Me.tpNotaSaida)
        Me.tabPesquisa.Controls.Add(Me.tpMaisFiltros)
        Me.tabPesquisa.Controls.Add(Me.tpAtalhos)
        Me.tabPesquisa.Location = New System.Drawing.Point(9, 3)
        Me.tabPesquisa.Margin = New System.Windows.Forms.Padding(4)
        Me.tabPesquisa.Multiline = True
        Me.tabPesquisa.Name = "tabPesquisa"
        Me.tabPesquisa.SelectedIndex = 0
        Me.tabPesquisa.Size = New System.Drawing.Size(999, 257)
        Me.tabPesquisa.TabIndex = 1212
        '
        'tpPadrao
        '
        Me.tpPadrao.BackColor = System.Drawing.SystemColors.Control
        Me.tpPadrao.Controls.Add(Me.gbEstoque)
        Me.tpPadrao.Controls.Add(Me.CdvVeiculo)
        Me.tpPadrao.Location = New System.Drawing.Point(4, 25)
        Me.tpPadrao.Margin = New System.Windows.Forms.Padding(4)
        Me.tpPadrao.Name = "tpPadrao"
        Me.tpPadrao.Padding = New System.Windows.Forms.Padding(4)
        Me.tpPadrao.Size = New System.Drawing.Size(991, 228)
        Me.tpPadrao.TabIndex = 1
        Me.tpPadrao.Text = "Pesquisa Padrão"
        '
        'gbEstoque
        '
        Me.gbEstoque.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbEstoque.BackColor = System.Drawing.SystemColors.Control
        Me.gbEstoque.Controls.Add(Me.cbValidadoRT)
        Me.gbEstoque.Controls.Add(Me.cbEstoqueSituacao)
        Me.gbEstoque.Controls.Add(Me.cbOriginarioSequencial)
        Me.gbEstoque.Controls.Add(Me.txtEstoqueComponente)
        Me.gbEstoque.Controls.Add(Me.cbSituacaoEtiqueta)
        Me.gbEstoque.Controls.Add(Me.cbAcoplado)
        Me.gbEstoque.Controls.Add(Me.cbEstoqueSequencial)
        Me.gbEstoque.Controls.Add(Me.cbEstoqueComponente)
        Me.gbEstoque.Location = New System.Drawing.Point(8, 8)
        Me.gbEstoque.Margin = New System.Windows.Forms.Padding(4)
        Me.gbEstoque.Name = "gbEstoque"
        Me.gbEstoque.Padding = New System.Windows.Forms.Padding(4)
        Me.gbEstoque.Size = New System.Drawing.Size(941, 120)
        Me.gbEstoque.TabIndex = 2
        Me.gbEstoque.TabStop = False
        Me.gbEstoque.Text = "Estoque"
        '
        'cbValidadoRT
        '
        Me.cbValidadoRT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbValidadoRT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbValidadoRT.ColDelim = ";"
        Me.cbValidadoRT.DisplayMember = ""
        Me.cbValidadoRT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbValidadoRT.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbValidadoRT.LabelText = "Validado RT:"
        Me.cbValidadoRT.LeftControl = 93
        Me.cbValidadoRT.Location = New System.Drawing.Point(763, 65)
        Me.cbValidadoRT.Margin = New System.Windows.Forms.Padding(7)
        Me.cbValidadoRT.MaxLength = 0
        Me.cbValidadoRT.Name = "cbValidadoRT"
        Me.cbValidadoRT.NomeChaveHistorico = ""
        Me.cbValidadoRT.ReadOnly = False
        Me.cbValidadoRT.Size = New System.Drawing.Size(160, 24)
        Me.cbValidadoRT.SomenteMaiusculas = False
        Me.cbValidadoRT.Sorted = False
        Me.cbValidadoRT.TabIndex = 11
        Me.cbValidadoRT.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbValidadoRT.ToolTipText = ""
        Me.cbValidadoRT.UsarHistorico = False
        Me.cbValidadoRT.ValueCol = 0
        Me.cbValidadoRT.ValueMember = ""
        '
        'cbEstoqueSituacao
        '
        Me.cbEstoqueSituacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbEstoqueSituacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbEstoqueSituacao.ColDelim = ";"
        Me.cbEstoqueSituacao.DisplayMember = ""
        Me.cbEstoqueSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstoqueSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbEstoqueSituacao.LabelText = "Situação Peça:"
        Me.cbEstoqueSituacao.LeftControl = 104
        Me.cbEstoqueSituacao.Location = New System.Drawing.Point(483, 65)
        Me.cbEstoqueSituacao.Margin = New System.Windows.Forms.Padding(7)
        Me.cbEstoqueSituacao.MaxLength = 0
        Me.cbEstoqueSituacao.Name = "cbEstoqueSituacao"
        Me.cbEstoqueSituacao.NomeChaveHistorico = ""
        Me.cbEstoqueSituacao.ReadOnly = False
        Me.cbEstoqueSituacao.Size = New System.Drawing.Size(251, 24)
        Me.cbEstoqueSituacao.SomenteMaiusculas = False
        Me.cbEstoqueSituacao.Sorted = False
        Me.cbEstoqueSituacao.TabIndex = 25
        Me.cbEstoqueSituacao.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbEstoqueSituacao.ToolTipText = ""
        Me.cbEstoqueSituacao.UsarHistorico = False
        Me.cbEstoqueSituacao.ValueCol = 0
        Me.cbEstoqueSituacao.ValueMember = ""
        '
        'cbOriginarioSequencial
        '
        Me.cbOriginarioSequencial.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbOriginarioSequencial.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbOriginarioSequencial.ColDelim = ";"
        Me.cbOriginarioSequencial.DisplayMember = ""
        Me.cbOriginarioSequencial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbOriginarioSequencial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbOriginarioSequencial.LabelText = "Originário:"
        Me.cbOriginarioSequencial.LeftControl = 74
        Me.cbOriginarioSequencial.Location = New System.Drawing.Point(272, 25)
        Me.cbOriginarioSequencial.Margin = New System.Windows.Forms.Padding(7)
        Me.cbOriginarioSequencial.MaxLength = 7
        Me.cbOriginarioSequencial.Name = "cbOriginarioSequencial"
        Me.cbOriginarioSequencial.NomeChaveHistorico = ""
        Me.cbOriginarioSequencial.ReadOnly = False
        Me.cbOriginarioSequencial.Size = New System.Drawing.Size(193, 24)
        Me.cbOriginarioSequencial.SomenteMaiusculas = True
        Me.cbOriginarioSequencial.Sorted = False
        Me.cbOriginarioSequencial.TabIndex = 11
        Me.cbOriginarioSequencial.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.cbOriginarioSequencial.ToolTipText = ""
        Me.cbOriginarioSequencial.UsarHistorico = True
        Me.cbOriginarioSequencial.ValueCol = 0
        Me.cbOriginarioSequencial.ValueMember = ""
        '
        'txtEstoqueComponente
        '
        Me.txtEstoqueComponente.AcceptsReturn = False
        Me.txtEstoqueComponente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEstoqueComponente.CaracteresAceitos = ""
        Me.txtEstoqueComponente.CaracteresNaoAceitos = ""
        Me.txtEstoqueComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEstoqueComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEstoqueComponente.LabelText = "Componente:"
        Me.txtEstoqueComponente.LeftControl = 93
        Me.txtEstoqueComponente.Location = New System.Drawing.Point(13, 65)
        Me.txtEstoqueComponente.Margin = New System.Windows.Forms.Padding(5)
        Me.txtEstoqueComponente.Mask = ""
        Me.txtEstoqueComponente.MaxLength = 0
        Me.txtEstoqueComponente.MinimumSize = New System.Drawing.Size(7, 26)
        Me.txtEstoqueComponente.Multiline = False
        Me.txtEstoqueComponente.Name = "txtEstoqueComponente"
        Me.txtEstoqueComponente.NoBorderReadOnly = False
        Me.txtEstoqueComponente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEstoqueComponente.ReadOnly = False
        Me.txtEstoqueComponente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEstoqueComponente.SelTextNoFoco = False
        Me.txtEstoqueComponente.Size = New System.Drawing.Size(452, 26)
        Me.txtEstoqueComponente.SomenteMaiusculas = True
        Me.txtEstoqueComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.nenhum
        Me.txtEstoqueComponente.TabIndex = 10
        Me.txtEstoqueComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEstoqueComponente.TextMask = ""
        Me.txtEstoqueComponente.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.txtEstoqueComponente.ToolTipText = ""
        '
        'cbSituacaoEtiqueta
        '
        Me.cbSituacaoEtiqueta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbSituacaoEtiqueta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbSituacaoEtiqueta.ColDelim = ";"
        Me.cbSituacaoEtiqueta.DisplayMember = ""
        Me.cbSituacaoEtiqueta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSituacaoEtiqueta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbSituacaoEtiqueta.LabelText = "Situação Etiqueta:"
        Me.cbSituacaoEtiqueta.LeftControl = 121
        Me.cbSituacaoEtiqueta.Location = New System.Drawing.Point(483, 25)
        Me.cbSituacaoEtiqueta.Margin = New System.Windows.Forms.Padding(7)
        Me.cbSituacaoEtiqueta.MaxLength = 0
        Me.cbSituacaoEtiqueta.Name = "cbSituacaoEtiqueta"
        Me.cbSituacaoEtiqueta.NomeChaveHistorico = ""
        Me.cbSituacaoEtiqueta.ReadOnly = False
        Me.cbSituacaoEtiqueta.Size = New System.Drawing.Size(251, 24)
        Me.cbSituacaoEtiqueta.SomenteMaiusculas = False
        Me.cbSituacaoEtiqueta.Sorted = False
        Me.cbSituacaoEtiqueta.TabIndex = 9
        Me.cbSituacaoEtiqueta.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbSituacaoEtiqueta.ToolTipText = ""
        Me.cbSituacaoEtiqueta.UsarHistorico = False
        Me.cbSituacaoEtiqueta.ValueCol = 0
        Me.cbSituacaoEtiqueta.ValueMember = ""
        '
        'cbAcoplado
        '
        Me.cbAcoplado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbAcoplado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAcoplado.ColDelim = ";"
        Me.cbAcoplado.DisplayMember = ""
        Me.cbAcoplado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAcoplado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbAcoplado.LabelText = "Acoplado:"
        Me.cbAcoplado.LeftControl = 75
        Me.cbAcoplado.Location = New System.Drawing.Point(763, 25)
        Me.cbAcoplado.Margin = New System.Windows.Forms.Padding(7)
        Me.cbAcoplado.MaxLength = 0
        Me.cbAcoplado.Name = "cbAcoplado"
        Me.cbAcoplado.NomeChaveHistorico = ""
        Me.cbAcoplado.ReadOnly = False
        Me.cbAcoplado.Size = New System.Drawing.Size(160, 24)
        Me.cbAcoplado.SomenteMaiusculas = False
        Me.cbAcoplado.Sorted = False
        Me.cbAcoplado.TabIndex = 9
        Me.cbAcoplado.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbAcoplado.ToolTipText = ""
        Me.cbAcoplado.UsarHistorico = False
        Me.cbAcoplado.ValueCol = 0
        Me.cbAcoplado.ValueMember = ""
        '
        'cbEstoqueSequencial
        '
        Me.cbEstoqueSequencial.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbEstoqueSequencial.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbEstoqueSequencial.ColDelim = ";"
        Me.cbEstoqueSequencial.DisplayMember = "Text"
        Me.cbEstoqueSequencial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbEstoqueSequencial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbEstoqueSequencial.LabelText = "Código Estoque:"
        Me.cbEstoqueSequencial.LeftControl = 113
        Me.cbEstoqueSequencial.Location = New System.Drawing.Point(13, 25)
        Me.cbEstoqueSequencial.Margin = New System.Windows.Forms.Padding(7)
        Me.cbEstoqueSequencial.MaximumSize = New System.Drawing.Size(358, 0)
        Me.cbEstoqueSequencial.MaxLength = 7
        Me.cbEstoqueSequencial.Name = "cbEstoqueSequencial"
        Me.cbEstoqueSequencial.NomeChaveHistorico = "CDV_NroSequencialCdv"
        Me.cbEstoqueSequencial.ReadOnly = False
        Me.cbEstoqueSequencial.Size = New System.Drawing.Size(221, 24)
        Me.cbEstoqueSequencial.SomenteMaiusculas = False
        Me.cbEstoqueSequencial.Sorted = False
        Me.cbEstoqueSequencial.TabIndex = 3
        Me.cbEstoqueSequencial.Tipo = NorteNix.Controls.TipoDigitacao.Inteiros
        Me.cbEstoqueSequencial.ToolTipText = ""
        Me.cbEstoqueSequencial.UsarHistorico = True
        Me.cbEstoqueSequencial.ValueCol = 0
        Me.cbEstoqueSequencial.ValueMember = ""
        '
        'cbEstoqueComponente
        '
        Me.cbEstoqueComponente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbEstoqueComponente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbEstoqueComponente.ColDelim = ";"
        Me.cbEstoqueComponente.DisplayMember = ""
        Me.cbEstoqueComponente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbEstoqueComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbEstoqueComponente.LabelText = "Componente:"
        Me.cbEstoqueComponente.LeftControl = 93
        Me.cbEstoqueComponente.Location = New System.Drawing.Point(13, 65)
        Me.cbEstoqueComponente.Margin = New System.Windows.Forms.Padding(7)
        Me.cbEstoqueComponente.MaxLength = 0
        Me.cbEstoqueComponente.Name = "cbEstoqueComponente"
        Me.cbEstoqueComponente.NomeChaveHistorico = ""
        Me.cbEstoqueComponente.ReadOnly = False
        Me.cbEstoqueComponente.Size = New System.Drawing.Size(453, 24)
        Me.cbEstoqueComponente.SomenteMaiusculas = False
        Me.cbEstoqueComponente.Sorted = True
        Me.cbEstoqueComponente.TabIndex = 7
        Me.cbEstoqueComponente.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbEstoqueComponente.ToolTipText = ""
        Me.cbEstoqueComponente.UsarHistorico = False
        Me.cbEstoqueComponente.ValueCol = 0
        Me.cbEstoqueComponente.ValueMember = ""
        '
        'CdvVeiculo
        '
        Me.CdvVeiculo.Ano_Modelo = ""
        Me.CdvVeiculo.AutoSize = True
        Me.CdvVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CdvVeiculo.Cod_Marca = 0
        Me.CdvVeiculo.Cod_TipoVeiculo = 0
        Me.CdvVeiculo.Largura = 890
        Me.CdvVeiculo.Location = New System.Drawing.Point(8, 135)
        Me.CdvVeiculo.Margin = New System.Windows.Forms.Padding(5)
        Me.CdvVeiculo.Name = "CdvVeiculo"
        Me.CdvVeiculo.Nro_Int_Modelo = 0
        Me.CdvVeiculo.Size = New System.Drawing.Size(890, 112)
        Me.CdvVeiculo.TabIndex = 0
        Me.CdvVeiculo.Txt_Placa = ""
        '
        'tpNotaFiscal
        '
        Me.tpNotaFiscal.BackColor = System.Drawing.SystemColors.Control
        Me.tpNotaFiscal.Controls.Add(Me.CdvNotaFiscalCompra)
        Me.tpNotaFiscal.Location = New System.Drawing.Point(4, 25)
        Me.tpNotaFiscal.Margin = New System.Windows.Forms.Padding(4)
        Me.tpNotaFiscal.Name = "tpNotaFiscal"
        Me.tpNotaFiscal.Padding = New System.Windows.Forms.Padding(4)
        Me.tpNotaFiscal.Size = New System.Drawing.Size(991, 228)
        Me.tpNotaFiscal.TabIndex = 3
        Me.tpNotaFiscal.Text = "Pesquisa Nota Fiscal Compra"
        '
        'CdvNotaFiscalCompra
        '
        Me.CdvNotaFiscalCompra.AutoSize = True
        Me.CdvNotaFiscalCompra.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CdvNotaFiscalCompra.BackColor = System.Drawing.SystemColors.Control
        Me.CdvNotaFiscalCompra.Codigo = ""
        Me.CdvNotaFiscalCompra.DataDigitacao = "/  /"
        Me.CdvNotaFiscalCompra.DataDigitacaoAte = "/  /"
        Me.CdvNotaFiscalCompra.DataEmissao = "/  /"
        Me.CdvNotaFiscalCompra.DataEmissaoAte = "/  /"
        Me.CdvNotaFiscalCompra.ExibeTipoEntrada = False
        Me.CdvNotaFiscalCompra.Location = New System.Drawing.Point(4, 9)
        Me.CdvNotaFiscalCompra.Margin = New System.Windows.Forms.Padding(5)
        Me.CdvNotaFiscalCompra.Name = "CdvNotaFiscalCompra"
        Me.CdvNotaFiscalCompra.Numero = ""
        Me.CdvNotaFiscalCompra.Observacoes = ""
        Me.CdvNotaFiscalCompra.Serie = ""
        Me.CdvNotaFiscalCompra.Size = New System.Drawing.Size(817, 223)
        Me.CdvNotaFiscalCompra.TabIndex = 15
        Me.CdvNotaFiscalCompra.TipoEntrada = "C"
        '
        'tpNotaSaida
        '
        Me.tpNotaSaida.BackColor = System.Drawing.SystemColors.Control
        Me.tpNotaSaida.Controls.Add(Me.GroupBox1)
        Me.tpNotaSaida.Location = New System.Drawing.Point(4, 25)
        Me.tpNotaSaida.Margin = New System.Windows.Forms.Padding(4)
        Me.tpNotaSaida.Name = "tpNotaSaida"
        Me.tpNotaSaida.Padding = New System.Windows.Forms.Padding(4)
        Me.tpNotaSaida.Size = New System.Drawing.Size(991, 228)
        Me.tpNotaSaida.TabIndex = 5
        Me.tpNotaSaida.Text = "Pesquisa NFe de Saída"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbNFVReservado)
        Me.GroupBox1.Controls.Add(Me.cbNFVBaixado)
        Me.GroupBox1.Controls.Add(Me.txtChaveNfeVenda)
        Me.GroupBox1.Controls.Add(Me.dthPeriodoSaidaAte)
        Me.GroupBox1.Controls.Add(Me.dthPeriodoSaidaDe)
        Me.GroupBox1.Controls.Add(Me.txtSerieNfeVenda)
        Me.GroupBox1.Controls.Add(Me.txtNumeroNfeVenda)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 9)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(967, 105)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "NFe de Saída"
        '
        'cbNFVReservado
        '
        Me.cbNFVReservado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbNFVReservado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbNFVReservado.ColDelim = ";"
        Me.cbNFVReservado.DisplayMember = ""
        Me.cbNFVReservado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNFVReservado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbNFVReservado.LabelText = "Reservado:"
        Me.cbNFVReservado.LeftControl = 84
        Me.cbNFVReservado.Location = New System.Drawing.Point(757, 61)
        Me.cbNFVReservado.Margin = New System.Windows.Forms.Padding(7)
        Me.cbNFVReservado.MaxLength = 17
        Me.cbNFVReservado.Name = "cbNFVReservado"
        Me.cbNFVReservado.NomeChaveHistorico = ""
        Me.cbNFVReservado.ReadOnly = False
        Me.cbNFVReservado.Size = New System.Drawing.Size(203, 24)
        Me.cbNFVReservado.SomenteMaiusculas = False
        Me.cbNFVReservado.Sorted = False
        Me.cbNFVReservado.TabIndex = 70
        Me.cbNFVReservado.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbNFVReservado.ToolTipText = ""
        Me.cbNFVReservado.UsarHistorico = False
        Me.cbNFVReservado.ValueCol = 0
        Me.cbNFVReservado.ValueMember = ""
        '
        'cbNFVBaixado
        '
        Me.cbNFVBaixado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbNFVBaixado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbNFVBaixado.ColDelim = ";"
        Me.cbNFVBaixado.DisplayMember = ""
        Me.cbNFVBaixado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNFVBaixado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbNFVBaixado.LabelText = "Vendidos:"
        Me.cbNFVBaixado.LeftControl = 69
        Me.cbNFVBaixado.Location = New System.Drawing.Point(513, 61)
        Me.cbNFVBaixado.Margin = New System.Windows.Forms.Padding(7)
        Me.cbNFVBaixado.MaxLength = 17
        Me.cbNFVBaixado.Name = "cbNFVBaixado"
        Me.cbNFVBaixado.NomeChaveHistorico = ""
        Me.cbNFVBaixado.ReadOnly = False
        Me.cbNFVBaixado.Size = New System.Drawing.Size(203, 24)
        Me.cbNFVBaixado.SomenteMaiusculas = False
        Me.cbNFVBaixado.Sorted = False
        Me.cbNFVBaixado.TabIndex = 70
        Me.cbNFVBaixado.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbNFVBaixado.ToolTipText = ""
        Me.cbNFVBaixado.UsarHistorico = False
        Me.cbNFVBaixado.ValueCol = 0
        Me.cbNFVBaixado.ValueMember = ""
        '
        'txtChaveNfeVenda
        '
        Me.txtChaveNfeVenda.AcceptsReturn = False
        Me.txtChaveNfeVenda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChaveNfeVenda.CaracteresAceitos = ""
        Me.txtChaveNfeVenda.CaracteresNaoAceitos = ""
        Me.txtChaveNfeVenda.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtChaveNfeVenda.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfeVenda.LabelText = "Chave NFe:"
        Me.txtChaveNfeVenda.LeftControl = 84
        Me.txtChaveNfeVenda.Location = New System.Drawing.Point(513, 25)
        Me.txtChaveNfeVenda.Margin = New System.Windows.Forms.Padding(5)
        Me.txtChaveNfeVenda.Mask = ""
        Me.txtChaveNfeVenda.MaxLength = 0
        Me.txtChaveNfeVenda.MinimumSize = New System.Drawing.Size(7, 26)
        Me.txtChaveNfeVenda.Multiline = False
        Me.txtChaveNfeVenda.Name = "txtChaveNfeVenda"
        Me.txtChaveNfeVenda.NoBorderReadOnly = False
        Me.txtChaveNfeVenda.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChaveNfeVenda.ReadOnly = False
        Me.txtChaveNfeVenda.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChaveNfeVenda.SelTextNoFoco = False
        Me.txtChaveNfeVenda.Size = New System.Drawing.Size(447, 26)
        Me.txtChaveNfeVenda.SomenteMaiusculas = True
        Me.txtChaveNfeVenda.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.nenhum
        Me.txtChaveNfeVenda.TabIndex = 69
        Me.txtChaveNfeVenda.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfeVenda.TextMask = ""
        Me.txtChaveNfeVenda.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.txtChaveNfeVenda.ToolTipText = ""
        '
        'dthPeriodoSaidaAte
        '
        Me.dthPeriodoSaidaAte.AutoTab = False
        Me.dthPeriodoSaidaAte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthPeriodoSaidaAte.DataMaxima = "Hoje"
        Me.dthPeriodoSaidaAte.DataMinima = ""
        Me.dthPeriodoSaidaAte.ExibeCalendario = True
        Me.dthPeriodoSaidaAte.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dthPeriodoSaidaAte.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthPeriodoSaidaAte.LabelText = "Até:"
        Me.dthPeriodoSaidaAte.LeftControl = 40
        Me.dthPeriodoSaidaAte.Location = New System.Drawing.Point(292, 59)
        Me.dthPeriodoSaidaAte.Margin = New System.Windows.Forms.Padding(7)
        Me.dthPeriodoSaidaAte.MinimumSize = New System.Drawing.Size(7, 26)
        Me.dthPeriodoSaidaAte.Name = "dthPeriodoSaidaAte"
        Me.dthPeriodoSaidaAte.NoBorderReadOnly = False
        Me.dthPeriodoSaidaAte.Obrigatorio = False
        Me.dthPeriodoSaidaAte.ReadOnly = False
        Me.dthPeriodoSaidaAte.SelTextNoFoco = True
        Me.dthPeriodoSaidaAte.Size = New System.Drawing.Size(195, 26)
        Me.dthPeriodoSaidaAte.TabIndex = 68
        Me.dthPeriodoSaidaAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthPeriodoSaidaAte.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.completo
        Me.dthPeriodoSaidaAte.ToolTipText = ""
        '
        'dthPeriodoSaidaDe
        '
        Me.dthPeriodoSaidaDe.AutoTab = False
        Me.dthPeriodoSaidaDe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthPeriodoSaidaDe.DataMaxima = "Hoje"
        Me.dthPeriodoSaidaDe.DataMinima = ""
        Me.dthPeriodoSaidaDe.ExibeCalendario = True
        Me.dthPeriodoSaidaDe.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dthPeriodoSaidaDe.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthPeriodoSaidaDe.LabelText = "Período Saída:"
        Me.dthPeriodoSaidaDe.LeftControl = 103
        Me.dthPeriodoSaidaDe.Location = New System.Drawing.Point(8, 59)
        Me.dthPeriodoSaidaDe.Margin = New System.Windows.Forms.Padding(7)
        Me.dthPeriodoSaidaDe.MinimumSize = New System.Drawing.Size(7, 26)
        Me.dthPeriodoSaidaDe.Name = "dthPeriodoSaidaDe"
        Me.dthPeriodoSaidaDe.NoBorderReadOnly = False
        Me.dthPeriodoSaidaDe.Obrigatorio = False
        Me.dthPeriodoSaidaDe.ReadOnly = False
        Me.dthPeriodoSaidaDe.SelTextNoFoco = True
        Me.dthPeriodoSaidaDe.Size = New System.Drawing.Size(266, 26)
        Me.dthPeriodoSaidaDe.TabIndex = 67
        Me.dthPeriodoSaidaDe.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthPeriodoSaidaDe.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.completo
        Me.dthPeriodoSaidaDe.ToolTipText = ""
        '
        'txtSerieNfeVenda
        '
        Me.txtSerieNfeVenda.AcceptsReturn = False
        Me.txtSerieNfeVenda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerieNfeVenda.CaracteresAceitos = ""
        Me.txtSerieNfeVenda.CaracteresNaoAceitos = ""
        Me.txtSerieNfeVenda.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSerieNfeVenda.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerieNfeVenda.LabelText = "Série:"
        Me.txtSerieNfeVenda.LeftControl = 48
        Me.txtSerieNfeVenda.Location = New System.Drawing.Point(292, 25)
        Me.txtSerieNfeVenda.Margin = New System.Windows.Forms.Padding(5)
        Me.txtSerieNfeVenda.Mask = ""
        Me.txtSerieNfeVenda.MaxLength = 3
        Me.txtSerieNfeVenda.MinimumSize = New System.Drawing.Size(7, 26)
        Me.txtSerieNfeVenda.Multiline = False
        Me.txtSerieNfeVenda.Name = "txtSerieNfeVenda"
        Me.txtSerieNfeVenda.NoBorderReadOnly = False
        Me.txtSerieNfeVenda.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSerieNfeVenda.ReadOnly = False
        Me.txtSerieNfeVenda.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerieNfeVenda.SelTextNoFoco = False
        Me.txtSerieNfeVenda.Size = New System.Drawing.Size(195, 26)
        Me.txtSerieNfeVenda.SomenteMaiusculas = True
        Me.txtSerieNfeVenda.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.nenhum
        Me.txtSerieNfeVenda.TabIndex = 66
        Me.txtSerieNfeVenda.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerieNfeVenda.TextMask = ""
        Me.txtSerieNfeVenda.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.txtSerieNfeVenda.ToolTipText = ""
        '
        'txtNumeroNfeVenda
        '
        Me.txtNumeroNfeVenda.AcceptsReturn = False
        Me.txtNumeroNfeVenda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroNfeVenda.CaracteresAceitos = ""
        Me.txtNumeroNfeVenda.CaracteresNaoAceitos = ""
        Me.txtNumeroNfeVenda.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumeroNfeVenda.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroNfeVenda.LabelText = "Número:"
        Me.txtNumeroNfeVenda.LeftControl = 90
        Me.txtNumeroNfeVenda.Location = New System.Drawing.Point(8, 25)
        Me.txtNumeroNfeVenda.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNumeroNfeVenda.Mask = ""
        Me.txtNumeroNfeVenda.MaxLength = 10
        Me.txtNumeroNfeVenda.MinimumSize = New System.Drawing.Size(7, 26)
        Me.txtNumeroNfeVenda.Multiline = False
        Me.txtNumeroNfeVenda.Name = "txtNumeroNfeVenda"
        Me.txtNumeroNfeVenda.NoBorderReadOnly = False
        Me.txtNumeroNfeVenda.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumeroNfeVenda.ReadOnly = False
        Me.txtNumeroNfeVenda.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroNfeVenda.SelTextNoFoco = False
        Me.txtNumeroNfeVenda.Size = New System.Drawing.Size(266, 26)
        Me.txtNumeroNfeVenda.SomenteMaiusculas = True
        Me.txtNumeroNfeVenda.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.nenhum
        Me.txtNumeroNfeVenda.TabIndex = 65
        Me.txtNumeroNfeVenda.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroNfeVenda.TextMask = ""
        Me.txtNumeroNfeVenda.Tipo = NorteNix.Controls.TipoDigitacao.Inteiros
        Me.txtNumeroNfeVenda.ToolTipText = ""
        '
        'tpMaisFiltros
        '
        Me.tpMaisFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.tpMaisFiltros.Controls.Add(Me.CdvFornecedor)
        Me.tpMaisFiltros.Controls.Add(Me.gbOutrasOpcoes)
        Me.tpMaisFiltros.Location = New System.Drawing.Point(4, 25)
        Me.tpMaisFiltros.Margin = New System.Windows.Forms.Padding(4)
        Me.tpMaisFiltros.Name = "tpMaisFiltros"
        Me.tpMaisFiltros.Padding = New System.Windows.Forms.Padding(4)
        Me.tpMaisFiltros.Size = New System.Drawing.Size(991, 228)
        Me.tpMaisFiltros.TabIndex = 4
        Me.tpMaisFiltros.Text = "Mais Filtros"
        '
        'CdvFornecedor
        '
        Me.CdvFornecedor.Largura = 637
        Me.CdvFornecedor.Location = New System.Drawing.Point(4, 8)
        Me.CdvFornecedor.Margin = New System.Windows.Forms.Padding(5)
        Me.CdvFornecedor.Name = "CdvFornecedor"
        Me.CdvFornecedor.Numero_Documento = ""
        Me.CdvFornecedor.Size = New System.Drawing.Size(836, 68)
        Me.CdvFornecedor.TabIndex = 24
        Me.CdvFornecedor.Tipo_Documento = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.Cnpj
        '
        'gbOutrasOpcoes
        '
        Me.gbOutrasOpcoes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbOutrasOpcoes.Controls.Add(Me.cbPatio)
        Me.gbOutrasOpcoes.Controls.Add(Me.chkControlado)
        Me.gbOutrasOpcoes.Controls.Add(Me.txtObsEstoque)
        Me.gbOutrasOpcoes.Controls.Add(Me.txtEstoqueSeqDe)
        Me.gbOutrasOpcoes.Controls.Add(Me.txtEstoqueSeqAte)
        Me.gbOutrasOpcoes.Controls.Add(Me.dhEstoquePeriodoEntrada)
        Me.gbOutrasOpcoes.Controls.Add(Me.dhEstoqueAte)
        Me.gbOutrasOpcoes.Controls.Add(Me.chkDesmontado)
        Me.gbOutrasOpcoes.Controls.Add(Me.chkNomeReduzido)
        Me.gbOutrasOpcoes.Controls.Add(Me.cbRecond)
        Me.gbOutrasOpcoes.Controls.Add(Me.cbInaptas)
        Me.gbOutrasOpcoes.Location = New System.Drawing.Point(4, 83)
        Me.gbOutrasOpcoes.Margin = New System.Windows.Forms.Padding(4)
        Me.gbOutrasOpcoes.Name = "gbOutrasOpcoes"
        Me.gbOutrasOpcoes.Padding = New System.Windows.Forms.Padding(4)
        Me.gbOutrasOpcoes.Size = New System.Drawing.Size(1072, 132)
        Me.gbOutrasOpcoes.TabIndex = 20
        Me.gbOutrasOpcoes.TabStop = False
        Me.gbOutrasOpcoes.Text = "Outras opções"
        '
        'cbPatio
        '
        Me.cbPatio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbPatio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbPatio.ColDelim = ";"
        Me.cbPatio.DisplayMember = ""
        Me.cbPatio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPatio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbPatio.LabelText = "Pátio:"
        Me.cbPatio.LeftControl = 90
        Me.cbPatio.Location = New System.Drawing.Point(232, 92)
        Me.cbPatio.Margin = New System.Windows.Forms.Padding(7)
        Me.cbPatio.MaxLength = 17
        Me.cbPatio.Name = "cbPatio"
        Me.cbPatio.NomeChaveHistorico = ""
        Me.cbPatio.ReadOnly = False
        Me.cbPatio.Size = New System.Drawing.Size(230, 24)
        Me.cbPatio.SomenteMaiusculas = False
        Me.cbPatio.Sorted = False
        Me.cbPatio.TabIndex = 31
        Me.cbPatio.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbPatio.ToolTipText = ""
        Me.cbPatio.UsarHistorico = False
        Me.cbPatio.ValueCol = 0
        Me.cbPatio.ValueMember = ""
        '
        'chkControlado
        '
        Me.chkControlado.AutoSize = True
        Me.chkControlado.Location = New System.Drawing.Point(22, 89)
        Me.chkControlado.Margin = New System.Windows.Forms.Padding(4)
        Me.chkControlado.Name = "chkControlado"
        Me.chkControlado.Size = New System.Drawing.Size(173, 20)
        Me.chkControlado.TabIndex = 27
        Me.chkControlado.Text = "Apenas Controlados (C)"
        Me.chkControlado.UseVisualStyleBackColor = True
        '
        'txtObsEstoque
        '
        Me.txtObsEstoque.AcceptsReturn = False
        Me.txtObsEstoque.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObsEstoque.CaracteresAceitos = ""
        Me.txtObsEstoque.CaracteresNaoAceitos = ""
        Me.txtObsEstoque.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtObsEstoque.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObsEstoque.LabelText = "Observação:"
        Me.txtObsEstoque.LeftControl = 90
        Me.txtObsEstoque.Location = New System.Drawing.Point(509, 94)
        Me.txtObsEstoque.Margin = New System.Windows.Forms.Padding(5)
        Me.txtObsEstoque.Mask = ""
        Me.txtObsEstoque.MaxLength = 0
        Me.txtObsEstoque.MinimumSize = New System.Drawing.Size(7, 26)
        Me.txtObsEstoque.Multiline = False
        Me.txtObsEstoque.Name = "txtObsEstoque"
        Me.txtObsEstoque.NoBorderReadOnly = False
        Me.txtObsEstoque.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObsEstoque.ReadOnly = False
        Me.txtObsEstoque.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObsEstoque.SelTextNoFoco = False
        Me.txtObsEstoque.Size = New System.Drawing.Size(417, 26)
        Me.txtObsEstoque.SomenteMaiusculas = True
        Me.txtObsEstoque.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.nenhum
        Me.txtObsEstoque.TabIndex = 36
        Me.txtObsEstoque.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObsEstoque.TextMask = ""
        Me.txtObsEstoque.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.txtObsEstoque.ToolTipText = ""
        '
        'txtEstoqueSeqDe
        '
        Me.txtEstoqueSeqDe.AcceptsReturn = False
        Me.txtEstoqueSeqDe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEstoqueSeqDe.CaracteresAceitos = ""
        Me.txtEstoqueSeqDe.CaracteresNaoAceitos = ""
        Me.txtEstoqueSeqDe.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEstoqueSeqDe.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEstoqueSeqDe.LabelText = "Código Estoque:"
        Me.txtEstoqueSeqDe.LeftControl = 113
        Me.txtEstoqueSeqDe.Location = New System.Drawing.Point(509, 56)
        Me.txtEstoqueSeqDe.Margin = New System.Windows.Forms.Padding(5)
        Me.txtEstoqueSeqDe.Mask = ""
        Me.txtEstoqueSeqDe.MaxLength = 0
        Me.txtEstoqueSeqDe.MinimumSize = New System.Drawing.Size(7, 26)
        Me.txtEstoqueSeqDe.Multiline = False
        Me.txtEstoqueSeqDe.Name = "txtEstoqueSeqDe"
        Me.txtEstoqueSeqDe.NoBorderReadOnly = False
        Me.txtEstoqueSeqDe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEstoqueSeqDe.ReadOnly = False
        Me.txtEstoqueSeqDe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEstoqueSeqDe.SelTextNoFoco = False
        Me.txtEstoqueSeqDe.Size = New System.Drawing.Size(229, 26)
        Me.txtEstoqueSeqDe.SomenteMaiusculas = True
        Me.txtEstoqueSeqDe.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.nenhum
        Me.txtEstoqueSeqDe.TabIndex = 34
        Me.txtEstoqueSeqDe.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEstoqueSeqDe.TextMask = ""
        Me.txtEstoqueSeqDe.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.txtEstoqueSeqDe.ToolTipText = ""
        '
        'txtEstoqueSeqAte
        '
        Me.txtEstoqueSeqAte.AcceptsReturn = False
        Me.txtEstoqueSeqAte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEstoqueSeqAte.CaracteresAceitos = ""
        Me.txtEstoqueSeqAte.CaracteresNaoAceitos = ""
        Me.txtEstoqueSeqAte.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEstoqueSeqAte.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEstoqueSeqAte.LabelText = "Até:"
        Me.txtEstoqueSeqAte.LeftControl = 35
        Me.txtEstoqueSeqAte.Location = New System.Drawing.Point(775, 56)
        Me.txtEstoqueSeqAte.Margin = New System.Windows.Forms.Padding(5)
        Me.txtEstoqueSeqAte.Mask = ""
        Me.txtEstoqueSeqAte.MaxLength = 0
        Me.txtEstoqueSeqAte.MinimumSize = New System.Drawing.Size(7, 26)
        Me.txtEstoqueSeqAte.Multiline = False
        Me.txtEstoqueSeqAte.Name = "txtEstoqueSeqAte"
        Me.txtEstoqueSeqAte.NoBorderReadOnly = False
        Me.txtEstoqueSeqAte.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEstoqueSeqAte.ReadOnly = False
        Me.txtEstoqueSeqAte.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEstoqueSeqAte.SelTextNoFoco = False
        Me.txtEstoqueSeqAte.Size = New System.Drawing.Size(151, 26)
        Me.txtEstoqueSeqAte.SomenteMaiusculas = True
        Me.txtEstoqueSeqAte.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.nenhum
        Me.txtEstoqueSeqAte.TabIndex = 35
        Me.txtEstoqueSeqAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEstoqueSeqAte.TextMask = ""
        Me.txtEstoqueSeqAte.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.txtEstoqueSeqAte.ToolTipText = ""
        '
        'dhEstoquePeriodoEntrada
        '
        Me.dhEstoquePeriodoEntrada.AutoTab = False
        Me.dhEstoquePeriodoEntrada.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.dhEstoquePeriodoEntrada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhEstoquePeriodoEntrada.DataMaxima = "Hoje"
        Me.dhEstoquePeriodoEntrada.DataMinima = ""
        Me.dhEstoquePeriodoEntrada.ExibeCalendario = True
        Me.dhEstoquePeriodoEntrada.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhEstoquePeriodoEntrada.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhEstoquePeriodoEntrada.LabelText = "Período Entrada:"
        Me.dhEstoquePeriodoEntrada.LeftControl = 114
        Me.dhEstoquePeriodoEntrada.Location = New System.Drawing.Point(509, 20)
        Me.dhEstoquePeriodoEntrada.Margin = New System.Windows.Forms.Padding(7)
        Me.dhEstoquePeriodoEntrada.MinimumSize = New System.Drawing.Size(7, 26)
        Me.dhEstoquePeriodoEntrada.Name = "dhEstoquePeriodoEntrada"
        Me.dhEstoquePeriodoEntrada.NoBorderReadOnly = False
        Me.dhEstoquePeriodoEntrada.Obrigatorio = False
        Me.dhEstoquePeriodoEntrada.ReadOnly = False
        Me.dhEstoquePeriodoEntrada.SelTextNoFoco = True
        Me.dhEstoquePeriodoEntrada.Size = New System.Drawing.Size(258, 26)
        Me.dhEstoquePeriodoEntrada.TabIndex = 32
        Me.dhEstoquePeriodoEntrada.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhEstoquePeriodoEntrada.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.completo
        Me.dhEstoquePeriodoEntrada.ToolTipText = ""
        '
        'dhEstoqueAte
        '
        Me.dhEstoqueAte.AutoTab = False
        Me.dhEstoqueAte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhEstoqueAte.DataMaxima = "Hoje"
        Me.dhEstoqueAte.DataMinima = ""
        Me.dhEstoqueAte.ExibeCalendario = True
        Me.dhEstoqueAte.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhEstoqueAte.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhEstoqueAte.LabelText = "Até:"
        Me.dhEstoqueAte.LeftControl = 35
        Me.dhEstoqueAte.Location = New System.Drawing.Point(775, 20)
        Me.dhEstoqueAte.Margin = New System.Windows.Forms.Padding(7)
        Me.dhEstoqueAte.MinimumSize = New System.Drawing.Size(7, 26)
        Me.dhEstoqueAte.Name = "dhEstoqueAte"
        Me.dhEstoqueAte.NoBorderReadOnly = False
        Me.dhEstoqueAte.Obrigatorio = False
        Me.dhEstoqueAte.ReadOnly = False
        Me.dhEstoqueAte.SelTextNoFoco = True
        Me.dhEstoqueAte.Size = New System.Drawing.Size(181, 26)
        Me.dhEstoqueAte.TabIndex = 33
        Me.dhEstoqueAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhEstoqueAte.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.completo
        Me.dhEstoqueAte.ToolTipText = ""
        '
        'chkDesmontado
        '
        Me.chkDesmontado.AutoSize = True
        Me.chkDesmontado.Location = New System.Drawing.Point(22, 59)
        Me.chkDesmontado.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDesmontado.Name = "chkDesmontado"
        Me.chkDesmontado.Size = New System.Drawing.Size(115, 20)
        Me.chkDesmontado.TabIndex = 26
        Me.chkDesmontado.Text = "Desmontados"
        Me.chkDesmontado.UseVisualStyleBackColor = True
        '
        'chkNomeReduzido
        '
        Me.chkNomeReduzido.AutoSize = True
        Me.chkNomeReduzido.Location = New System.Drawing.Point(22, 23)
        Me.chkNomeReduzido.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNomeReduzido.Name = "chkNomeReduzido"
        Me.chkNomeReduzido.Size = New System.Drawing.Size(153, 20)
        Me.chkNomeReduzido.TabIndex = 25
        Me.chkNomeReduzido.Text = "Originário | Derivada"
        Me.chkNomeReduzido.UseVisualStyleBackColor = True
        '
        'cbRecond
        '
        Me.cbRecond.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbRecond.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbRecond.ColDelim = ";"
        Me.cbRecond.DisplayMember = ""
        Me.cbRecond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRecond.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbRecond.LabelText = "Recondicionado:"
        Me.cbRecond.LeftControl = 116
        Me.cbRecond.Location = New System.Drawing.Point(232, 56)
        Me.cbRecond.Margin = New System.Windows.Forms.Padding(7)
        Me.cbRecond.MaxLength = 17
        Me.cbRecond.Name = "cbRecond"
        Me.cbRecond.NomeChaveHistorico = ""
        Me.cbRecond.ReadOnly = False
        Me.cbRecond.Size = New System.Drawing.Size(230, 24)
        Me.cbRecond.SomenteMaiusculas = False
        Me.cbRecond.Sorted = False
        Me.cbRecond.TabIndex = 30
        Me.cbRecond.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbRecond.ToolTipText = ""
        Me.cbRecond.UsarHistorico = False
        Me.cbRecond.ValueCol = 0
        Me.cbRecond.ValueMember = ""
        '
        'cbInaptas
        '
        Me.cbInaptas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbInaptas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbInaptas.ColDelim = ";"
        Me.cbInaptas.DisplayMember = ""
        Me.cbInaptas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInaptas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbInaptas.LabelText = "Inaptas:"
        Me.cbInaptas.LeftControl = 90
        Me.cbInaptas.Location = New System.Drawing.Point(232, 21)
        Me.cbInaptas.Margin = New System.Windows.Forms.Padding(7)
        Me.cbInaptas.MaxLength = 17
        Me.cbInaptas.Name = "cbInaptas"
        Me.cbInaptas.NomeChaveHistorico = ""
        Me.cbInaptas.ReadOnly = False
        Me.cbInaptas.Size = New System.Drawing.Size(230, 24)
        Me.cbInaptas.SomenteMaiusculas = False
        Me.cbInaptas.Sorted = False
        Me.cbInaptas.TabIndex = 28
        Me.cbInaptas.Tipo = NorteNix.Controls.TipoDigitacao.Valores
        Me.cbInaptas.ToolTipText = ""
        Me.cbInaptas.UsarHistorico = False
        Me.cbInaptas.ValueCol = 0
        Me.cbInaptas.ValueMember = ""
        '
        'tpAtalhos
        '
        Me.tpAtalhos.BackColor = System.Drawing.SystemColors.Control
        Me.tpAtalhos.Controls.Add(Me.gbAtalhos)
        Me.tpAtalhos.Location = New System.Drawing.Point(4, 25)
        Me.tpAtalhos.Name = "tpAtalhos"
        Me.tpAtalhos.Padding = New System.Windows.Forms.Padding(4)
        Me.tpAtalhos.Size = New System.Drawing.Size(991, 228)
        Me.tpAtalhos.TabIndex = 6
        Me.tpAtalhos.Text = "Atalhos"
        '
        'gbAtalhos
        '
        Me.gbAtalhos.Controls.Add(Me.btNaoAceitosC)
        Me.gbAtalhos.Controls.Add(Me.btEtiquetasPendentesC)
        Me.gbAtalhos.Location = New System.Drawing.Point(8, 7)
        Me.gbAtalhos.Name = "gbAtalhos"
        Me.gbAtalhos.Size = New System.Drawing.Size(839, 177)
        Me.gbAtalhos.TabIndex = 0
        Me.gbAtalhos.TabStop = False
        '
        'btNaoAceitosC
        '
        Me.btNaoAceitosC.Location = New System.Drawing.Point(6, 71)
        Me.btNaoAceitosC.Name = "btNaoAceitosC"
        Me.btNaoAceitosC.Size = New System.Drawing.Size(185, 28)
        Me.btNaoAceitosC.TabIndex = 1
        Me.btNaoAceitosC.Text = "Não Aceitos (C)"
        Me.btNaoAceitosC.UseVisualStyleBackColor = True
        '
        'btEtiquetasPendentesC
        '
        Me.btEtiquetasPendentesC.Location = New System.Drawing.Point(7, 22)
        Me.btEtiquetasPendentesC.Name = "btEtiquetasPendentesC"
        Me.btEtiquetasPendentesC.Size = New System.Drawing.Size(185, 28)
        Me.btEtiquetasPendentesC.TabIndex = 0
        Me.btEtiquetasPendentesC.Text = "Etiquetas Pendentes (C)"
        Me.btEtiquetasPendentesC.UseVisualStyleBackColor = True
        '
        'cbMarcarTodos
        '
        Me.cbMarcarTodos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbMarcarTodos.AutoSize = True
        Me.cbMarcarTodos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarcarTodos.Location = New System.Drawing.Point(9, 258)
        Me.cbMarcarTodos.Margin = New System.Windows.Forms.Padding(4)
        Me.cbMarcarTodos.Name = "cbMarcarTodos"
        Me.cbMarcarTodos.Size = New System.Drawing.Size(158, 22)
        Me.cbMarcarTodos.TabIndex = 1213
        Me.cbMarcarTodos.Text = "Selecionar todos"
        Me.cbMarcarTodos.UseVisualStyleBackColor = True
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.gbSituacao)
        Me.pnCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnCredenciado.Location = New System.Drawing.Point(3, 12)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(781, 40)
        Me.pnCredenciado.TabIndex = 0
        '
        'gbSituacao
        '
        Me.gbSituacao.Controls.Add(Me.rbTodos)
        Me.gbSituacao.Controls.Add(Me.rbExcluidos)
        Me.gbSituacao.Controls.Add(Me.rbInativos)
        Me.gbSituacao.Controls.Add(Me.rbAtivos)
        Me.gbSituacao.Location = New System.Drawing.Point(350, -3)
        Me.gbSituacao.Margin = New System.Windows.Forms.Padding(4)
        Me.gbSituacao.Name = "gbSituacao"
        Me.gbSituacao.Padding = New System.Windows.Forms.Padding(4)
        Me.gbSituacao.Size = New System.Drawing.Size(424, 47)
        Me.gbSituacao.TabIndex = 1
        Me.gbSituacao.TabStop = False
        Me.gbSituacao.Text = "Situação"
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Location = New System.Drawing.Point(337, 18)
        Me.rbTodos.Margin = New System.Windows.Forms.Padding(4)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(77, 20)
        Me.rbTodos.TabIndex = 3
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "Todo(s)"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbExcluidos
        '
        Me.rbExcluidos.AutoSize = True
        Me.rbExcluidos.Location = New System.Drawing.Point(217, 20)
        Me.rbExcluidos.Margin = New System.Windows.Forms.Padding(4)
        Me.rbExcluidos.Name = "rbExcluidos"
        Me.rbExcluidos.Size = New System.Drawing.Size(95, 20)
        Me.rbExcluidos.TabIndex = 2
        Me.rbExcluidos.TabStop = True
        Me.rbExcluidos.Text = "Excluído(s)"
        Me.rbExcluidos.UseVisualStyleBackColor = True
        '
        'rbInativos
        '
        Me.rbInativos.AutoSize = True
        Me.rbInativos.Location = New System.Drawing.Point(109, 20)
        Me.rbInativos.Margin = New System.Windows.Forms.Padding(4)
        Me.rbInativos.Name = "rbInativos"
        Me.rbInativos.Size = New System.Drawing.Size(83, 20)
        Me.rbInativos.TabIndex = 1
        Me.rbInativos.TabStop = True
        Me.rbInativos.Text = "Inativo(s)"
        Me.rbInativos.UseVisualStyleBackColor = True
        '
        'rbAtivos
        '
        Me.rbAtivos.AutoSize = True
        Me.rbAtivos.Checked = True
        Me.rbAtivos.Location = New System.Drawing.Point(12, 20)
        Me.rbAtivos.Margin = New System.Windows.Forms.Padding(4)
        Me.rbAtivos.Name = "rbAtivos"
        Me.rbAtivos.Size = New System.Drawing.Size(74, 20)
        Me.rbAtivos.TabIndex = 0
        Me.rbAtivos.TabStop = True
        Me.rbAtivos.Text = "Ativo(s)"
        Me.rbAtivos.UseVisualStyleBackColor = True
        '
        'cbCredenciado
        '
        Me.cbCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbCredenciado.ColDelim = ";"
        Me.cbCredenciado.DisplayMember = ""
        Me.cbCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 97
        Me.cbCredenciado.Location = New System.Drawing.Point(21, 10)
        Me.cbCredenciado.Margin = New System.Windows.Forms.Padding(7)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(309, 24)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'FrmEstoqueLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(125.0!, 125.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Dim w As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        Dim h As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height

        Me.ClientSize = New System.Drawing.Size(1155, 962)
        Me.Controls.Add(Me.dtgEstoque)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1066, 789)
        Me.Width = w
        Me.Height = h
        Me.Name = "FrmEstoqueLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Estoque " + w.ToString() + " " + h.ToString()
        Me.dtgEstoque.ResumeLayout(False)
        Me.dtgEstoque.PerformLayout()
        Me.pnFiltros.ResumeLayout(False)
        Me.pnFiltros.PerformLayout()
        Me.tabPesquisa.ResumeLayout(False)
        Me.tpPadrao.ResumeLayout(False)
        Me.tpPadrao.PerformLayout()
        Me.gbEstoque.ResumeLayout(False)
        Me.tpNotaFiscal.ResumeLayout(False)
        Me.tpNotaFiscal.PerformLayout()
        Me.tpNotaSaida.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tpMaisFiltros.ResumeLayout(False)
        Me.gbOutrasOpcoes.ResumeLayout(False)
        Me.gbOutrasOpcoes.PerformLayout()
        Me.tpAtalhos.ResumeLayout(False)
        Me.gbAtalhos.ResumeLayout(False)
        Me.pnCredenciado.ResumeLayout(False)
        Me.gbSituacao.ResumeLayout(False)
        Me.gbSituacao.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
