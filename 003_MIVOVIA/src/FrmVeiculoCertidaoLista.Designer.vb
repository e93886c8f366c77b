<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FrmVeiculoCertidaoLista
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
        Dim ItemMenu1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim ItemMenu2 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED9 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVeiculoCertidaoLista))
        Me.cbVeiculoChassi = New NorteNix.Controls.Veiculos.VeiChassi()
        Me.cbVeiculoPlaca = New NorteNix.Controls.Veiculos.VeiPlaca()
        Me.txtNumCertidao = New NorteNix.Controls.Gerais.prMask()
        Me.dtgVeiculos = New NorteNix.Controls.Listas.prDataGrid()
        Me.pnlCredenciado = New System.Windows.Forms.Panel()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.pnlFiltros = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbSim = New System.Windows.Forms.RadioButton()
        Me.rbNao = New System.Windows.Forms.RadioButton()
        Me.rbTodos = New System.Windows.Forms.RadioButton()
        Me.lblCertidao = New System.Windows.Forms.Label()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgVeiculos.SuspendLayout()
        Me.pnlCredenciado.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbVeiculoChassi
        '
        Me.cbVeiculoChassi.AceitaAsterisco = False
        Me.cbVeiculoChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoChassi.LabelText = "Chassi:"
        Me.cbVeiculoChassi.LeftControl = 97
        Me.cbVeiculoChassi.Location = New System.Drawing.Point(7, 29)
        Me.cbVeiculoChassi.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbVeiculoChassi.Name = "cbVeiculoChassi"
        Me.cbVeiculoChassi.ReadOnly = False
        Me.cbVeiculoChassi.Size = New System.Drawing.Size(262, 21)
        Me.cbVeiculoChassi.TabIndex = 1137
        Me.cbVeiculoChassi.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cbVeiculoChassi.ToolTipText = ""
        '
        'cbVeiculoPlaca
        '
        Me.cbVeiculoPlaca.Estrangeira = False
        Me.cbVeiculoPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoPlaca.LabelText = "Placa:"
        Me.cbVeiculoPlaca.LeftControl = 97
        Me.cbVeiculoPlaca.Location = New System.Drawing.Point(7, 2)
        Me.cbVeiculoPlaca.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbVeiculoPlaca.Name = "cbVeiculoPlaca"
        Me.cbVeiculoPlaca.ReadOnly = False
        Me.cbVeiculoPlaca.Size = New System.Drawing.Size(202, 21)
        Me.cbVeiculoPlaca.TabIndex = 1136
        Me.cbVeiculoPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cbVeiculoPlaca.ToolTipText = ""
        '
        'txtNumCertidao
        '
        Me.txtNumCertidao.AcceptsReturn = False
        Me.txtNumCertidao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumCertidao.CaracteresAceitos = ""
        Me.txtNumCertidao.CaracteresNaoAceitos = ""
        Me.txtNumCertidao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNumCertidao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumCertidao.LabelText = "Número:"
        Me.txtNumCertidao.LeftControl = 49
        Me.txtNumCertidao.Location = New System.Drawing.Point(278, 56)
        Me.txtNumCertidao.Mask = ""
        Me.txtNumCertidao.MaxLength = 30
        Me.txtNumCertidao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumCertidao.Multiline = False
        Me.txtNumCertidao.Name = "txtNumCertidao"
        Me.txtNumCertidao.NoBorderReadOnly = False
        Me.txtNumCertidao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumCertidao.ReadOnly = False
        Me.txtNumCertidao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumCertidao.SelTextNoFoco = False
        Me.txtNumCertidao.Size = New System.Drawing.Size(196, 20)
        Me.txtNumCertidao.SomenteMaiusculas = True
        Me.txtNumCertidao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.CaracteresAceitos
        Me.txtNumCertidao.TabIndex = 1138
        Me.txtNumCertidao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumCertidao.TextMask = ""
        Me.txtNumCertidao.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtNumCertidao.ToolTipText = ""
        Me.txtNumCertidao.Visible = False
        '
        'dtgVeiculos
        '
        Me.dtgVeiculos.AutoSize = True
        Me.dtgVeiculos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgVeiculos.BarraCriteriosAltura = 120
        Me.dtgVeiculos.BarraCriteriosAtiva = True
        Me.dtgVeiculos.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgVeiculos.BarraCriteriosInfoMsg = ""
        Me.dtgVeiculos.BarraCriteriosSSTab = Nothing
        Me.dtgVeiculos.BotaoDetalhesAlturaBotao = 23
        Me.dtgVeiculos.BotaoDetalhesGerarBotao = True
        Me.dtgVeiculos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgVeiculos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgVeiculos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgVeiculos.BotaoDetalhesVisible = False
        Me.dtgVeiculos.BotaoEditarAlturaBotao = 23
        Me.dtgVeiculos.BotaoEditarGerarBotao = True
        Me.dtgVeiculos.BotaoEditarTitulo = "Editar..."
        Me.dtgVeiculos.BotaoEditarTituloBotao = "Editar..."
        Me.dtgVeiculos.BotaoEditarToolTip = "Editar"
        Me.dtgVeiculos.BotaoEditarVisible = False
        Me.dtgVeiculos.BotaoEliminar = False
        Me.dtgVeiculos.BotaoExcluirAlturaBotao = 23
        Me.dtgVeiculos.BotaoExcluirGerarBotao = True
        Me.dtgVeiculos.BotaoExcluirTitulo = "Excluir"
        Me.dtgVeiculos.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgVeiculos.BotaoExcluirToolTip = "Excluir"
        Me.dtgVeiculos.BotaoExcluirVisible = False
        Me.dtgVeiculos.BotaoImprimirEnabled = False
        Me.dtgVeiculos.BotaoImprimirText = "Imprimir"
        Me.dtgVeiculos.BotaoImprimirVisible = True
        Me.dtgVeiculos.BotaoLimparVisible = True
        Me.dtgVeiculos.BotaoLocalizarDefault = True
        Me.dtgVeiculos.BotaoLocalizarEnabled = True
        Me.dtgVeiculos.BotaoLocalizarText = "Localizar"
        Me.dtgVeiculos.BotaoLocalizarVisible = True
        Me.dtgVeiculos.BotaoMovBaixo = True
        Me.dtgVeiculos.BotaoMovCima = True
        Me.dtgVeiculos.BotaoNovoAlturaBotao = 23
        Me.dtgVeiculos.BotaoNovoGerarBotao = True
        Me.dtgVeiculos.BotaoNovoTitulo = "Novo..."
        Me.dtgVeiculos.BotaoNovoTituloBotao = "Novo..."
        Me.dtgVeiculos.BotaoNovoToolTip = "Novo"
        Me.dtgVeiculos.BotaoNovoVisible = False
        Me.dtgVeiculos.BotaoOkEnabled = True
        Me.dtgVeiculos.BotaoOkTitulo = "OK"
        Me.dtgVeiculos.BotaoRecolherVisible = True
        Me.dtgVeiculos.BotaoRodapeEnabled = True
        Me.dtgVeiculos.BotaoRodapeText = "Mais"
        Me.dtgVeiculos.BotaoRodapeVisible = True
        Me.dtgVeiculos.BotoesAlinharAoTopoDoGrid = True
        Me.dtgVeiculos.BotoesFecharAjuda = True
        Me.dtgVeiculos.BotoesLaterais = True
        Me.dtgVeiculos.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.NivelLinha
        Me.dtgVeiculos.CabecalhoMultiLinha = False
        Me.dtgVeiculos.CancelaImpressao = False
        Me.dtgVeiculos.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuVincular"
        ItemMenu1.Nome = "mnuVincular"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Vincular >>"
        ItemMenu1.TituloBotao = "Vincular >>"
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        ItemMenu2.AlturaBotao = 23
        ItemMenu2.BeginGroup = False
        ItemMenu2.Checked = False
        ItemMenu2.DefaultDblClick = False
        ItemMenu2.DisponivelEmReadOnly = True
        ItemMenu2.Enabled = True
        ItemMenu2.GerarBotao = False
        ItemMenu2.Icone = Nothing
        ItemMenu2.ItemMenuPai = "mnuVincular"
        ItemMenu2.Name = "mnuCertidao"
        ItemMenu2.Nome = "mnuCertidao"
        ItemMenu2.oBotao = Nothing
        ItemMenu2.PossuiPermissao = True
        ItemMenu2.Titulo = "Certidão de Baixa"
        ItemMenu2.TituloBotao = "Certidão de Baixa"
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        Me.dtgVeiculos.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1, ItemMenu2})
        Me.dtgVeiculos.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Credenciado"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = True
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codCredenciado"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "txtPlaca"
        ColunaED2.HeaderText = "Placa"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "placaVeiculo"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED2.Visible = True
        ColunaED2.Width = 150
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "txtChassi"
        ColunaED3.HeaderText = "Chassi"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "chassiVeiculo"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED3.Visible = True
        ColunaED3.Width = 250
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "txtRenavam"
        ColunaED4.HeaderText = "Renavam"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "renavamVeiculo"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED4.Visible = True
        ColunaED4.Width = 200
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "txtCertidaoBaixa"
        ColunaED5.HeaderText = "Certidão Baixa"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "NumCertidao"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Marca/Modelo"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = True
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "marcaModeloVeiculo"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED6.Visible = True
        ColunaED6.Width = 300
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = ""
        ColunaED7.HeaderText = "Ano Modelo"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = False
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "anoModeloVeiculo"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = ""
        ColunaED8.HeaderText = "Aut. Calmetec"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = True
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "AutCalmetec"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = ""
        ColunaED9.HeaderText = "Cod/Num/Série NF"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = True
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "nfEntrada"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.prString
        ColunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.textBox
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        Me.dtgVeiculos.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9})
        Me.dtgVeiculos.ContadorPlural = "veiculos listados"
        Me.dtgVeiculos.ContadorSingular = "veículo listado"
        Me.dtgVeiculos.Controls.Add(Me.pnlCredenciado)
        Me.dtgVeiculos.Controls.Add(Me.pnlFiltros)
        Me.dtgVeiculos.Dialogo = False
        Me.dtgVeiculos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgVeiculos.GridLines = False
        Me.dtgVeiculos.InfoStatus = ""
        Me.dtgVeiculos.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.normal
        Me.dtgVeiculos.LinhaColunaBaseZERO = True
        Me.dtgVeiculos.ListaDragImage = Nothing
        Me.dtgVeiculos.Location = New System.Drawing.Point(0, 0)
        Me.dtgVeiculos.MargemLateralExterna = 7
        Me.dtgVeiculos.MargemVerticalExterna = 3
        Me.dtgVeiculos.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgVeiculos.MultiSelect = True
        Me.dtgVeiculos.Name = "dtgVeiculos"
        Me.dtgVeiculos.NaoSelecionar = False
        Me.dtgVeiculos.NiveisTreeView = ""
        Me.dtgVeiculos.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgVeiculos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgVeiculos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgVeiculos.PermitirOrdenacaoPorColuna = True
        Me.dtgVeiculos.PodeCopiar = True
        Me.dtgVeiculos.ReadOnly = False
        Me.dtgVeiculos.Size = New System.Drawing.Size(881, 512)
        Me.dtgVeiculos.SmallIcons = Nothing
        Me.dtgVeiculos.StatusBarVisible = True
        Me.dtgVeiculos.TabIndex = 0
        Me.dtgVeiculos.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.VisualizacaoDetalhada
        Me.dtgVeiculos.TituloItemTreeView = ""
        Me.dtgVeiculos.ToolTipText = ""
        Me.dtgVeiculos.TotalizacaoAtiva = False
        Me.dtgVeiculos.VisualizacaoListaArvore = False
        '
        'pnlCredenciado
        '
        Me.pnlCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnlCredenciado.Location = New System.Drawing.Point(12, 12)
        Me.pnlCredenciado.Name = "pnlCredenciado"
        Me.pnlCredenciado.Size = New System.Drawing.Size(713, 28)
        Me.pnlCredenciado.TabIndex = 1179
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
        Me.cbCredenciado.LeftControl = 101
        Me.cbCredenciado.Location = New System.Drawing.Point(3, 4)
        Me.cbCredenciado.Margin = New System.Windows.Forms.Padding(5)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(258, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.Add(Me.cbVeiculoPlaca)
        Me.pnlFiltros.Controls.Add(Me.txtNumCertidao)
        Me.pnlFiltros.Controls.Add(Me.cbVeiculoChassi)
        Me.pnlFiltros.Controls.Add(Me.Panel1)
        Me.pnlFiltros.Controls.Add(Me.lblCertidao)
        Me.pnlFiltros.Location = New System.Drawing.Point(12, 41)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(713, 84)
        Me.pnlFiltros.TabIndex = 1154
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbSim)
        Me.Panel1.Controls.Add(Me.rbNao)
        Me.Panel1.Controls.Add(Me.rbTodos)
        Me.Panel1.Location = New System.Drawing.Point(104, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(165, 23)
        Me.Panel1.TabIndex = 1153
        '
        'rbSim
        '
        Me.rbSim.AutoSize = True
        Me.rbSim.Location = New System.Drawing.Point(61, 2)
        Me.rbSim.Name = "rbSim"
        Me.rbSim.Size = New System.Drawing.Size(42, 17)
        Me.rbSim.TabIndex = 1152
        Me.rbSim.Text = "Sim"
        Me.rbSim.UseVisualStyleBackColor = True
        '
        'rbNao
        '
        Me.rbNao.AutoSize = True
        Me.rbNao.Location = New System.Drawing.Point(109, 2)
        Me.rbNao.Name = "rbNao"
        Me.rbNao.Size = New System.Drawing.Size(45, 17)
        Me.rbNao.TabIndex = 1153
        Me.rbNao.Text = "Não"
        Me.rbNao.UseVisualStyleBackColor = True
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Checked = True
        Me.rbTodos.Location = New System.Drawing.Point(0, 2)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbTodos.TabIndex = 1151
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'lblCertidao
        '
        Me.lblCertidao.AutoSize = True
        Me.lblCertidao.Location = New System.Drawing.Point(7, 58)
        Me.lblCertidao.Name = "lblCertidao"
        Me.lblCertidao.Size = New System.Drawing.Size(93, 13)
        Me.lblCertidao.TabIndex = 1152
        Me.lblCertidao.Text = "Certidão de Baixa:"
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmVeiculoCertidaoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(881, 512)
        Me.Controls.Add(Me.dtgVeiculos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(549, 335)
        Me.Name = "FrmVeiculoCertidaoLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Veículo Certidão"
        Me.dtgVeiculos.ResumeLayout(False)
        Me.dtgVeiculos.PerformLayout()
        Me.pnlCredenciado.ResumeLayout(False)
        Me.pnlFiltros.ResumeLayout(False)
        Me.pnlFiltros.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbVeiculoChassi As NorteNix.Controls.Veiculos.VeiChassi
    Friend WithEvents cbVeiculoPlaca As NorteNix.Controls.Veiculos.VeiPlaca
    Friend WithEvents txtNumCertidao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents dtgVeiculos As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents lblCertidao As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbNao As System.Windows.Forms.RadioButton
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents pnlCredenciado As System.Windows.Forms.Panel
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
