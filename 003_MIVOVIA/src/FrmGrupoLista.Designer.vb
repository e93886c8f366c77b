<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGrupoLista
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
        Dim ItemMenu1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu2 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu3 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu4 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgGrupos = New NorteNix.Controls.Listas.prDataGrid
        Me.pnlFiltros = New System.Windows.Forms.Panel
        Me.cboCodigoGrupo = New NorteNix.Controls.Gerais.prCombo
        Me.cboNomeGrupo = New NorteNix.Controls.Gerais.prCombo
        Me.cboComponente = New NorteNix.Controls.Gerais.prCombo
        Me.cboTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.pnlCredenciado = New System.Windows.Forms.Panel
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgGrupos.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        Me.pnlCredenciado.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgGrupos
        '
        Me.dtgGrupos.AutoSize = True
        Me.dtgGrupos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgGrupos.BarraCriteriosAltura = 105
        Me.dtgGrupos.BarraCriteriosAtiva = True
        Me.dtgGrupos.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgGrupos.BarraCriteriosInfoMsg = ""
        Me.dtgGrupos.BarraCriteriosSSTab = Nothing
        Me.dtgGrupos.BotaoDetalhesAlturaBotao = 23
        Me.dtgGrupos.BotaoDetalhesGerarBotao = True
        Me.dtgGrupos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgGrupos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgGrupos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgGrupos.BotaoDetalhesVisible = True
        Me.dtgGrupos.BotaoEditarAlturaBotao = 23
        Me.dtgGrupos.BotaoEditarGerarBotao = True
        Me.dtgGrupos.BotaoEditarTitulo = "Editar..."
        Me.dtgGrupos.BotaoEditarTituloBotao = "Editar..."
        Me.dtgGrupos.BotaoEditarToolTip = "Editar"
        Me.dtgGrupos.BotaoEditarVisible = True
        Me.dtgGrupos.BotaoEliminar = False
        Me.dtgGrupos.BotaoExcluirAlturaBotao = 23
        Me.dtgGrupos.BotaoExcluirGerarBotao = True
        Me.dtgGrupos.BotaoExcluirTitulo = "Excluir"
        Me.dtgGrupos.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgGrupos.BotaoExcluirToolTip = "Excluir"
        Me.dtgGrupos.BotaoExcluirVisible = False
        Me.dtgGrupos.BotaoImprimirEnabled = False
        Me.dtgGrupos.BotaoImprimirText = "Imprimir"
        Me.dtgGrupos.BotaoImprimirVisible = True
        Me.dtgGrupos.BotaoLimparVisible = True
        Me.dtgGrupos.BotaoLocalizarDefault = True
        Me.dtgGrupos.BotaoLocalizarEnabled = True
        Me.dtgGrupos.BotaoLocalizarText = "Localizar"
        Me.dtgGrupos.BotaoLocalizarVisible = True
        Me.dtgGrupos.BotaoMovBaixo = True
        Me.dtgGrupos.BotaoMovCima = True
        Me.dtgGrupos.BotaoNovoAlturaBotao = 23
        Me.dtgGrupos.BotaoNovoGerarBotao = True
        Me.dtgGrupos.BotaoNovoTitulo = "Novo..."
        Me.dtgGrupos.BotaoNovoTituloBotao = "Novo..."
        Me.dtgGrupos.BotaoNovoToolTip = "Novo"
        Me.dtgGrupos.BotaoNovoVisible = True
        Me.dtgGrupos.BotaoOkEnabled = True
        Me.dtgGrupos.BotaoOkTitulo = "OK"
        Me.dtgGrupos.BotaoRecolherVisible = True
        Me.dtgGrupos.BotaoRodapeEnabled = True
        Me.dtgGrupos.BotaoRodapeText = "Mais"
        Me.dtgGrupos.BotaoRodapeVisible = True
        Me.dtgGrupos.BotoesAlinharAoTopoDoGrid = True
        Me.dtgGrupos.BotoesFecharAjuda = True
        Me.dtgGrupos.BotoesLaterais = True
        Me.dtgGrupos.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Cima_Baixo
        Me.dtgGrupos.CabecalhoMultiLinha = False
        Me.dtgGrupos.CancelaImpressao = False
        Me.dtgGrupos.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuPRLObjSubGrupos"
        ItemMenu1.Nome = "mnuPRLObjSubGrupos"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "SubGrupos"
        ItemMenu1.TituloBotao = "SubGrupos"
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
        ItemMenu2.ItemMenuPai = "mnuPRLObjSubGrupos"
        ItemMenu2.Name = "mnuPRLObjSubGruposNovo"
        ItemMenu2.Nome = "mnuPRLObjSubGruposNovo"
        ItemMenu2.oBotao = Nothing
        ItemMenu2.PossuiPermissao = True
        ItemMenu2.Titulo = "Novo SubGrupo"
        ItemMenu2.TituloBotao = "Novo SubGrupo"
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
        ItemMenu3.Name = "mnuPRLObjAtivar"
        ItemMenu3.Nome = "mnuPRLObjAtivar"
        ItemMenu3.PossuiPermissao = True
        ItemMenu3.Titulo = "Ativar"
        ItemMenu3.TituloBotao = "Ativar"
        ItemMenu3.ToolTip = ""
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
        ItemMenu4.Name = "mnuPRLObjInativar"
        ItemMenu4.Nome = "mnuPRLObjInativar"
        ItemMenu4.PossuiPermissao = True
        ItemMenu4.Titulo = "Inativar"
        ItemMenu4.TituloBotao = "Inativar"
        ItemMenu4.ToolTip = ""
        ItemMenu4.TransacoesAssociadas = ""
        ItemMenu4.Visible = True
        Me.dtgGrupos.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1, ItemMenu2, ItemMenu3, ItemMenu4})
        Me.dtgGrupos.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nroSequencialGrupo"
        ColunaED1.HeaderText = "Código Grupo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codigoGrupo"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.tString
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.BasicoED
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "txtNomeGrupo"
        ColunaED2.HeaderText = "Nome Grupo"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeGrupo"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.tString
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.BasicoED
        ColunaED2.Visible = True
        ColunaED2.Width = 500
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "tpSituacao"
        ColunaED3.HeaderText = "Situação"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "tpSituacao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.tString
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.BasicoED
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.dtgGrupos.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.dtgGrupos.ContadorPlural = "itens listados"
        Me.dtgGrupos.ContadorSingular = "item listado"
        Me.dtgGrupos.Controls.Add(Me.pnlFiltros)
        Me.dtgGrupos.Controls.Add(Me.pnlCredenciado)
        Me.dtgGrupos.Dialogo = False
        Me.dtgGrupos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgGrupos.GridLines = False
        Me.dtgGrupos.InfoStatus = ""
        Me.dtgGrupos.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.tamanho75
        Me.dtgGrupos.LinhaColunaBaseZERO = True
        Me.dtgGrupos.ListaDragImage = Nothing
        Me.dtgGrupos.Location = New System.Drawing.Point(0, 0)
        Me.dtgGrupos.MargemLateralExterna = 7
        Me.dtgGrupos.MargemVerticalExterna = 3
        Me.dtgGrupos.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgGrupos.MultiSelect = True
        Me.dtgGrupos.Name = "dtgGrupos"
        Me.dtgGrupos.NaoSelecionar = False
        Me.dtgGrupos.NiveisTreeView = ""
        Me.dtgGrupos.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgGrupos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgGrupos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgGrupos.PermitirOrdenacaoPorColuna = True
        Me.dtgGrupos.PodeCopiar = True
        Me.dtgGrupos.ReadOnly = False
        Me.dtgGrupos.Size = New System.Drawing.Size(881, 512)
        Me.dtgGrupos.SmallIcons = Nothing
        Me.dtgGrupos.StatusBarVisible = True
        Me.dtgGrupos.TabIndex = 0
        Me.dtgGrupos.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Pesquisa
        Me.dtgGrupos.TituloItemTreeView = ""
        Me.dtgGrupos.ToolTipText = ""
        Me.dtgGrupos.TotalizacaoAtiva = False
        Me.dtgGrupos.VisualizacaoListaArvore = False
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.Add(Me.cboCodigoGrupo)
        Me.pnlFiltros.Controls.Add(Me.cboNomeGrupo)
        Me.pnlFiltros.Controls.Add(Me.cboComponente)
        Me.pnlFiltros.Controls.Add(Me.cboTipoVeiculo)
        Me.pnlFiltros.Location = New System.Drawing.Point(27, 40)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(702, 59)
        Me.pnlFiltros.TabIndex = 1175
        '
        'cboCodigoGrupo
        '
        Me.cboCodigoGrupo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCodigoGrupo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCodigoGrupo.ColDelim = ";"
        Me.cboCodigoGrupo.DisplayMember = ""
        Me.cboCodigoGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboCodigoGrupo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboCodigoGrupo.LabelText = "Código Grupo:"
        Me.cboCodigoGrupo.LeftControl = 78
        Me.cboCodigoGrupo.Location = New System.Drawing.Point(-1, 5)
        Me.cboCodigoGrupo.MaxLength = 0
        Me.cboCodigoGrupo.Name = "cboCodigoGrupo"
        Me.cboCodigoGrupo.NomeChaveHistorico = ""
        Me.cboCodigoGrupo.ReadOnly = False
        Me.cboCodigoGrupo.Size = New System.Drawing.Size(204, 21)
        Me.cboCodigoGrupo.SomenteMaiusculas = False
        Me.cboCodigoGrupo.Sorted = False
        Me.cboCodigoGrupo.TabIndex = 1112
        Me.cboCodigoGrupo.Tipo = NorteNix.Controls.TipoDigitacao.Livre
        Me.cboCodigoGrupo.ToolTipText = ""
        Me.cboCodigoGrupo.UsarHistorico = False
        Me.cboCodigoGrupo.ValueCol = 0
        Me.cboCodigoGrupo.ValueMember = ""
        '
        'cboNomeGrupo
        '
        Me.cboNomeGrupo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboNomeGrupo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboNomeGrupo.ColDelim = ";"
        Me.cboNomeGrupo.DisplayMember = ""
        Me.cboNomeGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboNomeGrupo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboNomeGrupo.LabelText = "Nome Grupo:"
        Me.cboNomeGrupo.LeftControl = 78
        Me.cboNomeGrupo.Location = New System.Drawing.Point(-1, 32)
        Me.cboNomeGrupo.MaxLength = 100
        Me.cboNomeGrupo.Name = "cboNomeGrupo"
        Me.cboNomeGrupo.NomeChaveHistorico = ""
        Me.cboNomeGrupo.ReadOnly = False
        Me.cboNomeGrupo.Size = New System.Drawing.Size(312, 21)
        Me.cboNomeGrupo.SomenteMaiusculas = False
        Me.cboNomeGrupo.Sorted = False
        Me.cboNomeGrupo.TabIndex = 1113
        Me.cboNomeGrupo.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.cboNomeGrupo.ToolTipText = ""
        Me.cboNomeGrupo.UsarHistorico = False
        Me.cboNomeGrupo.ValueCol = 0
        Me.cboNomeGrupo.ValueMember = ""
        '
        'cboComponente
        '
        Me.cboComponente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboComponente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboComponente.ColDelim = ";"
        Me.cboComponente.DisplayMember = ""
        Me.cboComponente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboComponente.LabelText = "Componente:"
        Me.cboComponente.LeftControl = 78
        Me.cboComponente.Location = New System.Drawing.Point(369, 32)
        Me.cboComponente.MaxLength = 0
        Me.cboComponente.Name = "cboComponente"
        Me.cboComponente.NomeChaveHistorico = ""
        Me.cboComponente.ReadOnly = False
        Me.cboComponente.Size = New System.Drawing.Size(312, 21)
        Me.cboComponente.SomenteMaiusculas = False
        Me.cboComponente.Sorted = True
        Me.cboComponente.TabIndex = 1111
        Me.cboComponente.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.cboComponente.ToolTipText = ""
        Me.cboComponente.UsarHistorico = False
        Me.cboComponente.ValueCol = 0
        Me.cboComponente.ValueMember = ""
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
        Me.cboTipoVeiculo.LeftControl = 78
        Me.cboTipoVeiculo.Location = New System.Drawing.Point(369, 5)
        Me.cboTipoVeiculo.MaxLength = 0
        Me.cboTipoVeiculo.Name = "cboTipoVeiculo"
        Me.cboTipoVeiculo.NomeChaveHistorico = ""
        Me.cboTipoVeiculo.ReadOnly = False
        Me.cboTipoVeiculo.Size = New System.Drawing.Size(240, 21)
        Me.cboTipoVeiculo.SomenteMaiusculas = False
        Me.cboTipoVeiculo.Sorted = True
        Me.cboTipoVeiculo.TabIndex = 1110
        Me.cboTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.cboTipoVeiculo.ToolTipText = ""
        Me.cboTipoVeiculo.UsarHistorico = False
        Me.cboTipoVeiculo.ValueCol = 1
        Me.cboTipoVeiculo.ValueMember = ""
        '
        'pnlCredenciado
        '
        Me.pnlCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnlCredenciado.Location = New System.Drawing.Point(27, 12)
        Me.pnlCredenciado.Name = "pnlCredenciado"
        Me.pnlCredenciado.Size = New System.Drawing.Size(702, 28)
        Me.pnlCredenciado.TabIndex = 1174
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
        Me.cbCredenciado.LeftControl = 78
        Me.cbCredenciado.Location = New System.Drawing.Point(0, 3)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(248, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = True
        Me.cbCredenciado.TabIndex = 1173
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Texto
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
        'FrmGrupoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(881, 512)
        Me.Controls.Add(Me.dtgGrupos)
        Me.MinimumSize = New System.Drawing.Size(897, 550)
        Me.Name = "FrmGrupoLista"
        Me.Text = "Lista Grupos"
        Me.dtgGrupos.ResumeLayout(False)
        Me.dtgGrupos.PerformLayout()
        Me.pnlFiltros.ResumeLayout(False)
        Me.pnlCredenciado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgGrupos As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnlCredenciado As System.Windows.Forms.Panel
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents cboCodigoGrupo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboNomeGrupo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboComponente As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboTipoVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider

End Class
