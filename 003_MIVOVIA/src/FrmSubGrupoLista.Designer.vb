<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSubGrupoLista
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
        Dim ItemMenu14 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu15 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgSubGrupos = New NorteNix.Controls.Listas.prDataGrid
        Me.pnlCredenciado = New System.Windows.Forms.Panel
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.pnlFiltros = New System.Windows.Forms.Panel
        Me.cboCodigoSubGrupo = New NorteNix.Controls.Gerais.prCombo
        Me.cboGrupo = New NorteNix.Controls.Gerais.prCombo
        Me.cboNomeSubGrupo = New NorteNix.Controls.Gerais.prCombo
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgSubGrupos.SuspendLayout()
        Me.pnlCredenciado.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgSubGrupos
        '
        Me.dtgSubGrupos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgSubGrupos.BarraCriteriosAltura = 110
        Me.dtgSubGrupos.BarraCriteriosAtiva = True
        Me.dtgSubGrupos.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgSubGrupos.BarraCriteriosInfoMsg = ""
        Me.dtgSubGrupos.BarraCriteriosSSTab = Nothing
        Me.dtgSubGrupos.BotaoDetalhesAlturaBotao = 23
        Me.dtgSubGrupos.BotaoDetalhesGerarBotao = True
        Me.dtgSubGrupos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgSubGrupos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgSubGrupos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgSubGrupos.BotaoDetalhesVisible = True
        Me.dtgSubGrupos.BotaoEditarAlturaBotao = 23
        Me.dtgSubGrupos.BotaoEditarGerarBotao = True
        Me.dtgSubGrupos.BotaoEditarTitulo = "Editar..."
        Me.dtgSubGrupos.BotaoEditarTituloBotao = "Editar..."
        Me.dtgSubGrupos.BotaoEditarToolTip = "Editar"
        Me.dtgSubGrupos.BotaoEditarVisible = True
        Me.dtgSubGrupos.BotaoEliminar = False
        Me.dtgSubGrupos.BotaoExcluirAlturaBotao = 23
        Me.dtgSubGrupos.BotaoExcluirGerarBotao = True
        Me.dtgSubGrupos.BotaoExcluirTitulo = "Excluir"
        Me.dtgSubGrupos.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgSubGrupos.BotaoExcluirToolTip = "Excluir"
        Me.dtgSubGrupos.BotaoExcluirVisible = False
        Me.dtgSubGrupos.BotaoImprimirEnabled = False
        Me.dtgSubGrupos.BotaoImprimirText = "Imprimir"
        Me.dtgSubGrupos.BotaoImprimirVisible = True
        Me.dtgSubGrupos.BotaoLimparVisible = True
        Me.dtgSubGrupos.BotaoLocalizarDefault = True
        Me.dtgSubGrupos.BotaoLocalizarEnabled = True
        Me.dtgSubGrupos.BotaoLocalizarText = "Localizar"
        Me.dtgSubGrupos.BotaoLocalizarVisible = True
        Me.dtgSubGrupos.BotaoMovBaixo = True
        Me.dtgSubGrupos.BotaoMovCima = True
        Me.dtgSubGrupos.BotaoNovoAlturaBotao = 23
        Me.dtgSubGrupos.BotaoNovoGerarBotao = True
        Me.dtgSubGrupos.BotaoNovoTitulo = "Novo..."
        Me.dtgSubGrupos.BotaoNovoTituloBotao = "Novo..."
        Me.dtgSubGrupos.BotaoNovoToolTip = "Novo"
        Me.dtgSubGrupos.BotaoNovoVisible = True
        Me.dtgSubGrupos.BotaoOkEnabled = True
        Me.dtgSubGrupos.BotaoOkTitulo = "OK"
        Me.dtgSubGrupos.BotaoRecolherVisible = True
        Me.dtgSubGrupos.BotaoRodapeEnabled = True
        Me.dtgSubGrupos.BotaoRodapeText = "Mais"
        Me.dtgSubGrupos.BotaoRodapeVisible = True
        Me.dtgSubGrupos.BotoesAlinharAoTopoDoGrid = True
        Me.dtgSubGrupos.BotoesFecharAjuda = True
        Me.dtgSubGrupos.BotoesLaterais = True
        Me.dtgSubGrupos.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Invisivel
        Me.dtgSubGrupos.CabecalhoMultiLinha = False
        Me.dtgSubGrupos.CancelaImpressao = False
        Me.dtgSubGrupos.CheckBoxes = False
        ItemMenu14.AlturaBotao = 23
        ItemMenu14.BeginGroup = False
        ItemMenu14.Checked = False
        ItemMenu14.DefaultDblClick = False
        ItemMenu14.DisponivelEmReadOnly = True
        ItemMenu14.Enabled = True
        ItemMenu14.GerarBotao = True
        ItemMenu14.Icone = Nothing
        ItemMenu14.ItemMenuPai = ""
        ItemMenu14.Name = "mnuPRLObjAtivar"
        ItemMenu14.Nome = "mnuPRLObjAtivar"
        ItemMenu14.PossuiPermissao = True
        ItemMenu14.Titulo = "Ativar"
        ItemMenu14.TituloBotao = "Ativar"
        ItemMenu14.ToolTip = ""
        ItemMenu14.TransacoesAssociadas = ""
        ItemMenu14.Visible = True
        ItemMenu15.AlturaBotao = 23
        ItemMenu15.BeginGroup = False
        ItemMenu15.Checked = False
        ItemMenu15.DefaultDblClick = False
        ItemMenu15.DisponivelEmReadOnly = True
        ItemMenu15.Enabled = True
        ItemMenu15.GerarBotao = True
        ItemMenu15.Icone = Nothing
        ItemMenu15.ItemMenuPai = ""
        ItemMenu15.Name = "mnuPRLObjInativar"
        ItemMenu15.Nome = "mnuPRLObjInativar"
        ItemMenu15.PossuiPermissao = True
        ItemMenu15.Titulo = "Inativar"
        ItemMenu15.TituloBotao = "Inativar"
        ItemMenu15.ToolTip = ""
        ItemMenu15.TransacoesAssociadas = ""
        ItemMenu15.Visible = True
        Me.dtgSubGrupos.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu14, ItemMenu15})
        Me.dtgSubGrupos.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nroSequencialSubgrupo"
        ColunaED1.HeaderText = "Código SubGrupo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codigoSubGrupo"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.NaoDefinido
        ColunaED1.Visible = True
        ColunaED1.Width = 120
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "txtNomeSubgrupo"
        ColunaED2.HeaderText = "Nome SubGrupo"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = True
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeSubGrupo"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.NaoDefinido
        ColunaED2.Visible = True
        ColunaED2.Width = 500
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Nome Grupo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "nomeGrupo"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.NaoDefinido
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "tpSituacao"
        ColunaED4.HeaderText = "Situação"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = True
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "tpSituacao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.NaoDefinido
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        Me.dtgSubGrupos.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4})
        Me.dtgSubGrupos.ContadorPlural = "itens listados"
        Me.dtgSubGrupos.ContadorSingular = "item listado"
        Me.dtgSubGrupos.Controls.Add(Me.pnlCredenciado)
        Me.dtgSubGrupos.Controls.Add(Me.pnlFiltros)
        Me.dtgSubGrupos.Dialogo = False
        Me.dtgSubGrupos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgSubGrupos.GridLines = False
        Me.dtgSubGrupos.InfoStatus = ""
        Me.dtgSubGrupos.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Normal
        Me.dtgSubGrupos.LinhaColunaBaseZERO = True
        Me.dtgSubGrupos.ListaDragImage = Nothing
        Me.dtgSubGrupos.Location = New System.Drawing.Point(0, 0)
        Me.dtgSubGrupos.MargemLateralExterna = 7
        Me.dtgSubGrupos.MargemVerticalExterna = 3
        Me.dtgSubGrupos.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgSubGrupos.MultiSelect = True
        Me.dtgSubGrupos.Name = "dtgSubGrupos"
        Me.dtgSubGrupos.NaoSelecionar = False
        Me.dtgSubGrupos.NiveisTreeView = ""
        Me.dtgSubGrupos.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgSubGrupos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgSubGrupos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgSubGrupos.PermitirOrdenacaoPorColuna = True
        Me.dtgSubGrupos.PodeCopiar = True
        Me.dtgSubGrupos.ReadOnly = False
        Me.dtgSubGrupos.Size = New System.Drawing.Size(881, 512)
        Me.dtgSubGrupos.SmallIcons = Nothing
        Me.dtgSubGrupos.StatusBarVisible = True
        Me.dtgSubGrupos.TabIndex = 0
        Me.dtgSubGrupos.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.PRCustomGrid
        Me.dtgSubGrupos.TituloItemTreeView = ""
        Me.dtgSubGrupos.ToolTipText = ""
        Me.dtgSubGrupos.TotalizacaoAtiva = False
        Me.dtgSubGrupos.VisualizacaoListaArvore = False
        '
        'pnlCredenciado
        '
        Me.pnlCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnlCredenciado.Location = New System.Drawing.Point(15, 13)
        Me.pnlCredenciado.Name = "pnlCredenciado"
        Me.pnlCredenciado.Size = New System.Drawing.Size(721, 28)
        Me.pnlCredenciado.TabIndex = 1175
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
        Me.cbCredenciado.LeftControl = 100
        Me.cbCredenciado.Location = New System.Drawing.Point(0, 3)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(226, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = True
        Me.cbCredenciado.TabIndex = 1173
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.String
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.Add(Me.cboCodigoSubGrupo)
        Me.pnlFiltros.Controls.Add(Me.cboGrupo)
        Me.pnlFiltros.Controls.Add(Me.cboNomeSubGrupo)
        Me.pnlFiltros.Location = New System.Drawing.Point(12, 44)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(721, 59)
        Me.pnlFiltros.TabIndex = 1155
        '
        'cboCodigoSubGrupo
        '
        Me.cboCodigoSubGrupo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCodigoSubGrupo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCodigoSubGrupo.ColDelim = ";"
        Me.cboCodigoSubGrupo.DisplayMember = ""
        Me.cboCodigoSubGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboCodigoSubGrupo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboCodigoSubGrupo.LabelText = "Código Subgrupo:"
        Me.cboCodigoSubGrupo.LeftControl = 100
        Me.cboCodigoSubGrupo.Location = New System.Drawing.Point(3, 3)
        Me.cboCodigoSubGrupo.MaxLength = 0
        Me.cboCodigoSubGrupo.Name = "cboCodigoSubGrupo"
        Me.cboCodigoSubGrupo.NomeChaveHistorico = ""
        Me.cboCodigoSubGrupo.ReadOnly = False
        Me.cboCodigoSubGrupo.Size = New System.Drawing.Size(226, 21)
        Me.cboCodigoSubGrupo.SomenteMaiusculas = False
        Me.cboCodigoSubGrupo.Sorted = False
        Me.cboCodigoSubGrupo.TabIndex = 1108
        Me.cboCodigoSubGrupo.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.cboCodigoSubGrupo.ToolTipText = ""
        Me.cboCodigoSubGrupo.UsarHistorico = False
        Me.cboCodigoSubGrupo.ValueCol = 0
        Me.cboCodigoSubGrupo.ValueMember = ""
        '
        'cboGrupo
        '
        Me.cboGrupo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboGrupo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboGrupo.ColDelim = ";"
        Me.cboGrupo.DisplayMember = ""
        Me.cboGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGrupo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboGrupo.LabelText = "Grupo:"
        Me.cboGrupo.LeftControl = 45
        Me.cboGrupo.Location = New System.Drawing.Point(373, 27)
        Me.cboGrupo.MaxLength = 0
        Me.cboGrupo.Name = "cboGrupo"
        Me.cboGrupo.NomeChaveHistorico = ""
        Me.cboGrupo.ReadOnly = False
        Me.cboGrupo.Size = New System.Drawing.Size(279, 21)
        Me.cboGrupo.SomenteMaiusculas = False
        Me.cboGrupo.Sorted = False
        Me.cboGrupo.TabIndex = 1109
        Me.cboGrupo.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.cboGrupo.ToolTipText = ""
        Me.cboGrupo.UsarHistorico = False
        Me.cboGrupo.ValueCol = 0
        Me.cboGrupo.ValueMember = ""
        '
        'cboNomeSubGrupo
        '
        Me.cboNomeSubGrupo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboNomeSubGrupo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboNomeSubGrupo.ColDelim = ";"
        Me.cboNomeSubGrupo.DisplayMember = ""
        Me.cboNomeSubGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboNomeSubGrupo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboNomeSubGrupo.LabelText = "Nome Subgrupo:"
        Me.cboNomeSubGrupo.LeftControl = 100
        Me.cboNomeSubGrupo.Location = New System.Drawing.Point(3, 27)
        Me.cboNomeSubGrupo.MaxLength = 0
        Me.cboNomeSubGrupo.Name = "cboNomeSubGrupo"
        Me.cboNomeSubGrupo.NomeChaveHistorico = ""
        Me.cboNomeSubGrupo.ReadOnly = False
        Me.cboNomeSubGrupo.Size = New System.Drawing.Size(334, 21)
        Me.cboNomeSubGrupo.SomenteMaiusculas = False
        Me.cboNomeSubGrupo.Sorted = False
        Me.cboNomeSubGrupo.TabIndex = 1109
        Me.cboNomeSubGrupo.Tipo = NorteNix.Controls.TipoDigitacao.String
        Me.cboNomeSubGrupo.ToolTipText = ""
        Me.cboNomeSubGrupo.UsarHistorico = False
        Me.cboNomeSubGrupo.ValueCol = 0
        Me.cboNomeSubGrupo.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmSubGrupoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(881, 512)
        Me.Controls.Add(Me.dtgSubGrupos)
        Me.MinimumSize = New System.Drawing.Size(633, 336)
        Me.Name = "FrmSubGrupoLista"
        Me.Text = "Lista SubGrupos"
        Me.dtgSubGrupos.ResumeLayout(False)
        Me.dtgSubGrupos.PerformLayout()
        Me.pnlCredenciado.ResumeLayout(False)
        Me.pnlFiltros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgSubGrupos As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cboNomeSubGrupo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboCodigoSubGrupo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboGrupo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents pnlCredenciado As System.Windows.Forms.Panel
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
