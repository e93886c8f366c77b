<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCredenciadoLista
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
        Dim codCredenciado As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim nomeFantasia As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim tpIntegrado As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim tpSituacao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCredenciadoLista))
        Me.dtgCredenciados = New NorteNix.Controls.Listas.prDataGrid()
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbSim = New System.Windows.Forms.RadioButton()
        Me.rbAndamento = New System.Windows.Forms.RadioButton()
        Me.rbNao = New System.Windows.Forms.RadioButton()
        Me.rbTodos = New System.Windows.Forms.RadioButton()
        Me.dtgCredenciados.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgCredenciados
        '
        Me.dtgCredenciados.AutoSize = True
        Me.dtgCredenciados.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgCredenciados.BarraCriteriosAltura = 80
        Me.dtgCredenciados.BarraCriteriosAtiva = True
        Me.dtgCredenciados.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgCredenciados.BarraCriteriosInfoMsg = ""
        Me.dtgCredenciados.BarraCriteriosSSTab = Nothing
        Me.dtgCredenciados.BotaoDetalhesAlturaBotao = 23
        Me.dtgCredenciados.BotaoDetalhesGerarBotao = True
        Me.dtgCredenciados.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgCredenciados.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgCredenciados.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgCredenciados.BotaoDetalhesVisible = False
        Me.dtgCredenciados.BotaoEditarAlturaBotao = 23
        Me.dtgCredenciados.BotaoEditarGerarBotao = True
        Me.dtgCredenciados.BotaoEditarTitulo = "Editar..."
        Me.dtgCredenciados.BotaoEditarTituloBotao = "Editar..."
        Me.dtgCredenciados.BotaoEditarToolTip = "Editar"
        Me.dtgCredenciados.BotaoEditarVisible = True
        Me.dtgCredenciados.BotaoEliminar = False
        Me.dtgCredenciados.BotaoExcluirAlturaBotao = 23
        Me.dtgCredenciados.BotaoExcluirGerarBotao = True
        Me.dtgCredenciados.BotaoExcluirTitulo = "Excluir"
        Me.dtgCredenciados.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgCredenciados.BotaoExcluirToolTip = "Excluir"
        Me.dtgCredenciados.BotaoExcluirVisible = False
        Me.dtgCredenciados.BotaoImprimirEnabled = False
        Me.dtgCredenciados.BotaoImprimirText = "Imprimir"
        Me.dtgCredenciados.BotaoImprimirVisible = True
        Me.dtgCredenciados.BotaoLimparVisible = True
        Me.dtgCredenciados.BotaoLocalizarDefault = True
        Me.dtgCredenciados.BotaoLocalizarEnabled = True
        Me.dtgCredenciados.BotaoLocalizarText = "Localizar"
        Me.dtgCredenciados.BotaoLocalizarVisible = True
        Me.dtgCredenciados.BotaoMovBaixo = True
        Me.dtgCredenciados.BotaoMovCima = True
        Me.dtgCredenciados.BotaoNovoAlturaBotao = 23
        Me.dtgCredenciados.BotaoNovoGerarBotao = True
        Me.dtgCredenciados.BotaoNovoTitulo = "Novo..."
        Me.dtgCredenciados.BotaoNovoTituloBotao = "Novo..."
        Me.dtgCredenciados.BotaoNovoToolTip = "Novo"
        Me.dtgCredenciados.BotaoNovoVisible = False
        Me.dtgCredenciados.BotaoOkEnabled = True
        Me.dtgCredenciados.BotaoOkTitulo = "OK"
        Me.dtgCredenciados.BotaoRecolherVisible = True
        Me.dtgCredenciados.BotaoRodapeEnabled = True
        Me.dtgCredenciados.BotaoRodapeText = "Mais"
        Me.dtgCredenciados.BotaoRodapeVisible = True
        Me.dtgCredenciados.BotoesAlinharAoTopoDoGrid = True
        Me.dtgCredenciados.BotoesFecharAjuda = True
        Me.dtgCredenciados.BotoesLaterais = True
        Me.dtgCredenciados.BotoesMovimentoItens = CType(0, NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.dtgCredenciados.CabecalhoMultiLinha = False
        Me.dtgCredenciados.CancelaImpressao = False
        Me.dtgCredenciados.CheckBoxes = False
        Me.dtgCredenciados.ColumnHeadersVisible = True
        codCredenciado.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        codCredenciado.ColunaFinal = -1
        codCredenciado.ColunaInicial = -1
        codCredenciado.ColunaPai = ""
        codCredenciado.DataPropertyName = "codCredenciado"
        codCredenciado.HeaderText = "Cod Credenciado"
        codCredenciado.Historico_PRCombos = ""
        codCredenciado.Mascara = ""
        codCredenciado.MontaCelulaPorEvento = False
        codCredenciado.Mostrar_Codigo_Dominio = False
        codCredenciado.Name = "codCredenciado"
        codCredenciado.Nivel = 0
        codCredenciado.Ordenavel = True
        codCredenciado.ReadOnly = True
        codCredenciado.Somatorio = False
        codCredenciado.Tabela_Dominio = ""
        codCredenciado.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        codCredenciado.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        codCredenciado.Visible = True
        codCredenciado.Width = 150
        nomeFantasia.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nomeFantasia.ColunaFinal = -1
        nomeFantasia.ColunaInicial = -1
        nomeFantasia.ColunaPai = ""
        nomeFantasia.DataPropertyName = "nomeFantasia"
        nomeFantasia.HeaderText = "Nome Fantasia"
        nomeFantasia.Historico_PRCombos = ""
        nomeFantasia.Mascara = ""
        nomeFantasia.MontaCelulaPorEvento = False
        nomeFantasia.Mostrar_Codigo_Dominio = False
        nomeFantasia.Name = "nomeFantasia"
        nomeFantasia.Nivel = 0
        nomeFantasia.Ordenavel = True
        nomeFantasia.ReadOnly = True
        nomeFantasia.Somatorio = False
        nomeFantasia.Tabela_Dominio = ""
        nomeFantasia.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        nomeFantasia.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        nomeFantasia.Visible = True
        nomeFantasia.Width = 250
        tpIntegrado.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        tpIntegrado.ColunaFinal = -1
        tpIntegrado.ColunaInicial = -1
        tpIntegrado.ColunaPai = ""
        tpIntegrado.DataPropertyName = ""
        tpIntegrado.HeaderText = "Integrado"
        tpIntegrado.Historico_PRCombos = ""
        tpIntegrado.Mascara = ""
        tpIntegrado.MontaCelulaPorEvento = True
        tpIntegrado.Mostrar_Codigo_Dominio = False
        tpIntegrado.Name = "tpIntegrado"
        tpIntegrado.Nivel = 0
        tpIntegrado.Ordenavel = True
        tpIntegrado.ReadOnly = True
        tpIntegrado.Somatorio = False
        tpIntegrado.Tabela_Dominio = ""
        tpIntegrado.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        tpIntegrado.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        tpIntegrado.Visible = True
        tpIntegrado.Width = 80
        tpSituacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        tpSituacao.ColunaFinal = -1
        tpSituacao.ColunaInicial = -1
        tpSituacao.ColunaPai = ""
        tpSituacao.DataPropertyName = ""
        tpSituacao.HeaderText = "Ativo"
        tpSituacao.Historico_PRCombos = ""
        tpSituacao.Mascara = ""
        tpSituacao.MontaCelulaPorEvento = True
        tpSituacao.Mostrar_Codigo_Dominio = False
        tpSituacao.Name = "tpSituacao"
        tpSituacao.Nivel = 0
        tpSituacao.Ordenavel = True
        tpSituacao.ReadOnly = True
        tpSituacao.Somatorio = False
        tpSituacao.Tabela_Dominio = ""
        tpSituacao.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        tpSituacao.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        tpSituacao.Visible = True
        tpSituacao.Width = 80
        Me.dtgCredenciados.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {codCredenciado, nomeFantasia, tpIntegrado, tpSituacao})
        Me.dtgCredenciados.ContadorPlural = "credenciados listados"
        Me.dtgCredenciados.ContadorSingular = "credenciado listado"
        Me.dtgCredenciados.Controls.Add(Me.txtCredenciado)
        Me.dtgCredenciados.Controls.Add(Me.Label1)
        Me.dtgCredenciados.Controls.Add(Me.rbSim)
        Me.dtgCredenciados.Controls.Add(Me.rbAndamento)
        Me.dtgCredenciados.Controls.Add(Me.rbNao)
        Me.dtgCredenciados.Controls.Add(Me.rbTodos)
        Me.dtgCredenciados.Dialogo = False
        Me.dtgCredenciados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgCredenciados.GridLines = False
        Me.dtgCredenciados.InfoStatus = ""
        Me.dtgCredenciados.LaguraBotoesLaterais = CType(75, NorteNix.Controls.Listas.enLarguraBotoesLaterais)
        Me.dtgCredenciados.LinhaColunaBaseZERO = True
        Me.dtgCredenciados.ListaDragImage = Nothing
        Me.dtgCredenciados.Location = New System.Drawing.Point(0, 0)
        Me.dtgCredenciados.MargemLateralExterna = 7
        Me.dtgCredenciados.MargemVerticalExterna = 3
        Me.dtgCredenciados.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.dtgCredenciados.MultiSelect = True
        Me.dtgCredenciados.Name = "dtgCredenciados"
        Me.dtgCredenciados.NaoSelecionar = False
        Me.dtgCredenciados.NiveisTreeView = ""
        Me.dtgCredenciados.OrientacaoImpressao = CType(0, NorteNix.Util.Relatorios.OrientacaoImpressao)
        Me.dtgCredenciados.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgCredenciados.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgCredenciados.PermitirOrdenacaoPorColuna = True
        Me.dtgCredenciados.PodeCopiar = True
        Me.dtgCredenciados.ReadOnly = False
        Me.dtgCredenciados.Size = New System.Drawing.Size(881, 512)
        Me.dtgCredenciados.SmallIcons = Nothing
        Me.dtgCredenciados.StatusBarVisible = True
        Me.dtgCredenciados.TabIndex = 0
        Me.dtgCredenciados.TipoDeVisualizacaoSelecionado = CType(1, NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao)
        Me.dtgCredenciados.TituloItemTreeView = ""
        Me.dtgCredenciados.ToolTipText = ""
        Me.dtgCredenciados.TotalizacaoAtiva = False
        Me.dtgCredenciados.VisualizacaoListaArvore = False
        '
        'txtCredenciado
        '
        Me.txtCredenciado.AcceptsReturn = False
        Me.txtCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciado.CaracteresAceitos = ""
        Me.txtCredenciado.CaracteresNaoAceitos = ""
        Me.txtCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.LabelText = "Cod Credenciado:"
        Me.txtCredenciado.LeftControl = 126
        Me.txtCredenciado.Location = New System.Drawing.Point(22, 18)
        Me.txtCredenciado.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCredenciado.Mask = ""
        Me.txtCredenciado.MaxLength = 0
        Me.txtCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCredenciado.Multiline = False
        Me.txtCredenciado.Name = "txtCredenciado"
        Me.txtCredenciado.NoBorderReadOnly = False
        Me.txtCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCredenciado.ReadOnly = False
        Me.txtCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCredenciado.SelTextNoFoco = False
        Me.txtCredenciado.Size = New System.Drawing.Size(251, 20)
        Me.txtCredenciado.SomenteMaiusculas = True
        Me.txtCredenciado.TabelaCaracteres = CType(0, NorteNix.Controls.prBaseText.UsoTabelaCaracteres)
        Me.txtCredenciado.TabIndex = 1148
        Me.txtCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.TextMask = ""
        Me.txtCredenciado.Tipo = CType(6, NorteNix.Controls.TipoDigitacao)
        Me.txtCredenciado.ToolTipText = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 1150
        Me.Label1.Text = "Integrado (Nfe):"
        '
        'rbSim
        '
        Me.rbSim.AutoSize = True
        Me.rbSim.Location = New System.Drawing.Point(148, 51)
        Me.rbSim.Name = "rbSim"
        Me.rbSim.Size = New System.Drawing.Size(42, 17)
        Me.rbSim.TabIndex = 1149
        Me.rbSim.Text = "Sim"
        Me.rbSim.UseVisualStyleBackColor = True
        '
        'rbAndamento
        '
        Me.rbAndamento.AutoSize = True
        Me.rbAndamento.Location = New System.Drawing.Point(204, 51)
        Me.rbAndamento.Name = "rbAndamento"
        Me.rbAndamento.Size = New System.Drawing.Size(97, 17)
        Me.rbAndamento.TabIndex = 1149
        Me.rbAndamento.Text = "Em Andamento"
        Me.rbAndamento.UseVisualStyleBackColor = True
        '
        'rbNao
        '
        Me.rbNao.AutoSize = True
        Me.rbNao.Location = New System.Drawing.Point(335, 49)
        Me.rbNao.Name = "rbNao"
        Me.rbNao.Size = New System.Drawing.Size(45, 17)
        Me.rbNao.TabIndex = 1149
        Me.rbNao.Text = "Não"
        Me.rbNao.UseVisualStyleBackColor = True
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Checked = True
        Me.rbTodos.Location = New System.Drawing.Point(398, 49)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbTodos.TabIndex = 1149
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'FrmCredenciadoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(881, 512)
        Me.Controls.Add(Me.dtgCredenciados)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(548, 334)
        Me.Name = "FrmCredenciadoLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Credenciado"
        Me.dtgCredenciados.ResumeLayout(False)
        Me.dtgCredenciados.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgCredenciados As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbNao As System.Windows.Forms.RadioButton
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbAndamento As System.Windows.Forms.RadioButton
End Class
