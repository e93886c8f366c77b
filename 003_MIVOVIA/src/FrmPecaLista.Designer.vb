<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPecaLista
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
    'Pode ser modificado usando-se o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim mnuApta As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuInapta As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim nroIntPeca As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim nomeReduzido As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim indDiversa As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim tpSituacao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim indAptaReposicao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPecaLista))
        Me.dtgPecas = New NorteNix.Controls.Listas.prDataGrid
        Me.cboNome = New NorteNix.Controls.Gerais.prCombo
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rdoIndDiversasTodos = New System.Windows.Forms.RadioButton
        Me.rdoIndDiversasNao = New System.Windows.Forms.RadioButton
        Me.rdoIndDiversasSim = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoSituacaoTodos = New System.Windows.Forms.RadioButton
        Me.rdoSituacaoInativo = New System.Windows.Forms.RadioButton
        Me.rdoSituacaoAtivo = New System.Windows.Forms.RadioButton
        Me.lblPecasDiversas = New System.Windows.Forms.Label
        Me.lblSituacao = New System.Windows.Forms.Label
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rdoReposicaoTodos = New System.Windows.Forms.RadioButton
        Me.rdoReposicaoInapta = New System.Windows.Forms.RadioButton
        Me.rdoReposicaoApta = New System.Windows.Forms.RadioButton
        Me.lblReposicao = New System.Windows.Forms.Label
        Me.dtgPecas.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgPecas
        '
        Me.dtgPecas.AutoSize = True
        Me.dtgPecas.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgPecas.BarraCriteriosAltura = 145
        Me.dtgPecas.BarraCriteriosAtiva = True
        Me.dtgPecas.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgPecas.BarraCriteriosInfoMsg = ""
        Me.dtgPecas.BarraCriteriosSSTab = Nothing
        Me.dtgPecas.BotaoDetalhesAlturaBotao = 23
        Me.dtgPecas.BotaoDetalhesGerarBotao = True
        Me.dtgPecas.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgPecas.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgPecas.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgPecas.BotaoDetalhesVisible = True
        Me.dtgPecas.BotaoEditarAlturaBotao = 23
        Me.dtgPecas.BotaoEditarGerarBotao = True
        Me.dtgPecas.BotaoEditarTitulo = "Editar..."
        Me.dtgPecas.BotaoEditarTituloBotao = "Editar..."
        Me.dtgPecas.BotaoEditarToolTip = "Editar"
        Me.dtgPecas.BotaoEditarVisible = True
        Me.dtgPecas.BotaoEliminar = False
        Me.dtgPecas.BotaoExcluirAlturaBotao = 23
        Me.dtgPecas.BotaoExcluirGerarBotao = True
        Me.dtgPecas.BotaoExcluirTitulo = "Excluir"
        Me.dtgPecas.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgPecas.BotaoExcluirToolTip = "Excluir"
        Me.dtgPecas.BotaoExcluirVisible = False
        Me.dtgPecas.BotaoImprimirEnabled = False
        Me.dtgPecas.BotaoImprimirText = "Imprimir"
        Me.dtgPecas.BotaoImprimirVisible = True
        Me.dtgPecas.BotaoLimparVisible = True
        Me.dtgPecas.BotaoLocalizarDefault = True
        Me.dtgPecas.BotaoLocalizarEnabled = True
        Me.dtgPecas.BotaoLocalizarText = "Localizar"
        Me.dtgPecas.BotaoLocalizarVisible = True
        Me.dtgPecas.BotaoMovBaixo = True
        Me.dtgPecas.BotaoMovCima = True
        Me.dtgPecas.BotaoNovoAlturaBotao = 23
        Me.dtgPecas.BotaoNovoGerarBotao = True
        Me.dtgPecas.BotaoNovoTitulo = "Novo..."
        Me.dtgPecas.BotaoNovoTituloBotao = "Novo..."
        Me.dtgPecas.BotaoNovoToolTip = "Novo"
        Me.dtgPecas.BotaoNovoVisible = True
        Me.dtgPecas.BotaoOkEnabled = True
        Me.dtgPecas.BotaoOkTitulo = "OK"
        Me.dtgPecas.BotaoRecolherVisible = True
        Me.dtgPecas.BotaoRodapeEnabled = True
        Me.dtgPecas.BotaoRodapeText = "Mais"
        Me.dtgPecas.BotaoRodapeVisible = True
        Me.dtgPecas.BotoesAlinharAoTopoDoGrid = True
        Me.dtgPecas.BotoesFecharAjuda = True
        Me.dtgPecas.BotoesLaterais = True
        Me.dtgPecas.BotoesMovimentoItens = CType(0, NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.dtgPecas.CabecalhoMultiLinha = False
        Me.dtgPecas.CancelaImpressao = False
        Me.dtgPecas.CheckBoxes = False
        mnuApta.AlturaBotao = 23
        mnuApta.BeginGroup = False
        mnuApta.Checked = False
        mnuApta.DefaultDblClick = False
        mnuApta.DisponivelEmReadOnly = True
        mnuApta.Enabled = True
        mnuApta.GerarBotao = True
        mnuApta.Icone = Nothing
        mnuApta.ItemMenuPai = ""
        mnuApta.Name = "mnuApta"
        mnuApta.Nome = "mnuApta"
        mnuApta.PossuiPermissao = True
        mnuApta.Titulo = "Marcar como apta à reposição"
        mnuApta.TituloBotao = "Apta"
        mnuApta.ToolTip = ""
        mnuApta.TransacoesAssociadas = ""
        mnuApta.Visible = True
        mnuInapta.AlturaBotao = 23
        mnuInapta.BeginGroup = False
        mnuInapta.Checked = False
        mnuInapta.DefaultDblClick = False
        mnuInapta.DisponivelEmReadOnly = True
        mnuInapta.Enabled = True
        mnuInapta.GerarBotao = True
        mnuInapta.Icone = Nothing
        mnuInapta.ItemMenuPai = ""
        mnuInapta.Name = "mnuInapta"
        mnuInapta.Nome = "mnuInapta"
        mnuInapta.PossuiPermissao = True
        mnuInapta.Titulo = "Marcar como inapta à reposição"
        mnuInapta.TituloBotao = "Inapta"
        mnuInapta.ToolTip = ""
        mnuInapta.TransacoesAssociadas = ""
        mnuInapta.Visible = True
        Me.dtgPecas.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {mnuApta, mnuInapta})
        Me.dtgPecas.ColumnHeadersVisible = True
        nroIntPeca.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nroIntPeca.ColunaFinal = -1
        nroIntPeca.ColunaInicial = -1
        nroIntPeca.ColunaPai = ""
        nroIntPeca.DataPropertyName = "nroIntPeca"
        nroIntPeca.HeaderText = "Código"
        nroIntPeca.Historico_PRCombos = ""
        nroIntPeca.Mascara = ""
        nroIntPeca.MontaCelulaPorEvento = False
        nroIntPeca.Mostrar_Codigo_Dominio = False
        nroIntPeca.Name = "nroIntPeca"
        nroIntPeca.Nivel = 0
        nroIntPeca.Ordenavel = True
        nroIntPeca.ReadOnly = True
        nroIntPeca.Somatorio = False
        nroIntPeca.Tabela_Dominio = ""
        nroIntPeca.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        nroIntPeca.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        nroIntPeca.Visible = True
        nroIntPeca.Width = 100
        nomeReduzido.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nomeReduzido.ColunaFinal = -1
        nomeReduzido.ColunaInicial = -1
        nomeReduzido.ColunaPai = ""
        nomeReduzido.DataPropertyName = "nomeReduzido"
        nomeReduzido.HeaderText = "Nome Reduzido"
        nomeReduzido.Historico_PRCombos = ""
        nomeReduzido.Mascara = ""
        nomeReduzido.MontaCelulaPorEvento = False
        nomeReduzido.Mostrar_Codigo_Dominio = False
        nomeReduzido.Name = "nomeReduzido"
        nomeReduzido.Nivel = 0
        nomeReduzido.Ordenavel = True
        nomeReduzido.ReadOnly = True
        nomeReduzido.Somatorio = False
        nomeReduzido.Tabela_Dominio = ""
        nomeReduzido.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        nomeReduzido.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        nomeReduzido.Visible = True
        nomeReduzido.Width = 110
        indDiversa.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        indDiversa.ColunaFinal = -1
        indDiversa.ColunaInicial = -1
        indDiversa.ColunaPai = ""
        indDiversa.DataPropertyName = "indDiversa"
        indDiversa.HeaderText = "Diversos"
        indDiversa.Historico_PRCombos = ""
        indDiversa.Mascara = ""
        indDiversa.MontaCelulaPorEvento = False
        indDiversa.Mostrar_Codigo_Dominio = False
        indDiversa.Name = "indDiversa"
        indDiversa.Nivel = 0
        indDiversa.Ordenavel = True
        indDiversa.ReadOnly = True
        indDiversa.Somatorio = False
        indDiversa.Tabela_Dominio = "S=Sim|N=Não"
        indDiversa.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        indDiversa.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        indDiversa.Visible = True
        indDiversa.Width = 170
        tpSituacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        tpSituacao.ColunaFinal = -1
        tpSituacao.ColunaInicial = -1
        tpSituacao.ColunaPai = ""
        tpSituacao.DataPropertyName = "tpSituacao"
        tpSituacao.HeaderText = "Situação"
        tpSituacao.Historico_PRCombos = ""
        tpSituacao.Mascara = ""
        tpSituacao.MontaCelulaPorEvento = False
        tpSituacao.Mostrar_Codigo_Dominio = False
        tpSituacao.Name = "tpSituacao"
        tpSituacao.Nivel = 0
        tpSituacao.Ordenavel = True
        tpSituacao.ReadOnly = True
        tpSituacao.Somatorio = False
        tpSituacao.Tabela_Dominio = "A=Ativo|I=Inativo"
        tpSituacao.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        tpSituacao.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        tpSituacao.Visible = True
        tpSituacao.Width = 100
        indAptaReposicao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        indAptaReposicao.ColunaFinal = -1
        indAptaReposicao.ColunaInicial = -1
        indAptaReposicao.ColunaPai = ""
        indAptaReposicao.DataPropertyName = "indAptaReposicao"
        indAptaReposicao.HeaderText = "Apta à Reposição"
        indAptaReposicao.Historico_PRCombos = ""
        indAptaReposicao.Mascara = ""
        indAptaReposicao.MontaCelulaPorEvento = False
        indAptaReposicao.Mostrar_Codigo_Dominio = False
        indAptaReposicao.Name = "indAptaReposicao"
        indAptaReposicao.Nivel = 0
        indAptaReposicao.Ordenavel = True
        indAptaReposicao.ReadOnly = True
        indAptaReposicao.Somatorio = False
        indAptaReposicao.Tabela_Dominio = "S=Sim|N=Não"
        indAptaReposicao.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        indAptaReposicao.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        indAptaReposicao.Visible = True
        indAptaReposicao.Width = 100
        Me.dtgPecas.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {nroIntPeca, nomeReduzido, indDiversa, tpSituacao, indAptaReposicao})
        Me.dtgPecas.ContadorPlural = "peças listadas"
        Me.dtgPecas.ContadorSingular = "peça listada"
        Me.dtgPecas.Controls.Add(Me.cboNome)
        Me.dtgPecas.Controls.Add(Me.Panel2)
        Me.dtgPecas.Controls.Add(Me.Panel1)
        Me.dtgPecas.Controls.Add(Me.lblPecasDiversas)
        Me.dtgPecas.Controls.Add(Me.lblSituacao)
        Me.dtgPecas.Controls.Add(Me.txtCodigo)
        Me.dtgPecas.Controls.Add(Me.Panel3)
        Me.dtgPecas.Controls.Add(Me.lblReposicao)
        Me.dtgPecas.Dialogo = False
        Me.dtgPecas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgPecas.GridLines = False
        Me.dtgPecas.InfoStatus = ""
        Me.dtgPecas.LaguraBotoesLaterais = CType(75, NorteNix.Controls.Listas.enLarguraBotoesLaterais)
        Me.dtgPecas.LinhaColunaBaseZERO = True
        Me.dtgPecas.ListaDragImage = Nothing
        Me.dtgPecas.Location = New System.Drawing.Point(0, 0)
        Me.dtgPecas.MargemLateralExterna = 7
        Me.dtgPecas.MargemVerticalExterna = 3
        Me.dtgPecas.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgPecas.MultiSelect = True
        Me.dtgPecas.Name = "dtgPecas"
        Me.dtgPecas.NaoSelecionar = False
        Me.dtgPecas.NiveisTreeView = ""
        Me.dtgPecas.OrientacaoImpressao = CType(0, NorteNix.Util.Relatorios.OrientacaoImpressao)
        Me.dtgPecas.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgPecas.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgPecas.PermitirOrdenacaoPorColuna = True
        Me.dtgPecas.PodeCopiar = True
        Me.dtgPecas.ReadOnly = False
        Me.dtgPecas.Size = New System.Drawing.Size(692, 401)
        Me.dtgPecas.SmallIcons = Nothing
        Me.dtgPecas.StatusBarVisible = True
        Me.dtgPecas.TabIndex = 0
        Me.dtgPecas.TipoDeVisualizacaoSelecionado = CType(1, NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao)
        Me.dtgPecas.TituloItemTreeView = ""
        Me.dtgPecas.ToolTipText = ""
        Me.dtgPecas.TotalizacaoAtiva = False
        Me.dtgPecas.VisualizacaoListaArvore = False
        '
        'cboNome
        '
        Me.cboNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboNome.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboNome.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboNome.ColDelim = "|"
        Me.cboNome.DisplayMember = ""
        Me.cboNome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboNome.LabelText = "Nome Reduzido:"
        Me.cboNome.LeftControl = 100
        Me.cboNome.Location = New System.Drawing.Point(12, 39)
        Me.cboNome.Margin = New System.Windows.Forms.Padding(5)
        Me.cboNome.MaxLength = 30
        Me.cboNome.Name = "cboNome"
        Me.cboNome.NomeChaveHistorico = ""
        Me.cboNome.ReadOnly = False
        Me.cboNome.Size = New System.Drawing.Size(364, 21)
        Me.cboNome.SomenteMaiusculas = False
        Me.cboNome.Sorted = False
        Me.cboNome.TabIndex = 1
        Me.cboNome.Tipo = NorteNix.Controls.TipoDigitacao.Combo
        Me.cboNome.ToolTipText = ""
        Me.cboNome.UsarHistorico = True
        Me.cboNome.ValueCol = 0
        Me.cboNome.ValueMember = ""
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdoIndDiversasTodos)
        Me.Panel2.Controls.Add(Me.rdoIndDiversasNao)
        Me.Panel2.Controls.Add(Me.rdoIndDiversasSim)
        Me.Panel2.Location = New System.Drawing.Point(112, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(282, 21)
        Me.Panel2.TabIndex = 3
        '
        'rdoIndDiversasTodos
        '
        Me.rdoIndDiversasTodos.AutoSize = True
        Me.rdoIndDiversasTodos.Checked = True
        Me.rdoIndDiversasTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoIndDiversasTodos.Name = "rdoIndDiversasTodos"
        Me.rdoIndDiversasTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoIndDiversasTodos.TabIndex = 2
        Me.rdoIndDiversasTodos.TabStop = True
        Me.rdoIndDiversasTodos.Text = "Todos"
        Me.rdoIndDiversasTodos.UseVisualStyleBackColor = True
        '
        'rdoIndDiversasNao
        '
        Me.rdoIndDiversasNao.AutoSize = True
        Me.rdoIndDiversasNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoIndDiversasNao.Name = "rdoIndDiversasNao"
        Me.rdoIndDiversasNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoIndDiversasNao.TabIndex = 1
        Me.rdoIndDiversasNao.Text = "Não"
        Me.rdoIndDiversasNao.UseVisualStyleBackColor = True
        '
        'rdoIndDiversasSim
        '
        Me.rdoIndDiversasSim.AutoSize = True
        Me.rdoIndDiversasSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoIndDiversasSim.Name = "rdoIndDiversasSim"
        Me.rdoIndDiversasSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoIndDiversasSim.TabIndex = 0
        Me.rdoIndDiversasSim.Text = "Sim"
        Me.rdoIndDiversasSim.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoSituacaoTodos)
        Me.Panel1.Controls.Add(Me.rdoSituacaoInativo)
        Me.Panel1.Controls.Add(Me.rdoSituacaoAtivo)
        Me.Panel1.Location = New System.Drawing.Point(112, 93)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(283, 21)
        Me.Panel1.TabIndex = 5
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
        'lblPecasDiversas
        '
        Me.lblPecasDiversas.AutoSize = True
        Me.lblPecasDiversas.Location = New System.Drawing.Point(12, 70)
        Me.lblPecasDiversas.Name = "lblPecasDiversas"
        Me.lblPecasDiversas.Size = New System.Drawing.Size(51, 13)
        Me.lblPecasDiversas.TabIndex = 2
        Me.lblPecasDiversas.Text = "Diversos:"
        '
        'lblSituacao
        '
        Me.lblSituacao.AutoSize = True
        Me.lblSituacao.Location = New System.Drawing.Point(12, 97)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(52, 13)
        Me.lblSituacao.TabIndex = 4
        Me.lblSituacao.Text = "Situação:"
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
        Me.txtCodigo.LeftControl = 100
        Me.txtCodigo.Location = New System.Drawing.Point(12, 13)
        Me.txtCodigo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLength = 0
        Me.txtCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigo.Multiline = False
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.NoBorderReadOnly = False
        Me.txtCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigo.ReadOnly = False
        Me.txtCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigo.SelTextNoFoco = False
        Me.txtCodigo.Size = New System.Drawing.Size(212, 20)
        Me.txtCodigo.SomenteMaiusculas = True
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtCodigo.ToolTipText = ""
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rdoReposicaoTodos)
        Me.Panel3.Controls.Add(Me.rdoReposicaoInapta)
        Me.Panel3.Controls.Add(Me.rdoReposicaoApta)
        Me.Panel3.Location = New System.Drawing.Point(112, 120)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(283, 21)
        Me.Panel3.TabIndex = 5
        '
        'rdoReposicaoTodos
        '
        Me.rdoReposicaoTodos.AutoSize = True
        Me.rdoReposicaoTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoReposicaoTodos.Name = "rdoReposicaoTodos"
        Me.rdoReposicaoTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoReposicaoTodos.TabIndex = 2
        Me.rdoReposicaoTodos.Text = "Todos"
        Me.rdoReposicaoTodos.UseVisualStyleBackColor = True
        '
        'rdoReposicaoInapta
        '
        Me.rdoReposicaoInapta.AutoSize = True
        Me.rdoReposicaoInapta.Location = New System.Drawing.Point(58, 2)
        Me.rdoReposicaoInapta.Name = "rdoReposicaoInapta"
        Me.rdoReposicaoInapta.Size = New System.Drawing.Size(55, 17)
        Me.rdoReposicaoInapta.TabIndex = 1
        Me.rdoReposicaoInapta.Text = "Inapta"
        Me.rdoReposicaoInapta.UseVisualStyleBackColor = True
        '
        'rdoReposicaoApta
        '
        Me.rdoReposicaoApta.AutoSize = True
        Me.rdoReposicaoApta.Checked = True
        Me.rdoReposicaoApta.Location = New System.Drawing.Point(3, 2)
        Me.rdoReposicaoApta.Name = "rdoReposicaoApta"
        Me.rdoReposicaoApta.Size = New System.Drawing.Size(47, 17)
        Me.rdoReposicaoApta.TabIndex = 0
        Me.rdoReposicaoApta.TabStop = True
        Me.rdoReposicaoApta.Text = "Apta"
        Me.rdoReposicaoApta.UseVisualStyleBackColor = True
        '
        'lblReposicao
        '
        Me.lblReposicao.AutoSize = True
        Me.lblReposicao.Location = New System.Drawing.Point(12, 124)
        Me.lblReposicao.Name = "lblReposicao"
        Me.lblReposicao.Size = New System.Drawing.Size(58, 13)
        Me.lblReposicao.TabIndex = 4
        Me.lblReposicao.Text = "Reposição"
        '
        'FrmPecaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(692, 401)
        Me.Controls.Add(Me.dtgPecas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(708, 409)
        Me.Name = "FrmPecaLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Peça"
        Me.dtgPecas.ResumeLayout(False)
        Me.dtgPecas.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgPecas As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents lblPecasDiversas As System.Windows.Forms.Label
    Friend WithEvents lblSituacao As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdoIndDiversasTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIndDiversasNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIndDiversasSim As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoSituacaoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSituacaoInativo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSituacaoAtivo As System.Windows.Forms.RadioButton
    Friend WithEvents cboNome As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rdoReposicaoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReposicaoInapta As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReposicaoApta As System.Windows.Forms.RadioButton
    Friend WithEvents lblReposicao As System.Windows.Forms.Label
End Class
