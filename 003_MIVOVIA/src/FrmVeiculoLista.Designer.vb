<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVeiculoLista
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
    'Pode ser modificado usando o Windows Form Designer.  Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVeiculoLista))
        Me.cbVeiculoChassi = New NorteNix.Controls.Veiculos.VeiChassi()
        Me.cbVeiculoPlaca = New NorteNix.Controls.Veiculos.VeiPlaca()
        Me.txtObservacao = New NorteNix.Controls.Gerais.prMask()
        Me.dtgVeiculos = New NorteNix.Controls.Listas.prDataGrid()
        Me.dtgVeiculos.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbVeiculoChassi
        '
        Me.cbVeiculoChassi.AceitaAsterisco = False
        Me.cbVeiculoChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoChassi.LabelText = "Chassi:"
        Me.cbVeiculoChassi.LeftControl = 80
        Me.cbVeiculoChassi.Location = New System.Drawing.Point(22, 50)
        Me.cbVeiculoChassi.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbVeiculoChassi.Name = "cbVeiculoChassi"
        Me.cbVeiculoChassi.ReadOnly = False
        Me.cbVeiculoChassi.Size = New System.Drawing.Size(245, 21)
        Me.cbVeiculoChassi.TabIndex = 1137
        Me.cbVeiculoChassi.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.cbVeiculoChassi.ToolTipText = ""
        '
        'cbVeiculoPlaca
        '
        Me.cbVeiculoPlaca.Estrangeira = False
        Me.cbVeiculoPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoPlaca.LabelText = "Placa:"
        Me.cbVeiculoPlaca.LeftControl = 80
        Me.cbVeiculoPlaca.Location = New System.Drawing.Point(22, 23)
        Me.cbVeiculoPlaca.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbVeiculoPlaca.Name = "cbVeiculoPlaca"
        Me.cbVeiculoPlaca.ReadOnly = False
        Me.cbVeiculoPlaca.Size = New System.Drawing.Size(185, 21)
        Me.cbVeiculoPlaca.TabIndex = 1136
        Me.cbVeiculoPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.cbVeiculoPlaca.ToolTipText = ""
        '
        'txtObservacao
        '
        Me.txtObservacao.AcceptsReturn = False
        Me.txtObservacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObservacao.CaracteresAceitos = ""
        Me.txtObservacao.CaracteresNaoAceitos = ""
        Me.txtObservacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtObservacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacao.LabelText = "Observação:"
        Me.txtObservacao.LeftControl = 80
        Me.txtObservacao.Location = New System.Drawing.Point(22, 80)
        Me.txtObservacao.Mask = ""
        Me.txtObservacao.MaxLength = 30
        Me.txtObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObservacao.Multiline = False
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.NoBorderReadOnly = False
        Me.txtObservacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObservacao.ReadOnly = False
        Me.txtObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObservacao.SelTextNoFoco = False
        Me.txtObservacao.Size = New System.Drawing.Size(372, 20)
        Me.txtObservacao.SomenteMaiusculas = True
        Me.txtObservacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtObservacao.TabIndex = 1138
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacao.TextMask = ""
        Me.txtObservacao.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtObservacao.ToolTipText = ""
        '
        'dtgVeiculos
        '
        Me.dtgVeiculos.AutoSize = True
        Me.dtgVeiculos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgVeiculos.BarraCriteriosAltura = 110
        Me.dtgVeiculos.BarraCriteriosAtiva = True
        Me.dtgVeiculos.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgVeiculos.BarraCriteriosInfoMsg = ""
        Me.dtgVeiculos.BarraCriteriosSSTab = Nothing
        Me.dtgVeiculos.BotaoDetalhesAlturaBotao = 23
        Me.dtgVeiculos.BotaoDetalhesGerarBotao = True
        Me.dtgVeiculos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgVeiculos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgVeiculos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgVeiculos.BotaoDetalhesVisible = True
        Me.dtgVeiculos.BotaoEditarAlturaBotao = 23
        Me.dtgVeiculos.BotaoEditarGerarBotao = True
        Me.dtgVeiculos.BotaoEditarTitulo = "Editar..."
        Me.dtgVeiculos.BotaoEditarTituloBotao = "Editar..."
        Me.dtgVeiculos.BotaoEditarToolTip = "Editar"
        Me.dtgVeiculos.BotaoEditarVisible = True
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
        Me.dtgVeiculos.BotaoNovoVisible = True
        Me.dtgVeiculos.BotaoOkEnabled = True
        Me.dtgVeiculos.BotaoOkTitulo = "OK"
        Me.dtgVeiculos.BotaoRecolherVisible = True
        Me.dtgVeiculos.BotaoRodapeEnabled = True
        Me.dtgVeiculos.BotaoRodapeText = "Mais"
        Me.dtgVeiculos.BotaoRodapeVisible = True
        Me.dtgVeiculos.BotoesAlinharAoTopoDoGrid = True
        Me.dtgVeiculos.BotoesFecharAjuda = True
        Me.dtgVeiculos.BotoesLaterais = True
        Me.dtgVeiculos.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nunca
        Me.dtgVeiculos.CabecalhoMultiLinha = False
        Me.dtgVeiculos.CancelaImpressao = False
        Me.dtgVeiculos.CheckBoxes = False
        Me.dtgVeiculos.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "txtPlaca"
        ColunaED1.HeaderText = "Placa"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "placaVeiculo"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED1.Visible = True
        ColunaED1.Width = 150
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "txtChassi"
        ColunaED2.HeaderText = "Chassi"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "chassiVeiculo"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED2.Visible = True
        ColunaED2.Width = 250
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "txtRenavam"
        ColunaED3.HeaderText = "Renavam"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "renavamVeiculo"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED3.Visible = True
        ColunaED3.Width = 200
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Marca/Modelo"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = True
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "marcaModeloVeiculo"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED4.Visible = True
        ColunaED4.Width = 300
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "anoModelo"
        ColunaED5.HeaderText = "Ano Modelo"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "anoModeloVeiculo"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "txtCor"
        ColunaED6.HeaderText = "Cor"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "corVeiculo"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "txtObs"
        ColunaED7.HeaderText = "Observação"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = False
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "Coluna7"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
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
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = ""
        ColunaED9.HeaderText = "Rest. Motor"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = True
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "RestMotor/Caixa"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = ""
        ColunaED10.HeaderText = "Credenciado"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = True
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "codCredenciado"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED10.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = ""
        ColunaED11.HeaderText = "Cod/Num/Série NF"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = True
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "nfEntrada"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Sequencial
        ColunaED11.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        Me.dtgVeiculos.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11})
        Me.dtgVeiculos.ContadorPlural = "veiculos listados"
        Me.dtgVeiculos.ContadorSingular = "veículo listado"
        Me.dtgVeiculos.Controls.Add(Me.txtObservacao)
        Me.dtgVeiculos.Controls.Add(Me.cbVeiculoPlaca)
        Me.dtgVeiculos.Controls.Add(Me.cbVeiculoChassi)
        Me.dtgVeiculos.Dialogo = False
        Me.dtgVeiculos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgVeiculos.GridLines = False
        Me.dtgVeiculos.InfoStatus = ""
        Me.dtgVeiculos.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Larga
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
        Me.dtgVeiculos.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.LINHAS
        Me.dtgVeiculos.TituloItemTreeView = ""
        Me.dtgVeiculos.ToolTipText = ""
        Me.dtgVeiculos.TotalizacaoAtiva = False
        Me.dtgVeiculos.VisualizacaoListaArvore = False
        '
        'FrmVeiculoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(881, 512)
        Me.Controls.Add(Me.dtgVeiculos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(549, 335)
        Me.Name = "FrmVeiculoLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Veículo"
        Me.dtgVeiculos.ResumeLayout(False)
        Me.dtgVeiculos.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbVeiculoChassi As NorteNix.Controls.Veiculos.VeiChassi
    Friend WithEvents cbVeiculoPlaca As NorteNix.Controls.Veiculos.VeiPlaca
    Friend WithEvents txtObservacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents dtgVeiculos As NorteNix.Controls.Listas.prDataGrid
End Class
