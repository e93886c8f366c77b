<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMarcaLista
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
        Dim ItemMenu1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu2 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMarcaLista))
        Me.dtgMarca = New NorteNix.Controls.Listas.prDataGrid
        Me.txtMarca = New NorteNix.Controls.Gerais.prMask
        Me.dtgMarca.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgMarca
        '
        Me.dtgMarca.AutoSize = True
        Me.dtgMarca.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgMarca.BarraCriteriosAltura = 80
        Me.dtgMarca.BarraCriteriosAtiva = True
        Me.dtgMarca.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgMarca.BarraCriteriosInfoMsg = ""
        Me.dtgMarca.BarraCriteriosSSTab = Nothing
        Me.dtgMarca.BotaoDetalhesAlturaBotao = 23
        Me.dtgMarca.BotaoDetalhesGerarBotao = True
        Me.dtgMarca.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgMarca.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgMarca.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgMarca.BotaoDetalhesVisible = True
        Me.dtgMarca.BotaoEditarAlturaBotao = 23
        Me.dtgMarca.BotaoEditarGerarBotao = True
        Me.dtgMarca.BotaoEditarTitulo = "Editar..."
        Me.dtgMarca.BotaoEditarTituloBotao = "Editar..."
        Me.dtgMarca.BotaoEditarToolTip = "Editar"
        Me.dtgMarca.BotaoEditarVisible = True
        Me.dtgMarca.BotaoEliminar = False
        Me.dtgMarca.BotaoExcluirAlturaBotao = 23
        Me.dtgMarca.BotaoExcluirGerarBotao = True
        Me.dtgMarca.BotaoExcluirTitulo = "Excluir"
        Me.dtgMarca.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgMarca.BotaoExcluirToolTip = "Excluir"
        Me.dtgMarca.BotaoExcluirVisible = False
        Me.dtgMarca.BotaoImprimirEnabled = False
        Me.dtgMarca.BotaoImprimirText = "Imprimir"
        Me.dtgMarca.BotaoImprimirVisible = True
        Me.dtgMarca.BotaoLimparVisible = True
        Me.dtgMarca.BotaoLocalizarDefault = True
        Me.dtgMarca.BotaoLocalizarEnabled = True
        Me.dtgMarca.BotaoLocalizarText = "Localizar"
        Me.dtgMarca.BotaoLocalizarVisible = True
        Me.dtgMarca.BotaoMovBaixo = True
        Me.dtgMarca.BotaoMovCima = True
        Me.dtgMarca.BotaoNovoAlturaBotao = 23
        Me.dtgMarca.BotaoNovoGerarBotao = True
        Me.dtgMarca.BotaoNovoTitulo = "Novo..."
        Me.dtgMarca.BotaoNovoTituloBotao = "Novo..."
        Me.dtgMarca.BotaoNovoToolTip = "Novo"
        Me.dtgMarca.BotaoNovoVisible = True
        Me.dtgMarca.BotaoOkEnabled = True
        Me.dtgMarca.BotaoOkTitulo = "OK"
        Me.dtgMarca.BotaoRecolherVisible = True
        Me.dtgMarca.BotaoRodapeEnabled = True
        Me.dtgMarca.BotaoRodapeText = "Mais"
        Me.dtgMarca.BotaoRodapeVisible = True
        Me.dtgMarca.BotoesAlinharAoTopoDoGrid = True
        Me.dtgMarca.BotoesFecharAjuda = True
        Me.dtgMarca.BotoesLaterais = True
        Me.dtgMarca.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgMarca.CabecalhoMultiLinha = False
        Me.dtgMarca.CancelaImpressao = False
        Me.dtgMarca.CheckBoxes = False
        Me.dtgMarca.ColumnHeadersVisible = True
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = CType("mnuPRLObjAtivar", Object)
        ItemMenu1.Nome = "mnuPRLObjAtivar"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Ativar"
        ItemMenu1.TituloBotao = "Ativar"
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
        ItemMenu2.Name = CType("mnuPRLObjInativar", Object)
        ItemMenu2.Nome = "mnuPRLObjInativar"
        ItemMenu2.PossuiPermissao = True
        ItemMenu2.Titulo = "Inativar"
        ItemMenu2.TituloBotao = "Inativar"
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        Me.dtgMarca.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1, ItemMenu2})
        Me.dtgMarca.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nomeMarca"
        ColunaED1.HeaderText = "Marca"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "nomeMarca"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.String
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.prColunaED
        ColunaED1.Visible = True
        ColunaED1.Width = 200
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nomeMarcaAgrupadorSite"
        ColunaED2.HeaderText = "Agrupador Site"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeMarcaAgrupadorSite"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.String
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.prColunaED
        ColunaED2.Visible = True
        ColunaED2.Width = 200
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
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.String
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.prColunaED
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.dtgMarca.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.dtgMarca.ContadorPlural = "itens listados"
        Me.dtgMarca.ContadorSingular = "item listado"
        Me.dtgMarca.Controls.Add(Me.txtMarca)
        Me.dtgMarca.Dialogo = False
        Me.dtgMarca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgMarca.GridLines = False
        Me.dtgMarca.InfoStatus = ""
        Me.dtgMarca.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.l75
        Me.dtgMarca.LinhaColunaBaseZERO = True
        Me.dtgMarca.ListaDragImage = Nothing
        Me.dtgMarca.Location = New System.Drawing.Point(0, 0)
        Me.dtgMarca.MargemLateralExterna = 7
        Me.dtgMarca.MargemVerticalExterna = 3
        Me.dtgMarca.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgMarca.MultiSelect = True
        Me.dtgMarca.Name = "dtgMarca"
        Me.dtgMarca.NaoSelecionar = False
        Me.dtgMarca.NiveisTreeView = ""
        Me.dtgMarca.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgMarca.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgMarca.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgMarca.PermitirOrdenacaoPorColuna = True
        Me.dtgMarca.PodeCopiar = True
        Me.dtgMarca.ReadOnly = False
        Me.dtgMarca.Size = New System.Drawing.Size(692, 401)
        Me.dtgMarca.SmallIcons = Nothing
        Me.dtgMarca.StatusBarVisible = True
        Me.dtgMarca.TabIndex = 0
        Me.dtgMarca.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        Me.dtgMarca.TituloItemTreeView = ""
        Me.dtgMarca.ToolTipText = ""
        Me.dtgMarca.TotalizacaoAtiva = False
        Me.dtgMarca.VisualizacaoListaArvore = False
        '
        'txtMarca
        '
        Me.txtMarca.AcceptsReturn = False
        Me.txtMarca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarca.CaracteresAceitos = ""
        Me.txtMarca.CaracteresNaoAceitos = ""
        Me.txtMarca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarca.LabelText = "Marca:"
        Me.txtMarca.LeftControl = 150
        Me.txtMarca.Location = New System.Drawing.Point(12, 21)
        Me.txtMarca.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMarca.Mask = ""
        Me.txtMarca.MaxLength = 100
        Me.txtMarca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarca.Multiline = False
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.NoBorderReadOnly = False
        Me.txtMarca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarca.ReadOnly = False
        Me.txtMarca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarca.SelTextNoFoco = False
        Me.txtMarca.Size = New System.Drawing.Size(517, 20)
        Me.txtMarca.SomenteMaiusculas = True
        Me.txtMarca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Desabilitado
        Me.txtMarca.TabIndex = 2
        Me.txtMarca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarca.TextMask = ""
        Me.txtMarca.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtMarca.ToolTipText = ""
        '
        'FrmMarcaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(692, 401)
        Me.Controls.Add(Me.dtgMarca)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(284, 263)
        Me.Name = "FrmMarcaLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Marca"
        Me.dtgMarca.ResumeLayout(False)
        Me.dtgMarca.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgMarca As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents txtMarca As NorteNix.Controls.Gerais.prMask
End Class
