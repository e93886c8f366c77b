<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMarcaModeloRenavamLista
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
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMarcaModeloRenavamLista))
        Me.dtgMarcaModeloRenavam = New NorteNix.Controls.Listas.prDataGrid
        Me.pnlSituacao = New System.Windows.Forms.Panel
        Me.rdoIndSitTodos = New System.Windows.Forms.RadioButton
        Me.rdoIndSitValidado = New System.Windows.Forms.RadioButton
        Me.rdoIndSitAguardando = New System.Windows.Forms.RadioButton
        Me.lblSituacao = New System.Windows.Forms.Label
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask
        Me.txtMarcaModelo = New NorteNix.Controls.Gerais.prMask
        Me.cboTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.dtgMarcaModeloRenavam.SuspendLayout()
        Me.pnlSituacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgMarcaModeloRenavam
        '
        Me.dtgMarcaModeloRenavam.AutoSize = True
        Me.dtgMarcaModeloRenavam.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgMarcaModeloRenavam.BarraCriteriosAltura = 120
        Me.dtgMarcaModeloRenavam.BarraCriteriosAtiva = True
        Me.dtgMarcaModeloRenavam.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgMarcaModeloRenavam.BarraCriteriosInfoMsg = ""
        Me.dtgMarcaModeloRenavam.BarraCriteriosSSTab = Nothing
        Me.dtgMarcaModeloRenavam.BotaoDetalhesAlturaBotao = 23
        Me.dtgMarcaModeloRenavam.BotaoDetalhesGerarBotao = True
        Me.dtgMarcaModeloRenavam.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgMarcaModeloRenavam.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgMarcaModeloRenavam.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgMarcaModeloRenavam.BotaoDetalhesVisible = False
        Me.dtgMarcaModeloRenavam.BotaoEditarAlturaBotao = 23
        Me.dtgMarcaModeloRenavam.BotaoEditarGerarBotao = True
        Me.dtgMarcaModeloRenavam.BotaoEditarTitulo = "Editar..."
        Me.dtgMarcaModeloRenavam.BotaoEditarTituloBotao = "Editar..."
        Me.dtgMarcaModeloRenavam.BotaoEditarToolTip = "Editar"
        Me.dtgMarcaModeloRenavam.BotaoEditarVisible = True
        Me.dtgMarcaModeloRenavam.BotaoEliminar = False
        Me.dtgMarcaModeloRenavam.BotaoExcluirAlturaBotao = 23
        Me.dtgMarcaModeloRenavam.BotaoExcluirGerarBotao = True
        Me.dtgMarcaModeloRenavam.BotaoExcluirTitulo = "Excluir"
        Me.dtgMarcaModeloRenavam.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgMarcaModeloRenavam.BotaoExcluirToolTip = "Excluir"
        Me.dtgMarcaModeloRenavam.BotaoExcluirVisible = False
        Me.dtgMarcaModeloRenavam.BotaoImprimirEnabled = False
        Me.dtgMarcaModeloRenavam.BotaoImprimirText = "Imprimir"
        Me.dtgMarcaModeloRenavam.BotaoImprimirVisible = True
        Me.dtgMarcaModeloRenavam.BotaoLimparVisible = True
        Me.dtgMarcaModeloRenavam.BotaoLocalizarDefault = True
        Me.dtgMarcaModeloRenavam.BotaoLocalizarEnabled = True
        Me.dtgMarcaModeloRenavam.BotaoLocalizarText = "Localizar"
        Me.dtgMarcaModeloRenavam.BotaoLocalizarVisible = True
        Me.dtgMarcaModeloRenavam.BotaoMovBaixo = True
        Me.dtgMarcaModeloRenavam.BotaoMovCima = True
        Me.dtgMarcaModeloRenavam.BotaoNovoAlturaBotao = 23
        Me.dtgMarcaModeloRenavam.BotaoNovoGerarBotao = True
        Me.dtgMarcaModeloRenavam.BotaoNovoTitulo = "Novo..."
        Me.dtgMarcaModeloRenavam.BotaoNovoTituloBotao = "Novo..."
        Me.dtgMarcaModeloRenavam.BotaoNovoToolTip = "Novo"
        Me.dtgMarcaModeloRenavam.BotaoNovoVisible = False
        Me.dtgMarcaModeloRenavam.BotaoOkEnabled = True
        Me.dtgMarcaModeloRenavam.BotaoOkTitulo = "OK"
        Me.dtgMarcaModeloRenavam.BotaoRecolherVisible = True
        Me.dtgMarcaModeloRenavam.BotaoRodapeEnabled = True
        Me.dtgMarcaModeloRenavam.BotaoRodapeText = "Mais"
        Me.dtgMarcaModeloRenavam.BotaoRodapeVisible = True
        Me.dtgMarcaModeloRenavam.BotoesAlinharAoTopoDoGrid = True
        Me.dtgMarcaModeloRenavam.BotoesFecharAjuda = True
        Me.dtgMarcaModeloRenavam.BotoesLaterais = True
        Me.dtgMarcaModeloRenavam.BotoesMovimentoItens = CType(0, NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.dtgMarcaModeloRenavam.CabecalhoMultiLinha = False
        Me.dtgMarcaModeloRenavam.CancelaImpressao = False
        Me.dtgMarcaModeloRenavam.CheckBoxes = False
        Me.dtgMarcaModeloRenavam.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codMarcaRenavam"
        ColunaED1.HeaderText = "Cód. RENAVAM"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codMarcaRenavam"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NONE
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TEXT
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nomeMarcaRenavam"
        ColunaED2.HeaderText = "Marca / Modelo RENAVAM"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeMarcaRenavam"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NONE
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TEXT
        ColunaED2.Visible = True
        ColunaED2.Width = 200
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Tipo Veículo RENAVAM"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "codTipoVeiculo"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NONE
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TEXT
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "modeloED.marcaED.nomeMarca"
        ColunaED4.HeaderText = "Marca"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "nomeMarca"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NONE
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TEXT
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "modeloED.nomeModelo"
        ColunaED5.HeaderText = "Modelo"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "nomeModelo"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NONE
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TEXT
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "modeloED.ModeloGenericoED.nomeModeloGenerico"
        ColunaED6.HeaderText = "Modelo Genérico"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "modeloGenerico"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NONE
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TEXT
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "registroValidado"
        ColunaED7.HeaderText = "Situação"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = False
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "registroValidado"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = "S=Validado|N=Aguardando Validação"
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NONE
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TEXT
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "codMarcaRenavam"
        ColunaED8.HeaderText = "codMarcaRenavam"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = False
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "codMarcaRenavam"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NONE
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TEXT
        ColunaED8.Visible = False
        ColunaED8.Width = 100
        Me.dtgMarcaModeloRenavam.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8})
        Me.dtgMarcaModeloRenavam.ContadorPlural = "itens listados"
        Me.dtgMarcaModeloRenavam.ContadorSingular = "item listado"
        Me.dtgMarcaModeloRenavam.Controls.Add(Me.pnlSituacao)
        Me.dtgMarcaModeloRenavam.Controls.Add(Me.lblSituacao)
        Me.dtgMarcaModeloRenavam.Controls.Add(Me.txtCodigo)
        Me.dtgMarcaModeloRenavam.Controls.Add(Me.txtMarcaModelo)
        Me.dtgMarcaModeloRenavam.Controls.Add(Me.cboTipoVeiculo)
        Me.dtgMarcaModeloRenavam.Dialogo = False
        Me.dtgMarcaModeloRenavam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgMarcaModeloRenavam.GridLines = False
        Me.dtgMarcaModeloRenavam.InfoStatus = ""
        Me.dtgMarcaModeloRenavam.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Medio
        Me.dtgMarcaModeloRenavam.LinhaColunaBaseZERO = True
        Me.dtgMarcaModeloRenavam.ListaDragImage = Nothing
        Me.dtgMarcaModeloRenavam.Location = New System.Drawing.Point(0, 0)
        Me.dtgMarcaModeloRenavam.MargemLateralExterna = 7
        Me.dtgMarcaModeloRenavam.MargemVerticalExterna = 3
        Me.dtgMarcaModeloRenavam.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgMarcaModeloRenavam.MultiSelect = True
        Me.dtgMarcaModeloRenavam.Name = "dtgMarcaModeloRenavam"
        Me.dtgMarcaModeloRenavam.NaoSelecionar = False
        Me.dtgMarcaModeloRenavam.NiveisTreeView = ""
        Me.dtgMarcaModeloRenavam.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgMarcaModeloRenavam.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgMarcaModeloRenavam.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgMarcaModeloRenavam.PermitirOrdenacaoPorColuna = True
        Me.dtgMarcaModeloRenavam.PodeCopiar = True
        Me.dtgMarcaModeloRenavam.ReadOnly = False
        Me.dtgMarcaModeloRenavam.Size = New System.Drawing.Size(692, 401)
        Me.dtgMarcaModeloRenavam.SmallIcons = Nothing
        Me.dtgMarcaModeloRenavam.StatusBarVisible = True
        Me.dtgMarcaModeloRenavam.TabIndex = 0
        Me.dtgMarcaModeloRenavam.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Detalhes
        Me.dtgMarcaModeloRenavam.TituloItemTreeView = ""
        Me.dtgMarcaModeloRenavam.ToolTipText = ""
        Me.dtgMarcaModeloRenavam.TotalizacaoAtiva = False
        Me.dtgMarcaModeloRenavam.VisualizacaoListaArvore = False
        '
        'pnlSituacao
        '
        Me.pnlSituacao.Controls.Add(Me.rdoIndSitTodos)
        Me.pnlSituacao.Controls.Add(Me.rdoIndSitValidado)
        Me.pnlSituacao.Controls.Add(Me.rdoIndSitAguardando)
        Me.pnlSituacao.Location = New System.Drawing.Point(163, 91)
        Me.pnlSituacao.Name = "pnlSituacao"
        Me.pnlSituacao.Size = New System.Drawing.Size(366, 28)
        Me.pnlSituacao.TabIndex = 4
        '
        'rdoIndSitTodos
        '
        Me.rdoIndSitTodos.AutoSize = True
        Me.rdoIndSitTodos.Location = New System.Drawing.Point(226, 3)
        Me.rdoIndSitTodos.Name = "rdoIndSitTodos"
        Me.rdoIndSitTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoIndSitTodos.TabIndex = 2
        Me.rdoIndSitTodos.Text = "Todos"
        Me.rdoIndSitTodos.UseVisualStyleBackColor = True
        '
        'rdoIndSitValidado
        '
        Me.rdoIndSitValidado.AutoSize = True
        Me.rdoIndSitValidado.Location = New System.Drawing.Point(149, 3)
        Me.rdoIndSitValidado.Name = "rdoIndSitValidado"
        Me.rdoIndSitValidado.Size = New System.Drawing.Size(66, 17)
        Me.rdoIndSitValidado.TabIndex = 1
        Me.rdoIndSitValidado.Text = "Validado"
        Me.rdoIndSitValidado.UseVisualStyleBackColor = True
        '
        'rdoIndSitAguardando
        '
        Me.rdoIndSitAguardando.AutoSize = True
        Me.rdoIndSitAguardando.Checked = True
        Me.rdoIndSitAguardando.Location = New System.Drawing.Point(1, 3)
        Me.rdoIndSitAguardando.Name = "rdoIndSitAguardando"
        Me.rdoIndSitAguardando.Size = New System.Drawing.Size(133, 17)
        Me.rdoIndSitAguardando.TabIndex = 0
        Me.rdoIndSitAguardando.TabStop = True
        Me.rdoIndSitAguardando.Text = "Aguardando Validação"
        Me.rdoIndSitAguardando.UseVisualStyleBackColor = True
        '
        'lblSituacao
        '
        Me.lblSituacao.AutoSize = True
        Me.lblSituacao.Location = New System.Drawing.Point(12, 95)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(52, 13)
        Me.lblSituacao.TabIndex = 3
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
        Me.txtCodigo.LabelText = "Código RENAVAM:"
        Me.txtCodigo.LeftControl = 150
        Me.txtCodigo.Location = New System.Drawing.Point(12, 12)
        Me.txtCodigo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLength = 7
        Me.txtCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigo.Multiline = False
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.NoBorderReadOnly = False
        Me.txtCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigo.ReadOnly = False
        Me.txtCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigo.SelTextNoFoco = False
        Me.txtCodigo.Size = New System.Drawing.Size(236, 20)
        Me.txtCodigo.SomenteMaiusculas = True
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.None
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.INTEIRO_POSITIVO
        Me.txtCodigo.ToolTipText = ""
        '
        'txtMarcaModelo
        '
        Me.txtMarcaModelo.AcceptsReturn = False
        Me.txtMarcaModelo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarcaModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarcaModelo.CaracteresAceitos = ""
        Me.txtMarcaModelo.CaracteresNaoAceitos = ""
        Me.txtMarcaModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarcaModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModelo.LabelText = "Marca / Modelo RENAVAM:"
        Me.txtMarcaModelo.LeftControl = 150
        Me.txtMarcaModelo.Location = New System.Drawing.Point(12, 38)
        Me.txtMarcaModelo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMarcaModelo.Mask = ""
        Me.txtMarcaModelo.MaxLength = 100
        Me.txtMarcaModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarcaModelo.Multiline = False
        Me.txtMarcaModelo.Name = "txtMarcaModelo"
        Me.txtMarcaModelo.NoBorderReadOnly = False
        Me.txtMarcaModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarcaModelo.ReadOnly = False
        Me.txtMarcaModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarcaModelo.SelTextNoFoco = False
        Me.txtMarcaModelo.Size = New System.Drawing.Size(517, 20)
        Me.txtMarcaModelo.SomenteMaiusculas = True
        Me.txtMarcaModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.None
        Me.txtMarcaModelo.TabIndex = 2
        Me.txtMarcaModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModelo.TextMask = ""
        Me.txtMarcaModelo.Tipo = NorteNix.Controls.TipoDigitacao.texto_livre
        Me.txtMarcaModelo.ToolTipText = ""
        '
        'cboTipoVeiculo
        '
        Me.cboTipoVeiculo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipoVeiculo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipoVeiculo.ColDelim = ";"
        Me.cboTipoVeiculo.DisplayMember = ""
        Me.cboTipoVeiculo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipoVeiculo.LabelText = "Tipo Veículo RENAVAM:"
        Me.cboTipoVeiculo.LeftControl = 150
        Me.cboTipoVeiculo.Location = New System.Drawing.Point(12, 64)
        Me.cboTipoVeiculo.Margin = New System.Windows.Forms.Padding(5)
        Me.cboTipoVeiculo.MaxLength = 0
        Me.cboTipoVeiculo.Name = "cboTipoVeiculo"
        Me.cboTipoVeiculo.NomeChaveHistorico = ""
        Me.cboTipoVeiculo.ReadOnly = False
        Me.cboTipoVeiculo.Size = New System.Drawing.Size(306, 21)
        Me.cboTipoVeiculo.SomenteMaiusculas = False
        Me.cboTipoVeiculo.Sorted = False
        Me.cboTipoVeiculo.TabIndex = 1
        Me.cboTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.texto_livre
        Me.cboTipoVeiculo.ToolTipText = ""
        Me.cboTipoVeiculo.UsarHistorico = False
        Me.cboTipoVeiculo.ValueCol = 0
        Me.cboTipoVeiculo.ValueMember = ""
        '
        'FrmMarcaModeloRenavamLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(692, 401)
        Me.Controls.Add(Me.dtgMarcaModeloRenavam)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(284, 263)
        Me.Name = "FrmMarcaModeloRenavamLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Marca / Modelo RENAVAM"
        Me.dtgMarcaModeloRenavam.ResumeLayout(False)
        Me.dtgMarcaModeloRenavam.PerformLayout()
        Me.pnlSituacao.ResumeLayout(False)
        Me.pnlSituacao.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgMarcaModeloRenavam As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents txtMarcaModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlSituacao As System.Windows.Forms.Panel
    Friend WithEvents rdoIndSitTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIndSitValidado As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIndSitAguardando As System.Windows.Forms.RadioButton
    Friend WithEvents lblSituacao As System.Windows.Forms.Label
    Friend WithEvents cboTipoVeiculo As NorteNix.Controls.Gerais.prCombo
End Class
