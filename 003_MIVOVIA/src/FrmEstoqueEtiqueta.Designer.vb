<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueEtiqueta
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
        Dim ItemMenu1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dtgDesmonte = New NorteNix.Controls.Listas.prDataGrid()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.Controls.Add(Me.dtgDesmonte)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 368)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'dtgDesmonte
        '
        Me.dtgDesmonte.BarraCriteriosAltura = 88
        Me.dtgDesmonte.BarraCriteriosAtiva = False
        Me.dtgDesmonte.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgDesmonte.BarraCriteriosInfoMsg = ""
        Me.dtgDesmonte.BarraCriteriosSSTab = Nothing
        Me.dtgDesmonte.BotaoDetalhesAlturaBotao = 23
        Me.dtgDesmonte.BotaoDetalhesGerarBotao = True
        Me.dtgDesmonte.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgDesmonte.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgDesmonte.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgDesmonte.BotaoDetalhesVisible = False
        Me.dtgDesmonte.BotaoEditarAlturaBotao = 23
        Me.dtgDesmonte.BotaoEditarGerarBotao = True
        Me.dtgDesmonte.BotaoEditarTitulo = "Editar..."
        Me.dtgDesmonte.BotaoEditarTituloBotao = "Editar..."
        Me.dtgDesmonte.BotaoEditarToolTip = "Editar"
        Me.dtgDesmonte.BotaoEditarVisible = False
        Me.dtgDesmonte.BotaoEliminar = False
        Me.dtgDesmonte.BotaoExcluirAlturaBotao = 23
        Me.dtgDesmonte.BotaoExcluirGerarBotao = True
        Me.dtgDesmonte.BotaoExcluirTitulo = "Excluir"
        Me.dtgDesmonte.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgDesmonte.BotaoExcluirToolTip = "Excluir"
        Me.dtgDesmonte.BotaoExcluirVisible = False
        Me.dtgDesmonte.BotaoImprimirEnabled = False
        Me.dtgDesmonte.BotaoImprimirText = "Imprimir"
        Me.dtgDesmonte.BotaoImprimirVisible = True
        Me.dtgDesmonte.BotaoLimparVisible = True
        Me.dtgDesmonte.BotaoLocalizarDefault = True
        Me.dtgDesmonte.BotaoLocalizarEnabled = True
        Me.dtgDesmonte.BotaoLocalizarText = "Localizar"
        Me.dtgDesmonte.BotaoLocalizarVisible = True
        Me.dtgDesmonte.BotaoMovBaixo = True
        Me.dtgDesmonte.BotaoMovCima = True
        Me.dtgDesmonte.BotaoNovoAlturaBotao = 23
        Me.dtgDesmonte.BotaoNovoGerarBotao = True
        Me.dtgDesmonte.BotaoNovoTitulo = "Novo..."
        Me.dtgDesmonte.BotaoNovoTituloBotao = "Novo..."
        Me.dtgDesmonte.BotaoNovoToolTip = "Novo"
        Me.dtgDesmonte.BotaoNovoVisible = False
        Me.dtgDesmonte.BotaoOkEnabled = True
        Me.dtgDesmonte.BotaoOkTitulo = "OK"
        Me.dtgDesmonte.BotaoRecolherVisible = True
        Me.dtgDesmonte.BotaoRodapeEnabled = True
        Me.dtgDesmonte.BotaoRodapeText = "Mais"
        Me.dtgDesmonte.BotaoRodapeVisible = False
        Me.dtgDesmonte.BotoesAlinharAoTopoDoGrid = True
        Me.dtgDesmonte.BotoesFecharAjuda = True
        Me.dtgDesmonte.BotoesLaterais = True
        Me.dtgDesmonte.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgDesmonte.CabecalhoMultiLinha = False
        Me.dtgDesmonte.CancelaImpressao = False
        Me.dtgDesmonte.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuPRLObjEtiqueta"
        ItemMenu1.Nome = "mnuPRLObjEtiqueta"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Etiquetas"
        ItemMenu1.TituloBotao = "Etiquetas"
        ItemMenu1.ToolTip = "Gerar Etiquetas"
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        Me.dtgDesmonte.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1})
        Me.dtgDesmonte.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nroSequencialCdv"
        ColunaED1.HeaderText = "Nro Estoque"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = True
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "nroSequencialCdv"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.LabelTexto
        ColunaED1.Visible = True
        ColunaED1.Width = 120
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nomeComponente"
        ColunaED2.HeaderText = "Componente"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = True
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeComponente"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.LabelTexto
        ColunaED2.Visible = True
        ColunaED2.Width = 250
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "indImpressaoEtiqueta"
        ColunaED3.HeaderText = "Etiquetado"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "indImpressaoEtiqueta"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.LabelTexto
        ColunaED3.Visible = True
        ColunaED3.Width = 120
        Me.dtgDesmonte.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.dtgDesmonte.ContadorPlural = "itens listados"
        Me.dtgDesmonte.ContadorSingular = "item listado"
        Me.dtgDesmonte.Dialogo = False
        Me.dtgDesmonte.GridLines = False
        Me.dtgDesmonte.InfoStatus = ""
        Me.dtgDesmonte.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Normal
        Me.dtgDesmonte.LinhaColunaBaseZERO = True
        Me.dtgDesmonte.ListaDragImage = Nothing
        Me.dtgDesmonte.Location = New System.Drawing.Point(2, 14)
        Me.dtgDesmonte.MargemLateralExterna = 7
        Me.dtgDesmonte.MargemVerticalExterna = 3
        Me.dtgDesmonte.MultiSelect = True
        Me.dtgDesmonte.Name = "dtgDesmonte"
        Me.dtgDesmonte.NaoSelecionar = True
        Me.dtgDesmonte.NiveisTreeView = ""
        Me.dtgDesmonte.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgDesmonte.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgDesmonte.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgDesmonte.PermitirOrdenacaoPorColuna = True
        Me.dtgDesmonte.PodeCopiar = True
        Me.dtgDesmonte.ReadOnly = False
        Me.dtgDesmonte.Size = New System.Drawing.Size(636, 335)
        Me.dtgDesmonte.SmallIcons = Nothing
        Me.dtgDesmonte.StatusBarVisible = True
        Me.dtgDesmonte.TabIndex = 1
        Me.dtgDesmonte.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Listagem
        Me.dtgDesmonte.TituloItemTreeView = ""
        Me.dtgDesmonte.ToolTipText = ""
        Me.dtgDesmonte.TotalizacaoAtiva = False
        Me.dtgDesmonte.VisualizacaoListaArvore = False
        '
        'FrmEstoqueEtiqueta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(656, 362)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(672, 400)
        Me.MinimumSize = New System.Drawing.Size(672, 400)
        Me.Name = "FrmEstoqueEtiqueta"
        Me.Text = "Itens de Estoque Desmontados"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dtgDesmonte As NorteNix.Controls.Listas.prDataGrid
End Class
