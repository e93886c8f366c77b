<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNotaFiscalSaidaLista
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
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED9 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED10 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED11 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgNotaFiscal = New NorteNix.Controls.Listas.prDataGrid
        Me.pnFiltros = New System.Windows.Forms.Panel
        Me.gpbCliente = New System.Windows.Forms.GroupBox
        Me.txtNomeCliente = New NorteNix.Controls.Gerais.prMask
        Me.rbCNPJ = New System.Windows.Forms.RadioButton
        Me.rbCPF = New System.Windows.Forms.RadioButton
        Me.txtCPFCNPJ = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.gpbEstoque = New System.Windows.Forms.GroupBox
        Me.cbCodigo = New NorteNix.Controls.Gerais.prCombo
        Me.cbComponente = New NorteNix.Controls.Gerais.prCombo
        Me.pnCredenciado = New System.Windows.Forms.Panel
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.CdvNotaFiscalVenda = New SELTETOR.CdvNotaFiscalVenda
        Me.CdvVeiculo = New SELTETOR.CdvVeiculo
        Me.dtgNotaFiscal.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.gpbCliente.SuspendLayout()
        Me.gpbEstoque.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgNotaFiscal
        '
        Me.dtgNotaFiscal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgNotaFiscal.BarraCriteriosAltura = 290
        Me.dtgNotaFiscal.BarraCriteriosAtiva = True
        Me.dtgNotaFiscal.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgNotaFiscal.BarraCriteriosInfoMsg = ""
        Me.dtgNotaFiscal.BarraCriteriosSSTab = Nothing
        Me.dtgNotaFiscal.BotaoDetalhesAlturaBotao = 23
        Me.dtgNotaFiscal.BotaoDetalhesGerarBotao = True
        Me.dtgNotaFiscal.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgNotaFiscal.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgNotaFiscal.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgNotaFiscal.BotaoDetalhesVisible = True
        Me.dtgNotaFiscal.BotaoEditarAlturaBotao = 23
        Me.dtgNotaFiscal.BotaoEditarGerarBotao = True
        Me.dtgNotaFiscal.BotaoEditarTitulo = "Editar..."
        Me.dtgNotaFiscal.BotaoEditarTituloBotao = "Editar..."
        Me.dtgNotaFiscal.BotaoEditarToolTip = "Editar"
        Me.dtgNotaFiscal.BotaoEditarVisible = True
        Me.dtgNotaFiscal.BotaoEliminar = True
        Me.dtgNotaFiscal.BotaoExcluirAlturaBotao = 23
        Me.dtgNotaFiscal.BotaoExcluirGerarBotao = True
        Me.dtgNotaFiscal.BotaoExcluirTitulo = "Excluir"
        Me.dtgNotaFiscal.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgNotaFiscal.BotaoExcluirToolTip = "Excluir"
        Me.dtgNotaFiscal.BotaoExcluirVisible = True
        Me.dtgNotaFiscal.BotaoImprimirEnabled = False
        Me.dtgNotaFiscal.BotaoImprimirText = "Imprimir"
        Me.dtgNotaFiscal.BotaoImprimirVisible = True
        Me.dtgNotaFiscal.BotaoLimparVisible = True
        Me.dtgNotaFiscal.BotaoLocalizarDefault = True
        Me.dtgNotaFiscal.BotaoLocalizarEnabled = True
        Me.dtgNotaFiscal.BotaoLocalizarText = "Localizar"
        Me.dtgNotaFiscal.BotaoLocalizarVisible = True
        Me.dtgNotaFiscal.BotaoMovBaixo = True
        Me.dtgNotaFiscal.BotaoMovCima = True
        Me.dtgNotaFiscal.BotaoNovoAlturaBotao = 23
        Me.dtgNotaFiscal.BotaoNovoGerarBotao = True
        Me.dtgNotaFiscal.BotaoNovoTitulo = "Novo..."
        Me.dtgNotaFiscal.BotaoNovoTituloBotao = "Novo..."
        Me.dtgNotaFiscal.BotaoNovoToolTip = "Novo"
        Me.dtgNotaFiscal.BotaoNovoVisible = True
        Me.dtgNotaFiscal.BotaoOkEnabled = True
        Me.dtgNotaFiscal.BotaoOkTitulo = "OK"
        Me.dtgNotaFiscal.BotaoRecolherVisible = True
        Me.dtgNotaFiscal.BotaoRodapeEnabled = True
        Me.dtgNotaFiscal.BotaoRodapeText = "Mais"
        Me.dtgNotaFiscal.BotaoRodapeVisible = True
        Me.dtgNotaFiscal.BotoesAlinharAoTopoDoGrid = True
        Me.dtgNotaFiscal.BotoesFecharAjuda = True
        Me.dtgNotaFiscal.BotoesLaterais = True
        Me.dtgNotaFiscal.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgNotaFiscal.CabecalhoMultiLinha = False
        Me.dtgNotaFiscal.CancelaImpressao = False
        Me.dtgNotaFiscal.CheckBoxes = False
        Me.dtgNotaFiscal.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "CodCredenciado"
        ColunaED1.HeaderText = "Credenciado"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Credenciado"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "Situação"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = True
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "situacao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Número/Série"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "colNumeroSerie"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = False
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Tipo Operação"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = True
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "colTipoOperacao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = False
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED4.Visible = True
        ColunaED4.Width = 120
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "dthEmissao"
        ColunaED5.HeaderText = "Data Emissão"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = True
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "colDataEmissao"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "nroCnpjcpf"
        ColunaED6.HeaderText = "CNPJ/CPF"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "colCPFCNPJ"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = ""
        ColunaED7.HeaderText = "Nome/Razão Social"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = True
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "colNome"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "nroChaveAcessoNFe"
        ColunaED8.HeaderText = "Chave NFe"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = False
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "colChaveNfe"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "nroProtocoloNFe"
        ColunaED9.HeaderText = "Protocolo NFe"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = False
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "colProtocoloNfe"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "nroProtocoloCancelamento"
        ColunaED10.HeaderText = "Protocolo Cancelamento NFe"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = False
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "colProtocoloCancelamentoNfe"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED10.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "valorNotaFiscal"
        ColunaED11.HeaderText = "Valor NF"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = True
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "colValorNF"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED11.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ED
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        Me.dtgNotaFiscal.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11})
        Me.dtgNotaFiscal.ContadorPlural = "itens listados"
        Me.dtgNotaFiscal.ContadorSingular = "item listado"
        Me.dtgNotaFiscal.Controls.Add(Me.pnFiltros)
        Me.dtgNotaFiscal.Controls.Add(Me.pnCredenciado)
        Me.dtgNotaFiscal.Dialogo = False
        Me.dtgNotaFiscal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgNotaFiscal.GridLines = False
        Me.dtgNotaFiscal.InfoStatus = ""
        Me.dtgNotaFiscal.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Grande
        Me.dtgNotaFiscal.LinhaColunaBaseZERO = True
        Me.dtgNotaFiscal.ListaDragImage = Nothing
        Me.dtgNotaFiscal.Location = New System.Drawing.Point(0, 0)
        Me.dtgNotaFiscal.MargemLateralExterna = 7
        Me.dtgNotaFiscal.MargemVerticalExterna = 3
        Me.dtgNotaFiscal.MultiSelect = True
        Me.dtgNotaFiscal.Name = "dtgNotaFiscal"
        Me.dtgNotaFiscal.NaoSelecionar = False
        Me.dtgNotaFiscal.NiveisTreeView = ""
        Me.dtgNotaFiscal.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgNotaFiscal.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgNotaFiscal.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgNotaFiscal.PermitirOrdenacaoPorColuna = True
        Me.dtgNotaFiscal.PodeCopiar = True
        Me.dtgNotaFiscal.ReadOnly = False
        Me.dtgNotaFiscal.Size = New System.Drawing.Size(896, 514)
        Me.dtgNotaFiscal.SmallIcons = Nothing
        Me.dtgNotaFiscal.StatusBarVisible = True
        Me.dtgNotaFiscal.TabIndex = 1
        Me.dtgNotaFiscal.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.NaoOrdenado
        Me.dtgNotaFiscal.TituloItemTreeView = ""
        Me.dtgNotaFiscal.ToolTipText = ""
        Me.dtgNotaFiscal.TotalizacaoAtiva = False
        Me.dtgNotaFiscal.VisualizacaoListaArvore = False
        '
        'pnFiltros
        '
        Me.pnFiltros.AutoSize = True
        Me.pnFiltros.Controls.Add(Me.gpbCliente)
        Me.pnFiltros.Controls.Add(Me.CdvNotaFiscalVenda)
        Me.pnFiltros.Controls.Add(Me.CdvVeiculo)
        Me.pnFiltros.Controls.Add(Me.gpbEstoque)
        Me.pnFiltros.Location = New System.Drawing.Point(12, 42)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(791, 247)
        Me.pnFiltros.TabIndex = 1181
        '
        'gpbCliente
        '
        Me.gpbCliente.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gpbCliente.Controls.Add(Me.txtNomeCliente)
        Me.gpbCliente.Controls.Add(Me.rbCNPJ)
        Me.gpbCliente.Controls.Add(Me.rbCPF)
        Me.gpbCliente.Controls.Add(Me.txtCPFCNPJ)
        Me.gpbCliente.Location = New System.Drawing.Point(3, 53)
        Me.gpbCliente.Name = "gpbCliente"
        Me.gpbCliente.Size = New System.Drawing.Size(732, 49)
        Me.gpbCliente.TabIndex = 1139
        Me.gpbCliente.TabStop = False
        Me.gpbCliente.Text = "Cliente"
        '
        'txtNomeCliente
        '
        Me.txtNomeCliente.AcceptsReturn = False
        Me.txtNomeCliente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeCliente.CaracteresAceitos = ""
        Me.txtNomeCliente.CaracteresNaoAceitos = ""
        Me.txtNomeCliente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeCliente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCliente.LabelText = "Cliente:"
        Me.txtNomeCliente.LeftControl = 50
        Me.txtNomeCliente.Location = New System.Drawing.Point(294, 17)
        Me.txtNomeCliente.Mask = ""
        Me.txtNomeCliente.MaxLength = 0
        Me.txtNomeCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeCliente.Multiline = False
        Me.txtNomeCliente.Name = "txtNomeCliente"
        Me.txtNomeCliente.NoBorderReadOnly = False
        Me.txtNomeCliente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeCliente.ReadOnly = False
        Me.txtNomeCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeCliente.SelTextNoFoco = False
        Me.txtNomeCliente.Size = New System.Drawing.Size(318, 20)
        Me.txtNomeCliente.SomenteMaiusculas = True
        Me.txtNomeCliente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNomeCliente.TabIndex = 8
        Me.txtNomeCliente.Tag = ""
        Me.txtNomeCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCliente.TextMask = ""
        Me.txtNomeCliente.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.txtNomeCliente.ToolTipText = ""
        '
        'rbCNPJ
        '
        Me.rbCNPJ.AutoSize = True
        Me.rbCNPJ.Checked = True
        Me.rbCNPJ.Location = New System.Drawing.Point(17, 19)
        Me.rbCNPJ.Name = "rbCNPJ"
        Me.rbCNPJ.Size = New System.Drawing.Size(52, 17)
        Me.rbCNPJ.TabIndex = 5
        Me.rbCNPJ.TabStop = True
        Me.rbCNPJ.Text = "CNPJ"
        Me.rbCNPJ.UseVisualStyleBackColor = True
        '
        'rbCPF
        '
        Me.rbCPF.AutoSize = True
        Me.rbCPF.Location = New System.Drawing.Point(83, 19)
        Me.rbCPF.Name = "rbCPF"
        Me.rbCPF.Size = New System.Drawing.Size(45, 17)
        Me.rbCPF.TabIndex = 6
        Me.rbCPF.TabStop = True
        Me.rbCPF.Text = "CPF"
        Me.rbCPF.UseVisualStyleBackColor = True
        '
        'txtCPFCNPJ
        '
        Me.txtCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPFCNPJ.LabelText = ""
        Me.txtCPFCNPJ.LeftControl = 0
        Me.txtCPFCNPJ.Location = New System.Drawing.Point(147, 17)
        Me.txtCPFCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCPFCNPJ.Name = "txtCPFCNPJ"
        Me.txtCPFCNPJ.NoBorderReadOnly = False
        Me.txtCPFCNPJ.ReadOnly = False
        Me.txtCPFCNPJ.SelTextNoFoco = True
        Me.txtCPFCNPJ.Size = New System.Drawing.Size(110, 20)
        Me.txtCPFCNPJ.TabIndex = 7
        Me.txtCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPFCNPJ.TextMask = "  .   .   /    -"
        Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtCPFCNPJ.ToolTipText = ""
        '
        'gpbEstoque
        '
        Me.gpbEstoque.Controls.Add(Me.cbCodigo)
        Me.gpbEstoque.Controls.Add(Me.cbComponente)
        Me.gpbEstoque.Location = New System.Drawing.Point(3, 190)
        Me.gpbEstoque.Name = "gpbEstoque"
        Me.gpbEstoque.Size = New System.Drawing.Size(732, 51)
        Me.gpbEstoque.TabIndex = 4
        Me.gpbEstoque.TabStop = False
        Me.gpbEstoque.Text = " Estoque "
        '
        'cbCodigo
        '
        Me.cbCodigo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbCodigo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbCodigo.ColDelim = ";"
        Me.cbCodigo.DisplayMember = ""
        Me.cbCodigo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbCodigo.LabelText = "Código Estoque:"
        Me.cbCodigo.LeftControl = 90
        Me.cbCodigo.Location = New System.Drawing.Point(6, 22)
        Me.cbCodigo.MaxLength = 6
        Me.cbCodigo.Name = "cbCodigo"
        Me.cbCodigo.NomeChaveHistorico = ""
        Me.cbCodigo.ReadOnly = False
        Me.cbCodigo.Size = New System.Drawing.Size(171, 21)
        Me.cbCodigo.SomenteMaiusculas = True
        Me.cbCodigo.Sorted = True
        Me.cbCodigo.TabIndex = 7
        Me.cbCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.cbCodigo.ToolTipText = ""
        Me.cbCodigo.UsarHistorico = False
        Me.cbCodigo.ValueCol = 0
        Me.cbCodigo.ValueMember = ""
        '
        'cbComponente
        '
        Me.cbComponente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbComponente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbComponente.ColDelim = ";"
        Me.cbComponente.DisplayMember = ""
        Me.cbComponente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbComponente.LabelText = "Componente:"
        Me.cbComponente.LeftControl = 76
        Me.cbComponente.Location = New System.Drawing.Point(231, 22)
        Me.cbComponente.MaxLength = 0
        Me.cbComponente.Name = "cbComponente"
        Me.cbComponente.NomeChaveHistorico = ""
        Me.cbComponente.ReadOnly = False
        Me.cbComponente.Size = New System.Drawing.Size(310, 21)
        Me.cbComponente.SomenteMaiusculas = False
        Me.cbComponente.Sorted = True
        Me.cbComponente.TabIndex = 6
        Me.cbComponente.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.cbComponente.ToolTipText = ""
        Me.cbComponente.UsarHistorico = False
        Me.cbComponente.ValueCol = 0
        Me.cbComponente.ValueMember = ""
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnCredenciado.Location = New System.Drawing.Point(12, 12)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(296, 28)
        Me.pnCredenciado.TabIndex = 1180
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
        Me.cbCredenciado.LeftControl = 80
        Me.cbCredenciado.Location = New System.Drawing.Point(9, 3)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(254, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico_Ambos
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
        'CdvNotaFiscalVenda
        '
        Me.CdvNotaFiscalVenda.AlinharDataEmissao = False
        Me.CdvNotaFiscalVenda.Altura = 50
        Me.CdvNotaFiscalVenda.BackColor = System.Drawing.SystemColors.Control
        Me.CdvNotaFiscalVenda.Cfop = ""
        Me.CdvNotaFiscalVenda.DataEmissao = "/  /"
        Me.CdvNotaFiscalVenda.DataEmissaoAte = "/  /"
        Me.CdvNotaFiscalVenda.ExibeCFOP = True
        Me.CdvNotaFiscalVenda.ExibeDataEmissao = True
        Me.CdvNotaFiscalVenda.ExibeTpOperacao = True
        Me.CdvNotaFiscalVenda.Largura = 742
        Me.CdvNotaFiscalVenda.Location = New System.Drawing.Point(3, 5)
        Me.CdvNotaFiscalVenda.Name = "CdvNotaFiscalVenda"
        Me.CdvNotaFiscalVenda.Numero = ""
        Me.CdvNotaFiscalVenda.Serie = ""
        Me.CdvNotaFiscalVenda.Size = New System.Drawing.Size(742, 50)
        Me.CdvNotaFiscalVenda.TabIndex = 6
        Me.CdvNotaFiscalVenda.TipoOperacaoSaida_value = Nothing
        '
        'CdvVeiculo
        '
        Me.CdvVeiculo.Ano_Modelo = ""
        Me.CdvVeiculo.AutoSize = True
        Me.CdvVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CdvVeiculo.Cod_Marca = 0
        Me.CdvVeiculo.Cod_TipoVeiculo = 0
        Me.CdvVeiculo.Largura = 667
        Me.CdvVeiculo.Location = New System.Drawing.Point(3, 107)
        Me.CdvVeiculo.Name = "CdvVeiculo"
        Me.CdvVeiculo.Nro_Int_Modelo = 0
        Me.CdvVeiculo.Size = New System.Drawing.Size(667, 92)
        Me.CdvVeiculo.TabIndex = 5
        Me.CdvVeiculo.Txt_Placa = ""
        '
        'FrmNotaFiscalSaidaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 514)
        Me.Controls.Add(Me.dtgNotaFiscal)
        Me.MinimumSize = New System.Drawing.Size(896, 514)
        Me.Name = "FrmNotaFiscalSaidaLista"
        Me.Text = "Lista Nota Fiscal Venda / Transferência / Envio Conserto"
        Me.dtgNotaFiscal.ResumeLayout(False)
        Me.dtgNotaFiscal.PerformLayout()
        Me.pnFiltros.ResumeLayout(False)
        Me.pnFiltros.PerformLayout()
        Me.gpbCliente.ResumeLayout(False)
        Me.gpbCliente.PerformLayout()
        Me.gpbEstoque.ResumeLayout(False)
        Me.pnCredenciado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgNotaFiscal As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents gpbEstoque As System.Windows.Forms.GroupBox
    Friend WithEvents cbCodigo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbComponente As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents CdvVeiculo As SELTETOR.CdvVeiculo
    Friend WithEvents CdvNotaFiscalVenda As SELTETOR.CdvNotaFiscalVenda
    Friend WithEvents gpbCliente As System.Windows.Forms.GroupBox
    Friend WithEvents rbCNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents rbCPF As System.Windows.Forms.RadioButton
    Friend WithEvents txtCPFCNPJ As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents txtNomeCliente As NorteNix.Controls.Gerais.prMask
End Class
