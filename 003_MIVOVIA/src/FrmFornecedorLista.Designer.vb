<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFornecedorLista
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
        Dim ItemMenu3 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu4 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED9 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgFornecedor = New NorteNix.Controls.Listas.prDataGrid
        Me.pnlFiltros = New System.Windows.Forms.Panel
        Me.pnlSituacao = New System.Windows.Forms.Panel
        Me.rdoSituacaoTodos = New System.Windows.Forms.RadioButton
        Me.rdoSituacaoInativo = New System.Windows.Forms.RadioButton
        Me.rdoSituacaoAtivo = New System.Windows.Forms.RadioButton
        Me.lblSituacao = New System.Windows.Forms.Label
        Me.txtNome = New NorteNix.Controls.Gerais.prMask
        Me.txtDocumento = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.cboTpPessoa = New NorteNix.Controls.Gerais.prCombo
        Me.pnlCredenciado = New System.Windows.Forms.Panel
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgFornecedor.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        Me.pnlSituacao.SuspendLayout()
        Me.pnlCredenciado.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgFornecedor
        '
        Me.dtgFornecedor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgFornecedor.BarraCriteriosAltura = 150
        Me.dtgFornecedor.BarraCriteriosAtiva = True
        Me.dtgFornecedor.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgFornecedor.BarraCriteriosInfoMsg = ""
        Me.dtgFornecedor.BarraCriteriosSSTab = Nothing
        Me.dtgFornecedor.BotaoDetalhesAlturaBotao = 23
        Me.dtgFornecedor.BotaoDetalhesGerarBotao = True
        Me.dtgFornecedor.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgFornecedor.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgFornecedor.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgFornecedor.BotaoDetalhesVisible = True
        Me.dtgFornecedor.BotaoEditarAlturaBotao = 23
        Me.dtgFornecedor.BotaoEditarGerarBotao = True
        Me.dtgFornecedor.BotaoEditarTitulo = "Editar..."
        Me.dtgFornecedor.BotaoEditarTituloBotao = "Editar..."
        Me.dtgFornecedor.BotaoEditarToolTip = "Editar"
        Me.dtgFornecedor.BotaoEditarVisible = True
        Me.dtgFornecedor.BotaoEliminar = False
        Me.dtgFornecedor.BotaoExcluirAlturaBotao = 23
        Me.dtgFornecedor.BotaoExcluirGerarBotao = True
        Me.dtgFornecedor.BotaoExcluirTitulo = "Excluir"
        Me.dtgFornecedor.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgFornecedor.BotaoExcluirToolTip = "Excluir"
        Me.dtgFornecedor.BotaoExcluirVisible = False
        Me.dtgFornecedor.BotaoImprimirEnabled = False
        Me.dtgFornecedor.BotaoImprimirText = "Imprimir"
        Me.dtgFornecedor.BotaoImprimirVisible = True
        Me.dtgFornecedor.BotaoLimparVisible = True
        Me.dtgFornecedor.BotaoLocalizarDefault = True
        Me.dtgFornecedor.BotaoLocalizarEnabled = True
        Me.dtgFornecedor.BotaoLocalizarText = "Localizar"
        Me.dtgFornecedor.BotaoLocalizarVisible = True
        Me.dtgFornecedor.BotaoMovBaixo = True
        Me.dtgFornecedor.BotaoMovCima = True
        Me.dtgFornecedor.BotaoNovoAlturaBotao = 23
        Me.dtgFornecedor.BotaoNovoGerarBotao = True
        Me.dtgFornecedor.BotaoNovoTitulo = "Novo..."
        Me.dtgFornecedor.BotaoNovoTituloBotao = "Novo..."
        Me.dtgFornecedor.BotaoNovoToolTip = "Novo"
        Me.dtgFornecedor.BotaoNovoVisible = True
        Me.dtgFornecedor.BotaoOkEnabled = True
        Me.dtgFornecedor.BotaoOkTitulo = "OK"
        Me.dtgFornecedor.BotaoRecolherVisible = True
        Me.dtgFornecedor.BotaoRodapeEnabled = False
        Me.dtgFornecedor.BotaoRodapeText = "Mais"
        Me.dtgFornecedor.BotaoRodapeVisible = True
        Me.dtgFornecedor.BotoesAlinharAoTopoDoGrid = True
        Me.dtgFornecedor.BotoesFecharAjuda = True
        Me.dtgFornecedor.BotoesLaterais = True
        Me.dtgFornecedor.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgFornecedor.CabecalhoMultiLinha = False
        Me.dtgFornecedor.CancelaImpressao = False
        Me.dtgFornecedor.CheckBoxes = False
        ItemMenu3.AlturaBotao = 23
        ItemMenu3.BeginGroup = False
        ItemMenu3.Checked = False
        ItemMenu3.DefaultDblClick = False
        ItemMenu3.DisponivelEmReadOnly = True
        ItemMenu3.Enabled = True
        ItemMenu3.GerarBotao = True
        ItemMenu3.Icone = Nothing
        ItemMenu3.ItemMenuPai = ""
        ItemMenu3.Name = "mnuAtivar"
        ItemMenu3.Nome = "mnuAtivar"
        ItemMenu3.PossuiPermissao = True
        ItemMenu3.Titulo = "Ativar"
        ItemMenu3.TituloBotao = "Ativar"
        ItemMenu3.ToolTip = "Ativar Registro"
        ItemMenu3.TransacoesAssociadas = ""
        ItemMenu3.Visible = True
        ItemMenu4.AlturaBotao = 23
        ItemMenu4.BeginGroup = False
        ItemMenu4.Checked = False
        ItemMenu4.DefaultDblClick = False
        ItemMenu4.DisponivelEmReadOnly = True
        ItemMenu4.Enabled = True
        ItemMenu4.GerarBotao = True
        ItemMenu4.Icone = Nothing
        ItemMenu4.ItemMenuPai = ""
        ItemMenu4.Name = "mnuInativar"
        ItemMenu4.Nome = "mnuInativar"
        ItemMenu4.PossuiPermissao = True
        ItemMenu4.Titulo = "Inativar"
        ItemMenu4.TituloBotao = "Inativar"
        ItemMenu4.ToolTip = "Inativar Registro"
        ItemMenu4.TransacoesAssociadas = ""
        ItemMenu4.Visible = True
        Me.dtgFornecedor.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu3, ItemMenu4})
        Me.dtgFornecedor.ColumnHeadersVisible = True
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "codCredenciadoCadastro"
        ColunaED5.HeaderText = "Credenciado"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "colCredenciado"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Vazio
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "tpPessoa"
        ColunaED6.HeaderText = "Tipo"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = True
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "colTpPessoa"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Vazio
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 80
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "nroCNPJCPF"
        ColunaED7.HeaderText = "CNPJ/CPF"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = True
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "colDocumento"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Vazio
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "nomePessoa"
        ColunaED8.HeaderText = "Razão Social/Nome"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = False
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "colNome"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Vazio
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 140
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "tpSituacao"
        ColunaED9.HeaderText = "Situação"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = True
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "colSituacao"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Vazio
        ColunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        Me.dtgFornecedor.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9})
        Me.dtgFornecedor.ContadorPlural = "fornecedores listados"
        Me.dtgFornecedor.ContadorSingular = "fornecedor listado"
        Me.dtgFornecedor.Controls.Add(Me.pnlFiltros)
        Me.dtgFornecedor.Controls.Add(Me.pnlCredenciado)
        Me.dtgFornecedor.Dialogo = False
        Me.dtgFornecedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgFornecedor.GridLines = False
        Me.dtgFornecedor.InfoStatus = ""
        Me.dtgFornecedor.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.ELarg75
        Me.dtgFornecedor.LinhaColunaBaseZERO = True
        Me.dtgFornecedor.ListaDragImage = Nothing
        Me.dtgFornecedor.Location = New System.Drawing.Point(0, 0)
        Me.dtgFornecedor.MargemLateralExterna = 7
        Me.dtgFornecedor.MargemVerticalExterna = 3
        Me.dtgFornecedor.MultiSelect = True
        Me.dtgFornecedor.Name = "dtgFornecedor"
        Me.dtgFornecedor.NaoSelecionar = False
        Me.dtgFornecedor.NiveisTreeView = ""
        Me.dtgFornecedor.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.NaoDefinida_ReportBuilder
        Me.dtgFornecedor.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgFornecedor.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgFornecedor.PermitirOrdenacaoPorColuna = True
        Me.dtgFornecedor.PodeCopiar = True
        Me.dtgFornecedor.ReadOnly = False
        Me.dtgFornecedor.Size = New System.Drawing.Size(692, 401)
        Me.dtgFornecedor.SmallIcons = Nothing
        Me.dtgFornecedor.StatusBarVisible = True
        Me.dtgFornecedor.TabIndex = 0
        Me.dtgFornecedor.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Padrao
        Me.dtgFornecedor.TituloItemTreeView = ""
        Me.dtgFornecedor.ToolTipText = ""
        Me.dtgFornecedor.TotalizacaoAtiva = False
        Me.dtgFornecedor.VisualizacaoListaArvore = False
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.Add(Me.pnlSituacao)
        Me.pnlFiltros.Controls.Add(Me.lblSituacao)
        Me.pnlFiltros.Controls.Add(Me.txtNome)
        Me.pnlFiltros.Controls.Add(Me.txtDocumento)
        Me.pnlFiltros.Controls.Add(Me.cboTpPessoa)
        Me.pnlFiltros.Location = New System.Drawing.Point(12, 37)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(533, 114)
        Me.pnlFiltros.TabIndex = 0
        '
        'pnlSituacao
        '
        Me.pnlSituacao.Controls.Add(Me.rdoSituacaoTodos)
        Me.pnlSituacao.Controls.Add(Me.rdoSituacaoInativo)
        Me.pnlSituacao.Controls.Add(Me.rdoSituacaoAtivo)
        Me.pnlSituacao.Location = New System.Drawing.Point(121, 80)
        Me.pnlSituacao.Name = "pnlSituacao"
        Me.pnlSituacao.Size = New System.Drawing.Size(283, 21)
        Me.pnlSituacao.TabIndex = 4
        '
        'rdoSituacaoTodos
        '
        Me.rdoSituacaoTodos.AutoSize = True
        Me.rdoSituacaoTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoSituacaoTodos.Name = "rdoSituacaoTodos"
        Me.rdoSituacaoTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoSituacaoTodos.TabIndex = 2
        Me.rdoSituacaoTodos.Text = "Todos"
        Me.rdoSituacaoTodos.UseVisualStyleBackColor = True
        '
        'rdoSituacaoInativo
        '
        Me.rdoSituacaoInativo.AutoSize = True
        Me.rdoSituacaoInativo.Location = New System.Drawing.Point(58, 2)
        Me.rdoSituacaoInativo.Name = "rdoSituacaoInativo"
        Me.rdoSituacaoInativo.Size = New System.Drawing.Size(57, 17)
        Me.rdoSituacaoInativo.TabIndex = 1
        Me.rdoSituacaoInativo.Text = "Inativo"
        Me.rdoSituacaoInativo.UseVisualStyleBackColor = True
        '
        'rdoSituacaoAtivo
        '
        Me.rdoSituacaoAtivo.AutoSize = True
        Me.rdoSituacaoAtivo.Checked = True
        Me.rdoSituacaoAtivo.Location = New System.Drawing.Point(3, 2)
        Me.rdoSituacaoAtivo.Name = "rdoSituacaoAtivo"
        Me.rdoSituacaoAtivo.Size = New System.Drawing.Size(49, 17)
        Me.rdoSituacaoAtivo.TabIndex = 0
        Me.rdoSituacaoAtivo.TabStop = True
        Me.rdoSituacaoAtivo.Text = "Ativo"
        Me.rdoSituacaoAtivo.UseVisualStyleBackColor = True
        '
        'lblSituacao
        '
        Me.lblSituacao.AutoSize = True
        Me.lblSituacao.Location = New System.Drawing.Point(0, 84)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(52, 13)
        Me.lblSituacao.TabIndex = 3
        Me.lblSituacao.Text = "Situação:"
        '
        'txtNome
        '
        Me.txtNome.AcceptsReturn = False
        Me.txtNome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.CaracteresAceitos = ""
        Me.txtNome.CaracteresNaoAceitos = ""
        Me.txtNome.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.LabelText = "Razão Social/Nome:"
        Me.txtNome.LeftControl = 120
        Me.txtNome.Location = New System.Drawing.Point(0, 55)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLength = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNome.ReadOnly = False
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelTextNoFoco = False
        Me.txtNome.Size = New System.Drawing.Size(530, 20)
        Me.txtNome.SomenteMaiusculas = True
        Me.txtNome.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNome.TabIndex = 2
        Me.txtNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.TextMask = ""
        Me.txtNome.Tipo = NorteNix.Controls.TipoDigitacao.Qualquer_Caracter
        Me.txtNome.ToolTipText = ""
        '
        'txtDocumento
        '
        Me.txtDocumento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDocumento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDocumento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDocumento.LabelText = "Documento:"
        Me.txtDocumento.LeftControl = 120
        Me.txtDocumento.Location = New System.Drawing.Point(0, 30)
        Me.txtDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.NoBorderReadOnly = False
        Me.txtDocumento.ReadOnly = True
        Me.txtDocumento.SelTextNoFoco = False
        Me.txtDocumento.Size = New System.Drawing.Size(240, 20)
        Me.txtDocumento.TabIndex = 1
        Me.txtDocumento.TabStop = False
        Me.txtDocumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDocumento.TextMask = "   .   .   -"
        Me.txtDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.Cpf
        Me.txtDocumento.ToolTipText = ""
        '
        'cboTpPessoa
        '
        Me.cboTpPessoa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTpPessoa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTpPessoa.ColDelim = ";"
        Me.cboTpPessoa.DisplayMember = ""
        Me.cboTpPessoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTpPessoa.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTpPessoa.LabelText = "Tipo:"
        Me.cboTpPessoa.LeftControl = 120
        Me.cboTpPessoa.Location = New System.Drawing.Point(0, 3)
        Me.cboTpPessoa.MaxLength = 0
        Me.cboTpPessoa.Name = "cboTpPessoa"
        Me.cboTpPessoa.NomeChaveHistorico = ""
        Me.cboTpPessoa.ReadOnly = False
        Me.cboTpPessoa.Size = New System.Drawing.Size(240, 21)
        Me.cboTpPessoa.SomenteMaiusculas = False
        Me.cboTpPessoa.Sorted = False
        Me.cboTpPessoa.TabIndex = 0
        Me.cboTpPessoa.Tipo = NorteNix.Controls.TipoDigitacao.Qualquer_Caracter
        Me.cboTpPessoa.ToolTipText = ""
        Me.cboTpPessoa.UsarHistorico = False
        Me.cboTpPessoa.ValueCol = 1
        Me.cboTpPessoa.ValueMember = ""
        '
        'pnlCredenciado
        '
        Me.pnlCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnlCredenciado.Location = New System.Drawing.Point(12, 12)
        Me.pnlCredenciado.Name = "pnlCredenciado"
        Me.pnlCredenciado.Size = New System.Drawing.Size(533, 22)
        Me.pnlCredenciado.TabIndex = 1119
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
        Me.cbCredenciado.LeftControl = 120
        Me.cbCredenciado.Location = New System.Drawing.Point(0, 0)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(240, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmFornecedorLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 401)
        Me.Controls.Add(Me.dtgFornecedor)
        Me.MinimumSize = New System.Drawing.Size(578, 393)
        Me.Name = "FrmFornecedorLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fornecedor Lista"
        Me.dtgFornecedor.ResumeLayout(False)
        Me.dtgFornecedor.PerformLayout()
        Me.pnlFiltros.ResumeLayout(False)
        Me.pnlFiltros.PerformLayout()
        Me.pnlSituacao.ResumeLayout(False)
        Me.pnlSituacao.PerformLayout()
        Me.pnlCredenciado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgFornecedor As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents pnlCredenciado As System.Windows.Forms.Panel
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents cboTpPessoa As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtNome As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDocumento As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents pnlSituacao As System.Windows.Forms.Panel
    Friend WithEvents rdoSituacaoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSituacaoInativo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSituacaoAtivo As System.Windows.Forms.RadioButton
    Friend WithEvents lblSituacao As System.Windows.Forms.Label
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
