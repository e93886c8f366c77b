<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJanelaIncidenteLista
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
        Dim mnuPRLObjAtivar1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjInativar1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim colNroIncidente As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColDescricao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colDataOcorrencia As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colDataInicial As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colDataFinal As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colSituacao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgJanelaIncidente = New NorteNix.Controls.Listas.prDataGrid
        Me.pnlFiltros = New System.Windows.Forms.Panel
        Me.txtDtInicio = New NorteNix.Controls.Gerais.prDataHora
        Me.txtDtOcorrencia = New NorteNix.Controls.Gerais.prDataHora
        Me.cboNroIncidente = New NorteNix.Controls.Gerais.prCombo
        Me.dtgJanelaIncidente.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgJanelaIncidente
        '
        Me.dtgJanelaIncidente.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgJanelaIncidente.BarraCriteriosAltura = 80
        Me.dtgJanelaIncidente.BarraCriteriosAtiva = True
        Me.dtgJanelaIncidente.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgJanelaIncidente.BarraCriteriosInfoMsg = ""
        Me.dtgJanelaIncidente.BarraCriteriosSSTab = Nothing
        Me.dtgJanelaIncidente.BotaoDetalhesAlturaBotao = 23
        Me.dtgJanelaIncidente.BotaoDetalhesGerarBotao = True
        Me.dtgJanelaIncidente.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgJanelaIncidente.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgJanelaIncidente.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgJanelaIncidente.BotaoDetalhesVisible = True
        Me.dtgJanelaIncidente.BotaoEditarAlturaBotao = 23
        Me.dtgJanelaIncidente.BotaoEditarGerarBotao = True
        Me.dtgJanelaIncidente.BotaoEditarTitulo = "Editar..."
        Me.dtgJanelaIncidente.BotaoEditarTituloBotao = "Editar..."
        Me.dtgJanelaIncidente.BotaoEditarToolTip = "Editar"
        Me.dtgJanelaIncidente.BotaoEditarVisible = True
        Me.dtgJanelaIncidente.BotaoEliminar = False
        Me.dtgJanelaIncidente.BotaoExcluirAlturaBotao = 23
        Me.dtgJanelaIncidente.BotaoExcluirGerarBotao = True
        Me.dtgJanelaIncidente.BotaoExcluirTitulo = "Excluir"
        Me.dtgJanelaIncidente.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgJanelaIncidente.BotaoExcluirToolTip = "Excluir"
        Me.dtgJanelaIncidente.BotaoExcluirVisible = False
        Me.dtgJanelaIncidente.BotaoImprimirEnabled = False
        Me.dtgJanelaIncidente.BotaoImprimirText = "Imprimir"
        Me.dtgJanelaIncidente.BotaoImprimirVisible = True
        Me.dtgJanelaIncidente.BotaoLimparVisible = True
        Me.dtgJanelaIncidente.BotaoLocalizarDefault = True
        Me.dtgJanelaIncidente.BotaoLocalizarEnabled = True
        Me.dtgJanelaIncidente.BotaoLocalizarText = "Localizar"
        Me.dtgJanelaIncidente.BotaoLocalizarVisible = True
        Me.dtgJanelaIncidente.BotaoMovBaixo = True
        Me.dtgJanelaIncidente.BotaoMovCima = True
        Me.dtgJanelaIncidente.BotaoNovoAlturaBotao = 23
        Me.dtgJanelaIncidente.BotaoNovoGerarBotao = True
        Me.dtgJanelaIncidente.BotaoNovoTitulo = "Novo..."
        Me.dtgJanelaIncidente.BotaoNovoTituloBotao = "Novo..."
        Me.dtgJanelaIncidente.BotaoNovoToolTip = "Novo"
        Me.dtgJanelaIncidente.BotaoNovoVisible = True
        Me.dtgJanelaIncidente.BotaoOkEnabled = True
        Me.dtgJanelaIncidente.BotaoOkTitulo = "OK"
        Me.dtgJanelaIncidente.BotaoRecolherVisible = True
        Me.dtgJanelaIncidente.BotaoRodapeEnabled = True
        Me.dtgJanelaIncidente.BotaoRodapeText = "Mais"
        Me.dtgJanelaIncidente.BotaoRodapeVisible = True
        Me.dtgJanelaIncidente.BotoesAlinharAoTopoDoGrid = True
        Me.dtgJanelaIncidente.BotoesFecharAjuda = True
        Me.dtgJanelaIncidente.BotoesLaterais = True
        Me.dtgJanelaIncidente.BotoesMovimentoItens = CType(0, NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.dtgJanelaIncidente.CabecalhoMultiLinha = False
        Me.dtgJanelaIncidente.CancelaImpressao = False
        Me.dtgJanelaIncidente.CheckBoxes = False
        mnuPRLObjAtivar1.AlturaBotao = 23
        mnuPRLObjAtivar1.BeginGroup = False
        mnuPRLObjAtivar1.Checked = False
        mnuPRLObjAtivar1.DefaultDblClick = False
        mnuPRLObjAtivar1.DisponivelEmReadOnly = True
        mnuPRLObjAtivar1.Enabled = True
        mnuPRLObjAtivar1.GerarBotao = True
        mnuPRLObjAtivar1.Icone = Nothing
        mnuPRLObjAtivar1.ItemMenuPai = ""
        mnuPRLObjAtivar1.Name = "mnuPRLObjAtivar"
        mnuPRLObjAtivar1.Nome = "mnuPRLObjAtivar"
        mnuPRLObjAtivar1.PossuiPermissao = True
        mnuPRLObjAtivar1.Titulo = "Ativar"
        mnuPRLObjAtivar1.TituloBotao = "Ativar"
        mnuPRLObjAtivar1.ToolTip = ""
        mnuPRLObjAtivar1.TransacoesAssociadas = ""
        mnuPRLObjAtivar1.Visible = True
        mnuPRLObjInativar1.AlturaBotao = 23
        mnuPRLObjInativar1.BeginGroup = False
        mnuPRLObjInativar1.Checked = False
        mnuPRLObjInativar1.DefaultDblClick = False
        mnuPRLObjInativar1.DisponivelEmReadOnly = True
        mnuPRLObjInativar1.Enabled = True
        mnuPRLObjInativar1.GerarBotao = True
        mnuPRLObjInativar1.Icone = Nothing
        mnuPRLObjInativar1.ItemMenuPai = ""
        mnuPRLObjInativar1.Name = "mnuPRLObjInativar"
        mnuPRLObjInativar1.Nome = "mnuPRLObjInativar"
        mnuPRLObjInativar1.PossuiPermissao = True
        mnuPRLObjInativar1.Titulo = "Inativar"
        mnuPRLObjInativar1.TituloBotao = "Inativar"
        mnuPRLObjInativar1.ToolTip = ""
        mnuPRLObjInativar1.TransacoesAssociadas = ""
        mnuPRLObjInativar1.Visible = True
        Me.dtgJanelaIncidente.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {mnuPRLObjAtivar1, mnuPRLObjInativar1})
        Me.dtgJanelaIncidente.ColumnHeadersVisible = True
        colNroIncidente.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colNroIncidente.ColunaFinal = -1
        colNroIncidente.ColunaInicial = -1
        colNroIncidente.ColunaPai = ""
        colNroIncidente.DataPropertyName = "nroIncidenteUsd"
        colNroIncidente.HeaderText = "Nro Incidente"
        colNroIncidente.Historico_PRCombos = ""
        colNroIncidente.Mascara = ""
        colNroIncidente.MontaCelulaPorEvento = False
        colNroIncidente.Mostrar_Codigo_Dominio = False
        colNroIncidente.Name = "nroIncidente"
        colNroIncidente.Nivel = 0
        colNroIncidente.Ordenavel = True
        colNroIncidente.ReadOnly = True
        colNroIncidente.Somatorio = False
        colNroIncidente.Tabela_Dominio = ""
        colNroIncidente.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colNroIncidente.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colNroIncidente.Visible = True
        colNroIncidente.Width = 100
        ColDescricao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColDescricao.ColunaFinal = -1
        ColDescricao.ColunaInicial = -1
        ColDescricao.ColunaPai = ""
        ColDescricao.DataPropertyName = "descricao"
        ColDescricao.HeaderText = "Descrição"
        ColDescricao.Historico_PRCombos = ""
        ColDescricao.Mascara = ""
        ColDescricao.MontaCelulaPorEvento = False
        ColDescricao.Mostrar_Codigo_Dominio = False
        ColDescricao.Name = "descricao"
        ColDescricao.Nivel = 0
        ColDescricao.Ordenavel = True
        ColDescricao.ReadOnly = True
        ColDescricao.Somatorio = False
        ColDescricao.Tabela_Dominio = ""
        ColDescricao.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColDescricao.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColDescricao.Visible = True
        ColDescricao.Width = 200
        colDataOcorrencia.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colDataOcorrencia.ColunaFinal = -1
        colDataOcorrencia.ColunaInicial = -1
        colDataOcorrencia.ColunaPai = ""
        colDataOcorrencia.DataPropertyName = "dtOcorrencia"
        colDataOcorrencia.HeaderText = "Data Ocorrência"
        colDataOcorrencia.Historico_PRCombos = ""
        colDataOcorrencia.Mascara = ""
        colDataOcorrencia.MontaCelulaPorEvento = False
        colDataOcorrencia.Mostrar_Codigo_Dominio = False
        colDataOcorrencia.Name = "dataOcorrencia"
        colDataOcorrencia.Nivel = 0
        colDataOcorrencia.Ordenavel = True
        colDataOcorrencia.ReadOnly = True
        colDataOcorrencia.Somatorio = False
        colDataOcorrencia.Tabela_Dominio = ""
        colDataOcorrencia.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colDataOcorrencia.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colDataOcorrencia.Visible = True
        colDataOcorrencia.Width = 100
        colDataInicial.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colDataInicial.ColunaFinal = -1
        colDataInicial.ColunaInicial = -1
        colDataInicial.ColunaPai = ""
        colDataInicial.DataPropertyName = "dthInicial"
        colDataInicial.HeaderText = "Data Início"
        colDataInicial.Historico_PRCombos = ""
        colDataInicial.Mascara = ""
        colDataInicial.MontaCelulaPorEvento = False
        colDataInicial.Mostrar_Codigo_Dominio = False
        colDataInicial.Name = "dataInicial"
        colDataInicial.Nivel = 0
        colDataInicial.Ordenavel = True
        colDataInicial.ReadOnly = True
        colDataInicial.Somatorio = False
        colDataInicial.Tabela_Dominio = ""
        colDataInicial.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colDataInicial.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colDataInicial.Visible = True
        colDataInicial.Width = 100
        colDataFinal.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colDataFinal.ColunaFinal = -1
        colDataFinal.ColunaInicial = -1
        colDataFinal.ColunaPai = ""
        colDataFinal.DataPropertyName = "dthFinal"
        colDataFinal.HeaderText = "Data Final"
        colDataFinal.Historico_PRCombos = ""
        colDataFinal.Mascara = ""
        colDataFinal.MontaCelulaPorEvento = False
        colDataFinal.Mostrar_Codigo_Dominio = False
        colDataFinal.Name = "dataFinal"
        colDataFinal.Nivel = 0
        colDataFinal.Ordenavel = True
        colDataFinal.ReadOnly = True
        colDataFinal.Somatorio = False
        colDataFinal.Tabela_Dominio = ""
        colDataFinal.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colDataFinal.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colDataFinal.Visible = True
        colDataFinal.Width = 100
        colSituacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colSituacao.ColunaFinal = -1
        colSituacao.ColunaInicial = -1
        colSituacao.ColunaPai = ""
        colSituacao.DataPropertyName = ""
        colSituacao.HeaderText = "Situação"
        colSituacao.Historico_PRCombos = ""
        colSituacao.Mascara = ""
        colSituacao.MontaCelulaPorEvento = True
        colSituacao.Mostrar_Codigo_Dominio = False
        colSituacao.Name = "situacao"
        colSituacao.Nivel = 0
        colSituacao.Ordenavel = True
        colSituacao.ReadOnly = True
        colSituacao.Somatorio = False
        colSituacao.Tabela_Dominio = ""
        colSituacao.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        colSituacao.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        colSituacao.Visible = True
        colSituacao.Width = 100
        Me.dtgJanelaIncidente.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {colNroIncidente, ColDescricao, colDataOcorrencia, colDataInicial, colDataFinal, colSituacao})
        Me.dtgJanelaIncidente.ContadorPlural = "itens listados"
        Me.dtgJanelaIncidente.ContadorSingular = "item listado"
        Me.dtgJanelaIncidente.Controls.Add(Me.pnlFiltros)
        Me.dtgJanelaIncidente.Dialogo = False
        Me.dtgJanelaIncidente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgJanelaIncidente.GridLines = False
        Me.dtgJanelaIncidente.InfoStatus = ""
        Me.dtgJanelaIncidente.LaguraBotoesLaterais = CType(75, NorteNix.Controls.Listas.enLarguraBotoesLaterais)
        Me.dtgJanelaIncidente.LinhaColunaBaseZERO = True
        Me.dtgJanelaIncidente.ListaDragImage = Nothing
        Me.dtgJanelaIncidente.Location = New System.Drawing.Point(0, 0)
        Me.dtgJanelaIncidente.MargemLateralExterna = 7
        Me.dtgJanelaIncidente.MargemVerticalExterna = 3
        Me.dtgJanelaIncidente.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgJanelaIncidente.MultiSelect = True
        Me.dtgJanelaIncidente.Name = "dtgJanelaIncidente"
        Me.dtgJanelaIncidente.NaoSelecionar = False
        Me.dtgJanelaIncidente.NiveisTreeView = ""
        Me.dtgJanelaIncidente.OrientacaoImpressao = CType(0, NorteNix.Util.Relatorios.OrientacaoImpressao)
        Me.dtgJanelaIncidente.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgJanelaIncidente.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgJanelaIncidente.PermitirOrdenacaoPorColuna = True
        Me.dtgJanelaIncidente.PodeCopiar = True
        Me.dtgJanelaIncidente.ReadOnly = False
        Me.dtgJanelaIncidente.Size = New System.Drawing.Size(860, 467)
        Me.dtgJanelaIncidente.SmallIcons = Nothing
        Me.dtgJanelaIncidente.StatusBarVisible = True
        Me.dtgJanelaIncidente.TabIndex = 1
        Me.dtgJanelaIncidente.TipoDeVisualizacaoSelecionado = CType(1, NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao)
        Me.dtgJanelaIncidente.TituloItemTreeView = ""
        Me.dtgJanelaIncidente.ToolTipText = ""
        Me.dtgJanelaIncidente.TotalizacaoAtiva = False
        Me.dtgJanelaIncidente.VisualizacaoListaArvore = False
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.Add(Me.txtDtInicio)
        Me.pnlFiltros.Controls.Add(Me.txtDtOcorrencia)
        Me.pnlFiltros.Controls.Add(Me.cboNroIncidente)
        Me.pnlFiltros.Location = New System.Drawing.Point(12, 12)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(702, 59)
        Me.pnlFiltros.TabIndex = 1175
        '
        'txtDtInicio
        '
        Me.txtDtInicio.AutoTab = False
        Me.txtDtInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDtInicio.DataMaxima = "Hoje"
        Me.txtDtInicio.DataMinima = ""
        Me.txtDtInicio.ExibeCalendario = True
        Me.txtDtInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDtInicio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtInicio.LabelText = "Data Inicio:"
        Me.txtDtInicio.LeftControl = 93
        Me.txtDtInicio.Location = New System.Drawing.Point(483, 22)
        Me.txtDtInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDtInicio.Name = "txtDtInicio"
        Me.txtDtInicio.NoBorderReadOnly = False
        Me.txtDtInicio.Obrigatorio = False
        Me.txtDtInicio.ReadOnly = False
        Me.txtDtInicio.SelTextNoFoco = False
        Me.txtDtInicio.Size = New System.Drawing.Size(187, 20)
        Me.txtDtInicio.TabIndex = 1114
        Me.txtDtInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtInicio.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.dataCompleta
        Me.txtDtInicio.ToolTipText = ""
        '
        'txtDtOcorrencia
        '
        Me.txtDtOcorrencia.AutoTab = False
        Me.txtDtOcorrencia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDtOcorrencia.DataMaxima = "Hoje"
        Me.txtDtOcorrencia.DataMinima = ""
        Me.txtDtOcorrencia.ExibeCalendario = True
        Me.txtDtOcorrencia.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDtOcorrencia.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtOcorrencia.LabelText = "Data Ocorrência:"
        Me.txtDtOcorrencia.LeftControl = 93
        Me.txtDtOcorrencia.Location = New System.Drawing.Point(266, 22)
        Me.txtDtOcorrencia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDtOcorrencia.Name = "txtDtOcorrencia"
        Me.txtDtOcorrencia.NoBorderReadOnly = False
        Me.txtDtOcorrencia.Obrigatorio = False
        Me.txtDtOcorrencia.ReadOnly = False
        Me.txtDtOcorrencia.SelTextNoFoco = False
        Me.txtDtOcorrencia.Size = New System.Drawing.Size(187, 20)
        Me.txtDtOcorrencia.TabIndex = 1114
        Me.txtDtOcorrencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtOcorrencia.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.dataCompleta
        Me.txtDtOcorrencia.ToolTipText = ""
        '
        'cboNroIncidente
        '
        Me.cboNroIncidente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboNroIncidente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboNroIncidente.ColDelim = ";"
        Me.cboNroIncidente.DisplayMember = ""
        Me.cboNroIncidente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboNroIncidente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboNroIncidente.LabelText = "Nro Incidente:"
        Me.cboNroIncidente.LeftControl = 78
        Me.cboNroIncidente.Location = New System.Drawing.Point(3, 21)
        Me.cboNroIncidente.MaxLength = 100
        Me.cboNroIncidente.Name = "cboNroIncidente"
        Me.cboNroIncidente.NomeChaveHistorico = ""
        Me.cboNroIncidente.ReadOnly = False
        Me.cboNroIncidente.Size = New System.Drawing.Size(241, 21)
        Me.cboNroIncidente.SomenteMaiusculas = False
        Me.cboNroIncidente.Sorted = False
        Me.cboNroIncidente.TabIndex = 1113
        Me.cboNroIncidente.Tipo = NorteNix.Controls.TipoDigitacao.texto
        Me.cboNroIncidente.ToolTipText = ""
        Me.cboNroIncidente.UsarHistorico = False
        Me.cboNroIncidente.ValueCol = CType(0, Short)
        Me.cboNroIncidente.ValueMember = ""
        '
        'FrmJanelaIncidenteLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 467)
        Me.Controls.Add(Me.dtgJanelaIncidente)
        Me.MinimumSize = New System.Drawing.Size(284, 262)
        Me.Name = "FrmJanelaIncidenteLista"
        Me.Text = "Janelas de Incidentes"
        Me.dtgJanelaIncidente.ResumeLayout(False)
        Me.dtgJanelaIncidente.PerformLayout()
        Me.pnlFiltros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgJanelaIncidente As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents txtDtInicio As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtDtOcorrencia As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents cboNroIncidente As NorteNix.Controls.Gerais.prCombo
End Class
