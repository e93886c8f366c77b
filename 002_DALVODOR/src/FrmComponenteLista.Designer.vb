<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponenteLista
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
        Dim ColunaED30 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED31 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED32 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED33 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED34 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED35 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED36 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED37 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED38 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED39 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED40 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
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
        Me.pnlOrdenacao = New System.Windows.Forms.Panel
        Me.rdoOrdenacaoNao = New System.Windows.Forms.RadioButton
        Me.rdoOrdenacaoSim = New System.Windows.Forms.RadioButton
        Me.pnlExcludente = New System.Windows.Forms.Panel
        Me.rdoExcludenteTodos = New System.Windows.Forms.RadioButton
        Me.rdoExcludenteNao = New System.Windows.Forms.RadioButton
        Me.rdoExcludenteSim = New System.Windows.Forms.RadioButton
        Me.lblExcludente = New System.Windows.Forms.Label
        Me.lblOrdenacao = New System.Windows.Forms.Label
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.pnlPrincipal.SuspendLayout()
        Me.pnlMonitorado.SuspendLayout()
        Me.dtgComponentes.SuspendLayout()
        Me.pnlOrdenacao.SuspendLayout()
        Me.pnlExcludente.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPrincipal
        '
        Me.lblPrincipal.AutoSize = True
        Me.lblPrincipal.Location = New System.Drawing.Point(12, 126)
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
        Me.pnlPrincipal.Location = New System.Drawing.Point(111, 122)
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
        Me.lblMonitorado.Location = New System.Drawing.Point(12, 99)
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
        Me.pnlMonitorado.Location = New System.Drawing.Point(111, 95)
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
        Me.cboTipoVeiculo.Location = New System.Drawing.Point(12, 41)
        Me.cboTipoVeiculo.MaxLength = 0
        Me.cboTipoVeiculo.Name = "cboTipoVeiculo"
        Me.cboTipoVeiculo.NomeChaveHistorico = ""
        Me.cboTipoVeiculo.ReadOnly = False
        Me.cboTipoVeiculo.Size = New System.Drawing.Size(258, 21)
        Me.cboTipoVeiculo.SomenteMaiusculas = False
        Me.cboTipoVeiculo.Sorted = False
        Me.cboTipoVeiculo.TabIndex = 1
        Me.cboTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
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
        Me.cboPeca.Location = New System.Drawing.Point(12, 68)
        Me.cboPeca.MaxLength = 0
        Me.cboPeca.Name = "cboPeca"
        Me.cboPeca.NomeChaveHistorico = ""
        Me.cboPeca.ReadOnly = False
        Me.cboPeca.Size = New System.Drawing.Size(524, 21)
        Me.cboPeca.SomenteMaiusculas = False
        Me.cboPeca.Sorted = False
        Me.cboPeca.TabIndex = 2
        Me.cboPeca.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cboPeca.ToolTipText = ""
        Me.cboPeca.UsarHistorico = False
        Me.cboPeca.ValueCol = 0
        Me.cboPeca.ValueMember = ""
        '
        'dtgComponentes
        '
        Me.dtgComponentes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgComponentes.BarraCriteriosAltura = 175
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
        Me.dtgComponentes.BotaoNovoVisible = False
        Me.dtgComponentes.BotaoOkEnabled = True
        Me.dtgComponentes.BotaoOkTitulo = "OK"
        Me.dtgComponentes.BotaoRecolherVisible = True
        Me.dtgComponentes.BotaoRodapeEnabled = True
        Me.dtgComponentes.BotaoRodapeText = "Mais"
        Me.dtgComponentes.BotaoRodapeVisible = False
        Me.dtgComponentes.BotoesAlinharAoTopoDoGrid = True
        Me.dtgComponentes.BotoesFecharAjuda = True
        Me.dtgComponentes.BotoesLaterais = True
        Me.dtgComponentes.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.BotoesNaoVisiveis
        Me.dtgComponentes.CabecalhoMultiLinha = False
        Me.dtgComponentes.CancelaImpressao = False
        Me.dtgComponentes.CheckBoxes = False
        Me.dtgComponentes.ColumnHeadersVisible = True
        ColunaED30.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED30.ColunaFinal = -1
        ColunaED30.ColunaInicial = -1
        ColunaED30.ColunaPai = ""
        ColunaED30.DataPropertyName = "nomeReduzidoPai"
        ColunaED30.HeaderText = "Peça Originária"
        ColunaED30.Historico_PRCombos = ""
        ColunaED30.Mascara = ""
        ColunaED30.MontaCelulaPorEvento = False
        ColunaED30.Mostrar_Codigo_Dominio = False
        ColunaED30.Name = "pecaOriginaria"
        ColunaED30.Nivel = 0
        ColunaED30.Ordenavel = True
        ColunaED30.ReadOnly = True
        ColunaED30.Somatorio = False
        ColunaED30.Tabela_Dominio = ""
        ColunaED30.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED30.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED30.Visible = True
        ColunaED30.Width = 100
        ColunaED31.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED31.ColunaFinal = -1
        ColunaED31.ColunaInicial = -1
        ColunaED31.ColunaPai = ""
        ColunaED31.DataPropertyName = "nomeReduzidoPeca"
        ColunaED31.HeaderText = "Peça"
        ColunaED31.Historico_PRCombos = ""
        ColunaED31.Mascara = ""
        ColunaED31.MontaCelulaPorEvento = False
        ColunaED31.Mostrar_Codigo_Dominio = False
        ColunaED31.Name = "nomeReduzido"
        ColunaED31.Nivel = 0
        ColunaED31.Ordenavel = True
        ColunaED31.ReadOnly = True
        ColunaED31.Somatorio = False
        ColunaED31.Tabela_Dominio = ""
        ColunaED31.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED31.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED31.Visible = True
        ColunaED31.Width = 100
        ColunaED32.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED32.ColunaFinal = -1
        ColunaED32.ColunaInicial = -1
        ColunaED32.ColunaPai = ""
        ColunaED32.DataPropertyName = "indMonitoria"
        ColunaED32.HeaderText = "Monitorado"
        ColunaED32.Historico_PRCombos = ""
        ColunaED32.Mascara = ""
        ColunaED32.MontaCelulaPorEvento = True
        ColunaED32.Mostrar_Codigo_Dominio = False
        ColunaED32.Name = "indMonitoria"
        ColunaED32.Nivel = 0
        ColunaED32.Ordenavel = True
        ColunaED32.ReadOnly = True
        ColunaED32.Somatorio = False
        ColunaED32.Tabela_Dominio = ""
        ColunaED32.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED32.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED32.Visible = True
        ColunaED32.Width = 100
        ColunaED33.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED33.ColunaFinal = -1
        ColunaED33.ColunaInicial = -1
        ColunaED33.ColunaPai = ""
        ColunaED33.DataPropertyName = "indComponentePrincipal"
        ColunaED33.HeaderText = "Principal"
        ColunaED33.Historico_PRCombos = ""
        ColunaED33.Mascara = ""
        ColunaED33.MontaCelulaPorEvento = True
        ColunaED33.Mostrar_Codigo_Dominio = False
        ColunaED33.Name = "indComponentePrincipal"
        ColunaED33.Nivel = 0
        ColunaED33.Ordenavel = True
        ColunaED33.ReadOnly = True
        ColunaED33.Somatorio = False
        ColunaED33.Tabela_Dominio = ""
        ColunaED33.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED33.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED33.Visible = True
        ColunaED33.Width = 100
        ColunaED34.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED34.ColunaFinal = -1
        ColunaED34.ColunaInicial = -1
        ColunaED34.ColunaPai = ""
        ColunaED34.DataPropertyName = ""
        ColunaED34.HeaderText = "Excludente"
        ColunaED34.Historico_PRCombos = ""
        ColunaED34.Mascara = ""
        ColunaED34.MontaCelulaPorEvento = True
        ColunaED34.Mostrar_Codigo_Dominio = False
        ColunaED34.Name = "indExcludente"
        ColunaED34.Nivel = 0
        ColunaED34.Ordenavel = True
        ColunaED34.ReadOnly = True
        ColunaED34.Somatorio = False
        ColunaED34.Tabela_Dominio = ""
        ColunaED34.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED34.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED34.Visible = True
        ColunaED34.Width = 100
        ColunaED35.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED35.ColunaFinal = -1
        ColunaED35.ColunaInicial = -1
        ColunaED35.ColunaPai = ""
        ColunaED35.DataPropertyName = "qtdMaxPermitida"
        ColunaED35.HeaderText = "Qtd. Permitida"
        ColunaED35.Historico_PRCombos = ""
        ColunaED35.Mascara = ""
        ColunaED35.MontaCelulaPorEvento = False
        ColunaED35.Mostrar_Codigo_Dominio = False
        ColunaED35.Name = "qtdMaxPermitida"
        ColunaED35.Nivel = 0
        ColunaED35.Ordenavel = True
        ColunaED35.ReadOnly = True
        ColunaED35.Somatorio = False
        ColunaED35.Tabela_Dominio = ""
        ColunaED35.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED35.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED35.Visible = True
        ColunaED35.Width = 100
        ColunaED36.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED36.ColunaFinal = -1
        ColunaED36.ColunaInicial = -1
        ColunaED36.ColunaPai = ""
        ColunaED36.DataPropertyName = "txtDescricaoTpVei"
        ColunaED36.HeaderText = "Tipo Veículo"
        ColunaED36.Historico_PRCombos = ""
        ColunaED36.Mascara = ""
        ColunaED36.MontaCelulaPorEvento = False
        ColunaED36.Mostrar_Codigo_Dominio = False
        ColunaED36.Name = "tipoVeiculo"
        ColunaED36.Nivel = 0
        ColunaED36.Ordenavel = True
        ColunaED36.ReadOnly = True
        ColunaED36.Somatorio = False
        ColunaED36.Tabela_Dominio = ""
        ColunaED36.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED36.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED36.Visible = True
        ColunaED36.Width = 100
        ColunaED37.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED37.ColunaFinal = -1
        ColunaED37.ColunaInicial = -1
        ColunaED37.ColunaPai = ""
        ColunaED37.DataPropertyName = "nroIntComponente"
        ColunaED37.HeaderText = "nroIntComponente"
        ColunaED37.Historico_PRCombos = ""
        ColunaED37.Mascara = ""
        ColunaED37.MontaCelulaPorEvento = False
        ColunaED37.Mostrar_Codigo_Dominio = False
        ColunaED37.Name = "nroIntComponente"
        ColunaED37.Nivel = 0
        ColunaED37.Ordenavel = True
        ColunaED37.ReadOnly = True
        ColunaED37.Somatorio = False
        ColunaED37.Tabela_Dominio = ""
        ColunaED37.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED37.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED37.Visible = False
        ColunaED37.Width = 100
        ColunaED38.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED38.ColunaFinal = -1
        ColunaED38.ColunaInicial = -1
        ColunaED38.ColunaPai = ""
        ColunaED38.DataPropertyName = "nroOrdenacaoComponente"
        ColunaED38.HeaderText = "Número Ordenação"
        ColunaED38.Historico_PRCombos = ""
        ColunaED38.Mascara = ""
        ColunaED38.MontaCelulaPorEvento = True
        ColunaED38.Mostrar_Codigo_Dominio = False
        ColunaED38.Name = "nroOrdenacaoComponente"
        ColunaED38.Nivel = 0
        ColunaED38.Ordenavel = True
        ColunaED38.ReadOnly = True
        ColunaED38.Somatorio = False
        ColunaED38.Tabela_Dominio = ""
        ColunaED38.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED38.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED38.Visible = True
        ColunaED38.Width = 100
        ColunaED39.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED39.ColunaFinal = -1
        ColunaED39.ColunaInicial = -1
        ColunaED39.ColunaPai = ""
        ColunaED39.DataPropertyName = "indDesmonteObrigatorio"
        ColunaED39.HeaderText = "Desmonte Obrigatório"
        ColunaED39.Historico_PRCombos = ""
        ColunaED39.Mascara = ""
        ColunaED39.MontaCelulaPorEvento = True
        ColunaED39.Mostrar_Codigo_Dominio = False
        ColunaED39.Name = "indDesmonteObrigatorio"
        ColunaED39.Nivel = 0
        ColunaED39.Ordenavel = True
        ColunaED39.ReadOnly = True
        ColunaED39.Somatorio = False
        ColunaED39.Tabela_Dominio = ""
        ColunaED39.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED39.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED39.Visible = True
        ColunaED39.Width = 100
        ColunaED40.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED40.ColunaFinal = -1
        ColunaED40.ColunaInicial = -1
        ColunaED40.ColunaPai = ""
        ColunaED40.DataPropertyName = "tpSituacao"
        ColunaED40.HeaderText = "Situação"
        ColunaED40.Historico_PRCombos = ""
        ColunaED40.Mascara = ""
        ColunaED40.MontaCelulaPorEvento = True
        ColunaED40.Mostrar_Codigo_Dominio = False
        ColunaED40.Name = "tpSituacao"
        ColunaED40.Nivel = 0
        ColunaED40.Ordenavel = True
        ColunaED40.ReadOnly = True
        ColunaED40.Somatorio = False
        ColunaED40.Tabela_Dominio = ""
        ColunaED40.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.TText
        ColunaED40.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.ColTextBox
        ColunaED40.Visible = True
        ColunaED40.Width = 100
        Me.dtgComponentes.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED30, ColunaED31, ColunaED32, ColunaED33, ColunaED34, ColunaED35, ColunaED36, ColunaED37, ColunaED38, ColunaED39, ColunaED40})
        Me.dtgComponentes.ContadorPlural = "componentes listados"
        Me.dtgComponentes.ContadorSingular = "componente listado"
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
        Me.dtgComponentes.Dialogo = False
        Me.dtgComponentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgComponentes.GridLines = False
        Me.dtgComponentes.InfoStatus = ""
        Me.dtgComponentes.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Padrao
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
        Me.dtgComponentes.Size = New System.Drawing.Size(834, 512)
        Me.dtgComponentes.SmallIcons = Nothing
        Me.dtgComponentes.StatusBarVisible = True
        Me.dtgComponentes.TabIndex = 0
        Me.dtgComponentes.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        Me.dtgComponentes.TituloItemTreeView = ""
        Me.dtgComponentes.ToolTipText = ""
        Me.dtgComponentes.TotalizacaoAtiva = False
        Me.dtgComponentes.VisualizacaoListaArvore = False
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
        Me.pnlExcludente.Location = New System.Drawing.Point(111, 149)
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
        Me.lblExcludente.Location = New System.Drawing.Point(12, 153)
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
        Me.ClientSize = New System.Drawing.Size(834, 512)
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
        Me.pnlOrdenacao.ResumeLayout(False)
        Me.pnlOrdenacao.PerformLayout()
        Me.pnlExcludente.ResumeLayout(False)
        Me.pnlExcludente.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents dtgComponentes As NorteNix.Controls.Listas.prDataGrid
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
End Class
