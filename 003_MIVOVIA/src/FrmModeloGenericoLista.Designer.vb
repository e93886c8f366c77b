<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmModeloGenericoLista
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulários para limpar a lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmModeloGenericoLista))
        Me.dtgModeloGenerico = New NorteNix.Controls.Listas.prDataGrid
        Me.cboMarca = New NorteNix.Controls.Gerais.prCombo
        Me.lblSituacao = New System.Windows.Forms.Label
        Me.txtModelo = New NorteNix.Controls.Gerais.prMask
        Me.cboTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.pnlSituacao = New System.Windows.Forms.Panel
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.rbAssociado = New System.Windows.Forms.RadioButton
        Me.rbAguardando = New System.Windows.Forms.RadioButton
        Me.dtgModeloGenerico.SuspendLayout()
        Me.pnlSituacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgModeloGenerico
        '
        Me.dtgModeloGenerico.AutoSize = True
        Me.dtgModeloGenerico.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgModeloGenerico.BarraCriteriosAltura = 125
        Me.dtgModeloGenerico.BarraCriteriosAtiva = True
        Me.dtgModeloGenerico.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgModeloGenerico.BarraCriteriosInfoMsg = ""
        Me.dtgModeloGenerico.BarraCriteriosSSTab = Nothing
        Me.dtgModeloGenerico.BotaoDetalhesAlturaBotao = 23
        Me.dtgModeloGenerico.BotaoDetalhesGerarBotao = True
        Me.dtgModeloGenerico.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgModeloGenerico.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgModeloGenerico.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgModeloGenerico.BotaoDetalhesVisible = False
        Me.dtgModeloGenerico.BotaoEditarAlturaBotao = 23
        Me.dtgModeloGenerico.BotaoEditarGerarBotao = True
        Me.dtgModeloGenerico.BotaoEditarTitulo = "Editar..."
        Me.dtgModeloGenerico.BotaoEditarTituloBotao = "Editar..."
        Me.dtgModeloGenerico.BotaoEditarToolTip = "Editar"
        Me.dtgModeloGenerico.BotaoEditarVisible = True
        Me.dtgModeloGenerico.BotaoEliminar = False
        Me.dtgModeloGenerico.BotaoExcluirAlturaBotao = 23
        Me.dtgModeloGenerico.BotaoExcluirGerarBotao = True
        Me.dtgModeloGenerico.BotaoExcluirTitulo = "Excluir"
        Me.dtgModeloGenerico.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgModeloGenerico.BotaoExcluirToolTip = "Excluir"
        Me.dtgModeloGenerico.BotaoExcluirVisible = False
        Me.dtgModeloGenerico.BotaoImprimirEnabled = False
        Me.dtgModeloGenerico.BotaoImprimirText = "Imprimir"
        Me.dtgModeloGenerico.BotaoImprimirVisible = True
        Me.dtgModeloGenerico.BotaoLimparVisible = True
        Me.dtgModeloGenerico.BotaoLocalizarDefault = True
        Me.dtgModeloGenerico.BotaoLocalizarEnabled = True
        Me.dtgModeloGenerico.BotaoLocalizarText = "Localizar"
        Me.dtgModeloGenerico.BotaoLocalizarVisible = True
        Me.dtgModeloGenerico.BotaoMovBaixo = True
        Me.dtgModeloGenerico.BotaoMovCima = True
        Me.dtgModeloGenerico.BotaoNovoAlturaBotao = 23
        Me.dtgModeloGenerico.BotaoNovoGerarBotao = True
        Me.dtgModeloGenerico.BotaoNovoTitulo = "Novo..."
        Me.dtgModeloGenerico.BotaoNovoTituloBotao = "Novo..."
        Me.dtgModeloGenerico.BotaoNovoToolTip = "Novo"
        Me.dtgModeloGenerico.BotaoNovoVisible = False
        Me.dtgModeloGenerico.BotaoOkEnabled = True
        Me.dtgModeloGenerico.BotaoOkTitulo = "OK"
        Me.dtgModeloGenerico.BotaoRecolherVisible = True
        Me.dtgModeloGenerico.BotaoRodapeEnabled = True
        Me.dtgModeloGenerico.BotaoRodapeText = "Mais"
        Me.dtgModeloGenerico.BotaoRodapeVisible = True
        Me.dtgModeloGenerico.BotoesAlinharAoTopoDoGrid = True
        Me.dtgModeloGenerico.BotoesFecharAjuda = True
        Me.dtgModeloGenerico.BotoesLaterais = True
        Me.dtgModeloGenerico.BotoesMovimentoItens = CType(0, NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.dtgModeloGenerico.CabecalhoMultiLinha = False
        Me.dtgModeloGenerico.CancelaImpressao = False
        Me.dtgModeloGenerico.CheckBoxes = False
        Me.dtgModeloGenerico.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Tipo Veículo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = True
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codTipoVeiculo"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = Nothing
        ColunaED1.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "marcaED.nomeMarca"
        ColunaED2.HeaderText = "Marca"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeMarca"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = Nothing
        ColunaED2.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "nomeModelo"
        ColunaED3.HeaderText = "Modelo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "nomeModelo"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = Nothing
        ColunaED3.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "ModeloGenericoED.nroIntModeloGenerico"
        ColunaED4.HeaderText = "Nro Modelo Genérico"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "nroIntModeloGenerico"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = Nothing
        ColunaED4.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "ModeloGenericoED.nomeModeloGenerico"
        ColunaED5.HeaderText = "Modelo Genérico"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "modeloGenerico"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = CType(18, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED5.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        Me.dtgModeloGenerico.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.dtgModeloGenerico.ContadorPlural = "itens listados"
        Me.dtgModeloGenerico.ContadorSingular = "item listado"
        Me.dtgModeloGenerico.Controls.Add(Me.cboMarca)
        Me.dtgModeloGenerico.Controls.Add(Me.lblSituacao)
        Me.dtgModeloGenerico.Controls.Add(Me.txtModelo)
        Me.dtgModeloGenerico.Controls.Add(Me.cboTipoVeiculo)
        Me.dtgModeloGenerico.Controls.Add(Me.pnlSituacao)
        Me.dtgModeloGenerico.Dialogo = False
        Me.dtgModeloGenerico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgModeloGenerico.GridLines = False
        Me.dtgModeloGenerico.InfoStatus = ""
        Me.dtgModeloGenerico.LaguraBotoesLaterais = CType(75, NorteNix.Controls.Listas.enLarguraBotoesLaterais)
        Me.dtgModeloGenerico.LinhaColunaBaseZERO = True
        Me.dtgModeloGenerico.ListaDragImage = Nothing
        Me.dtgModeloGenerico.Location = New System.Drawing.Point(0, 0)
        Me.dtgModeloGenerico.MargemLateralExterna = 7
        Me.dtgModeloGenerico.MargemVerticalExterna = 3
        Me.dtgModeloGenerico.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgModeloGenerico.MultiSelect = True
        Me.dtgModeloGenerico.Name = "dtgModeloGenerico"
        Me.dtgModeloGenerico.NaoSelecionar = False
        Me.dtgModeloGenerico.NiveisTreeView = ""
        Me.dtgModeloGenerico.OrientacaoImpressao = CType(0, NorteNix.Util.Relatorios.OrientacaoImpressao)
        Me.dtgModeloGenerico.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgModeloGenerico.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgModeloGenerico.PermitirOrdenacaoPorColuna = True
        Me.dtgModeloGenerico.PodeCopiar = True
        Me.dtgModeloGenerico.ReadOnly = False
        Me.dtgModeloGenerico.Size = New System.Drawing.Size(692, 401)
        Me.dtgModeloGenerico.SmallIcons = Nothing
        Me.dtgModeloGenerico.StatusBarVisible = True
        Me.dtgModeloGenerico.TabIndex = 0
        Me.dtgModeloGenerico.TipoDeVisualizacaoSelecionado = CType(1, NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao)
        Me.dtgModeloGenerico.TituloItemTreeView = ""
        Me.dtgModeloGenerico.ToolTipText = ""
        Me.dtgModeloGenerico.TotalizacaoAtiva = False
        Me.dtgModeloGenerico.VisualizacaoListaArvore = False
        '
        'cboMarca
        '
        Me.cboMarca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboMarca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMarca.ColDelim = ";"
        Me.cboMarca.DisplayMember = ""
        Me.cboMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboMarca.LabelText = "Marca:"
        Me.cboMarca.LeftControl = 80
        Me.cboMarca.Location = New System.Drawing.Point(11, 40)
        Me.cboMarca.Margin = New System.Windows.Forms.Padding(5)
        Me.cboMarca.MaxLength = 50
        Me.cboMarca.Name = "cboMarca"
        Me.cboMarca.NomeChaveHistorico = ""
        Me.cboMarca.ReadOnly = False
        Me.cboMarca.Size = New System.Drawing.Size(236, 21)
        Me.cboMarca.SomenteMaiusculas = True
        Me.cboMarca.Sorted = False
        Me.cboMarca.TabIndex = 1142
        Me.cboMarca.Tipo = NorteNix.Controls.TipoDigitacao.String
        Me.cboMarca.ToolTipText = ""
        Me.cboMarca.UsarHistorico = False
        Me.cboMarca.ValueCol = CType(0, Short)
        Me.cboMarca.ValueMember = ""
        '
        'lblSituacao
        '
        Me.lblSituacao.AutoSize = True
        Me.lblSituacao.Location = New System.Drawing.Point(12, 96)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(52, 13)
        Me.lblSituacao.TabIndex = 3
        Me.lblSituacao.Text = "Situação:"
        '
        'txtModelo
        '
        Me.txtModelo.AcceptsReturn = False
        Me.txtModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtModelo.CaracteresAceitos = ""
        Me.txtModelo.CaracteresNaoAceitos = ""
        Me.txtModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtModelo.LabelText = "Modelo:"
        Me.txtModelo.LeftControl = 80
        Me.txtModelo.Location = New System.Drawing.Point(11, 68)
        Me.txtModelo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtModelo.Mask = ""
        Me.txtModelo.MaxLength = 100
        Me.txtModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtModelo.Multiline = False
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.NoBorderReadOnly = False
        Me.txtModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtModelo.ReadOnly = False
        Me.txtModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtModelo.SelTextNoFoco = False
        Me.txtModelo.Size = New System.Drawing.Size(304, 20)
        Me.txtModelo.SomenteMaiusculas = True
        Me.txtModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Permitir
        Me.txtModelo.TabIndex = 2
        Me.txtModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtModelo.TextMask = ""
        Me.txtModelo.Tipo = NorteNix.Controls.TipoDigitacao.String
        Me.txtModelo.ToolTipText = ""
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
        Me.cboTipoVeiculo.LeftControl = 80
        Me.cboTipoVeiculo.Location = New System.Drawing.Point(11, 14)
        Me.cboTipoVeiculo.Margin = New System.Windows.Forms.Padding(5)
        Me.cboTipoVeiculo.MaxLength = 0
        Me.cboTipoVeiculo.Name = "cboTipoVeiculo"
        Me.cboTipoVeiculo.NomeChaveHistorico = ""
        Me.cboTipoVeiculo.ReadOnly = False
        Me.cboTipoVeiculo.Size = New System.Drawing.Size(236, 21)
        Me.cboTipoVeiculo.SomenteMaiusculas = False
        Me.cboTipoVeiculo.Sorted = False
        Me.cboTipoVeiculo.TabIndex = 1
        Me.cboTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.String
        Me.cboTipoVeiculo.ToolTipText = ""
        Me.cboTipoVeiculo.UsarHistorico = False
        Me.cboTipoVeiculo.ValueCol = CType(0, Short)
        Me.cboTipoVeiculo.ValueMember = ""
        '
        'pnlSituacao
        '
        Me.pnlSituacao.Controls.Add(Me.rbTodos)
        Me.pnlSituacao.Controls.Add(Me.rbAssociado)
        Me.pnlSituacao.Controls.Add(Me.rbAguardando)
        Me.pnlSituacao.Location = New System.Drawing.Point(93, 92)
        Me.pnlSituacao.Name = "pnlSituacao"
        Me.pnlSituacao.Size = New System.Drawing.Size(366, 28)
        Me.pnlSituacao.TabIndex = 4
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Location = New System.Drawing.Point(229, 3)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbTodos.TabIndex = 2
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbAssociado
        '
        Me.rbAssociado.AutoSize = True
        Me.rbAssociado.Location = New System.Drawing.Point(148, 3)
        Me.rbAssociado.Name = "rbAssociado"
        Me.rbAssociado.Size = New System.Drawing.Size(74, 17)
        Me.rbAssociado.TabIndex = 1
        Me.rbAssociado.Text = "Associado"
        Me.rbAssociado.UseVisualStyleBackColor = True
        '
        'rbAguardando
        '
        Me.rbAguardando.AutoSize = True
        Me.rbAguardando.Checked = True
        Me.rbAguardando.Location = New System.Drawing.Point(1, 3)
        Me.rbAguardando.Name = "rbAguardando"
        Me.rbAguardando.Size = New System.Drawing.Size(141, 17)
        Me.rbAguardando.TabIndex = 0
        Me.rbAguardando.TabStop = True
        Me.rbAguardando.Text = "Aguardando Associação"
        Me.rbAguardando.UseVisualStyleBackColor = True
        '
        'FrmModeloGenericoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(692, 401)
        Me.Controls.Add(Me.dtgModeloGenerico)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(284, 263)
        Me.Name = "FrmModeloGenericoLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Modelo Genérico"
        Me.dtgModeloGenerico.ResumeLayout(False)
        Me.dtgModeloGenerico.PerformLayout()
        Me.pnlSituacao.ResumeLayout(False)
        Me.pnlSituacao.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgModeloGenerico As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents txtModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlSituacao As System.Windows.Forms.Panel
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbAssociado As System.Windows.Forms.RadioButton
    Friend WithEvents rbAguardando As System.Windows.Forms.RadioButton
    Friend WithEvents lblSituacao As System.Windows.Forms.Label
    Friend WithEvents cboTipoVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboMarca As NorteNix.Controls.Gerais.prCombo
End Class
