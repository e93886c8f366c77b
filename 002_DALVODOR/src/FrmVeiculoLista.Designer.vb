<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVeiculoLista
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim placaVeiculo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim chassiVeiculo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim renavamVeiculo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim marcaModeloVeiculo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim anoFabricacaoVeiculo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim anoModeloVeiculo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim corVeiculo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim AutCalmetec As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVeiculoLista))
        Me.dtgVeiculos = New NorteNix.Controls.Listas.prDataGrid
        Me.txtObservacao = New NorteNix.Controls.Gerais.prMask
        Me.cbVeiculoPlaca = New NorteNix.Controls.Veiculos.VeiPlaca
        Me.cbVeiculoChassi = New NorteNix.Controls.Veiculos.VeiChassi
        Me.dtgVeiculos.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgVeiculos
        '
        Me.dtgVeiculos.AutoSize = True
        Me.dtgVeiculos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgVeiculos.BarraCriteriosAltura = 110
        Me.dtgVeiculos.BarraCriteriosAtiva = True
        Me.dtgVeiculos.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgVeiculos.BarraCriteriosInfoMsg = ""
        Me.dtgVeiculos.BarraCriteriosSSTab = Nothing
        Me.dtgVeiculos.BotaoDetalhesAlturaBotao = 23
        Me.dtgVeiculos.BotaoDetalhesGerarBotao = True
        Me.dtgVeiculos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgVeiculos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgVeiculos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgVeiculos.BotaoDetalhesVisible = True
        Me.dtgVeiculos.BotaoEditarAlturaBotao = 23
        Me.dtgVeiculos.BotaoEditarGerarBotao = True
        Me.dtgVeiculos.BotaoEditarTitulo = "Editar..."
        Me.dtgVeiculos.BotaoEditarTituloBotao = "Editar..."
        Me.dtgVeiculos.BotaoEditarToolTip = "Editar"
        Me.dtgVeiculos.BotaoEditarVisible = True
        Me.dtgVeiculos.BotaoEliminar = False
        Me.dtgVeiculos.BotaoExcluirAlturaBotao = 23
        Me.dtgVeiculos.BotaoExcluirGerarBotao = True
        Me.dtgVeiculos.BotaoExcluirTitulo = "Excluir"
        Me.dtgVeiculos.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgVeiculos.BotaoExcluirToolTip = "Excluir"
        Me.dtgVeiculos.BotaoExcluirVisible = False
        Me.dtgVeiculos.BotaoImprimirEnabled = False
        Me.dtgVeiculos.BotaoImprimirText = "Imprimir"
        Me.dtgVeiculos.BotaoImprimirVisible = True
        Me.dtgVeiculos.BotaoLimparVisible = True
        Me.dtgVeiculos.BotaoLocalizarDefault = True
        Me.dtgVeiculos.BotaoLocalizarEnabled = True
        Me.dtgVeiculos.BotaoLocalizarText = "Localizar"
        Me.dtgVeiculos.BotaoLocalizarVisible = True
        Me.dtgVeiculos.BotaoMovBaixo = True
        Me.dtgVeiculos.BotaoMovCima = True
        Me.dtgVeiculos.BotaoNovoAlturaBotao = 23
        Me.dtgVeiculos.BotaoNovoGerarBotao = True
        Me.dtgVeiculos.BotaoNovoTitulo = "Novo..."
        Me.dtgVeiculos.BotaoNovoTituloBotao = "Novo..."
        Me.dtgVeiculos.BotaoNovoToolTip = "Novo"
        Me.dtgVeiculos.BotaoNovoVisible = True
        Me.dtgVeiculos.BotaoOkEnabled = True
        Me.dtgVeiculos.BotaoOkTitulo = "OK"
        Me.dtgVeiculos.BotaoRecolherVisible = True
        Me.dtgVeiculos.BotaoRodapeEnabled = True
        Me.dtgVeiculos.BotaoRodapeText = "Mais"
        Me.dtgVeiculos.BotaoRodapeVisible = True
        Me.dtgVeiculos.BotoesAlinharAoTopoDoGrid = True
        Me.dtgVeiculos.BotoesFecharAjuda = True
        Me.dtgVeiculos.BotoesLaterais = True
        Me.dtgVeiculos.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.NaoMostrar
        Me.dtgVeiculos.CabecalhoMultiLinha = False
        Me.dtgVeiculos.CancelaImpressao = False
        Me.dtgVeiculos.CheckBoxes = False
        Me.dtgVeiculos.ColumnHeadersVisible = True
        placaVeiculo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        placaVeiculo.ColunaFinal = -1
        placaVeiculo.ColunaInicial = -1
        placaVeiculo.ColunaPai = ""
        placaVeiculo.DataPropertyName = "txtPlaca"
        placaVeiculo.HeaderText = "Placa"
        placaVeiculo.Historico_PRCombos = ""
        placaVeiculo.Mascara = ""
        placaVeiculo.MontaCelulaPorEvento = False
        placaVeiculo.Mostrar_Codigo_Dominio = False
        placaVeiculo.Name = "placaVeiculo"
        placaVeiculo.Nivel = 0
        placaVeiculo.Ordenavel = True
        placaVeiculo.ReadOnly = True
        placaVeiculo.Somatorio = False
        placaVeiculo.Tabela_Dominio = ""
        placaVeiculo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        placaVeiculo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        placaVeiculo.Visible = True
        placaVeiculo.Width = 150
        chassiVeiculo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        chassiVeiculo.ColunaFinal = -1
        chassiVeiculo.ColunaInicial = -1
        chassiVeiculo.ColunaPai = ""
        chassiVeiculo.DataPropertyName = "txtChassi"
        chassiVeiculo.HeaderText = "Chassi"
        chassiVeiculo.Historico_PRCombos = ""
        chassiVeiculo.Mascara = ""
        chassiVeiculo.MontaCelulaPorEvento = False
        chassiVeiculo.Mostrar_Codigo_Dominio = False
        chassiVeiculo.Name = "chassiVeiculo"
        chassiVeiculo.Nivel = 0
        chassiVeiculo.Ordenavel = True
        chassiVeiculo.ReadOnly = True
        chassiVeiculo.Somatorio = False
        chassiVeiculo.Tabela_Dominio = ""
        chassiVeiculo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        chassiVeiculo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        chassiVeiculo.Visible = True
        chassiVeiculo.Width = 250
        renavamVeiculo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        renavamVeiculo.ColunaFinal = -1
        renavamVeiculo.ColunaInicial = -1
        renavamVeiculo.ColunaPai = ""
        renavamVeiculo.DataPropertyName = "txtRenavam"
        renavamVeiculo.HeaderText = "Renavam"
        renavamVeiculo.Historico_PRCombos = ""
        renavamVeiculo.Mascara = ""
        renavamVeiculo.MontaCelulaPorEvento = False
        renavamVeiculo.Mostrar_Codigo_Dominio = False
        renavamVeiculo.Name = "renavamVeiculo"
        renavamVeiculo.Nivel = 0
        renavamVeiculo.Ordenavel = True
        renavamVeiculo.ReadOnly = True
        renavamVeiculo.Somatorio = False
        renavamVeiculo.Tabela_Dominio = ""
        renavamVeiculo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        renavamVeiculo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        renavamVeiculo.Visible = True
        renavamVeiculo.Width = 200
        marcaModeloVeiculo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        marcaModeloVeiculo.ColunaFinal = -1
        marcaModeloVeiculo.ColunaInicial = -1
        marcaModeloVeiculo.ColunaPai = ""
        marcaModeloVeiculo.DataPropertyName = ""
        marcaModeloVeiculo.HeaderText = "Marca/Modelo"
        marcaModeloVeiculo.Historico_PRCombos = ""
        marcaModeloVeiculo.Mascara = ""
        marcaModeloVeiculo.MontaCelulaPorEvento = True
        marcaModeloVeiculo.Mostrar_Codigo_Dominio = False
        marcaModeloVeiculo.Name = "marcaModeloVeiculo"
        marcaModeloVeiculo.Nivel = 0
        marcaModeloVeiculo.Ordenavel = True
        marcaModeloVeiculo.ReadOnly = True
        marcaModeloVeiculo.Somatorio = False
        marcaModeloVeiculo.Tabela_Dominio = ""
        marcaModeloVeiculo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        marcaModeloVeiculo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        marcaModeloVeiculo.Visible = True
        marcaModeloVeiculo.Width = 300
        anoFabricacaoVeiculo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        anoFabricacaoVeiculo.ColunaFinal = -1
        anoFabricacaoVeiculo.ColunaInicial = -1
        anoFabricacaoVeiculo.ColunaPai = ""
        anoFabricacaoVeiculo.DataPropertyName = "anoFabricacao"
        anoFabricacaoVeiculo.HeaderText = "Ano Fabricação"
        anoFabricacaoVeiculo.Historico_PRCombos = ""
        anoFabricacaoVeiculo.Mascara = ""
        anoFabricacaoVeiculo.MontaCelulaPorEvento = False
        anoFabricacaoVeiculo.Mostrar_Codigo_Dominio = False
        anoFabricacaoVeiculo.Name = "anoFabricacaoVeiculo"
        anoFabricacaoVeiculo.Nivel = 0
        anoFabricacaoVeiculo.Ordenavel = True
        anoFabricacaoVeiculo.ReadOnly = True
        anoFabricacaoVeiculo.Somatorio = False
        anoFabricacaoVeiculo.Tabela_Dominio = ""
        anoFabricacaoVeiculo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        anoFabricacaoVeiculo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        anoFabricacaoVeiculo.Visible = True
        anoFabricacaoVeiculo.Width = 100
        anoModeloVeiculo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        anoModeloVeiculo.ColunaFinal = -1
        anoModeloVeiculo.ColunaInicial = -1
        anoModeloVeiculo.ColunaPai = ""
        anoModeloVeiculo.DataPropertyName = "anoModelo"
        anoModeloVeiculo.HeaderText = "Ano Modelo"
        anoModeloVeiculo.Historico_PRCombos = ""
        anoModeloVeiculo.Mascara = ""
        anoModeloVeiculo.MontaCelulaPorEvento = False
        anoModeloVeiculo.Mostrar_Codigo_Dominio = False
        anoModeloVeiculo.Name = "anoModeloVeiculo"
        anoModeloVeiculo.Nivel = 0
        anoModeloVeiculo.Ordenavel = True
        anoModeloVeiculo.ReadOnly = True
        anoModeloVeiculo.Somatorio = False
        anoModeloVeiculo.Tabela_Dominio = ""
        anoModeloVeiculo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        anoModeloVeiculo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        anoModeloVeiculo.Visible = True
        anoModeloVeiculo.Width = 100
        corVeiculo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        corVeiculo.ColunaFinal = -1
        corVeiculo.ColunaInicial = -1
        corVeiculo.ColunaPai = ""
        corVeiculo.DataPropertyName = "txtCor"
        corVeiculo.HeaderText = "Cor"
        corVeiculo.Historico_PRCombos = ""
        corVeiculo.Mascara = ""
        corVeiculo.MontaCelulaPorEvento = False
        corVeiculo.Mostrar_Codigo_Dominio = False
        corVeiculo.Name = "corVeiculo"
        corVeiculo.Nivel = 0
        corVeiculo.Ordenavel = True
        corVeiculo.ReadOnly = True
        corVeiculo.Somatorio = False
        corVeiculo.Tabela_Dominio = ""
        corVeiculo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        corVeiculo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        corVeiculo.Visible = True
        corVeiculo.Width = 100
        Coluna7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna7.ColunaFinal = -1
        Coluna7.ColunaInicial = -1
        Coluna7.ColunaPai = ""
        Coluna7.DataPropertyName = "txtObs"
        Coluna7.HeaderText = "Observação"
        Coluna7.Historico_PRCombos = ""
        Coluna7.Mascara = ""
        Coluna7.MontaCelulaPorEvento = False
        Coluna7.Mostrar_Codigo_Dominio = False
        Coluna7.Name = "Coluna7"
        Coluna7.Nivel = 0
        Coluna7.Ordenavel = True
        Coluna7.ReadOnly = True
        Coluna7.Somatorio = False
        Coluna7.Tabela_Dominio = ""
        Coluna7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        Coluna7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna7.Visible = True
        Coluna7.Width = 100
        AutCalmetec.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        AutCalmetec.ColunaFinal = -1
        AutCalmetec.ColunaInicial = -1
        AutCalmetec.ColunaPai = ""
        AutCalmetec.DataPropertyName = ""
        AutCalmetec.HeaderText = "Aut. Calmetec"
        AutCalmetec.Historico_PRCombos = ""
        AutCalmetec.Mascara = ""
        AutCalmetec.MontaCelulaPorEvento = True
        AutCalmetec.Mostrar_Codigo_Dominio = False
        AutCalmetec.Name = "AutCalmetec"
        AutCalmetec.Nivel = 0
        AutCalmetec.Ordenavel = True
        AutCalmetec.ReadOnly = True
        AutCalmetec.Somatorio = False
        AutCalmetec.Tabela_Dominio = ""
        AutCalmetec.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.NaoTem
        AutCalmetec.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        AutCalmetec.Visible = True
        AutCalmetec.Width = 100
        Me.dtgVeiculos.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {placaVeiculo, chassiVeiculo, renavamVeiculo, marcaModeloVeiculo, anoFabricacaoVeiculo, anoModeloVeiculo, corVeiculo, Coluna7, AutCalmetec})
        Me.dtgVeiculos.ContadorPlural = "veiculos listados"
        Me.dtgVeiculos.ContadorSingular = "veículo listado"
        Me.dtgVeiculos.Controls.Add(Me.txtObservacao)
        Me.dtgVeiculos.Controls.Add(Me.cbVeiculoPlaca)
        Me.dtgVeiculos.Controls.Add(Me.cbVeiculoChassi)
        Me.dtgVeiculos.Dialogo = False
        Me.dtgVeiculos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgVeiculos.GridLines = False
        Me.dtgVeiculos.InfoStatus = ""
        Me.dtgVeiculos.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Muito_Pequeno
        Me.dtgVeiculos.LinhaColunaBaseZERO = True
        Me.dtgVeiculos.ListaDragImage = Nothing
        Me.dtgVeiculos.Location = New System.Drawing.Point(0, 0)
        Me.dtgVeiculos.MargemLateralExterna = 7
        Me.dtgVeiculos.MargemVerticalExterna = 3
        Me.dtgVeiculos.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgVeiculos.MultiSelect = True
        Me.dtgVeiculos.Name = "dtgVeiculos"
        Me.dtgVeiculos.NaoSelecionar = False
        Me.dtgVeiculos.NiveisTreeView = ""
        Me.dtgVeiculos.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgVeiculos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgVeiculos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgVeiculos.PermitirOrdenacaoPorColuna = True
        Me.dtgVeiculos.PodeCopiar = True
        Me.dtgVeiculos.ReadOnly = False
        Me.dtgVeiculos.Size = New System.Drawing.Size(881, 512)
        Me.dtgVeiculos.SmallIcons = Nothing
        Me.dtgVeiculos.StatusBarVisible = True
        Me.dtgVeiculos.TabIndex = 0
        Me.dtgVeiculos.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.LstDetalhes
        Me.dtgVeiculos.TituloItemTreeView = ""
        Me.dtgVeiculos.ToolTipText = ""
        Me.dtgVeiculos.TotalizacaoAtiva = False
        Me.dtgVeiculos.VisualizacaoListaArvore = False
        '
        'txtObservacao
        '
        Me.txtObservacao.AcceptsReturn = False
        Me.txtObservacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObservacao.CaracteresAceitos = ""
        Me.txtObservacao.CaracteresNaoAceitos = ""
        Me.txtObservacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtObservacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacao.LabelText = "Observação:"
        Me.txtObservacao.LeftControl = 80
        Me.txtObservacao.Location = New System.Drawing.Point(22, 80)
        Me.txtObservacao.Mask = ""
        Me.txtObservacao.MaxLength = 30
        Me.txtObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObservacao.Multiline = False
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.NoBorderReadOnly = False
        Me.txtObservacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObservacao.ReadOnly = False
        Me.txtObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObservacao.SelTextNoFoco = False
        Me.txtObservacao.Size = New System.Drawing.Size(372, 20)
        Me.txtObservacao.SomenteMaiusculas = True
        Me.txtObservacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Sistema
        Me.txtObservacao.TabIndex = 1138
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacao.TextMask = ""
        Me.txtObservacao.Tipo = NorteNix.Controls.TipoDigitacao.LetraNumeroUnderline
        Me.txtObservacao.ToolTipText = ""
        '
        'cbVeiculoPlaca
        '
        Me.cbVeiculoPlaca.Estrangeira = False
        Me.cbVeiculoPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoPlaca.LabelText = "Placa:"
        Me.cbVeiculoPlaca.LeftControl = 80
        Me.cbVeiculoPlaca.Location = New System.Drawing.Point(22, 23)
        Me.cbVeiculoPlaca.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbVeiculoPlaca.Name = "cbVeiculoPlaca"
        Me.cbVeiculoPlaca.ReadOnly = False
        Me.cbVeiculoPlaca.Size = New System.Drawing.Size(185, 21)
        Me.cbVeiculoPlaca.TabIndex = 1136
        Me.cbVeiculoPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Placa_Veiculo
        Me.cbVeiculoPlaca.ToolTipText = ""
        '
        'cbVeiculoChassi
        '
        Me.cbVeiculoChassi.AceitaAsterisco = False
        Me.cbVeiculoChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoChassi.LabelText = "Chassi:"
        Me.cbVeiculoChassi.LeftControl = 80
        Me.cbVeiculoChassi.Location = New System.Drawing.Point(22, 50)
        Me.cbVeiculoChassi.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbVeiculoChassi.Name = "cbVeiculoChassi"
        Me.cbVeiculoChassi.ReadOnly = False
        Me.cbVeiculoChassi.Size = New System.Drawing.Size(245, 21)
        Me.cbVeiculoChassi.TabIndex = 1137
        Me.cbVeiculoChassi.Tipo = NorteNix.Controls.TipoDigitacao.Placa_Veiculo
        Me.cbVeiculoChassi.ToolTipText = ""
        '
        'FrmVeiculoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(881, 512)
        Me.Controls.Add(Me.dtgVeiculos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(549, 335)
        Me.Name = "FrmVeiculoLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Veículo"
        Me.dtgVeiculos.ResumeLayout(False)
        Me.dtgVeiculos.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgVeiculos As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cbVeiculoPlaca As NorteNix.Controls.Veiculos.VeiPlaca
    Friend WithEvents cbVeiculoChassi As NorteNix.Controls.Veiculos.VeiChassi
    Friend WithEvents txtObservacao As NorteNix.Controls.Gerais.prMask
End Class
