<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPesquisaMarcaModelo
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
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED10 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPesquisaMarcaModelo))
        Me.dtgMarcaModelo = New NorteNix.Controls.Listas.prDataGrid()
        Me.gpbPesquisa = New System.Windows.Forms.GroupBox()
        Me.txtNomeModelo = New NorteNix.Controls.Gerais.prMask()
        Me.rbComeca = New System.Windows.Forms.RadioButton()
        Me.rbContem = New System.Windows.Forms.RadioButton()
        Me.dtgMarcaModelo.SuspendLayout()
        Me.gpbPesquisa.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgMarcaModelo
        '
        Me.dtgMarcaModelo.AutoSize = True
        Me.dtgMarcaModelo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgMarcaModelo.BarraCriteriosAltura = 120
        Me.dtgMarcaModelo.BarraCriteriosAtiva = True
        Me.dtgMarcaModelo.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgMarcaModelo.BarraCriteriosInfoMsg = ""
        Me.dtgMarcaModelo.BarraCriteriosSSTab = Nothing
        Me.dtgMarcaModelo.BotaoDetalhesAlturaBotao = 23
        Me.dtgMarcaModelo.BotaoDetalhesGerarBotao = True
        Me.dtgMarcaModelo.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgMarcaModelo.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgMarcaModelo.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgMarcaModelo.BotaoDetalhesVisible = False
        Me.dtgMarcaModelo.BotaoEditarAlturaBotao = 23
        Me.dtgMarcaModelo.BotaoEditarGerarBotao = True
        Me.dtgMarcaModelo.BotaoEditarTitulo = "Editar..."
        Me.dtgMarcaModelo.BotaoEditarTituloBotao = "Editar..."
        Me.dtgMarcaModelo.BotaoEditarToolTip = "Editar"
        Me.dtgMarcaModelo.BotaoEditarVisible = False
        Me.dtgMarcaModelo.BotaoEliminar = False
        Me.dtgMarcaModelo.BotaoExcluirAlturaBotao = 23
        Me.dtgMarcaModelo.BotaoExcluirGerarBotao = True
        Me.dtgMarcaModelo.BotaoExcluirTitulo = "Excluir"
        Me.dtgMarcaModelo.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgMarcaModelo.BotaoExcluirToolTip = "Excluir"
        Me.dtgMarcaModelo.BotaoExcluirVisible = False
        Me.dtgMarcaModelo.BotaoImprimirEnabled = False
        Me.dtgMarcaModelo.BotaoImprimirText = "Imprimir"
        Me.dtgMarcaModelo.BotaoImprimirVisible = True
        Me.dtgMarcaModelo.BotaoLimparVisible = True
        Me.dtgMarcaModelo.BotaoLocalizarDefault = True
        Me.dtgMarcaModelo.BotaoLocalizarEnabled = True
        Me.dtgMarcaModelo.BotaoLocalizarText = "Localizar"
        Me.dtgMarcaModelo.BotaoLocalizarVisible = True
        Me.dtgMarcaModelo.BotaoMovBaixo = True
        Me.dtgMarcaModelo.BotaoMovCima = True
        Me.dtgMarcaModelo.BotaoNovoAlturaBotao = 23
        Me.dtgMarcaModelo.BotaoNovoGerarBotao = True
        Me.dtgMarcaModelo.BotaoNovoTitulo = "Novo..."
        Me.dtgMarcaModelo.BotaoNovoTituloBotao = "Novo..."
        Me.dtgMarcaModelo.BotaoNovoToolTip = "Novo"
        Me.dtgMarcaModelo.BotaoNovoVisible = False
        Me.dtgMarcaModelo.BotaoOkEnabled = True
        Me.dtgMarcaModelo.BotaoOkTitulo = "OK"
        Me.dtgMarcaModelo.BotaoRecolherVisible = True
        Me.dtgMarcaModelo.BotaoRodapeEnabled = True
        Me.dtgMarcaModelo.BotaoRodapeText = "Mais"
        Me.dtgMarcaModelo.BotaoRodapeVisible = True
        Me.dtgMarcaModelo.BotoesAlinharAoTopoDoGrid = True
        Me.dtgMarcaModelo.BotoesFecharAjuda = True
        Me.dtgMarcaModelo.BotoesLaterais = True
        Me.dtgMarcaModelo.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.SemBotoesMovimento
        Me.dtgMarcaModelo.CabecalhoMultiLinha = False
        Me.dtgMarcaModelo.CancelaImpressao = False
        Me.dtgMarcaModelo.CheckBoxes = False
        Me.dtgMarcaModelo.ColumnHeadersVisible = True
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "tipoVeiculoED.txtDescricao"
        ColunaED2.HeaderText = "Tipo Veículo RENAVAM"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "tipoVeiculo"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.colTextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 150
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "marcaED.nomeMarca"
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
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.colTextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 250
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "nomeModelo"
        ColunaED10.HeaderText = "Modelo"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = False
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "nomeModelo"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED10.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.colTextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 200
        Me.dtgMarcaModelo.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED2, ColunaED4, ColunaED10})
        Me.dtgMarcaModelo.ContadorPlural = "modelos listados"
        Me.dtgMarcaModelo.ContadorSingular = "modelo listado"
        Me.dtgMarcaModelo.Controls.Add(Me.gpbPesquisa)
        Me.dtgMarcaModelo.Dialogo = False
        Me.dtgMarcaModelo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgMarcaModelo.GridLines = False
        Me.dtgMarcaModelo.InfoStatus = ""
        Me.dtgMarcaModelo.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.bl75px
        Me.dtgMarcaModelo.LinhaColunaBaseZERO = True
        Me.dtgMarcaModelo.ListaDragImage = Nothing
        Me.dtgMarcaModelo.Location = New System.Drawing.Point(0, 0)
        Me.dtgMarcaModelo.MargemLateralExterna = 7
        Me.dtgMarcaModelo.MargemVerticalExterna = 3
        Me.dtgMarcaModelo.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.dtgMarcaModelo.MultiSelect = False
        Me.dtgMarcaModelo.Name = "dtgMarcaModelo"
        Me.dtgMarcaModelo.NaoSelecionar = False
        Me.dtgMarcaModelo.NiveisTreeView = ""
        Me.dtgMarcaModelo.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgMarcaModelo.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgMarcaModelo.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgMarcaModelo.PermitirOrdenacaoPorColuna = True
        Me.dtgMarcaModelo.PodeCopiar = True
        Me.dtgMarcaModelo.ReadOnly = False
        Me.dtgMarcaModelo.Size = New System.Drawing.Size(881, 512)
        Me.dtgMarcaModelo.SmallIcons = Nothing
        Me.dtgMarcaModelo.StatusBarVisible = True
        Me.dtgMarcaModelo.TabIndex = 0
        Me.dtgMarcaModelo.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.TextBox
        Me.dtgMarcaModelo.TituloItemTreeView = ""
        Me.dtgMarcaModelo.ToolTipText = ""
        Me.dtgMarcaModelo.TotalizacaoAtiva = False
        Me.dtgMarcaModelo.VisualizacaoListaArvore = False
        '
        'gpbPesquisa
        '
        Me.gpbPesquisa.AutoSize = True
        Me.gpbPesquisa.Controls.Add(Me.txtNomeModelo)
        Me.gpbPesquisa.Controls.Add(Me.rbComeca)
        Me.gpbPesquisa.Controls.Add(Me.rbContem)
        Me.gpbPesquisa.Location = New System.Drawing.Point(12, 12)
        Me.gpbPesquisa.Name = "gpbPesquisa"
        Me.gpbPesquisa.Size = New System.Drawing.Size(775, 108)
        Me.gpbPesquisa.TabIndex = 1155
        Me.gpbPesquisa.TabStop = False
        Me.gpbPesquisa.Text = "Pesquisa de Modelo:"
        '
        'txtNomeModelo
        '
        Me.txtNomeModelo.AcceptsReturn = False
        Me.txtNomeModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeModelo.CaracteresAceitos = ""
        Me.txtNomeModelo.CaracteresNaoAceitos = ""
        Me.txtNomeModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeModelo.LabelText = "Modelo:"
        Me.txtNomeModelo.LeftControl = 63
        Me.txtNomeModelo.Location = New System.Drawing.Point(8, 49)
        Me.txtNomeModelo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtNomeModelo.Mask = ""
        Me.txtNomeModelo.MaxLength = 30
        Me.txtNomeModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeModelo.Multiline = False
        Me.txtNomeModelo.Name = "txtNomeModelo"
        Me.txtNomeModelo.NoBorderReadOnly = False
        Me.txtNomeModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeModelo.ReadOnly = False
        Me.txtNomeModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeModelo.SelTextNoFoco = False
        Me.txtNomeModelo.Size = New System.Drawing.Size(372, 20)
        Me.txtNomeModelo.SomenteMaiusculas = True
        Me.txtNomeModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhma
        Me.txtNomeModelo.TabIndex = 1138
        Me.txtNomeModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeModelo.TextMask = ""
        Me.txtNomeModelo.Tipo = NorteNix.Controls.TipoDigitacao.tdNormal
        Me.txtNomeModelo.ToolTipText = ""
        '
        'rbComeca
        '
        Me.rbComeca.AutoSize = True
        Me.rbComeca.Location = New System.Drawing.Point(140, 21)
        Me.rbComeca.Name = "rbComeca"
        Me.rbComeca.Size = New System.Drawing.Size(143, 17)
        Me.rbComeca.TabIndex = 1139
        Me.rbComeca.Text = "Começando com o termo"
        Me.rbComeca.UseVisualStyleBackColor = True
        '
        'rbContem
        '
        Me.rbContem.AutoSize = True
        Me.rbContem.Checked = True
        Me.rbContem.Location = New System.Drawing.Point(8, 21)
        Me.rbContem.Name = "rbContem"
        Me.rbContem.Size = New System.Drawing.Size(109, 17)
        Me.rbContem.TabIndex = 1139
        Me.rbContem.TabStop = True
        Me.rbContem.Text = "Contendo o termo"
        Me.rbContem.UseVisualStyleBackColor = True
        '
        'FrmPesquisaMarcaModelo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(881, 512)
        Me.Controls.Add(Me.dtgMarcaModelo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(548, 334)
        Me.Name = "FrmPesquisaMarcaModelo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informações de Modelo"
        Me.dtgMarcaModelo.ResumeLayout(False)
        Me.dtgMarcaModelo.PerformLayout()
        Me.gpbPesquisa.ResumeLayout(False)
        Me.gpbPesquisa.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgMarcaModelo As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents txtNomeModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents rbComeca As System.Windows.Forms.RadioButton
    Friend WithEvents rbContem As System.Windows.Forms.RadioButton
    Friend WithEvents gpbPesquisa As System.Windows.Forms.GroupBox
End Class
