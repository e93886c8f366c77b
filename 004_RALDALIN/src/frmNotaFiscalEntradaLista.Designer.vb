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
    'Pode ser modificado as aplicações usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim mnuPRLObjListarPecas As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjVincular As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjListarItensNF As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjEstoque As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjFinalizar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjAtivar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjInativar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjVincularItemNotaFiscal As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjVincularSucata As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjVincularComponente As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjVincularCodBarras As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim Credenciado As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim codNotaFiscal As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim CNPJCPF As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Remetente As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim NumeroSerie As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim DataEmissao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim DataDigitacao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Observacao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgNotaFiscalEntrada = New NorteNix.Controls.Listas.prDataGrid
        Me.pnCredenciado = New System.Windows.Forms.Panel
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.pnFiltros = New System.Windows.Forms.Panel
        Me.gbFornecedor = New System.Windows.Forms.GroupBox
        Me.txtCPFCNPJ = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.gbCDV = New System.Windows.Forms.GroupBox
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.rbNaoCDV = New System.Windows.Forms.RadioButton
        Me.rbCDV = New System.Windows.Forms.RadioButton
        Me.pnRemetente = New System.Windows.Forms.Panel
        Me.cbRemetente = New NorteNix.Controls.Gerais.prCombo
        Me.gbCnpjCpf = New System.Windows.Forms.GroupBox
        Me.rbCNPJ = New System.Windows.Forms.RadioButton
        Me.rbCPF = New System.Windows.Forms.RadioButton
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.CdvNotaFiscalCompra = New SELTETOR.CdvNotaFiscalCompra
        Me.dtgNotaFiscalEntrada.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.gbFornecedor.SuspendLayout()
        Me.gbCDV.SuspendLayout()
        Me.pnRemetente.SuspendLayout()
        Me.gbCnpjCpf.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgNotaFiscalEntrada
        '
        Me.dtgNotaFiscalEntrada.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgNotaFiscalEntrada.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.dtgNotaFiscalEntrada.BarraCriteriosAltura = 380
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
        Me.dtgNotaFiscalEntrada.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.OmitirTodos
        Me.dtgNotaFiscalEntrada.CabecalhoMultiLinha = False
        Me.dtgNotaFiscalEntrada.CancelaImpressao = False
        Me.dtgNotaFiscalEntrada.CheckBoxes = True
        mnuPRLObjListarPecas.AlturaBotao = 23
        mnuPRLObjListarPecas.BeginGroup = False
        mnuPRLObjListarPecas.Checked = False
        mnuPRLObjListarPecas.DefaultDblClick = False
        mnuPRLObjListarPecas.DisponivelEmReadOnly = True
        mnuPRLObjListarPecas.Enabled = True
        mnuPRLObjListarPecas.GerarBotao = True
        mnuPRLObjListarPecas.Icone = Nothing
        mnuPRLObjListarPecas.ItemMenuPai = ""
        mnuPRLObjListarPecas.Name = "mnuPRLObjListarPecas"
        mnuPRLObjListarPecas.Nome = "mnuPRLObjListarPecas"
        mnuPRLObjListarPecas.PossuiPermissao = True
        mnuPRLObjListarPecas.Titulo = "Listar Peças"
        mnuPRLObjListarPecas.TituloBotao = "Listar Peças"
        mnuPRLObjListarPecas.ToolTip = ""
        mnuPRLObjListarPecas.TransacoesAssociadas = ""
        mnuPRLObjListarPecas.Visible = True
        mnuPRLObjVincular.AlturaBotao = 23
        mnuPRLObjVincular.BeginGroup = False
        mnuPRLObjVincular.Checked = False
        mnuPRLObjVincular.DefaultDblClick = False
        mnuPRLObjVincular.DisponivelEmReadOnly = True
        mnuPRLObjVincular.Enabled = True
        mnuPRLObjVincular.GerarBotao = True
        mnuPRLObjVincular.Icone = Nothing
        mnuPRLObjVincular.ItemMenuPai = ""
        mnuPRLObjVincular.Name = "mnuPRLObjVincular"
        mnuPRLObjVincular.Nome = "mnuPRLObjVincular"
        mnuPRLObjVincular.PossuiPermissao = True
        mnuPRLObjVincular.Titulo = "Vincular"
        mnuPRLObjVincular.TituloBotao = "Vincular"
        mnuPRLObjVincular.ToolTip = ""
        mnuPRLObjVincular.TransacoesAssociadas = ""
        mnuPRLObjVincular.Visible = True
        mnuPRLObjListarItensNF.AlturaBotao = 23
        mnuPRLObjListarItensNF.BeginGroup = False
        mnuPRLObjListarItensNF.Checked = False
        mnuPRLObjListarItensNF.DefaultDblClick = False
        mnuPRLObjListarItensNF.DisponivelEmReadOnly = True
        mnuPRLObjListarItensNF.Enabled = True
        mnuPRLObjListarItensNF.GerarBotao = True
        mnuPRLObjListarItensNF.Icone = Nothing
        mnuPRLObjListarItensNF.ItemMenuPai = ""
        mnuPRLObjListarItensNF.Name = "mnuPRLObjListarItensNF"
        mnuPRLObjListarItensNF.Nome = "mnuPRLObjListarItensNF"
        mnuPRLObjListarItensNF.PossuiPermissao = True
        mnuPRLObjListarItensNF.Titulo = "Itens NF"
        mnuPRLObjListarItensNF.TituloBotao = "Itens NF"
        mnuPRLObjListarItensNF.ToolTip = ""
        mnuPRLObjListarItensNF.TransacoesAssociadas = ""
        mnuPRLObjListarItensNF.Visible = True
        mnuPRLObjEstoque.AlturaBotao = 23
        mnuPRLObjEstoque.BeginGroup = False
        mnuPRLObjEstoque.Checked = False
        mnuPRLObjEstoque.DefaultDblClick = False
        mnuPRLObjEstoque.DisponivelEmReadOnly = True
        mnuPRLObjEstoque.Enabled = True
        mnuPRLObjEstoque.GerarBotao = True
        mnuPRLObjEstoque.Icone = Nothing
        mnuPRLObjEstoque.ItemMenuPai = ""
        mnuPRLObjEstoque.Name = "mnuPRLObjEstoque"
        mnuPRLObjEstoque.Nome = "mnuPRLObjEstoque"
        mnuPRLObjEstoque.PossuiPermissao = True
        mnuPRLObjEstoque.Titulo = "Estoque"
        mnuPRLObjEstoque.TituloBotao = "Estoque"
        mnuPRLObjEstoque.ToolTip = ""
        mnuPRLObjEstoque.TransacoesAssociadas = ""
        mnuPRLObjEstoque.Visible = True
        mnuPRLObjFinalizar.AlturaBotao = 23
        mnuPRLObjFinalizar.BeginGroup = False
        mnuPRLObjFinalizar.Checked = False
        mnuPRLObjFinalizar.DefaultDblClick = False
        mnuPRLObjFinalizar.DisponivelEmReadOnly = True
        mnuPRLObjFinalizar.Enabled = True
        mnuPRLObjFinalizar.GerarBotao = True
        mnuPRLObjFinalizar.Icone = Nothing
        mnuPRLObjFinalizar.ItemMenuPai = ""
        mnuPRLObjFinalizar.Name = "mnuPRLObjFinalizar"
        mnuPRLObjFinalizar.Nome = "mnuPRLObjFinalizar"
        mnuPRLObjFinalizar.PossuiPermissao = True
        mnuPRLObjFinalizar.Titulo = "Finalizar"
        mnuPRLObjFinalizar.TituloBotao = "Finalizar"
        mnuPRLObjFinalizar.ToolTip = ""
        mnuPRLObjFinalizar.TransacoesAssociadas = ""
        mnuPRLObjFinalizar.Visible = False
        mnuPRLObjAtivar.AlturaBotao = 23
        mnuPRLObjAtivar.BeginGroup = False
        mnuPRLObjAtivar.Checked = False
        mnuPRLObjAtivar.DefaultDblClick = False
        mnuPRLObjAtivar.DisponivelEmReadOnly = True
        mnuPRLObjAtivar.Enabled = True
        mnuPRLObjAtivar.GerarBotao = True
        mnuPRLObjAtivar.Icone = Nothing
        mnuPRLObjAtivar.ItemMenuPai = ""
        mnuPRLObjAtivar.Name = "mnuPRLObjAtivar"
        mnuPRLObjAtivar.Nome = "mnuPRLObjAtivar"
        mnuPRLObjAtivar.PossuiPermissao = True
        mnuPRLObjAtivar.Titulo = "Ativar"
        mnuPRLObjAtivar.TituloBotao = "Ativar"
        mnuPRLObjAtivar.ToolTip = ""
        mnuPRLObjAtivar.TransacoesAssociadas = ""
        mnuPRLObjAtivar.Visible = False
        mnuPRLObjInativar.AlturaBotao = 23
        mnuPRLObjInativar.BeginGroup = False
        mnuPRLObjInativar.Checked = False
        mnuPRLObjInativar.DefaultDblClick = False
        mnuPRLObjInativar.DisponivelEmReadOnly = True
        mnuPRLObjInativar.Enabled = True
        mnuPRLObjInativar.GerarBotao = True
        mnuPRLObjInativar.Icone = Nothing
        mnuPRLObjInativar.ItemMenuPai = ""
        mnuPRLObjInativar.Name = "mnuPRLObjInativar"
        mnuPRLObjInativar.Nome = "mnuPRLObjInativar"
        mnuPRLObjInativar.PossuiPermissao = True
        mnuPRLObjInativar.Titulo = "Inativar"
        mnuPRLObjInativar.TituloBotao = "Inativar"
        mnuPRLObjInativar.ToolTip = ""
        mnuPRLObjInativar.TransacoesAssociadas = ""
        mnuPRLObjInativar.Visible = False
        mnuPRLObjVincularItemNotaFiscal.AlturaBotao = 23
        mnuPRLObjVincularItemNotaFiscal.BeginGroup = False
        mnuPRLObjVincularItemNotaFiscal.Checked = False
        mnuPRLObjVincularItemNotaFiscal.DefaultDblClick = False
        mnuPRLObjVincularItemNotaFiscal.DisponivelEmReadOnly = True
        mnuPRLObjVincularItemNotaFiscal.Enabled = True
        mnuPRLObjVincularItemNotaFiscal.GerarBotao = False
        mnuPRLObjVincularItemNotaFiscal.Icone = Nothing
        mnuPRLObjVincularItemNotaFiscal.ItemMenuPai = "mnuPRLObjVincular"
        mnuPRLObjVincularItemNotaFiscal.Name = "mnuPRLObjVincularItemNotaFiscal"
        mnuPRLObjVincularItemNotaFiscal.Nome = "mnuPRLObjVincularItemNotaFiscal"
        mnuPRLObjVincularItemNotaFiscal.oBotao = Nothing
        mnuPRLObjVincularItemNotaFiscal.PossuiPermissao = True
        mnuPRLObjVincularItemNotaFiscal.Titulo = "Itens da Nota Fiscal"
        mnuPRLObjVincularItemNotaFiscal.TituloBotao = "Itens da Nota Fiscal"
        mnuPRLObjVincularItemNotaFiscal.ToolTip = ""
        mnuPRLObjVincularItemNotaFiscal.TransacoesAssociadas = ""
        mnuPRLObjVincularItemNotaFiscal.Visible = True
        mnuPRLObjVincularSucata.AlturaBotao = 23
        mnuPRLObjVincularSucata.BeginGroup = False
        mnuPRLObjVincularSucata.Checked = False
        mnuPRLObjVincularSucata.DefaultDblClick = False
        mnuPRLObjVincularSucata.DisponivelEmReadOnly = True
        mnuPRLObjVincularSucata.Enabled = True
        mnuPRLObjVincularSucata.GerarBotao = False
        mnuPRLObjVincularSucata.Icone = Nothing
        mnuPRLObjVincularSucata.ItemMenuPai = "mnuPRLObjVincular"
        mnuPRLObjVincularSucata.Name = "mnuPRLObjVincularSucata"
        mnuPRLObjVincularSucata.Nome = "mnuPRLObjVincularSucata"
        mnuPRLObjVincularSucata.oBotao = Nothing
        mnuPRLObjVincularSucata.PossuiPermissao = True
        mnuPRLObjVincularSucata.Titulo = "Por Sucata Veícular..."
        mnuPRLObjVincularSucata.TituloBotao = "Por Sucata Veícular..."
        mnuPRLObjVincularSucata.ToolTip = ""
        mnuPRLObjVincularSucata.TransacoesAssociadas = ""
        mnuPRLObjVincularSucata.Visible = True
        mnuPRLObjVincularComponente.AlturaBotao = 23
        mnuPRLObjVincularComponente.BeginGroup = False
        mnuPRLObjVincularComponente.Checked = False
        mnuPRLObjVincularComponente.DefaultDblClick = False
        mnuPRLObjVincularComponente.DisponivelEmReadOnly = True
        mnuPRLObjVincularComponente.Enabled = True
        mnuPRLObjVincularComponente.GerarBotao = False
        mnuPRLObjVincularComponente.Icone = Nothing
        mnuPRLObjVincularComponente.ItemMenuPai = "mnuPRLObjVincular"
        mnuPRLObjVincularComponente.Name = "mnuPRLObjVincularComponente"
        mnuPRLObjVincularComponente.Nome = "mnuPRLObjVincularComponente"
        mnuPRLObjVincularComponente.oBotao = Nothing
        mnuPRLObjVincularComponente.PossuiPermissao = True
        mnuPRLObjVincularComponente.Titulo = "Por Componente..."
        mnuPRLObjVincularComponente.TituloBotao = "Por Componente..."
        mnuPRLObjVincularComponente.ToolTip = ""
        mnuPRLObjVincularComponente.TransacoesAssociadas = ""
        mnuPRLObjVincularComponente.Visible = False
        mnuPRLObjVincularCodBarras.AlturaBotao = 23
        mnuPRLObjVincularCodBarras.BeginGroup = False
        mnuPRLObjVincularCodBarras.Checked = False
        mnuPRLObjVincularCodBarras.DefaultDblClick = False
        mnuPRLObjVincularCodBarras.DisponivelEmReadOnly = True
        mnuPRLObjVincularCodBarras.Enabled = True
        mnuPRLObjVincularCodBarras.GerarBotao = False
        mnuPRLObjVincularCodBarras.Icone = Nothing
        mnuPRLObjVincularCodBarras.ItemMenuPai = "mnuPRLObjVincular"
        mnuPRLObjVincularCodBarras.Name = "mnuPRLObjVincularCodBarras"
        mnuPRLObjVincularCodBarras.Nome = "mnuPRLObjVincularCodBarras"
        mnuPRLObjVincularCodBarras.oBotao = Nothing
        mnuPRLObjVincularCodBarras.PossuiPermissao = True
        mnuPRLObjVincularCodBarras.Titulo = "Por Componentes..."
        mnuPRLObjVincularCodBarras.TituloBotao = "Por Componentes..."
        mnuPRLObjVincularCodBarras.ToolTip = ""
        mnuPRLObjVincularCodBarras.TransacoesAssociadas = ""
        mnuPRLObjVincularCodBarras.Visible = True
        Me.dtgNotaFiscalEntrada.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {mnuPRLObjListarPecas, mnuPRLObjVincular, mnuPRLObjListarItensNF, mnuPRLObjEstoque, mnuPRLObjFinalizar, mnuPRLObjAtivar, mnuPRLObjInativar, mnuPRLObjVincularItemNotaFiscal, mnuPRLObjVincularSucata, mnuPRLObjVincularComponente, mnuPRLObjVincularCodBarras})
        Me.dtgNotaFiscalEntrada.ColumnHeadersVisible = True
        Credenciado.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Credenciado.ColunaFinal = -1
        Credenciado.ColunaInicial = -1
        Credenciado.ColunaPai = ""
        Credenciado.DataPropertyName = "codCredenciado"
        Credenciado.HeaderText = "Credenciado"
        Credenciado.Historico_PRCombos = ""
        Credenciado.Mascara = ""
        Credenciado.MontaCelulaPorEvento = False
        Credenciado.Mostrar_Codigo_Dominio = False
        Credenciado.Name = "Credenciado"
        Credenciado.Nivel = 0
        Credenciado.Ordenavel = True
        Credenciado.ReadOnly = True
        Credenciado.Somatorio = False
        Credenciado.Tabela_Dominio = ""
        Credenciado.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        Credenciado.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Credenciado.Visible = True
        Credenciado.Width = 100
        codNotaFiscal.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        codNotaFiscal.ColunaFinal = -1
        codNotaFiscal.ColunaInicial = -1
        codNotaFiscal.ColunaPai = ""
        codNotaFiscal.DataPropertyName = "nroNumeroInformadoCdv"
        codNotaFiscal.HeaderText = "Cod. Nota Fiscal"
        codNotaFiscal.Historico_PRCombos = ""
        codNotaFiscal.Mascara = ""
        codNotaFiscal.MontaCelulaPorEvento = False
        codNotaFiscal.Mostrar_Codigo_Dominio = False
        codNotaFiscal.Name = "codNotaFiscal"
        codNotaFiscal.Nivel = 0
        codNotaFiscal.Ordenavel = True
        codNotaFiscal.ReadOnly = True
        codNotaFiscal.Somatorio = False
        codNotaFiscal.Tabela_Dominio = ""
        codNotaFiscal.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        codNotaFiscal.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        codNotaFiscal.Visible = True
        codNotaFiscal.Width = 100
        CNPJCPF.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        CNPJCPF.ColunaFinal = -1
        CNPJCPF.ColunaInicial = -1
        CNPJCPF.ColunaPai = ""
        CNPJCPF.DataPropertyName = ""
        CNPJCPF.HeaderText = "CNPJ/CPF"
        CNPJCPF.Historico_PRCombos = ""
        CNPJCPF.Mascara = ""
        CNPJCPF.MontaCelulaPorEvento = True
        CNPJCPF.Mostrar_Codigo_Dominio = False
        CNPJCPF.Name = "CNPJCPF"
        CNPJCPF.Nivel = 0
        CNPJCPF.Ordenavel = True
        CNPJCPF.ReadOnly = True
        CNPJCPF.Somatorio = False
        CNPJCPF.Tabela_Dominio = ""
        CNPJCPF.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        CNPJCPF.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        CNPJCPF.Visible = True
        CNPJCPF.Width = 100
        Remetente.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Remetente.ColunaFinal = -1
        Remetente.ColunaInicial = -1
        Remetente.ColunaPai = ""
        Remetente.DataPropertyName = ""
        Remetente.HeaderText = "Fornecedor"
        Remetente.Historico_PRCombos = ""
        Remetente.Mascara = ""
        Remetente.MontaCelulaPorEvento = True
        Remetente.Mostrar_Codigo_Dominio = False
        Remetente.Name = "Remetente"
        Remetente.Nivel = 0
        Remetente.Ordenavel = True
        Remetente.ReadOnly = True
        Remetente.Somatorio = False
        Remetente.Tabela_Dominio = ""
        Remetente.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        Remetente.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Remetente.Visible = True
        Remetente.Width = 100
        NumeroSerie.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        NumeroSerie.ColunaFinal = -1
        NumeroSerie.ColunaInicial = -1
        NumeroSerie.ColunaPai = ""
        NumeroSerie.DataPropertyName = ""
        NumeroSerie.HeaderText = "Número/Série"
        NumeroSerie.Historico_PRCombos = ""
        NumeroSerie.Mascara = ""
        NumeroSerie.MontaCelulaPorEvento = True
        NumeroSerie.Mostrar_Codigo_Dominio = False
        NumeroSerie.Name = "NumeroSerie"
        NumeroSerie.Nivel = 0
        NumeroSerie.Ordenavel = True
        NumeroSerie.ReadOnly = True
        NumeroSerie.Somatorio = False
        NumeroSerie.Tabela_Dominio = ""
        NumeroSerie.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        NumeroSerie.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        NumeroSerie.Visible = True
        NumeroSerie.Width = 100
        DataEmissao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataEmissao.ColunaFinal = -1
        DataEmissao.ColunaInicial = -1
        DataEmissao.ColunaPai = ""
        DataEmissao.DataPropertyName = "dthEmissao"
        DataEmissao.HeaderText = "Data Emissão"
        DataEmissao.Historico_PRCombos = ""
        DataEmissao.Mascara = ""
        DataEmissao.MontaCelulaPorEvento = True
        DataEmissao.Mostrar_Codigo_Dominio = False
        DataEmissao.Name = "DataEmissao"
        DataEmissao.Nivel = 0
        DataEmissao.Ordenavel = True
        DataEmissao.ReadOnly = True
        DataEmissao.Somatorio = False
        DataEmissao.Tabela_Dominio = ""
        DataEmissao.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        DataEmissao.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        DataEmissao.Visible = True
        DataEmissao.Width = 100
        DataDigitacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataDigitacao.ColunaFinal = -1
        DataDigitacao.ColunaInicial = -1
        DataDigitacao.ColunaPai = ""
        DataDigitacao.DataPropertyName = "dthNotaFinalizada"
        DataDigitacao.HeaderText = "Data Digitação"
        DataDigitacao.Historico_PRCombos = ""
        DataDigitacao.Mascara = ""
        DataDigitacao.MontaCelulaPorEvento = True
        DataDigitacao.Mostrar_Codigo_Dominio = False
        DataDigitacao.Name = "DataDigitacao"
        DataDigitacao.Nivel = 0
        DataDigitacao.Ordenavel = True
        DataDigitacao.ReadOnly = True
        DataDigitacao.Somatorio = False
        DataDigitacao.Tabela_Dominio = ""
        DataDigitacao.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        DataDigitacao.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        DataDigitacao.Visible = True
        DataDigitacao.Width = 100
        Observacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Observacao.ColunaFinal = -1
        Observacao.ColunaInicial = -1
        Observacao.ColunaPai = ""
        Observacao.DataPropertyName = "txtObs"
        Observacao.HeaderText = "Observação"
        Observacao.Historico_PRCombos = ""
        Observacao.Mascara = ""
        Observacao.MontaCelulaPorEvento = False
        Observacao.Mostrar_Codigo_Dominio = False
        Observacao.Name = "Observacao"
        Observacao.Nivel = 0
        Observacao.Ordenavel = True
        Observacao.ReadOnly = True
        Observacao.Somatorio = False
        Observacao.Tabela_Dominio = ""
        Observacao.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        Observacao.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Observacao.Visible = True
        Observacao.Width = 100
        Me.dtgNotaFiscalEntrada.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {Credenciado, codNotaFiscal, CNPJCPF, Remetente, NumeroSerie, DataEmissao, DataDigitacao, Observacao})
        Me.dtgNotaFiscalEntrada.ContadorPlural = "itens listados"
        Me.dtgNotaFiscalEntrada.ContadorSingular = "item listado"
        Me.dtgNotaFiscalEntrada.Controls.Add(Me.pnCredenciado)
        Me.dtgNotaFiscalEntrada.Controls.Add(Me.pnFiltros)
        Me.dtgNotaFiscalEntrada.Dialogo = False
        Me.dtgNotaFiscalEntrada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgNotaFiscalEntrada.GridLines = False
        Me.dtgNotaFiscalEntrada.InfoStatus = ""
        Me.dtgNotaFiscalEntrada.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais._75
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
        Me.dtgNotaFiscalEntrada.Size = New System.Drawing.Size(1172, 774)
        Me.dtgNotaFiscalEntrada.SmallIcons = Nothing
        Me.dtgNotaFiscalEntrada.StatusBarVisible = True
        Me.dtgNotaFiscalEntrada.TabIndex = 19
        Me.dtgNotaFiscalEntrada.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Detalhes
        Me.dtgNotaFiscalEntrada.TituloItemTreeView = ""
        Me.dtgNotaFiscalEntrada.ToolTipText = ""
        Me.dtgNotaFiscalEntrada.TotalizacaoAtiva = False
        Me.dtgNotaFiscalEntrada.VisualizacaoListaArvore = False
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnCredenciado.Location = New System.Drawing.Point(10, 11)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(373, 28)
        Me.pnCredenciado.TabIndex = 1178
        '
        'cbCredenciado
        '
        Me.cbCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbCredenciado.ColDelim = ";"
        Me.cbCredenciado.DisplayMember = ""
        Me.cbCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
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
        Me.cbCredenciado.SomenteMaiusculas = False
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.feminino
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'pnFiltros
        '
        Me.pnFiltros.AutoSize = True
        Me.pnFiltros.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnFiltros.Controls.Add(Me.CdvNotaFiscalCompra)
        Me.pnFiltros.Controls.Add(Me.gbFornecedor)
        Me.pnFiltros.Location = New System.Drawing.Point(10, 41)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(786, 342)
        Me.pnFiltros.TabIndex = 1179
        '
        'gbFornecedor
        '
        Me.gbFornecedor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbFornecedor.Controls.Add(Me.txtCPFCNPJ)
        Me.gbFornecedor.Controls.Add(Me.gbCDV)
        Me.gbFornecedor.Controls.Add(Me.pnRemetente)
        Me.gbFornecedor.Controls.Add(Me.gbCnpjCpf)
        Me.gbFornecedor.Location = New System.Drawing.Point(0, 5)
        Me.gbFornecedor.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbFornecedor.Name = "gbFornecedor"
        Me.gbFornecedor.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbFornecedor.Size = New System.Drawing.Size(773, 117)
        Me.gbFornecedor.TabIndex = 1137
        Me.gbFornecedor.TabStop = False
        Me.gbFornecedor.Text = "Fornecedor"
        '
        'txtCPFCNPJ
        '
        Me.txtCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPFCNPJ.LabelText = ""
        Me.txtCPFCNPJ.LeftControl = 0
        Me.txtCPFCNPJ.Location = New System.Drawing.Point(304, 78)
        Me.txtCPFCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCPFCNPJ.MinimumSize = New System.Drawing.Size(7, 25)
        Me.txtCPFCNPJ.Name = "txtCPFCNPJ"
        Me.txtCPFCNPJ.NoBorderReadOnly = False
        Me.txtCPFCNPJ.ReadOnly = False
        Me.txtCPFCNPJ.SelTextNoFoco = True
        Me.txtCPFCNPJ.Size = New System.Drawing.Size(147, 25)
        Me.txtCPFCNPJ.TabIndex = 7
        Me.txtCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPFCNPJ.TextMask = "  .   .   /    -"
        Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtCPFCNPJ.ToolTipText = ""
        '
        'gbCDV
        '
        Me.gbCDV.Controls.Add(Me.rbTodos)
        Me.gbCDV.Controls.Add(Me.rbNaoCDV)
        Me.gbCDV.Controls.Add(Me.rbCDV)
        Me.gbCDV.Location = New System.Drawing.Point(8, 18)
        Me.gbCDV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbCDV.Name = "gbCDV"
        Me.gbCDV.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbCDV.Size = New System.Drawing.Size(292, 46)
        Me.gbCDV.TabIndex = 1
        Me.gbCDV.TabStop = False
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Checked = True
        Me.rbTodos.Location = New System.Drawing.Point(204, 14)
        Me.rbTodos.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(69, 21)
        Me.rbTodos.TabIndex = 3
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbNaoCDV
        '
        Me.rbNaoCDV.AutoSize = True
        Me.rbNaoCDV.Location = New System.Drawing.Point(95, 14)
        Me.rbNaoCDV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbNaoCDV.Name = "rbNaoCDV"
        Me.rbNaoCDV.Size = New System.Drawing.Size(87, 21)
        Me.rbNaoCDV.TabIndex = 2
        Me.rbNaoCDV.TabStop = True
        Me.rbNaoCDV.Text = "Não CDV"
        Me.rbNaoCDV.UseVisualStyleBackColor = True
        '
        'rbCDV
        '
        Me.rbCDV.AutoSize = True
        Me.rbCDV.Location = New System.Drawing.Point(8, 14)
        Me.rbCDV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbCDV.Name = "rbCDV"
        Me.rbCDV.Size = New System.Drawing.Size(57, 21)
        Me.rbCDV.TabIndex = 1
        Me.rbCDV.TabStop = True
        Me.rbCDV.Text = "CDV"
        Me.rbCDV.UseVisualStyleBackColor = True
        '
        'pnRemetente
        '
        Me.pnRemetente.Controls.Add(Me.cbRemetente)
        Me.pnRemetente.Location = New System.Drawing.Point(304, 26)
        Me.pnRemetente.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pnRemetente.Name = "pnRemetente"
        Me.pnRemetente.Size = New System.Drawing.Size(444, 34)
        Me.pnRemetente.TabIndex = 4
        '
        'cbRemetente
        '
        Me.cbRemetente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbRemetente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbRemetente.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.cbRemetente.CausesValidation = False
        Me.cbRemetente.ColDelim = ";"
        Me.cbRemetente.DisplayMember = "nomePessoa"
        Me.cbRemetente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRemetente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbRemetente.LabelText = "Fornecedor:"
        Me.cbRemetente.LeftControl = 90
        Me.cbRemetente.Location = New System.Drawing.Point(4, 5)
        Me.cbRemetente.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbRemetente.MaxLength = 0
        Me.cbRemetente.Name = "cbRemetente"
        Me.cbRemetente.NomeChaveHistorico = ""
        Me.cbRemetente.ReadOnly = False
        Me.cbRemetente.Size = New System.Drawing.Size(431, 24)
        Me.cbRemetente.SomenteMaiusculas = False
        Me.cbRemetente.Sorted = True
        Me.cbRemetente.TabIndex = 4
        Me.cbRemetente.Tipo = NorteNix.Controls.TipoDigitacao.feminino
        Me.cbRemetente.ToolTipText = ""
        Me.cbRemetente.UsarHistorico = False
        Me.cbRemetente.ValueCol = 0
        Me.cbRemetente.ValueMember = "nroIntPessoa"
        '
        'gbCnpjCpf
        '
        Me.gbCnpjCpf.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbCnpjCpf.Controls.Add(Me.rbCNPJ)
        Me.gbCnpjCpf.Controls.Add(Me.rbCPF)
        Me.gbCnpjCpf.Location = New System.Drawing.Point(8, 63)
        Me.gbCnpjCpf.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbCnpjCpf.Name = "gbCnpjCpf"
        Me.gbCnpjCpf.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbCnpjCpf.Size = New System.Drawing.Size(292, 46)
        Me.gbCnpjCpf.TabIndex = 5
        Me.gbCnpjCpf.TabStop = False
        '
        'rbCNPJ
        '
        Me.rbCNPJ.AutoSize = True
        Me.rbCNPJ.Checked = True
        Me.rbCNPJ.Location = New System.Drawing.Point(8, 14)
        Me.rbCNPJ.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbCNPJ.Name = "rbCNPJ"
        Me.rbCNPJ.Size = New System.Drawing.Size(64, 21)
        Me.rbCNPJ.TabIndex = 5
        Me.rbCNPJ.TabStop = True
        Me.rbCNPJ.Text = "CNPJ"
        Me.rbCNPJ.UseVisualStyleBackColor = True
        '
        'rbCPF
        '
        Me.rbCPF.AutoSize = True
        Me.rbCPF.Location = New System.Drawing.Point(96, 14)
        Me.rbCPF.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbCPF.Name = "rbCPF"
        Me.rbCPF.Size = New System.Drawing.Size(55, 21)
        Me.rbCPF.TabIndex = 6
        Me.rbCPF.TabStop = True
        Me.rbCPF.Text = "CPF"
        Me.rbCPF.UseVisualStyleBackColor = True
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'CdvNotaFiscalCompra
        '
        Me.CdvNotaFiscalCompra.AutoSize = True
        Me.CdvNotaFiscalCompra.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CdvNotaFiscalCompra.BackColor = System.Drawing.SystemColors.Control
        Me.CdvNotaFiscalCompra.Codigo = ""
        Me.CdvNotaFiscalCompra.DataDigitacao = "/  /"
        Me.CdvNotaFiscalCompra.DataDigitacaoAte = "/  /"
        Me.CdvNotaFiscalCompra.DataEmissao = "/  /"
        Me.CdvNotaFiscalCompra.DataEmissaoAte = "/  /"
        Me.CdvNotaFiscalCompra.Location = New System.Drawing.Point(0, 130)
        Me.CdvNotaFiscalCompra.Margin = New System.Windows.Forms.Padding(5)
        Me.CdvNotaFiscalCompra.Name = "CdvNotaFiscalCompra"
        Me.CdvNotaFiscalCompra.Numero = ""
        Me.CdvNotaFiscalCompra.Observacoes = ""
        Me.CdvNotaFiscalCompra.Serie = ""
        Me.CdvNotaFiscalCompra.Size = New System.Drawing.Size(781, 207)
        Me.CdvNotaFiscalCompra.TabIndex = 1138
        '
        'frmNotaFiscalEntradaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1172, 774)
        Me.Controls.Add(Me.dtgNotaFiscalEntrada)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinimumSize = New System.Drawing.Size(837, 406)
        Me.Name = "frmNotaFiscalEntradaLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Nota Fiscal Compra"
        Me.dtgNotaFiscalEntrada.ResumeLayout(False)
        Me.dtgNotaFiscalEntrada.PerformLayout()
        Me.pnCredenciado.ResumeLayout(False)
        Me.pnFiltros.ResumeLayout(False)
        Me.pnFiltros.PerformLayout()
        Me.gbFornecedor.ResumeLayout(False)
        Me.gbCDV.ResumeLayout(False)
        Me.gbCDV.PerformLayout()
        Me.pnRemetente.ResumeLayout(False)
        Me.gbCnpjCpf.ResumeLayout(False)
        Me.gbCnpjCpf.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgNotaFiscalEntrada As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents gbCDV As System.Windows.Forms.GroupBox
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbNaoCDV As System.Windows.Forms.RadioButton
    Friend WithEvents rbCDV As System.Windows.Forms.RadioButton
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbRemetente As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents gbCnpjCpf As System.Windows.Forms.GroupBox
    Friend WithEvents rbCNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents rbCPF As System.Windows.Forms.RadioButton
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents pnRemetente As System.Windows.Forms.Panel
    Friend WithEvents gbFornecedor As System.Windows.Forms.GroupBox
    Friend WithEvents txtCPFCNPJ As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents CdvNotaFiscalCompra As SELTETOR.CdvNotaFiscalCompra
End Class
