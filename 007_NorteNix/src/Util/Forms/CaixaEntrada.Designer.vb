Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaixaEntrada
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
        Dim mnuPRLObjAtualizar As Controls.Listas.ItemMenu = New Controls.Listas.ItemMenu
        Dim mnuPRLObjAbrir As Controls.Listas.ItemMenu = New Controls.Listas.ItemMenu
        Dim mnuPRLObjAdquirir As Controls.Listas.ItemMenu = New Controls.Listas.ItemMenu
        Dim cniFluxo As Controls.Listas.ColunaED = New Controls.Listas.ColunaED
        Dim cniInicioFluxo As Controls.Listas.ColunaED = New Controls.Listas.ColunaED
        Dim cniAtividade As Controls.Listas.ColunaED = New Controls.Listas.ColunaED
        Dim cniEnviadoPor As Controls.Listas.ColunaED = New Controls.Listas.ColunaED
        Dim cniRecebidaEm As Controls.Listas.ColunaED = New Controls.Listas.ColunaED
        Dim cniRecebidaPor As Controls.Listas.ColunaED = New Controls.Listas.ColunaED
        Dim cniIniciadaEm As Controls.Listas.ColunaED = New Controls.Listas.ColunaED
        Me.prlListaTrabalho = New NorteNix.Controls.Listas.prDataGrid
        Me.SuspendLayout()
        '
        'prlListaTrabalho
        '
        Me.prlListaTrabalho.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlListaTrabalho.BarraCriteriosAltura = 88
        Me.prlListaTrabalho.BarraCriteriosAtiva = False
        Me.prlListaTrabalho.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prlListaTrabalho.BarraCriteriosInfoMsg = ""
        Me.prlListaTrabalho.BarraCriteriosSSTab = Nothing
        Me.prlListaTrabalho.BotaoDetalhesAlturaBotao = 23
        Me.prlListaTrabalho.BotaoDetalhesGerarBotao = True
        Me.prlListaTrabalho.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlListaTrabalho.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prlListaTrabalho.BotaoDetalhesToolTip = "Detalhes"
        Me.prlListaTrabalho.BotaoDetalhesVisible = False
        Me.prlListaTrabalho.BotaoEditarAlturaBotao = 23
        Me.prlListaTrabalho.BotaoEditarGerarBotao = True
        Me.prlListaTrabalho.BotaoEditarTitulo = "Editar..."
        Me.prlListaTrabalho.BotaoEditarTituloBotao = "Editar..."
        Me.prlListaTrabalho.BotaoEditarToolTip = "Editar"
        Me.prlListaTrabalho.BotaoEditarVisible = False
        Me.prlListaTrabalho.BotaoEliminar = False
        Me.prlListaTrabalho.BotaoExcluirAlturaBotao = 23
        Me.prlListaTrabalho.BotaoExcluirGerarBotao = True
        Me.prlListaTrabalho.BotaoExcluirTitulo = "Excluir"
        Me.prlListaTrabalho.BotaoExcluirTituloBotao = "Excluir"
        Me.prlListaTrabalho.BotaoExcluirToolTip = "Excluir"
        Me.prlListaTrabalho.BotaoExcluirVisible = False
        Me.prlListaTrabalho.BotaoImprimirEnabled = False
        Me.prlListaTrabalho.BotaoImprimirText = "Imprimir"
        Me.prlListaTrabalho.BotaoImprimirVisible = True
        Me.prlListaTrabalho.BotaoLimparVisible = True
        Me.prlListaTrabalho.BotaoLocalizarDefault = True
        Me.prlListaTrabalho.BotaoLocalizarEnabled = True
        Me.prlListaTrabalho.BotaoLocalizarText = "Localizar"
        Me.prlListaTrabalho.BotaoLocalizarVisible = True
        Me.prlListaTrabalho.BotaoMovBaixo = True
        Me.prlListaTrabalho.BotaoMovCima = True
        Me.prlListaTrabalho.BotaoNovoAlturaBotao = 23
        Me.prlListaTrabalho.BotaoNovoGerarBotao = True
        Me.prlListaTrabalho.BotaoNovoTitulo = "Novo..."
        Me.prlListaTrabalho.BotaoNovoTituloBotao = "Novo..."
        Me.prlListaTrabalho.BotaoNovoToolTip = "Novo"
        Me.prlListaTrabalho.BotaoNovoVisible = False
        Me.prlListaTrabalho.BotaoOkEnabled = True
        Me.prlListaTrabalho.BotaoOkTitulo = "OK"
        Me.prlListaTrabalho.BotaoRecolherVisible = True
        Me.prlListaTrabalho.BotaoRodapeEnabled = False
        Me.prlListaTrabalho.BotaoRodapeText = "Mais"
        Me.prlListaTrabalho.BotaoRodapeVisible = False
        Me.prlListaTrabalho.BotoesAlinharAoTopoDoGrid = True
        Me.prlListaTrabalho.BotoesFecharAjuda = True
        Me.prlListaTrabalho.BotoesLaterais = True
        Me.prlListaTrabalho.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.BotoesInvisiveis
        Me.prlListaTrabalho.CabecalhoMultiLinha = False
        Me.prlListaTrabalho.CancelaImpressao = False
        Me.prlListaTrabalho.CheckBoxes = False
        '
        'mnuPRLObjAtualizar
        '
        mnuPRLObjAtualizar.AlturaBotao = 23
        mnuPRLObjAtualizar.BeginGroup = False
        mnuPRLObjAtualizar.Checked = False
        mnuPRLObjAtualizar.DefaultDblClick = False
        mnuPRLObjAtualizar.DisponivelEmReadOnly = True
        mnuPRLObjAtualizar.Enabled = True
        mnuPRLObjAtualizar.GerarBotao = True
        mnuPRLObjAtualizar.Icone = Nothing
        mnuPRLObjAtualizar.ItemMenuPai = ""
        mnuPRLObjAtualizar.Name = "mnuPRLObjAtualizar"
        mnuPRLObjAtualizar.Nome = "mnuPRLObjAtualizar"
        mnuPRLObjAtualizar.PossuiPermissao = True
        mnuPRLObjAtualizar.Titulo = "Atualizar"
        mnuPRLObjAtualizar.TituloBotao = "Atualizar"
        mnuPRLObjAtualizar.ToolTip = ""
        mnuPRLObjAtualizar.TransacoesAssociadas = ""
        mnuPRLObjAtualizar.Visible = True
        '
        'mnuPRLObjAbrir
        '
        mnuPRLObjAbrir.AlturaBotao = 23
        mnuPRLObjAbrir.BeginGroup = False
        mnuPRLObjAbrir.Checked = False
        mnuPRLObjAbrir.DefaultDblClick = False
        mnuPRLObjAbrir.DisponivelEmReadOnly = True
        mnuPRLObjAbrir.Enabled = True
        mnuPRLObjAbrir.GerarBotao = True
        mnuPRLObjAbrir.Icone = Nothing
        mnuPRLObjAbrir.ItemMenuPai = ""
        mnuPRLObjAbrir.Name = "mnuPRLObjAbrir"
        mnuPRLObjAbrir.Nome = "mnuPRLObjAbrir"
        mnuPRLObjAbrir.PossuiPermissao = True
        mnuPRLObjAbrir.Titulo = "Abrir..."
        mnuPRLObjAbrir.TituloBotao = "Abrir..."
        mnuPRLObjAbrir.ToolTip = ""
        mnuPRLObjAbrir.TransacoesAssociadas = ""
        mnuPRLObjAbrir.Visible = True
        '
        'mnuPRLObjAdquirir
        '
        mnuPRLObjAdquirir.AlturaBotao = 23
        mnuPRLObjAdquirir.BeginGroup = False
        mnuPRLObjAdquirir.Checked = False
        mnuPRLObjAdquirir.DefaultDblClick = False
        mnuPRLObjAdquirir.DisponivelEmReadOnly = True
        mnuPRLObjAdquirir.Enabled = True
        mnuPRLObjAdquirir.GerarBotao = True
        mnuPRLObjAdquirir.Icone = Nothing
        mnuPRLObjAdquirir.ItemMenuPai = ""
        mnuPRLObjAdquirir.Name = "mnuPRLObjAdquirir"
        mnuPRLObjAdquirir.Nome = "mnuPRLObjAdquirir"
        mnuPRLObjAdquirir.PossuiPermissao = True
        mnuPRLObjAdquirir.Titulo = "Adquirir"
        mnuPRLObjAdquirir.TituloBotao = "Adquirir"
        mnuPRLObjAdquirir.ToolTip = ""
        mnuPRLObjAdquirir.TransacoesAssociadas = ""
        mnuPRLObjAdquirir.Visible = False
        Me.prlListaTrabalho.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {mnuPRLObjAtualizar, mnuPRLObjAbrir, mnuPRLObjAdquirir})
        Me.prlListaTrabalho.ColumnHeadersVisible = True
        '
        'cniFluxo
        '
        cniFluxo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        cniFluxo.ColunaFinal = -1
        cniFluxo.ColunaInicial = -1
        cniFluxo.ColunaPai = ""
        cniFluxo.DataPropertyName = "nomeWorkflow"
        cniFluxo.HeaderText = "Fluxo"
        cniFluxo.Historico_PRCombos = ""
        cniFluxo.Mascara = ""
        cniFluxo.MontaCelulaPorEvento = False
        cniFluxo.Mostrar_Codigo_Dominio = False
        cniFluxo.Name = "fluxo"
        cniFluxo.Nivel = 0
        cniFluxo.Ordenavel = True
        cniFluxo.ReadOnly = True
        cniFluxo.Somatorio = False
        cniFluxo.Tabela_Dominio = ""
        cniFluxo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        cniFluxo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        cniFluxo.Visible = True
        cniFluxo.Width = 120
        '
        'cniInicioFluxo
        '
        cniInicioFluxo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        cniInicioFluxo.ColunaFinal = -1
        cniInicioFluxo.ColunaInicial = -1
        cniInicioFluxo.ColunaPai = ""
        cniInicioFluxo.DataPropertyName = "dataInicioFluxo"
        cniInicioFluxo.HeaderText = "Início do fluxo"
        cniInicioFluxo.Historico_PRCombos = ""
        cniInicioFluxo.Mascara = ""
        cniInicioFluxo.MontaCelulaPorEvento = False
        cniInicioFluxo.Mostrar_Codigo_Dominio = False
        cniInicioFluxo.Name = "InicioFluxo"
        cniInicioFluxo.Nivel = 0
        cniInicioFluxo.Ordenavel = True
        cniInicioFluxo.ReadOnly = True
        cniInicioFluxo.Somatorio = False
        cniInicioFluxo.Tabela_Dominio = ""
        cniInicioFluxo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        cniInicioFluxo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        cniInicioFluxo.Visible = True
        cniInicioFluxo.Width = 100
        '
        'cniAtividade
        '
        cniAtividade.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        cniAtividade.ColunaFinal = -1
        cniAtividade.ColunaInicial = -1
        cniAtividade.ColunaPai = ""
        cniAtividade.DataPropertyName = "nomeAtividade"
        cniAtividade.HeaderText = "Atividade"
        cniAtividade.Historico_PRCombos = ""
        cniAtividade.Mascara = ""
        cniAtividade.MontaCelulaPorEvento = False
        cniAtividade.Mostrar_Codigo_Dominio = False
        cniAtividade.Name = "atividade"
        cniAtividade.Nivel = 0
        cniAtividade.Ordenavel = True
        cniAtividade.ReadOnly = True
        cniAtividade.Somatorio = False
        cniAtividade.Tabela_Dominio = ""
        cniAtividade.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        cniAtividade.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        cniAtividade.Visible = True
        cniAtividade.Width = 130
        '
        'cniEnviadoPor
        '
        cniEnviadoPor.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        cniEnviadoPor.ColunaFinal = -1
        cniEnviadoPor.ColunaInicial = -1
        cniEnviadoPor.ColunaPai = ""
        cniEnviadoPor.DataPropertyName = "enviadoPor"
        cniEnviadoPor.HeaderText = "Enviada por"
        cniEnviadoPor.Historico_PRCombos = ""
        cniEnviadoPor.Mascara = ""
        cniEnviadoPor.MontaCelulaPorEvento = False
        cniEnviadoPor.Mostrar_Codigo_Dominio = False
        cniEnviadoPor.Name = "enviadoPor"
        cniEnviadoPor.Nivel = 0
        cniEnviadoPor.Ordenavel = True
        cniEnviadoPor.ReadOnly = True
        cniEnviadoPor.Somatorio = False
        cniEnviadoPor.Tabela_Dominio = ""
        cniEnviadoPor.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        cniEnviadoPor.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        cniEnviadoPor.Visible = True
        cniEnviadoPor.Width = 100
        '
        'cniRecebidaEm
        '
        cniRecebidaEm.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        cniRecebidaEm.ColunaFinal = -1
        cniRecebidaEm.ColunaInicial = -1
        cniRecebidaEm.ColunaPai = ""
        cniRecebidaEm.DataPropertyName = "dataEnvioAtividade"
        cniRecebidaEm.HeaderText = "Recebida em"
        cniRecebidaEm.Historico_PRCombos = ""
        cniRecebidaEm.Mascara = ""
        cniRecebidaEm.MontaCelulaPorEvento = False
        cniRecebidaEm.Mostrar_Codigo_Dominio = False
        cniRecebidaEm.Name = "recebidaEm"
        cniRecebidaEm.Nivel = 0
        cniRecebidaEm.Ordenavel = True
        cniRecebidaEm.ReadOnly = True
        cniRecebidaEm.Somatorio = False
        cniRecebidaEm.Tabela_Dominio = ""
        cniRecebidaEm.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        cniRecebidaEm.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        cniRecebidaEm.Visible = True
        cniRecebidaEm.Width = 100
        '
        'cniRecebidaPor
        '
        cniRecebidaPor.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        cniRecebidaPor.ColunaFinal = -1
        cniRecebidaPor.ColunaInicial = -1
        cniRecebidaPor.ColunaPai = ""
        cniRecebidaPor.DataPropertyName = "executor"
        cniRecebidaPor.HeaderText = "Recebida por"
        cniRecebidaPor.Historico_PRCombos = ""
        cniRecebidaPor.Mascara = ""
        cniRecebidaPor.MontaCelulaPorEvento = False
        cniRecebidaPor.Mostrar_Codigo_Dominio = False
        cniRecebidaPor.Name = "recebidaPor"
        cniRecebidaPor.Nivel = 0
        cniRecebidaPor.Ordenavel = True
        cniRecebidaPor.ReadOnly = True
        cniRecebidaPor.Somatorio = False
        cniRecebidaPor.Tabela_Dominio = ""
        cniRecebidaPor.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        cniRecebidaPor.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        cniRecebidaPor.Visible = True
        cniRecebidaPor.Width = 100
        '
        'cniIniciadaEm
        '
        cniIniciadaEm.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        cniIniciadaEm.ColunaFinal = -1
        cniIniciadaEm.ColunaInicial = -1
        cniIniciadaEm.ColunaPai = ""
        cniIniciadaEm.DataPropertyName = "dataInicioAtividade"
        cniIniciadaEm.HeaderText = "Iniciada em"
        cniIniciadaEm.Historico_PRCombos = ""
        cniIniciadaEm.Mascara = ""
        cniIniciadaEm.MontaCelulaPorEvento = False
        cniIniciadaEm.Mostrar_Codigo_Dominio = False
        cniIniciadaEm.Name = "iniciadaEm"
        cniIniciadaEm.Nivel = 0
        cniIniciadaEm.Ordenavel = True
        cniIniciadaEm.ReadOnly = True
        cniIniciadaEm.Somatorio = False
        cniIniciadaEm.Tabela_Dominio = ""
        cniIniciadaEm.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        cniIniciadaEm.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        cniIniciadaEm.Visible = True
        cniIniciadaEm.Width = 100
        '
        'Me.prlListaTrabalho.Colunas
        '
        Me.prlListaTrabalho.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {cniFluxo, cniInicioFluxo, cniAtividade, cniEnviadoPor, cniRecebidaEm, cniRecebidaPor, cniIniciadaEm})
        Me.prlListaTrabalho.ContadorPlural = "atividades listadas"
        Me.prlListaTrabalho.ContadorSingular = "atividade listada"
        Me.prlListaTrabalho.Dialogo = False
        Me.prlListaTrabalho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prlListaTrabalho.GridLines = False
        Me.prlListaTrabalho.InfoStatus = ""
        Me.prlListaTrabalho.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.PRListVB6
        Me.prlListaTrabalho.LinhaColunaBaseZERO = True
        Me.prlListaTrabalho.ListaDragImage = Nothing
        Me.prlListaTrabalho.Location = New System.Drawing.Point(0, 0)
        Me.prlListaTrabalho.MargemLateralExterna = 7
        Me.prlListaTrabalho.MargemVerticalExterna = 3
        Me.prlListaTrabalho.MultiSelect = True
        Me.prlListaTrabalho.Name = "prlListaTrabalho"
        Me.prlListaTrabalho.NaoSelecionar = False
        Me.prlListaTrabalho.NiveisTreeView = ""
        Me.prlListaTrabalho.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Automatico
        Me.prlListaTrabalho.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlListaTrabalho.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlListaTrabalho.PermitirOrdenacaoPorColuna = True
        Me.prlListaTrabalho.PodeCopiar = True
        Me.prlListaTrabalho.ReadOnly = False
        Me.prlListaTrabalho.Size = New System.Drawing.Size(815, 311)
        Me.prlListaTrabalho.SmallIcons = Nothing
        Me.prlListaTrabalho.StatusBarVisible = True
        Me.prlListaTrabalho.TabIndex = 1
        Me.prlListaTrabalho.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        Me.prlListaTrabalho.TituloItemTreeView = ""
        Me.prlListaTrabalho.ToolTipText = ""
        Me.prlListaTrabalho.TotalizacaoAtiva = False
        Me.prlListaTrabalho.VisualizacaoListaArvore = False
        '
        'CaixaEntrada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 311)
        Me.Controls.Add(Me.prlListaTrabalho)
        Me.MinimumSize = New System.Drawing.Size(284, 264)
        Me.Name = "CaixaEntrada"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Trabalho"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prlListaTrabalho As NorteNix.Controls.Listas.prDataGrid
End Class
End Namespace
