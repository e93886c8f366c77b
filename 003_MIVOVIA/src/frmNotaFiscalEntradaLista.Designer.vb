<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotaFiscalEntradaLista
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
        Dim ItemMenu1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu2 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu3 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu4 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu5 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu6 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu7 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu8 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu9 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu10 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu11 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu12 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu13 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED9 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED10 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED11 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED12 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED13 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED14 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgNotaFiscalEntrada = New NorteNix.Controls.Listas.prDataGrid
        Me.pnCredenciado = New System.Windows.Forms.Panel
        Me.cbCredenciado2 = New NorteNix.Controls.Gerais.prCombo
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.pnFiltros = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tpNF = New System.Windows.Forms.TabPage
        Me.chkSemPecasCadastradas = New System.Windows.Forms.CheckBox
        Me.CdvFornecedor = New SELTETOR.CdvFornecedor
        Me.CdvNotaFiscalCompra = New SELTETOR.CdvNotaFiscalCompra
        Me.tpVeiculo = New System.Windows.Forms.TabPage
        Me.gbOrigem = New System.Windows.Forms.GroupBox
        Me.cbAvaliador = New NorteNix.Controls.Gerais.prCombo
        Me.cbOrigemEstrangeiro = New NorteNix.Controls.Gerais.prCombo
        Me.cbOrigemSucata = New NorteNix.Controls.Gerais.prCombo
        Me.cbOrigemNf = New NorteNix.Controls.Gerais.prCombo
        Me.CdvVeiculo = New SELTETOR.CdvVeiculo
        Me.dtgNotaFiscalEntrada.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpNF.SuspendLayout()
        Me.tpVeiculo.SuspendLayout()
        Me.gbOrigem.SuspendLayout()
        Me.SuspendLayout()
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'dtgNotaFiscalEntrada
        '
        Me.dtgNotaFiscalEntrada.AutoSize = True
        Me.dtgNotaFiscalEntrada.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgNotaFiscalEntrada.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.dtgNotaFiscalEntrada.BarraCriteriosAltura = 360
        Me.dtgNotaFiscalEntrada.BarraCriteriosAtiva = True
        Me.dtgNotaFiscalEntrada.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgNotaFiscalEntrada.BarraCriteriosInfoMsg = ""
        Me.dtgNotaFiscalEntrada.BarraCriteriosSSTab = Nothing
        Me.dtgNotaFiscalEntrada.BotaoDetalhesAlturaBotao = 23
        Me.dtgNotaFiscalEntrada.BotaoDetalhesGerarBotao = True
        Me.dtgNotaFiscalEntrada.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgNotaFiscalEntrada.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgNotaFiscalEntrada.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgNotaFiscalEntrada.BotaoDetalhesVisible = True
        Me.dtgNotaFiscalEntrada.BotaoEditarAlturaBotao = 23
        Me.dtgNotaFiscalEntrada.BotaoEditarGerarBotao = True
        Me.dtgNotaFiscalEntrada.BotaoEditarTitulo = "Editar..."
        Me.dtgNotaFiscalEntrada.BotaoEditarTituloBotao = "Editar..."
        Me.dtgNotaFiscalEntrada.BotaoEditarToolTip = "Editar"
        Me.dtgNotaFiscalEntrada.BotaoEditarVisible = True
        Me.dtgNotaFiscalEntrada.BotaoEliminar = True
        Me.dtgNotaFiscalEntrada.BotaoExcluirAlturaBotao = 23
        Me.dtgNotaFiscalEntrada.BotaoExcluirGerarBotao = True
        Me.dtgNotaFiscalEntrada.BotaoExcluirTitulo = "Excluir"
        Me.dtgNotaFiscalEntrada.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgNotaFiscalEntrada.BotaoExcluirToolTip = "Excluir"
        Me.dtgNotaFiscalEntrada.BotaoExcluirVisible = True
        Me.dtgNotaFiscalEntrada.BotaoImprimirEnabled = False
        Me.dtgNotaFiscalEntrada.BotaoImprimirText = "Imprimir"
        Me.dtgNotaFiscalEntrada.BotaoImprimirVisible = True
        Me.dtgNotaFiscalEntrada.BotaoLimparVisible = True
        Me.dtgNotaFiscalEntrada.BotaoLocalizarDefault = True
        Me.dtgNotaFiscalEntrada.BotaoLocalizarEnabled = True
        Me.dtgNotaFiscalEntrada.BotaoLocalizarText = "Localizar"
        Me.dtgNotaFiscalEntrada.BotaoLocalizarVisible = True
        Me.dtgNotaFiscalEntrada.BotaoMovBaixo = True
        Me.dtgNotaFiscalEntrada.BotaoMovCima = True
        Me.dtgNotaFiscalEntrada.BotaoNovoAlturaBotao = 23
        Me.dtgNotaFiscalEntrada.BotaoNovoGerarBotao = True
        Me.dtgNotaFiscalEntrada.BotaoNovoTitulo = "Novo..."
        Me.dtgNotaFiscalEntrada.BotaoNovoTituloBotao = "Novo..."
        Me.dtgNotaFiscalEntrada.BotaoNovoToolTip = "Novo"
        Me.dtgNotaFiscalEntrada.BotaoNovoVisible = True
        Me.dtgNotaFiscalEntrada.BotaoOkEnabled = True
        Me.dtgNotaFiscalEntrada.BotaoOkTitulo = "OK"
        Me.dtgNotaFiscalEntrada.BotaoRecolherVisible = True
        Me.dtgNotaFiscalEntrada.BotaoRodapeEnabled = True
        Me.dtgNotaFiscalEntrada.BotaoRodapeText = "Mais"
        Me.dtgNotaFiscalEntrada.BotaoRodapeVisible = True
        Me.dtgNotaFiscalEntrada.BotoesAlinharAoTopoDoGrid = True
        Me.dtgNotaFiscalEntrada.BotoesFecharAjuda = True
        Me.dtgNotaFiscalEntrada.BotoesLaterais = True
        Me.dtgNotaFiscalEntrada.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Itens_Selecionados_Lista
        Me.dtgNotaFiscalEntrada.CabecalhoMultiLinha = False
        Me.dtgNotaFiscalEntrada.CancelaImpressao = False
        Me.dtgNotaFiscalEntrada.CheckBoxes = True
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = CType("mnuPRLObjListarPecas", Object)
        ItemMenu1.Nome = "mnuPRLObjListarPecas"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Listar Peças"
        ItemMenu1.TituloBotao = "Listar Peças"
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
        ItemMenu2.Name = CType("mnuPRLObjVincular", Object)
        ItemMenu2.Nome = "mnuPRLObjVincular"
        ItemMenu2.PossuiPermissao = True
        ItemMenu2.Titulo = "Vincular"
        ItemMenu2.TituloBotao = "Vincular"
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        ItemMenu3.AlturaBotao = 23
        ItemMenu3.BeginGroup = False
        ItemMenu3.Checked = False
        ItemMenu3.DefaultDblClick = False
        ItemMenu3.DisponivelEmReadOnly = True
        ItemMenu3.Enabled = True
        ItemMenu3.GerarBotao = True
        ItemMenu3.Icone = Nothing
        ItemMenu3.ItemMenuPai = ""
        ItemMenu3.Name = CType("mnuPRLObjListarItensNF", Object)
        ItemMenu3.Nome = "mnuPRLObjListarItensNF"
        ItemMenu3.PossuiPermissao = True
        ItemMenu3.Titulo = "Itens NF"
        ItemMenu3.TituloBotao = "Itens NF"
        ItemMenu3.ToolTip = ""
        ItemMenu3.TransacoesAssociadas = ""
        ItemMenu3.Visible = True
        ItemMenu4.AlturaBotao = 23
        ItemMenu4.BeginGroup = False
        ItemMenu4.Checked = False
        ItemMenu4.DefaultDblClick = False
        ItemMenu4.DisponivelEmReadOnly = True
        ItemMenu4.Enabled = True
        ItemMenu4.GerarBotao = True
        ItemMenu4.Icone = Nothing
        ItemMenu4.ItemMenuPai = ""
        ItemMenu4.Name = CType("mnuPRLObjEstoque", Object)
        ItemMenu4.Nome = "mnuPRLObjEstoque"
        ItemMenu4.PossuiPermissao = True
        ItemMenu4.Titulo = "Estoque"
        ItemMenu4.TituloBotao = "Estoque"
        ItemMenu4.ToolTip = ""
        ItemMenu4.TransacoesAssociadas = ""
        ItemMenu4.Visible = True
        ItemMenu5.AlturaBotao = 23
        ItemMenu5.BeginGroup = False
        ItemMenu5.Checked = False
        ItemMenu5.DefaultDblClick = False
        ItemMenu5.DisponivelEmReadOnly = True
        ItemMenu5.Enabled = True
        ItemMenu5.GerarBotao = True
        ItemMenu5.Icone = Nothing
        ItemMenu5.ItemMenuPai = ""
        ItemMenu5.Name = CType("mnuPRLObjFinalizar", Object)
        ItemMenu5.Nome = "mnuPRLObjFinalizar"
        ItemMenu5.PossuiPermissao = True
        ItemMenu5.Titulo = "Finalizar"
        ItemMenu5.TituloBotao = "Finalizar"
        ItemMenu5.ToolTip = ""
        ItemMenu5.TransacoesAssociadas = ""
        ItemMenu5.Visible = False
        ItemMenu6.AlturaBotao = 23
        ItemMenu6.BeginGroup = False
        ItemMenu6.Checked = False
        ItemMenu6.DefaultDblClick = False
        ItemMenu6.DisponivelEmReadOnly = True
        ItemMenu6.Enabled = True
        ItemMenu6.GerarBotao = True
        ItemMenu6.Icone = Nothing
        ItemMenu6.ItemMenuPai = ""
        ItemMenu6.Name = CType("mnuPRLObjAtivar", Object)
        ItemMenu6.Nome = "mnuPRLObjAtivar"
        ItemMenu6.PossuiPermissao = True
        ItemMenu6.Titulo = "Ativar"
        ItemMenu6.TituloBotao = "Ativar"
        ItemMenu6.ToolTip = ""
        ItemMenu6.TransacoesAssociadas = ""
        ItemMenu6.Visible = False
        ItemMenu7.AlturaBotao = 23
        ItemMenu7.BeginGroup = False
        ItemMenu7.Checked = False
        ItemMenu7.DefaultDblClick = False
        ItemMenu7.DisponivelEmReadOnly = True
        ItemMenu7.Enabled = True
        ItemMenu7.GerarBotao = True
        ItemMenu7.Icone = Nothing
        ItemMenu7.ItemMenuPai = ""
        ItemMenu7.Name = CType("mnuPRLObjInativar", Object)
        ItemMenu7.Nome = "mnuPRLObjInativar"
        ItemMenu7.PossuiPermissao = True
        ItemMenu7.Titulo = "Inativar"
        ItemMenu7.TituloBotao = "Inativar"
        ItemMenu7.ToolTip = ""
        ItemMenu7.TransacoesAssociadas = ""
        ItemMenu7.Visible = False
        ItemMenu8.AlturaBotao = 23
        ItemMenu8.BeginGroup = False
        ItemMenu8.Checked = False
        ItemMenu8.DefaultDblClick = False
        ItemMenu8.DisponivelEmReadOnly = True
        ItemMenu8.Enabled = True
        ItemMenu8.GerarBotao = False
        ItemMenu8.Icone = Nothing
        ItemMenu8.ItemMenuPai = "mnuPRLObjVincular"
        ItemMenu8.Name = CType("mnuPRLObjVincularNfSaida", Object)
        ItemMenu8.Nome = "mnuPRLObjVincularNfSaida"
        ItemMenu8.oBotao = Nothing
        ItemMenu8.PossuiPermissao = True
        ItemMenu8.Titulo = "Estoque NFe de Venda"
        ItemMenu8.TituloBotao = "Estoque NFe de Venda"
        ItemMenu8.ToolTip = ""
        ItemMenu8.TransacoesAssociadas = ""
        ItemMenu8.Visible = True
        ItemMenu9.AlturaBotao = 23
        ItemMenu9.BeginGroup = False
        ItemMenu9.Checked = False
        ItemMenu9.DefaultDblClick = False
        ItemMenu9.DisponivelEmReadOnly = True
        ItemMenu9.Enabled = True
        ItemMenu9.GerarBotao = False
        ItemMenu9.Icone = Nothing
        ItemMenu9.ItemMenuPai = "mnuPRLObjVincular"
        ItemMenu9.Name = CType("mnuPRLObjVincularItemNotaFiscal", Object)
        ItemMenu9.Nome = "mnuPRLObjVincularItemNotaFiscal"
        ItemMenu9.oBotao = Nothing
        ItemMenu9.PossuiPermissao = True
        ItemMenu9.Titulo = "Sucatas da Nota Fiscal"
        ItemMenu9.TituloBotao = "Sucatas da Nota Fiscal"
        ItemMenu9.ToolTip = ""
        ItemMenu9.TransacoesAssociadas = ""
        ItemMenu9.Visible = True
        ItemMenu10.AlturaBotao = 23
        ItemMenu10.BeginGroup = False
        ItemMenu10.Checked = False
        ItemMenu10.DefaultDblClick = False
        ItemMenu10.DisponivelEmReadOnly = True
        ItemMenu10.Enabled = True
        ItemMenu10.GerarBotao = False
        ItemMenu10.Icone = Nothing
        ItemMenu10.ItemMenuPai = "mnuPRLObjVincular"
        ItemMenu10.Name = CType("mnuPRLObjVincularSucata", Object)
        ItemMenu10.Nome = "mnuPRLObjVincularSucata"
        ItemMenu10.oBotao = Nothing
        ItemMenu10.PossuiPermissao = True
        ItemMenu10.Titulo = "Por Sucata Veícular..."
        ItemMenu10.TituloBotao = "Por Sucata Veícular..."
        ItemMenu10.ToolTip = ""
        ItemMenu10.TransacoesAssociadas = ""
        ItemMenu10.Visible = True
        ItemMenu11.AlturaBotao = 23
        ItemMenu11.BeginGroup = False
        ItemMenu11.Checked = False
        ItemMenu11.DefaultDblClick = False
        ItemMenu11.DisponivelEmReadOnly = True
        ItemMenu11.Enabled = True
        ItemMenu11.GerarBotao = False
        ItemMenu11.Icone = Nothing
        ItemMenu11.ItemMenuPai = "mnuPRLObjVincular"
        ItemMenu11.Name = CType("mnuPRLObjVincularComponente", Object)
        ItemMenu11.Nome = "mnuPRLObjVincularComponente"
        ItemMenu11.oBotao = Nothing
        ItemMenu11.PossuiPermissao = True
        ItemMenu11.Titulo = "Por Componente..."
        ItemMenu11.TituloBotao = "Por Componente..."
        ItemMenu11.ToolTip = ""
        ItemMenu11.TransacoesAssociadas = ""
        ItemMenu11.Visible = False
        ItemMenu12.AlturaBotao = 23
        ItemMenu12.BeginGroup = False
        ItemMenu12.Checked = False
        ItemMenu12.DefaultDblClick = False
        ItemMenu12.DisponivelEmReadOnly = True
        ItemMenu12.Enabled = True
        ItemMenu12.GerarBotao = False
        ItemMenu12.Icone = Nothing
        ItemMenu12.ItemMenuPai = "mnuPRLObjVincular"
        ItemMenu12.Name = CType("mnuPRLObjVincularCodBarras", Object)
        ItemMenu12.Nome = "mnuPRLObjVincularCodBarras"
        ItemMenu12.oBotao = Nothing
        ItemMenu12.PossuiPermissao = True
        ItemMenu12.Titulo = "Por Componentes..."
        ItemMenu12.TituloBotao = "Por Componentes..."
        ItemMenu12.ToolTip = ""
        ItemMenu12.TransacoesAssociadas = ""
        ItemMenu12.Visible = True
        ItemMenu13.AlturaBotao = 23
        ItemMenu13.BeginGroup = False
        ItemMenu13.Checked = False
        ItemMenu13.DefaultDblClick = False
        ItemMenu13.DisponivelEmReadOnly = False
        ItemMenu13.Enabled = True
        ItemMenu13.GerarBotao = True
        ItemMenu13.Icone = Nothing
        ItemMenu13.ItemMenuPai = ""
        ItemMenu13.Name = CType("mnuPRLObjDocOrigem", Object)
        ItemMenu13.Nome = "mnuPRLObjDocOrigem"
        ItemMenu13.PossuiPermissao = True
        ItemMenu13.Titulo = "Anexos"
        ItemMenu13.TituloBotao = "Anexos"
        ItemMenu13.ToolTip = ""
        ItemMenu13.TransacoesAssociadas = ""
        ItemMenu13.Visible = True
        Me.dtgNotaFiscalEntrada.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1, ItemMenu2, ItemMenu3, ItemMenu4, ItemMenu5, ItemMenu6, ItemMenu7, ItemMenu8, ItemMenu9, ItemMenu10, ItemMenu11, ItemMenu12, ItemMenu13})
        Me.dtgNotaFiscalEntrada.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codCredenciado"
        ColunaED1.HeaderText = "Credenciado"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Credenciado"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nroNumeroInformadoCdv"
        ColunaED2.HeaderText = "Código NF"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "codNotaFiscal"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Situação"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "situacao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "CNPJ/CPF"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = True
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "CNPJCPF"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Fornecedor"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = True
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Remetente"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Número/Série"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = True
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "NumeroSerie"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "nroChaveAcessoNFe"
        ColunaED7.HeaderText = "Chave NFe"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = False
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "nroChaveNfe"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = ""
        ColunaED8.HeaderText = "Tipo Operação"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = True
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "Operacao"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "dthEmissao"
        ColunaED9.HeaderText = "Data Emissão"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = True
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "DataEmissao"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "dthAquisicao"
        ColunaED10.HeaderText = "Data Aquisição"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = True
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "DataAquisicao"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED10.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "dthNotaFinalizada"
        ColunaED11.HeaderText = "Data Digitação"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = True
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "DataDigitacao"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED11.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "txtObs"
        ColunaED12.HeaderText = "Observação"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.MontaCelulaPorEvento = False
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "Observacao"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED12.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = ""
        ColunaED13.HeaderText = "Anexos"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.MontaCelulaPorEvento = True
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "Anexos"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED13.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED13.Visible = True
        ColunaED13.Width = 100
        ColunaED14.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED14.ColunaFinal = -1
        ColunaED14.ColunaInicial = -1
        ColunaED14.ColunaPai = ""
        ColunaED14.DataPropertyName = ""
        ColunaED14.HeaderText = "Avaliador"
        ColunaED14.Historico_PRCombos = ""
        ColunaED14.Mascara = ""
        ColunaED14.MontaCelulaPorEvento = True
        ColunaED14.Mostrar_Codigo_Dominio = False
        ColunaED14.Name = "Avaliador"
        ColunaED14.Nivel = 0
        ColunaED14.Ordenavel = True
        ColunaED14.ReadOnly = True
        ColunaED14.Somatorio = False
        ColunaED14.Tabela_Dominio = ""
        ColunaED14.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Tipo3
        ColunaED14.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Cel
        ColunaED14.Visible = True
        ColunaED14.Width = 100
        Me.dtgNotaFiscalEntrada.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12, ColunaED13, ColunaED14})
        Me.dtgNotaFiscalEntrada.ContadorPlural = "itens listados"
        Me.dtgNotaFiscalEntrada.ContadorSingular = "item listado"
        Me.dtgNotaFiscalEntrada.Controls.Add(Me.pnCredenciado)
        Me.dtgNotaFiscalEntrada.Controls.Add(Me.pnFiltros)
        Me.dtgNotaFiscalEntrada.Dialogo = False
        Me.dtgNotaFiscalEntrada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgNotaFiscalEntrada.GridLines = False
        Me.dtgNotaFiscalEntrada.InfoStatus = ""
        Me.dtgNotaFiscalEntrada.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Padrao
        Me.dtgNotaFiscalEntrada.LinhaColunaBaseZERO = True
        Me.dtgNotaFiscalEntrada.ListaDragImage = Nothing
        Me.dtgNotaFiscalEntrada.Location = New System.Drawing.Point(0, 0)
        Me.dtgNotaFiscalEntrada.MargemLateralExterna = 7
        Me.dtgNotaFiscalEntrada.MargemVerticalExterna = 3
        Me.dtgNotaFiscalEntrada.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.dtgNotaFiscalEntrada.MultiSelect = True
        Me.dtgNotaFiscalEntrada.Name = "dtgNotaFiscalEntrada"
        Me.dtgNotaFiscalEntrada.NaoSelecionar = False
        Me.dtgNotaFiscalEntrada.NiveisTreeView = ""
        Me.dtgNotaFiscalEntrada.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgNotaFiscalEntrada.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgNotaFiscalEntrada.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgNotaFiscalEntrada.PermitirOrdenacaoPorColuna = True
        Me.dtgNotaFiscalEntrada.PodeCopiar = True
        Me.dtgNotaFiscalEntrada.ReadOnly = False
        Me.dtgNotaFiscalEntrada.Size = New System.Drawing.Size(1051, 820)
        Me.dtgNotaFiscalEntrada.SmallIcons = Nothing
        Me.dtgNotaFiscalEntrada.StatusBarVisible = True
        Me.dtgNotaFiscalEntrada.TabIndex = 19
        Me.dtgNotaFiscalEntrada.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.TODOS
        Me.dtgNotaFiscalEntrada.TituloItemTreeView = ""
        Me.dtgNotaFiscalEntrada.ToolTipText = ""
        Me.dtgNotaFiscalEntrada.TotalizacaoAtiva = False
        Me.dtgNotaFiscalEntrada.VisualizacaoListaArvore = False
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.cbCredenciado2)
        Me.pnCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnCredenciado.Location = New System.Drawing.Point(10, 11)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(644, 28)
        Me.pnCredenciado.TabIndex = 1178
        '
        'cbCredenciado2
        '
        Me.cbCredenciado2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbCredenciado2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbCredenciado2.ColDelim = ";"
        Me.cbCredenciado2.DisplayMember = ""
        Me.cbCredenciado2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbCredenciado2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbCredenciado2.LabelText = "Até:"
        Me.cbCredenciado2.LeftControl = 50
        Me.cbCredenciado2.Location = New System.Drawing.Point(370, 4)
        Me.cbCredenciado2.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbCredenciado2.MaxLength = 0
        Me.cbCredenciado2.Name = "cbCredenciado2"
        Me.cbCredenciado2.NomeChaveHistorico = ""
        Me.cbCredenciado2.ReadOnly = False
        Me.cbCredenciado2.Size = New System.Drawing.Size(269, 24)
        Me.cbCredenciado2.SomenteMaiusculas = True
        Me.cbCredenciado2.Sorted = False
        Me.cbCredenciado2.TabIndex = 1
        Me.cbCredenciado2.Tipo = NorteNix.Controls.TipoDigitacao.qualquer_Caracter
        Me.cbCredenciado2.ToolTipText = ""
        Me.cbCredenciado2.UsarHistorico = False
        Me.cbCredenciado2.ValueCol = 0
        Me.cbCredenciado2.ValueMember = ""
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
        Me.cbCredenciado.LeftControl = 97
        Me.cbCredenciado.Location = New System.Drawing.Point(4, 4)
        Me.cbCredenciado.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(339, 24)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.qualquer_Caracter
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'pnFiltros
        '
        Me.pnFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnFiltros.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnFiltros.Controls.Add(Me.TabControl1)
        Me.pnFiltros.Location = New System.Drawing.Point(10, 41)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(692, 294)
        Me.pnFiltros.TabIndex = 1179
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpNF)
        Me.TabControl1.Controls.Add(Me.tpVeiculo)
        Me.TabControl1.Location = New System.Drawing.Point(3, 2)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(920, 425)
        Me.TabControl1.TabIndex = 1307
        '
        'tpNF
        '
        Me.tpNF.BackColor = System.Drawing.SystemColors.Control
        Me.tpNF.Controls.Add(Me.chkSemPecasCadastradas)
        Me.tpNF.Controls.Add(Me.CdvFornecedor)
        Me.tpNF.Controls.Add(Me.CdvNotaFiscalCompra)
        Me.tpNF.Location = New System.Drawing.Point(4, 25)
        Me.tpNF.Margin = New System.Windows.Forms.Padding(4)
        Me.tpNF.Name = "tpNF"
        Me.tpNF.Padding = New System.Windows.Forms.Padding(4)
        Me.tpNF.Size = New System.Drawing.Size(912, 396)
        Me.tpNF.TabIndex = 0
        Me.tpNF.Text = "Nota Fiscal"
        '
        'chkSemPecasCadastradas
        '
        Me.chkSemPecasCadastradas.AutoSize = True
        Me.chkSemPecasCadastradas.Location = New System.Drawing.Point(489, 125)
        Me.chkSemPecasCadastradas.Name = "chkSemPecasCadastradas"
        Me.chkSemPecasCadastradas.Size = New System.Drawing.Size(178, 20)
        Me.chkSemPecasCadastradas.TabIndex = 1142
        Me.chkSemPecasCadastradas.Text = "Sem peças cadastradas"
        Me.chkSemPecasCadastradas.UseVisualStyleBackColor = True
        '
        'CdvFornecedor
        '
        Me.CdvFornecedor.Largura = 637
        Me.CdvFornecedor.Location = New System.Drawing.Point(8, 7)
        Me.CdvFornecedor.Margin = New System.Windows.Forms.Padding(5)
        Me.CdvFornecedor.Name = "CdvFornecedor"
        Me.CdvFornecedor.Numero_Documento = ""
        Me.CdvFornecedor.Size = New System.Drawing.Size(856, 64)
        Me.CdvFornecedor.TabIndex = 1139
        Me.CdvFornecedor.Tipo_Documento = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.Cnpj
        '
        'CdvNotaFiscalCompra
        '
        Me.CdvNotaFiscalCompra.AutoSize = True
        Me.CdvNotaFiscalCompra.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CdvNotaFiscalCompra.BackColor = System.Drawing.Color.Transparent
        Me.CdvNotaFiscalCompra.Codigo = ""
        Me.CdvNotaFiscalCompra.DataDigitacao = "/  /"
        Me.CdvNotaFiscalCompra.DataDigitacaoAte = "/  /"
        Me.CdvNotaFiscalCompra.DataEmissao = "/  /"
        Me.CdvNotaFiscalCompra.DataEmissaoAte = "/  /"
        Me.CdvNotaFiscalCompra.ExibeTipoEntrada = False
        Me.CdvNotaFiscalCompra.Location = New System.Drawing.Point(9, 78)
        Me.CdvNotaFiscalCompra.Margin = New System.Windows.Forms.Padding(5)
        Me.CdvNotaFiscalCompra.Name = "CdvNotaFiscalCompra"
        Me.CdvNotaFiscalCompra.Numero = ""
        Me.CdvNotaFiscalCompra.Observacoes = ""
        Me.CdvNotaFiscalCompra.Serie = ""
        Me.CdvNotaFiscalCompra.Size = New System.Drawing.Size(817, 223)
        Me.CdvNotaFiscalCompra.TabIndex = 1138
        Me.CdvNotaFiscalCompra.TipoEntrada = "C"
        '
        'tpVeiculo
        '
        Me.tpVeiculo.BackColor = System.Drawing.SystemColors.Control
        Me.tpVeiculo.Controls.Add(Me.gbOrigem)
        Me.tpVeiculo.Controls.Add(Me.CdvVeiculo)
        Me.tpVeiculo.Location = New System.Drawing.Point(4, 25)
        Me.tpVeiculo.Margin = New System.Windows.Forms.Padding(4)
        Me.tpVeiculo.Name = "tpVeiculo"
        Me.tpVeiculo.Padding = New System.Windows.Forms.Padding(4)
        Me.tpVeiculo.Size = New System.Drawing.Size(912, 396)
        Me.tpVeiculo.TabIndex = 1
        Me.tpVeiculo.Text = "Mais Filtros"
        '
        'gbOrigem
        '
        Me.gbOrigem.AutoSize = True
        Me.gbOrigem.Controls.Add(Me.cbAvaliador)
        Me.gbOrigem.Controls.Add(Me.cbOrigemEstrangeiro)
        Me.gbOrigem.Controls.Add(Me.cbOrigemSucata)
        Me.gbOrigem.Controls.Add(Me.cbOrigemNf)
        Me.gbOrigem.Location = New System.Drawing.Point(8, 102)
        Me.gbOrigem.Margin = New System.Windows.Forms.Padding(4)
        Me.gbOrigem.Name = "gbOrigem"
        Me.gbOrigem.Padding = New System.Windows.Forms.Padding(4)
        Me.gbOrigem.Size = New System.Drawing.Size(887, 104)
        Me.gbOrigem.TabIndex = 1141
        Me.gbOrigem.TabStop = False
        Me.gbOrigem.Text = "Documento de origem"
        '
        'cbAvaliador
        '
        Me.cbAvaliador.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbAvaliador.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAvaliador.ColDelim = ";"
        Me.cbAvaliador.DisplayMember = ""
        Me.cbAvaliador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAvaliador.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbAvaliador.LabelText = "Avaliador:"
        Me.cbAvaliador.LeftControl = 99
        Me.cbAvaliador.Location = New System.Drawing.Point(13, 55)
        Me.cbAvaliador.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbAvaliador.MaxLength = 0
        Me.cbAvaliador.Name = "cbAvaliador"
        Me.cbAvaliador.NomeChaveHistorico = ""
        Me.cbAvaliador.ReadOnly = False
        Me.cbAvaliador.Size = New System.Drawing.Size(565, 24)
        Me.cbAvaliador.SomenteMaiusculas = False
        Me.cbAvaliador.Sorted = False
        Me.cbAvaliador.TabIndex = 13
        Me.cbAvaliador.Tipo = NorteNix.Controls.TipoDigitacao.chr_Char
        Me.cbAvaliador.ToolTipText = ""
        Me.cbAvaliador.UsarHistorico = False
        Me.cbAvaliador.ValueCol = 0
        Me.cbAvaliador.ValueMember = ""
        '
        'cbOrigemEstrangeiro
        '
        Me.cbOrigemEstrangeiro.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbOrigemEstrangeiro.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbOrigemEstrangeiro.ColDelim = ";"
        Me.cbOrigemEstrangeiro.DisplayMember = ""
        Me.cbOrigemEstrangeiro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOrigemEstrangeiro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbOrigemEstrangeiro.LabelText = "Veíc. estrangeiro:"
        Me.cbOrigemEstrangeiro.LeftControl = 117
        Me.cbOrigemEstrangeiro.Location = New System.Drawing.Point(604, 22)
        Me.cbOrigemEstrangeiro.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbOrigemEstrangeiro.MaxLength = 0
        Me.cbOrigemEstrangeiro.Name = "cbOrigemEstrangeiro"
        Me.cbOrigemEstrangeiro.NomeChaveHistorico = ""
        Me.cbOrigemEstrangeiro.ReadOnly = False
        Me.cbOrigemEstrangeiro.Size = New System.Drawing.Size(269, 24)
        Me.cbOrigemEstrangeiro.SomenteMaiusculas = False
        Me.cbOrigemEstrangeiro.Sorted = False
        Me.cbOrigemEstrangeiro.TabIndex = 12
        Me.cbOrigemEstrangeiro.Tipo = NorteNix.Controls.TipoDigitacao.chr_Char
        Me.cbOrigemEstrangeiro.ToolTipText = ""
        Me.cbOrigemEstrangeiro.UsarHistorico = False
        Me.cbOrigemEstrangeiro.ValueCol = 0
        Me.cbOrigemEstrangeiro.ValueMember = ""
        Me.cbOrigemEstrangeiro.Visible = False
        '
        'cbOrigemSucata
        '
        Me.cbOrigemSucata.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbOrigemSucata.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbOrigemSucata.ColDelim = ";"
        Me.cbOrigemSucata.DisplayMember = ""
        Me.cbOrigemSucata.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOrigemSucata.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbOrigemSucata.LabelText = "Sucata:"
        Me.cbOrigemSucata.LeftControl = 99
        Me.cbOrigemSucata.Location = New System.Drawing.Point(309, 22)
        Me.cbOrigemSucata.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbOrigemSucata.MaxLength = 0
        Me.cbOrigemSucata.Name = "cbOrigemSucata"
        Me.cbOrigemSucata.NomeChaveHistorico = ""
        Me.cbOrigemSucata.ReadOnly = False
        Me.cbOrigemSucata.Size = New System.Drawing.Size(269, 24)
        Me.cbOrigemSucata.SomenteMaiusculas = False
        Me.cbOrigemSucata.Sorted = False
        Me.cbOrigemSucata.TabIndex = 11
        Me.cbOrigemSucata.Tipo = NorteNix.Controls.TipoDigitacao.chr_Char
        Me.cbOrigemSucata.ToolTipText = ""
        Me.cbOrigemSucata.UsarHistorico = False
        Me.cbOrigemSucata.ValueCol = 0
        Me.cbOrigemSucata.ValueMember = ""
        '
        'cbOrigemNf
        '
        Me.cbOrigemNf.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbOrigemNf.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbOrigemNf.ColDelim = ";"
        Me.cbOrigemNf.DisplayMember = ""
        Me.cbOrigemNf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOrigemNf.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbOrigemNf.LabelText = "Nota fiscal:"
        Me.cbOrigemNf.LeftControl = 99
        Me.cbOrigemNf.Location = New System.Drawing.Point(13, 22)
        Me.cbOrigemNf.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbOrigemNf.MaxLength = 0
        Me.cbOrigemNf.Name = "cbOrigemNf"
        Me.cbOrigemNf.NomeChaveHistorico = ""
        Me.cbOrigemNf.ReadOnly = False
        Me.cbOrigemNf.Size = New System.Drawing.Size(269, 24)
        Me.cbOrigemNf.SomenteMaiusculas = False
        Me.cbOrigemNf.Sorted = False
        Me.cbOrigemNf.TabIndex = 10
        Me.cbOrigemNf.Tipo = NorteNix.Controls.TipoDigitacao.chr_Char
        Me.cbOrigemNf.ToolTipText = ""
        Me.cbOrigemNf.UsarHistorico = False
        Me.cbOrigemNf.ValueCol = 0
        Me.cbOrigemNf.ValueMember = ""
        '
        'CdvVeiculo
        '
        Me.CdvVeiculo.Ano_Modelo = ""
        Me.CdvVeiculo.AutoSize = True
        Me.CdvVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CdvVeiculo.Cod_Marca = 0
        Me.CdvVeiculo.Cod_TipoVeiculo = 0
        Me.CdvVeiculo.Largura = 890
        Me.CdvVeiculo.Location = New System.Drawing.Point(10, 7)
        Me.CdvVeiculo.Margin = New System.Windows.Forms.Padding(5)
        Me.CdvVeiculo.Name = "CdvVeiculo"
        Me.CdvVeiculo.Nro_Int_Modelo = 0
        Me.CdvVeiculo.Size = New System.Drawing.Size(890, 112)
        Me.CdvVeiculo.TabIndex = 1140
        Me.CdvVeiculo.Txt_Placa = ""
        '
        'frmNotaFiscalEntradaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1051, 820)
        Me.Controls.Add(Me.dtgNotaFiscalEntrada)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1066, 789)
        Me.Name = "frmNotaFiscalEntradaLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Nota Fiscal Compra/Transferência/Devolução entre CDVs"
        Me.dtgNotaFiscalEntrada.ResumeLayout(False)
        Me.dtgNotaFiscalEntrada.PerformLayout()
        Me.pnCredenciado.ResumeLayout(False)
        Me.pnFiltros.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tpNF.ResumeLayout(False)
        Me.tpNF.PerformLayout()
        Me.tpVeiculo.ResumeLayout(False)
        Me.tpVeiculo.PerformLayout()
        Me.gbOrigem.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgNotaFiscalEntrada As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents CdvNotaFiscalCompra As SELTETOR.CdvNotaFiscalCompra
    Friend WithEvents CdvFornecedor As SELTETOR.CdvFornecedor
    Friend WithEvents CdvVeiculo As SELTETOR.CdvVeiculo
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpNF As System.Windows.Forms.TabPage
    Friend WithEvents tpVeiculo As System.Windows.Forms.TabPage
    Friend WithEvents gbOrigem As System.Windows.Forms.GroupBox
    Friend WithEvents cbOrigemSucata As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbOrigemNf As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbOrigemEstrangeiro As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbAvaliador As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbCredenciado2 As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents chkSemPecasCadastradas As System.Windows.Forms.CheckBox
End Class
