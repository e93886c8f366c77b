<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPecaLista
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
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPecaLista))
        Me.dtgPecas = New NorteNix.Controls.Listas.prDataGrid()
        Me.cboNome = New NorteNix.Controls.Gerais.prCombo()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rdoIndDiversasTodos = New System.Windows.Forms.RadioButton()
        Me.rdoIndDiversasNao = New System.Windows.Forms.RadioButton()
        Me.rdoIndDiversasSim = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdoSituacaoTodos = New System.Windows.Forms.RadioButton()
        Me.rdoSituacaoInativo = New System.Windows.Forms.RadioButton()
        Me.rdoSituacaoAtivo = New System.Windows.Forms.RadioButton()
        Me.lblPecasDiversas = New System.Windows.Forms.Label()
        Me.lblSituacao = New System.Windows.Forms.Label()
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask()
        Me.dtgPecas.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.SuspendLayout
        '
        'dtgPecas
        '
        Me.dtgPecas.AutoSize = true
        Me.dtgPecas.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgPecas.BarraCriteriosAltura = 120
        Me.dtgPecas.BarraCriteriosAtiva = true
        Me.dtgPecas.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgPecas.BarraCriteriosInfoMsg = ""
        Me.dtgPecas.BarraCriteriosSSTab = Nothing
        Me.dtgPecas.BotaoDetalhesAlturaBotao = 23
        Me.dtgPecas.BotaoDetalhesGerarBotao = true
        Me.dtgPecas.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgPecas.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgPecas.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgPecas.BotaoDetalhesVisible = true
        Me.dtgPecas.BotaoEditarAlturaBotao = 23
        Me.dtgPecas.BotaoEditarGerarBotao = true
        Me.dtgPecas.BotaoEditarTitulo = "Editar..."
        Me.dtgPecas.BotaoEditarTituloBotao = "Editar..."
        Me.dtgPecas.BotaoEditarToolTip = "Editar"
        Me.dtgPecas.BotaoEditarVisible = true
        Me.dtgPecas.BotaoEliminar = false
        Me.dtgPecas.BotaoExcluirAlturaBotao = 23
        Me.dtgPecas.BotaoExcluirGerarBotao = true
        Me.dtgPecas.BotaoExcluirTitulo = "Excluir"
        Me.dtgPecas.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgPecas.BotaoExcluirToolTip = "Excluir"
        Me.dtgPecas.BotaoExcluirVisible = false
        Me.dtgPecas.BotaoImprimirEnabled = false
        Me.dtgPecas.BotaoImprimirText = "Imprimir"
        Me.dtgPecas.BotaoImprimirVisible = true
        Me.dtgPecas.BotaoLimparVisible = true
        Me.dtgPecas.BotaoLocalizarDefault = true
        Me.dtgPecas.BotaoLocalizarEnabled = true
        Me.dtgPecas.BotaoLocalizarText = "Localizar"
        Me.dtgPecas.BotaoLocalizarVisible = true
        Me.dtgPecas.BotaoMovBaixo = true
        Me.dtgPecas.BotaoMovCima = true
        Me.dtgPecas.BotaoNovoAlturaBotao = 23
        Me.dtgPecas.BotaoNovoGerarBotao = true
        Me.dtgPecas.BotaoNovoTitulo = "Novo..."
        Me.dtgPecas.BotaoNovoTituloBotao = "Novo..."
        Me.dtgPecas.BotaoNovoToolTip = "Novo"
        Me.dtgPecas.BotaoNovoVisible = false
        Me.dtgPecas.BotaoOkEnabled = true
        Me.dtgPecas.BotaoOkTitulo = "OK"
        Me.dtgPecas.BotaoRecolherVisible = true
        Me.dtgPecas.BotaoRodapeEnabled = true
        Me.dtgPecas.BotaoRodapeText = "Mais"
        Me.dtgPecas.BotaoRodapeVisible = true
        Me.dtgPecas.BotoesAlinharAoTopoDoGrid = true
        Me.dtgPecas.BotoesFecharAjuda = true
        Me.dtgPecas.BotoesLaterais = true
        Me.dtgPecas.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgPecas.CabecalhoMultiLinha = false
        Me.dtgPecas.CancelaImpressao = false
        Me.dtgPecas.CheckBoxes = false
        Me.dtgPecas.ColumnHeadersVisible = true
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nroIntPeca"
        ColunaED2.HeaderText = "Código"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = false
        ColunaED2.Mostrar_Codigo_Dominio = false
        ColunaED2.Name = "nroIntPeca"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = true
        ColunaED2.ReadOnly = true
        ColunaED2.Somatorio = false
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.CriterioBusca
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        ColunaED2.Visible = true
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "nomeReduzido"
        ColunaED3.HeaderText = "Nome Reduzido"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = false
        ColunaED3.Mostrar_Codigo_Dominio = false
        ColunaED3.Name = "nomeReduzido"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = true
        ColunaED3.ReadOnly = true
        ColunaED3.Somatorio = false
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.CriterioBusca
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        ColunaED3.Visible = true
        ColunaED3.Width = 110
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "indDiversa"
        ColunaED4.HeaderText = "Diversos"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = false
        ColunaED4.Mostrar_Codigo_Dominio = false
        ColunaED4.Name = "indDiversa"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = true
        ColunaED4.ReadOnly = true
        ColunaED4.Somatorio = false
        ColunaED4.Tabela_Dominio = "S=Sim|N=Não"
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.CriterioBusca
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        ColunaED4.Visible = true
        ColunaED4.Width = 170
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "tpSituacao"
        ColunaED5.HeaderText = "Situação"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = false
        ColunaED5.Mostrar_Codigo_Dominio = false
        ColunaED5.Name = "tpSituacao"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = true
        ColunaED5.ReadOnly = true
        ColunaED5.Somatorio = false
        ColunaED5.Tabela_Dominio = "A=Ativo|I=Inativo"
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.CriterioBusca
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        ColunaED5.Visible = true
        ColunaED5.Width = 100
        Me.dtgPecas.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.dtgPecas.ContadorPlural = "peças listadas"
        Me.dtgPecas.ContadorSingular = "peça listada"
        Me.dtgPecas.Controls.Add(Me.cboNome)
        Me.dtgPecas.Controls.Add(Me.Panel2)
        Me.dtgPecas.Controls.Add(Me.Panel1)
        Me.dtgPecas.Controls.Add(Me.lblPecasDiversas)
        Me.dtgPecas.Controls.Add(Me.lblSituacao)
        Me.dtgPecas.Controls.Add(Me.txtCodigo)
        Me.dtgPecas.Dialogo = false
        Me.dtgPecas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgPecas.GridLines = false
        Me.dtgPecas.InfoStatus = ""
        Me.dtgPecas.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Padrao
        Me.dtgPecas.LinhaColunaBaseZERO = true
        Me.dtgPecas.ListaDragImage = Nothing
        Me.dtgPecas.Location = New System.Drawing.Point(0, 0)
        Me.dtgPecas.MargemLateralExterna = 7
        Me.dtgPecas.MargemVerticalExterna = 3
        Me.dtgPecas.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgPecas.MultiSelect = true
        Me.dtgPecas.Name = "dtgPecas"
        Me.dtgPecas.NaoSelecionar = false
        Me.dtgPecas.NiveisTreeView = ""
        Me.dtgPecas.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgPecas.PermitirExclusaoLinhasPeloUsuario = false
        Me.dtgPecas.PermitirInclusaoLinhasPeloUsuario = false
        Me.dtgPecas.PermitirOrdenacaoPorColuna = true
        Me.dtgPecas.PodeCopiar = true
        Me.dtgPecas.ReadOnly = false
        Me.dtgPecas.Size = New System.Drawing.Size(692, 401)
        Me.dtgPecas.SmallIcons = Nothing
        Me.dtgPecas.StatusBarVisible = true
        Me.dtgPecas.TabIndex = 0
        Me.dtgPecas.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.ListaArvoreEstatico
        Me.dtgPecas.TituloItemTreeView = ""
        Me.dtgPecas.ToolTipText = ""
        Me.dtgPecas.TotalizacaoAtiva = false
        Me.dtgPecas.VisualizacaoListaArvore = false
        '
        'cboNome
        '
        Me.cboNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboNome.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboNome.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboNome.ColDelim = "|"
        Me.cboNome.DisplayMember = ""
        Me.cboNome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboNome.LabelText = "Nome Reduzido:"
        Me.cboNome.LeftControl = 100
        Me.cboNome.Location = New System.Drawing.Point(12, 39)
        Me.cboNome.Margin = New System.Windows.Forms.Padding(5)
        Me.cboNome.MaxLength = 30
        Me.cboNome.Name = "cboNome"
        Me.cboNome.NomeChaveHistorico = ""
        Me.cboNome.ReadOnly = false
        Me.cboNome.Size = New System.Drawing.Size(364, 21)
        Me.cboNome.SomenteMaiusculas = false
        Me.cboNome.Sorted = false
        Me.cboNome.TabIndex = 1
        Me.cboNome.Tipo = NorteNix.Controls.TipoDigitacao.Livre
        Me.cboNome.ToolTipText = ""
        Me.cboNome.UsarHistorico = true
        Me.cboNome.ValueCol = CType(0,Short)
        Me.cboNome.ValueMember = ""
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdoIndDiversasTodos)
        Me.Panel2.Controls.Add(Me.rdoIndDiversasNao)
        Me.Panel2.Controls.Add(Me.rdoIndDiversasSim)
        Me.Panel2.Location = New System.Drawing.Point(112, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(282, 21)
        Me.Panel2.TabIndex = 3
        '
        'rdoIndDiversasTodos
        '
        Me.rdoIndDiversasTodos.AutoSize = true
        Me.rdoIndDiversasTodos.Checked = true
        Me.rdoIndDiversasTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoIndDiversasTodos.Name = "rdoIndDiversasTodos"
        Me.rdoIndDiversasTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoIndDiversasTodos.TabIndex = 2
        Me.rdoIndDiversasTodos.TabStop = true
        Me.rdoIndDiversasTodos.Text = "Todos"
        Me.rdoIndDiversasTodos.UseVisualStyleBackColor = true
        '
        'rdoIndDiversasNao
        '
        Me.rdoIndDiversasNao.AutoSize = true
        Me.rdoIndDiversasNao.Location = New System.Drawing.Point(58, 2)
        Me.rdoIndDiversasNao.Name = "rdoIndDiversasNao"
        Me.rdoIndDiversasNao.Size = New System.Drawing.Size(45, 17)
        Me.rdoIndDiversasNao.TabIndex = 1
        Me.rdoIndDiversasNao.Text = "Não"
        Me.rdoIndDiversasNao.UseVisualStyleBackColor = true
        '
        'rdoIndDiversasSim
        '
        Me.rdoIndDiversasSim.AutoSize = true
        Me.rdoIndDiversasSim.Location = New System.Drawing.Point(4, 2)
        Me.rdoIndDiversasSim.Name = "rdoIndDiversasSim"
        Me.rdoIndDiversasSim.Size = New System.Drawing.Size(42, 17)
        Me.rdoIndDiversasSim.TabIndex = 0
        Me.rdoIndDiversasSim.Text = "Sim"
        Me.rdoIndDiversasSim.UseVisualStyleBackColor = true
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoSituacaoTodos)
        Me.Panel1.Controls.Add(Me.rdoSituacaoInativo)
        Me.Panel1.Controls.Add(Me.rdoSituacaoAtivo)
        Me.Panel1.Location = New System.Drawing.Point(112, 93)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(283, 21)
        Me.Panel1.TabIndex = 5
        '
        'rdoSituacaoTodos
        '
        Me.rdoSituacaoTodos.AutoSize = true
        Me.rdoSituacaoTodos.Location = New System.Drawing.Point(121, 2)
        Me.rdoSituacaoTodos.Name = "rdoSituacaoTodos"
        Me.rdoSituacaoTodos.Size = New System.Drawing.Size(55, 17)
        Me.rdoSituacaoTodos.TabIndex = 2
        Me.rdoSituacaoTodos.Text = "Todos"
        Me.rdoSituacaoTodos.UseVisualStyleBackColor = true
        '
        'rdoSituacaoInativo
        '
        Me.rdoSituacaoInativo.AutoSize = true
        Me.rdoSituacaoInativo.Location = New System.Drawing.Point(58, 2)
        Me.rdoSituacaoInativo.Name = "rdoSituacaoInativo"
        Me.rdoSituacaoInativo.Size = New System.Drawing.Size(57, 17)
        Me.rdoSituacaoInativo.TabIndex = 1
        Me.rdoSituacaoInativo.Text = "Inativo"
        Me.rdoSituacaoInativo.UseVisualStyleBackColor = true
        '
        'rdoSituacaoAtivo
        '
        Me.rdoSituacaoAtivo.AutoSize = true
        Me.rdoSituacaoAtivo.Checked = true
        Me.rdoSituacaoAtivo.Location = New System.Drawing.Point(3, 2)
        Me.rdoSituacaoAtivo.Name = "rdoSituacaoAtivo"
        Me.rdoSituacaoAtivo.Size = New System.Drawing.Size(49, 17)
        Me.rdoSituacaoAtivo.TabIndex = 0
        Me.rdoSituacaoAtivo.TabStop = true
        Me.rdoSituacaoAtivo.Text = "Ativo"
        Me.rdoSituacaoAtivo.UseVisualStyleBackColor = true
        '
        'lblPecasDiversas
        '
        Me.lblPecasDiversas.AutoSize = true
        Me.lblPecasDiversas.Location = New System.Drawing.Point(12, 70)
        Me.lblPecasDiversas.Name = "lblPecasDiversas"
        Me.lblPecasDiversas.Size = New System.Drawing.Size(51, 13)
        Me.lblPecasDiversas.TabIndex = 2
        Me.lblPecasDiversas.Text = "Diversos:"
        '
        'lblSituacao
        '
        Me.lblSituacao.AutoSize = true
        Me.lblSituacao.Location = New System.Drawing.Point(12, 97)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(52, 13)
        Me.lblSituacao.TabIndex = 4
        Me.lblSituacao.Text = "Situação:"
        '
        'txtCodigo
        '
        Me.txtCodigo.AcceptsReturn = false
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.CaracteresAceitos = ""
        Me.txtCodigo.CaracteresNaoAceitos = ""
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 100
        Me.txtCodigo.Location = New System.Drawing.Point(12, 13)
        Me.txtCodigo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLength = 0
        Me.txtCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigo.Multiline = false
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.NoBorderReadOnly = false
        Me.txtCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigo.ReadOnly = false
        Me.txtCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigo.SelTextNoFoco = false
        Me.txtCodigo.Size = New System.Drawing.Size(212, 20)
        Me.txtCodigo.SomenteMaiusculas = true
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.NumeroInteiro
        Me.txtCodigo.ToolTipText = ""
        '
        'FrmPecaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = true
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(692, 401)
        Me.Controls.Add(Me.dtgPecas)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(708, 409)
        Me.Name = "FrmPecaLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Peça"
        Me.dtgPecas.ResumeLayout(false)
        Me.dtgPecas.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents dtgPecas As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents lblPecasDiversas As System.Windows.Forms.Label
    Friend WithEvents lblSituacao As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdoIndDiversasTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIndDiversasNao As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIndDiversasSim As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoSituacaoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSituacaoInativo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSituacaoAtivo As System.Windows.Forms.RadioButton
    Friend WithEvents cboNome As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
End Class
