<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponenteLista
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
        Me.components = New System.ComponentModel.Container
        Dim ItemMenu1 As New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu2 As New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu3 As New NorteNix.Controls.Listas.ItemMenu
        Dim ColunaED1 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED4 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED5 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED6 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED7 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED8 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED9 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED10 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED11 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED12 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED13 As New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED14 As New NorteNix.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmComponenteLista))
        Me.lblPrincipal = New System.Windows.Forms.Label
        Me.pnlPrincipal = New System.Windows.Forms.Panel
        Me.rdoPrincipalTodos = New System.Windows.Forms.RadioButton
        Me.rdoPrincipalNao = New System.Windows.Forms.RadioButton
        Me.rdoPrincipalSim = New System.Windows.Forms.RadioButton
        Me.lblMonitorado = New System.Windows.Forms.Label
        Me.pnlMonitorado = New System.Windows.Forms.Panel
        Me.rdoMonitoradoTodos = New System.Windows.Forms.RadioButton
        Me.rdoMonitoradoNao = New System.Windows.Forms.RadioButton
        Me.rdoMonitoradoSim = New System.Windows.Forms.RadioButton
        Me.cboTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.cboPeca = New NorteNix.Controls.Gerais.prCombo
        Me.dtgComponentes = New NorteNix.Controls.Listas.prDataGrid
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rdoRTTodos = New System.Windows.Forms.RadioButton
        Me.rdoRTNao = New System.Windows.Forms.RadioButton
        Me.rdoRTSim = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoBloqueioTodos = New System.Windows.Forms.RadioButton
        Me.rdoBloqueioNao = New System.Windows.Forms.RadioButton
        Me.rdoBloqueioSim = New System.Windows.Forms.RadioButton
        Me.pnlOrdenacao = New System.Windows.Forms.Panel
        Me.rdoOrdenacaoNao = New System.Windows.Forms.RadioButton
        Me.rdoOrdenacaoSim = New System.Windows.Forms.RadioButton
        Me.pnlExcludente = New System.Windows.Forms.Panel
        Me.rdoExcludenteTodos = New System.Windows.Forms.RadioButton
        Me.rdoExcludenteNao = New System.Windows.Forms.RadioButton
        Me.rdoExcludenteSim = New System.Windows.Forms.RadioButton
        Me.lblExcludente = New System.Windows.Forms.Label
        Me.lblOrdenacao = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rdoPrazoTodos = New System.Windows.Forms.RadioButton
        Me.rdoPrazoNao = New System.Windows.Forms.RadioButton
        Me.rdoPrazoSim = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.pnlPrincipal.SuspendLayout()
        Me.pnlMonitorado.SuspendLayout()
        Me.dtgComponentes.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlOrdenacao.SuspendLayout()
        Me.pnlExcludente.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPrincipal
        '
        Me.lblPrincipal.AutoSize = True
        Me.lblPrincipal.Location = New System.Drawing.Point(12, 113)
        Me.lblPrincipal.Name = "lblPrincipal"
        Me.lblPrincipal.Size = New System.Drawing.Size(50, 13)
        Me.lblPrincipal.TabIndex = 5
        Me.lblPrincipal.Text = "Principal:"
        '
        'pnlPrincipal
        '
        Me.pnlPrincipal.Controls.Add(Me.rdoPrincipalTodos)
        Me.pnlPrincipal.Controls.Add(Me.rdoPrincipalNao)
        Me.pnlPrincipal.Controls.Add(Me.rdoPrincipalSim)
        Me.pnlPrincipal.Location = New System.Drawing.Point(111, 109)
        Me.pnlPrincipal.Name = "pnlPrincipal"
        Me.pnlPrincipal.Size = New System.Drawing.Size(283, 21)
        Me.pnlPrincipal.TabIndex = 6
        '
        'rdoPrincipalTodos
        '
        Me.rdoPrincipalTodos.AutoSize = True
        Me.rdoPrincipalTodos.Checked = True
        Me.rdoPrincipalTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoPrincipalTodos.Name = "rdoPrincipalTodos"
        Me.rdoPrincipalTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoPrincipalTodos.TabIndex = 2
        Me.rdoPrincipalTodos.TabStop = True
        Me.rdoPrincipalTodos.Text = "Todos"
        Me.rdoPrincipalTodos.UseVisualStyleBackColor = True
        '
        'rdoPrincipalNao
        '
        Me.rdoPrincipalNao.AutoSize = True
        Me.rdoPrincipalNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoPrincipalNao.Name = "rdoPrincipalNao"
        Me.rdoPrincipalNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoPrincipalNao.TabIndex = 1
        Me.rdoPrincipalNao.Text = "Não"
        Me.rdoPrincipalNao.UseVisualStyleBackColor = True
        '
        'rdoPrincipalSim
        '
        Me.rdoPrincipalSim.AutoSize = True
        Me.rdoPrincipalSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoPrincipalSim.Name = "rdoPrincipalSim"
        Me.rdoPrincipalSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoPrincipalSim.TabIndex = 0
        Me.rdoPrincipalSim.Text = "Sim"
        Me.rdoPrincipalSim.UseVisualStyleBackColor = True
        '
        'lblMonitorado
        '
        Me.lblMonitorado.AutoSize = True
        Me.lblMonitorado.Location = New System.Drawing.Point(12, 91)
        Me.lblMonitorado.Name = "lblMonitorado"
        Me.lblMonitorado.Size = New System.Drawing.Size(63, 13)
        Me.lblMonitorado.TabIndex = 3
        Me.lblMonitorado.Text = "Monitorado:"
        '
        'pnlMonitorado
        '
        Me.pnlMonitorado.Controls.Add(Me.rdoMonitoradoTodos)
        Me.pnlMonitorado.Controls.Add(Me.rdoMonitoradoNao)
        Me.pnlMonitorado.Controls.Add(Me.rdoMonitoradoSim)
        Me.pnlMonitorado.Location = New System.Drawing.Point(111, 87)
        Me.pnlMonitorado.Name = "pnlMonitorado"
        Me.pnlMonitorado.Size = New System.Drawing.Size(283, 21)
        Me.pnlMonitorado.TabIndex = 4
        '
        'rdoMonitoradoTodos
        '
        Me.rdoMonitoradoTodos.AutoSize = True
        Me.rdoMonitoradoTodos.Checked = True
        Me.rdoMonitoradoTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoMonitoradoTodos.Name = "rdoMonitoradoTodos"
        Me.rdoMonitoradoTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoMonitoradoTodos.TabIndex = 2
        Me.rdoMonitoradoTodos.TabStop = True
        Me.rdoMonitoradoTodos.Text = "Todos"
        Me.rdoMonitoradoTodos.UseVisualStyleBackColor = True
        '
        'rdoMonitoradoNao
        '
        Me.rdoMonitoradoNao.AutoSize = True
        Me.rdoMonitoradoNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoMonitoradoNao.Name = "rdoMonitoradoNao"
        Me.rdoMonitoradoNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoMonitoradoNao.TabIndex = 1
        Me.rdoMonitoradoNao.Text = "Não"
        Me.rdoMonitoradoNao.UseVisualStyleBackColor = True
        '
        'rdoMonitoradoSim
        '
        Me.rdoMonitoradoSim.AutoSize = True
        Me.rdoMonitoradoSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoMonitoradoSim.Name = "rdoMonitoradoSim"
        Me.rdoMonitoradoSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoMonitoradoSim.TabIndex = 0
        Me.rdoMonitoradoSim.Text = "Sim"
        Me.rdoMonitoradoSim.UseVisualStyleBackColor = True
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
        Me.cboTipoVeiculo.LeftControl = 100
        Me.cboTipoVeiculo.Location = New System.Drawing.Point(12, 38)
        Me.cboTipoVeiculo.MaxLength = 0
        Me.cboTipoVeiculo.Name = "cboTipoVeiculo"
        Me.cboTipoVeiculo.NomeChaveHistorico = ""
        Me.cboTipoVeiculo.ReadOnly = False
        Me.cboTipoVeiculo.Size = New System.Drawing.Size(258, 21)
        Me.cboTipoVeiculo.SomenteMaiusculas = False
        Me.cboTipoVeiculo.Sorted = False
        Me.cboTipoVeiculo.TabIndex = 1
        Me.cboTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.TD_NORMAL
        Me.cboTipoVeiculo.ToolTipText = ""
        Me.cboTipoVeiculo.UsarHistorico = False
        Me.cboTipoVeiculo.ValueCol = 0
        Me.cboTipoVeiculo.ValueMember = ""
        '
        'cboPeca
        '
        Me.cboPeca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboPeca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboPeca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPeca.ColDelim = ";"
        Me.cboPeca.DisplayMember = ""
        Me.cboPeca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboPeca.LabelText = "Peça:"
        Me.cboPeca.LeftControl = 100
        Me.cboPeca.Location = New System.Drawing.Point(12, 62)
        Me.cboPeca.MaxLength = 0
        Me.cboPeca.Name = "cboPeca"
        Me.cboPeca.NomeChaveHistorico = ""
        Me.cboPeca.ReadOnly = False
        Me.cboPeca.Size = New System.Drawing.Size(524, 21)
        Me.cboPeca.SomenteMaiusculas = False
        Me.cboPeca.Sorted = False
        Me.cboPeca.TabIndex = 2
        Me.cboPeca.Tipo = NorteNix.Controls.TipoDigitacao.TD_NORMAL
        Me.cboPeca.ToolTipText = ""
        Me.cboPeca.UsarHistorico = False
        Me.cboPeca.ValueCol = 0
        Me.cboPeca.ValueMember = ""
        '
        'dtgComponentes
        '
        Me.dtgComponentes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgComponentes.BarraCriteriosAltura = 210
        Me.dtgComponentes.BarraCriteriosAtiva = True
        Me.dtgComponentes.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgComponentes.BarraCriteriosInfoMsg = ""
        Me.dtgComponentes.BarraCriteriosSSTab = Nothing
        Me.dtgComponentes.BotaoDetalhesAlturaBotao = 23
        Me.dtgComponentes.BotaoDetalhesGerarBotao = True
        Me.dtgComponentes.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgComponentes.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgComponentes.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgComponentes.BotaoDetalhesVisible = True
        Me.dtgComponentes.BotaoEditarAlturaBotao = 23
        Me.dtgComponentes.BotaoEditarGerarBotao = True
        Me.dtgComponentes.BotaoEditarTitulo = "Editar..."
        Me.dtgComponentes.BotaoEditarTituloBotao = "Editar..."
        Me.dtgComponentes.BotaoEditarToolTip = "Editar"
        Me.dtgComponentes.BotaoEditarVisible = True
        Me.dtgComponentes.BotaoEliminar = False
        Me.dtgComponentes.BotaoExcluirAlturaBotao = 23
        Me.dtgComponentes.BotaoExcluirGerarBotao = True
        Me.dtgComponentes.BotaoExcluirTitulo = "Excluir"
        Me.dtgComponentes.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgComponentes.BotaoExcluirToolTip = "Excluir"
        Me.dtgComponentes.BotaoExcluirVisible = False
        Me.dtgComponentes.BotaoImprimirEnabled = False
        Me.dtgComponentes.BotaoImprimirText = "Imprimir"
        Me.dtgComponentes.BotaoImprimirVisible = True
        Me.dtgComponentes.BotaoLimparVisible = True
        Me.dtgComponentes.BotaoLocalizarDefault = True
        Me.dtgComponentes.BotaoLocalizarEnabled = True
        Me.dtgComponentes.BotaoLocalizarText = "Localizar"
        Me.dtgComponentes.BotaoLocalizarVisible = True
        Me.dtgComponentes.BotaoMovBaixo = True
        Me.dtgComponentes.BotaoMovCima = True
        Me.dtgComponentes.BotaoNovoAlturaBotao = 23
        Me.dtgComponentes.BotaoNovoGerarBotao = True
        Me.dtgComponentes.BotaoNovoTitulo = "Novo..."
        Me.dtgComponentes.BotaoNovoTituloBotao = "Novo..."
        Me.dtgComponentes.BotaoNovoToolTip = "Novo"
        Me.dtgComponentes.BotaoNovoVisible = True
        Me.dtgComponentes.BotaoOkEnabled = True
        Me.dtgComponentes.BotaoOkTitulo = "OK"
        Me.dtgComponentes.BotaoRecolherVisible = True
        Me.dtgComponentes.BotaoRodapeEnabled = True
        Me.dtgComponentes.BotaoRodapeText = "Mais"
        Me.dtgComponentes.BotaoRodapeVisible = False
        Me.dtgComponentes.BotoesAlinharAoTopoDoGrid = True
        Me.dtgComponentes.BotoesFecharAjuda = True
        Me.dtgComponentes.BotoesLaterais = True
        Me.dtgComponentes.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Todos
        Me.dtgComponentes.CabecalhoMultiLinha = False
        Me.dtgComponentes.CancelaImpressao = False
        Me.dtgComponentes.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuExigeRT"
        ItemMenu1.Nome = "mnuExigeRT"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Altera exigência de RT"
        ItemMenu1.TituloBotao = "Exige RT"
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        ItemMenu2.AlturaBotao = 23
        ItemMenu2.BeginGroup = False
        ItemMenu2.Checked = False
        ItemMenu2.DefaultDblClick = False
        ItemMenu2.DisponivelEmReadOnly = True
        ItemMenu2.Enabled = True
        ItemMenu2.GerarBotao = True
        ItemMenu2.Icone = Nothing
        ItemMenu2.ItemMenuPai = ""
        ItemMenu2.Name = "mnuBloqueio"
        ItemMenu2.Nome = "mnuBloqueio"
        ItemMenu2.PossuiPermissao = True
        ItemMenu2.Titulo = "Altera bloqueio"
        ItemMenu2.TituloBotao = "Bloqueio"
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        ItemMenu3.AlturaBotao = 23
        ItemMenu3.BeginGroup = False
        ItemMenu3.Checked = False
        ItemMenu3.DefaultDblClick = False
        ItemMenu3.DisponivelEmReadOnly = True
        ItemMenu3.Enabled = True
        ItemMenu3.GerarBotao = True
        ItemMenu3.Icone = Nothing
        ItemMenu3.ItemMenuPai = ""
        ItemMenu3.Name = "mnuOriginario"
        ItemMenu3.Nome = "mnuOriginario"
        ItemMenu3.PossuiPermissao = True
        ItemMenu3.Titulo = "Altera Componente Originário"
        ItemMenu3.TituloBotao = "Originário"
        ItemMenu3.ToolTip = ""
        ItemMenu3.TransacoesAssociadas = ""
        ItemMenu3.Visible = False
        Me.dtgComponentes.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1, ItemMenu2, ItemMenu3})
        Me.dtgComponentes.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nomeReduzidoPai"
        ColunaED1.HeaderText = "Peça Originária"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "pecaOriginaria"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nomeReduzidoPeca"
        ColunaED2.HeaderText = "Peça"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeReduzido"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "indMonitoria"
        ColunaED3.HeaderText = "Monitorado"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "indMonitoria"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "indComponentePrincipal"
        ColunaED4.HeaderText = "Principal"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = True
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "indComponentePrincipal"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Excludente"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = True
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "indExcludente"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "qtdMaxPermitida"
        ColunaED6.HeaderText = "Qtd. Permitida"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "qtdMaxPermitida"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "txtDescricaoTpVei"
        ColunaED7.HeaderText = "Tipo Veículo"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = False
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "tipoVeiculo"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "nroIntComponente"
        ColunaED8.HeaderText = "nroIntComponente"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = False
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "nroIntComponente"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED8.Visible = False
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "nroOrdenacaoComponente"
        ColunaED9.HeaderText = "Número Ordenação"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = True
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "nroOrdenacaoComponente"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "indDesmonteObrigatorio"
        ColunaED10.HeaderText = "Desmonte Obrigatório"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = True
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "indDesmonteObrigatorio"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED10.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "tpSituacao"
        ColunaED11.HeaderText = "Situação"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = True
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "tpSituacao"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED11.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "indExigeRT"
        ColunaED12.HeaderText = "Exige RT"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.MontaCelulaPorEvento = False
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "exiteRT"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = "S=Sim|N=Não"
        ColunaED12.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED12.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = "indRespeitaBloqueio"
        ColunaED13.HeaderText = "Respeita Bloqueio"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.MontaCelulaPorEvento = False
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "respeitaBloqueio"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = "S=Sim|N=Não"
        ColunaED13.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED13.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED13.Visible = True
        ColunaED13.Width = 100
        ColunaED14.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED14.ColunaFinal = -1
        ColunaED14.ColunaInicial = -1
        ColunaED14.ColunaPai = ""
        ColunaED14.DataPropertyName = "indPrazoInclusao"
        ColunaED14.HeaderText = "Prazo Inclusão"
        ColunaED14.Historico_PRCombos = ""
        ColunaED14.Mascara = ""
        ColunaED14.MontaCelulaPorEvento = False
        ColunaED14.Mostrar_Codigo_Dominio = False
        ColunaED14.Name = "prazoInclusao"
        ColunaED14.Nivel = 0
        ColunaED14.Ordenavel = True
        ColunaED14.ReadOnly = True
        ColunaED14.Somatorio = False
        ColunaED14.Tabela_Dominio = "S=Sim|N=Não"
        ColunaED14.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED14.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ctVinculada
        ColunaED14.Visible = True
        ColunaED14.Width = 100
        Me.dtgComponentes.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12, ColunaED13, ColunaED14})
        Me.dtgComponentes.ContadorPlural = "componentes listados"
        Me.dtgComponentes.ContadorSingular = "componente listado"
        Me.dtgComponentes.Controls.Add(Me.Label2)
        Me.dtgComponentes.Controls.Add(Me.Label1)
        Me.dtgComponentes.Controls.Add(Me.Panel2)
        Me.dtgComponentes.Controls.Add(Me.Panel1)
        Me.dtgComponentes.Controls.Add(Me.pnlOrdenacao)
        Me.dtgComponentes.Controls.Add(Me.cboTipoVeiculo)
        Me.dtgComponentes.Controls.Add(Me.lblPrincipal)
        Me.dtgComponentes.Controls.Add(Me.pnlPrincipal)
        Me.dtgComponentes.Controls.Add(Me.lblMonitorado)
        Me.dtgComponentes.Controls.Add(Me.pnlMonitorado)
        Me.dtgComponentes.Controls.Add(Me.cboPeca)
        Me.dtgComponentes.Controls.Add(Me.pnlExcludente)
        Me.dtgComponentes.Controls.Add(Me.lblExcludente)
        Me.dtgComponentes.Controls.Add(Me.lblOrdenacao)
        Me.dtgComponentes.Controls.Add(Me.Panel3)
        Me.dtgComponentes.Controls.Add(Me.Label3)
        Me.dtgComponentes.Dialogo = False
        Me.dtgComponentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgComponentes.GridLines = False
        Me.dtgComponentes.InfoStatus = ""
        Me.dtgComponentes.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.fiOriginal
        Me.dtgComponentes.LinhaColunaBaseZERO = True
        Me.dtgComponentes.ListaDragImage = Nothing
        Me.dtgComponentes.Location = New System.Drawing.Point(0, 0)
        Me.dtgComponentes.MargemLateralExterna = 7
        Me.dtgComponentes.MargemVerticalExterna = 3
        Me.dtgComponentes.MultiSelect = True
        Me.dtgComponentes.Name = "dtgComponentes"
        Me.dtgComponentes.NaoSelecionar = False
        Me.dtgComponentes.NiveisTreeView = ""
        Me.dtgComponentes.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgComponentes.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgComponentes.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgComponentes.PermitirOrdenacaoPorColuna = True
        Me.dtgComponentes.PodeCopiar = True
        Me.dtgComponentes.ReadOnly = False
        Me.dtgComponentes.Size = New System.Drawing.Size(834, 548)
        Me.dtgComponentes.SmallIcons = Nothing
        Me.dtgComponentes.StatusBarVisible = True
        Me.dtgComponentes.TabIndex = 0
        Me.dtgComponentes.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Grade
        Me.dtgComponentes.TituloItemTreeView = ""
        Me.dtgComponentes.ToolTipText = ""
        Me.dtgComponentes.TotalizacaoAtiva = False
        Me.dtgComponentes.VisualizacaoListaArvore = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Exige RT:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Respeita Bloqueio:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdoRTTodos)
        Me.Panel2.Controls.Add(Me.rdoRTNao)
        Me.Panel2.Controls.Add(Me.rdoRTSim)
        Me.Panel2.Location = New System.Drawing.Point(111, 131)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(283, 21)
        Me.Panel2.TabIndex = 6
        '
        'rdoRTTodos
        '
        Me.rdoRTTodos.AutoSize = True
        Me.rdoRTTodos.Checked = True
        Me.rdoRTTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoRTTodos.Name = "rdoRTTodos"
        Me.rdoRTTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoRTTodos.TabIndex = 2
        Me.rdoRTTodos.TabStop = True
        Me.rdoRTTodos.Text = "Todos"
        Me.rdoRTTodos.UseVisualStyleBackColor = True
        '
        'rdoRTNao
        '
        Me.rdoRTNao.AutoSize = True
        Me.rdoRTNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoRTNao.Name = "rdoRTNao"
        Me.rdoRTNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoRTNao.TabIndex = 1
        Me.rdoRTNao.Text = "Não"
        Me.rdoRTNao.UseVisualStyleBackColor = True
        '
        'rdoRTSim
        '
        Me.rdoRTSim.AutoSize = True
        Me.rdoRTSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoRTSim.Name = "rdoRTSim"
        Me.rdoRTSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoRTSim.TabIndex = 0
        Me.rdoRTSim.Text = "Sim"
        Me.rdoRTSim.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoBloqueioTodos)
        Me.Panel1.Controls.Add(Me.rdoBloqueioNao)
        Me.Panel1.Controls.Add(Me.rdoBloqueioSim)
        Me.Panel1.Location = New System.Drawing.Point(111, 153)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(283, 21)
        Me.Panel1.TabIndex = 8
        '
        'rdoBloqueioTodos
        '
        Me.rdoBloqueioTodos.AutoSize = True
        Me.rdoBloqueioTodos.Checked = True
        Me.rdoBloqueioTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoBloqueioTodos.Name = "rdoBloqueioTodos"
        Me.rdoBloqueioTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoBloqueioTodos.TabIndex = 2
        Me.rdoBloqueioTodos.TabStop = True
        Me.rdoBloqueioTodos.Text = "Todos"
        Me.rdoBloqueioTodos.UseVisualStyleBackColor = True
        '
        'rdoBloqueioNao
        '
        Me.rdoBloqueioNao.AutoSize = True
        Me.rdoBloqueioNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoBloqueioNao.Name = "rdoBloqueioNao"
        Me.rdoBloqueioNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoBloqueioNao.TabIndex = 1
        Me.rdoBloqueioNao.Text = "Não"
        Me.rdoBloqueioNao.UseVisualStyleBackColor = True
        '
        'rdoBloqueioSim
        '
        Me.rdoBloqueioSim.AutoSize = True
        Me.rdoBloqueioSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoBloqueioSim.Name = "rdoBloqueioSim"
        Me.rdoBloqueioSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoBloqueioSim.TabIndex = 0
        Me.rdoBloqueioSim.Text = "Sim"
        Me.rdoBloqueioSim.UseVisualStyleBackColor = True
        '
        'pnlOrdenacao
        '
        Me.pnlOrdenacao.Controls.Add(Me.rdoOrdenacaoNao)
        Me.pnlOrdenacao.Controls.Add(Me.rdoOrdenacaoSim)
        Me.pnlOrdenacao.Location = New System.Drawing.Point(111, 14)
        Me.pnlOrdenacao.Name = "pnlOrdenacao"
        Me.pnlOrdenacao.Size = New System.Drawing.Size(283, 21)
        Me.pnlOrdenacao.TabIndex = 5
        '
        'rdoOrdenacaoNao
        '
        Me.rdoOrdenacaoNao.AutoSize = True
        Me.rdoOrdenacaoNao.Checked = True
        Me.rdoOrdenacaoNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoOrdenacaoNao.Name = "rdoOrdenacaoNao"
        Me.rdoOrdenacaoNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoOrdenacaoNao.TabIndex = 1
        Me.rdoOrdenacaoNao.TabStop = True
        Me.rdoOrdenacaoNao.Text = "Não"
        Me.rdoOrdenacaoNao.UseVisualStyleBackColor = True
        '
        'rdoOrdenacaoSim
        '
        Me.rdoOrdenacaoSim.AutoSize = True
        Me.rdoOrdenacaoSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoOrdenacaoSim.Name = "rdoOrdenacaoSim"
        Me.rdoOrdenacaoSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoOrdenacaoSim.TabIndex = 0
        Me.rdoOrdenacaoSim.Text = "Sim"
        Me.rdoOrdenacaoSim.UseVisualStyleBackColor = True
        '
        'pnlExcludente
        '
        Me.pnlExcludente.Controls.Add(Me.rdoExcludenteTodos)
        Me.pnlExcludente.Controls.Add(Me.rdoExcludenteNao)
        Me.pnlExcludente.Controls.Add(Me.rdoExcludenteSim)
        Me.pnlExcludente.Location = New System.Drawing.Point(111, 131)
        Me.pnlExcludente.Name = "pnlExcludente"
        Me.pnlExcludente.Size = New System.Drawing.Size(283, 21)
        Me.pnlExcludente.TabIndex = 8
        '
        'rdoExcludenteTodos
        '
        Me.rdoExcludenteTodos.AutoSize = True
        Me.rdoExcludenteTodos.Checked = True
        Me.rdoExcludenteTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoExcludenteTodos.Name = "rdoExcludenteTodos"
        Me.rdoExcludenteTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoExcludenteTodos.TabIndex = 2
        Me.rdoExcludenteTodos.TabStop = True
        Me.rdoExcludenteTodos.Text = "Todos"
        Me.rdoExcludenteTodos.UseVisualStyleBackColor = True
        '
        'rdoExcludenteNao
        '
        Me.rdoExcludenteNao.AutoSize = True
        Me.rdoExcludenteNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoExcludenteNao.Name = "rdoExcludenteNao"
        Me.rdoExcludenteNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoExcludenteNao.TabIndex = 1
        Me.rdoExcludenteNao.Text = "Não"
        Me.rdoExcludenteNao.UseVisualStyleBackColor = True
        '
        'rdoExcludenteSim
        '
        Me.rdoExcludenteSim.AutoSize = True
        Me.rdoExcludenteSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoExcludenteSim.Name = "rdoExcludenteSim"
        Me.rdoExcludenteSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoExcludenteSim.TabIndex = 0
        Me.rdoExcludenteSim.Text = "Sim"
        Me.rdoExcludenteSim.UseVisualStyleBackColor = True
        '
        'lblExcludente
        '
        Me.lblExcludente.AutoSize = True
        Me.lblExcludente.Location = New System.Drawing.Point(12, 135)
        Me.lblExcludente.Name = "lblExcludente"
        Me.lblExcludente.Size = New System.Drawing.Size(63, 13)
        Me.lblExcludente.TabIndex = 7
        Me.lblExcludente.Text = "Excludente:"
        '
        'lblOrdenacao
        '
        Me.lblOrdenacao.AutoSize = True
        Me.lblOrdenacao.Location = New System.Drawing.Point(12, 18)
        Me.lblOrdenacao.Name = "lblOrdenacao"
        Me.lblOrdenacao.Size = New System.Drawing.Size(63, 13)
        Me.lblOrdenacao.TabIndex = 1136
        Me.lblOrdenacao.Text = "Ordenação:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rdoPrazoTodos)
        Me.Panel3.Controls.Add(Me.rdoPrazoNao)
        Me.Panel3.Controls.Add(Me.rdoPrazoSim)
        Me.Panel3.Location = New System.Drawing.Point(111, 175)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(283, 21)
        Me.Panel3.TabIndex = 8
        '
        'rdoPrazoTodos
        '
        Me.rdoPrazoTodos.AutoSize = True
        Me.rdoPrazoTodos.Checked = True
        Me.rdoPrazoTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoPrazoTodos.Name = "rdoPrazoTodos"
        Me.rdoPrazoTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoPrazoTodos.TabIndex = 2
        Me.rdoPrazoTodos.TabStop = True
        Me.rdoPrazoTodos.Text = "Todos"
        Me.rdoPrazoTodos.UseVisualStyleBackColor = True
        '
        'rdoPrazoNao
        '
        Me.rdoPrazoNao.AutoSize = True
        Me.rdoPrazoNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoPrazoNao.Name = "rdoPrazoNao"
        Me.rdoPrazoNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoPrazoNao.TabIndex = 1
        Me.rdoPrazoNao.Text = "Não"
        Me.rdoPrazoNao.UseVisualStyleBackColor = True
        '
        'rdoPrazoSim
        '
        Me.rdoPrazoSim.AutoSize = True
        Me.rdoPrazoSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoPrazoSim.Name = "rdoPrazoSim"
        Me.rdoPrazoSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoPrazoSim.TabIndex = 0
        Me.rdoPrazoSim.Text = "Sim"
        Me.rdoPrazoSim.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Prazo Inclusão:"
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmComponenteLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 548)
        Me.Controls.Add(Me.dtgComponentes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(550, 336)
        Me.Name = "FrmComponenteLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Componente"
        Me.pnlPrincipal.ResumeLayout(False)
        Me.pnlPrincipal.PerformLayout()
        Me.pnlMonitorado.ResumeLayout(False)
        Me.pnlMonitorado.PerformLayout()
        Me.dtgComponentes.ResumeLayout(False)
        Me.dtgComponentes.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlOrdenacao.ResumeLayout(False)
        Me.pnlOrdenacao.PerformLayout()
        Me.pnlExcludente.ResumeLayout(False)
        Me.pnlExcludente.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgComponentes As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents lblPrincipal As System.Windows.Forms.Label
    Friend WithEvents pnlPrincipal As System.Windows.Forms.Panel
    Friend WithEvents rdoPrincipalTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPrincipalNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPrincipalSim As System.Windows.Forms.RadioButton
    Friend WithEvents lblMonitorado As System.Windows.Forms.Label
    Friend WithEvents pnlMonitorado As System.Windows.Forms.Panel
    Friend WithEvents rdoMonitoradoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMonitoradoNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMonitoradoSim As System.Windows.Forms.RadioButton
    Friend WithEvents cboTipoVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboPeca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents lblExcludente As System.Windows.Forms.Label
    Friend WithEvents pnlExcludente As System.Windows.Forms.Panel
    Friend WithEvents rdoExcludenteTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoExcludenteNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoExcludenteSim As System.Windows.Forms.RadioButton
    Friend WithEvents pnlOrdenacao As System.Windows.Forms.Panel
    Friend WithEvents rdoOrdenacaoNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOrdenacaoSim As System.Windows.Forms.RadioButton
    Friend WithEvents lblOrdenacao As System.Windows.Forms.Label
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdoRTTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRTNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRTSim As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoBloqueioTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBloqueioNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBloqueioSim As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rdoPrazoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPrazoNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPrazoSim As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
