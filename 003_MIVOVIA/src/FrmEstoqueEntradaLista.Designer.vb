<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueEntradaLista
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
        Me.components = New System.ComponentModel.Container()
        Dim ItemMenu1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim ItemMenu2 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED9 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED10 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED11 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED12 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED13 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED14 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Me.dtgEstoqueEntrada = New NorteNix.Controls.Listas.prDataGrid()
        Me.pnFiltros = New System.Windows.Forms.Panel()
        Me.CdvVeiculo = New SELTETOR.CdvVeiculo()
        Me.CdvNotaFiscalCompra = New SELTETOR.CdvNotaFiscalCompra()
        Me.grpBoxOpcoes = New System.Windows.Forms.GroupBox()
        Me.chkNomeReduzido = New System.Windows.Forms.CheckBox()
        Me.txtCNPJCPF = New NorteNix.Controls.Gerais.prCPFCNPJ()
        Me.grpBoxComponente = New System.Windows.Forms.GroupBox()
        Me.txtNomeComponente = New NorteNix.Controls.Gerais.prMask()
        Me.cbSituacaoPeca = New NorteNix.Controls.Gerais.prCombo()
        Me.cbPrincipal = New NorteNix.Controls.Gerais.prCombo()
        Me.cbAcoplado = New NorteNix.Controls.Gerais.prCombo()
        Me.cbComponente = New NorteNix.Controls.Gerais.prCombo()
        Me.pnCredenciado = New System.Windows.Forms.Panel()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgEstoqueEntrada.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.grpBoxOpcoes.SuspendLayout()
        Me.grpBoxComponente.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgEstoqueEntrada
        '
        Me.dtgEstoqueEntrada.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgEstoqueEntrada.BarraCriteriosAltura = 425
        Me.dtgEstoqueEntrada.BarraCriteriosAtiva = True
        Me.dtgEstoqueEntrada.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgEstoqueEntrada.BarraCriteriosInfoMsg = ""
        Me.dtgEstoqueEntrada.BarraCriteriosSSTab = Nothing
        Me.dtgEstoqueEntrada.BotaoDetalhesAlturaBotao = 23
        Me.dtgEstoqueEntrada.BotaoDetalhesGerarBotao = True
        Me.dtgEstoqueEntrada.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgEstoqueEntrada.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgEstoqueEntrada.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgEstoqueEntrada.BotaoDetalhesVisible = True
        Me.dtgEstoqueEntrada.BotaoEditarAlturaBotao = 23
        Me.dtgEstoqueEntrada.BotaoEditarGerarBotao = True
        Me.dtgEstoqueEntrada.BotaoEditarTitulo = "Editar..."
        Me.dtgEstoqueEntrada.BotaoEditarTituloBotao = "Editar..."
        Me.dtgEstoqueEntrada.BotaoEditarToolTip = "Editar"
        Me.dtgEstoqueEntrada.BotaoEditarVisible = False
        Me.dtgEstoqueEntrada.BotaoEliminar = False
        Me.dtgEstoqueEntrada.BotaoExcluirAlturaBotao = 23
        Me.dtgEstoqueEntrada.BotaoExcluirGerarBotao = True
        Me.dtgEstoqueEntrada.BotaoExcluirTitulo = "Excluir"
        Me.dtgEstoqueEntrada.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgEstoqueEntrada.BotaoExcluirToolTip = "Excluir"
        Me.dtgEstoqueEntrada.BotaoExcluirVisible = False
        Me.dtgEstoqueEntrada.BotaoImprimirEnabled = False
        Me.dtgEstoqueEntrada.BotaoImprimirText = "Imprimir"
        Me.dtgEstoqueEntrada.BotaoImprimirVisible = True
        Me.dtgEstoqueEntrada.BotaoLimparVisible = True
        Me.dtgEstoqueEntrada.BotaoLocalizarDefault = True
        Me.dtgEstoqueEntrada.BotaoLocalizarEnabled = True
        Me.dtgEstoqueEntrada.BotaoLocalizarText = "Localizar"
        Me.dtgEstoqueEntrada.BotaoLocalizarVisible = True
        Me.dtgEstoqueEntrada.BotaoMovBaixo = True
        Me.dtgEstoqueEntrada.BotaoMovCima = True
        Me.dtgEstoqueEntrada.BotaoNovoAlturaBotao = 23
        Me.dtgEstoqueEntrada.BotaoNovoGerarBotao = True
        Me.dtgEstoqueEntrada.BotaoNovoTitulo = "Novo >>"
        Me.dtgEstoqueEntrada.BotaoNovoTituloBotao = "Novo >>"
        Me.dtgEstoqueEntrada.BotaoNovoToolTip = "Novo"
        Me.dtgEstoqueEntrada.BotaoNovoVisible = False
        Me.dtgEstoqueEntrada.BotaoOkEnabled = True
        Me.dtgEstoqueEntrada.BotaoOkTitulo = "OK"
        Me.dtgEstoqueEntrada.BotaoRecolherVisible = True
        Me.dtgEstoqueEntrada.BotaoRodapeEnabled = True
        Me.dtgEstoqueEntrada.BotaoRodapeText = "Mais"
        Me.dtgEstoqueEntrada.BotaoRodapeVisible = True
        Me.dtgEstoqueEntrada.BotoesAlinharAoTopoDoGrid = True
        Me.dtgEstoqueEntrada.BotoesFecharAjuda = True
        Me.dtgEstoqueEntrada.BotoesLaterais = True
        Me.dtgEstoqueEntrada.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgEstoqueEntrada.CabecalhoMultiLinha = False
        Me.dtgEstoqueEntrada.CancelaImpressao = False
        Me.dtgEstoqueEntrada.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = False
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = "mnuPRLObjNovo"
        ItemMenu1.Name = "mnuPRLObjNovoSucata"
        ItemMenu1.Nome = "mnuPRLObjNovoSucata"
        ItemMenu1.oBotao = Nothing
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Por Sucata Veícular..."
        ItemMenu1.TituloBotao = "Por Sucata Veícular..."
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        ItemMenu2.AlturaBotao = 23
        ItemMenu2.BeginGroup = False
        ItemMenu2.Checked = False
        ItemMenu2.DefaultDblClick = False
        ItemMenu2.DisponivelEmReadOnly = True
        ItemMenu2.Enabled = True
        ItemMenu2.GerarBotao = False
        ItemMenu2.Icone = Nothing
        ItemMenu2.ItemMenuPai = "mnuPRLObjNovo"
        ItemMenu2.Name = "mnuPRLObjNovoCodigoBarras"
        ItemMenu2.Nome = "mnuPRLObjNovoCodigoBarras"
        ItemMenu2.oBotao = Nothing
        ItemMenu2.PossuiPermissao = True
        ItemMenu2.Titulo = "Por Código de Barras..."
        ItemMenu2.TituloBotao = "Por Código de Barras..."
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        Me.dtgEstoqueEntrada.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1, ItemMenu2})
        Me.dtgEstoqueEntrada.ColumnHeadersVisible = True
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
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "Código NF"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = True
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "Codigo"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Numero/ Série"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "NumeroSerie"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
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
        ColunaED4.Name = "CPFCNPJ"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Placa"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = True
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Placa"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "txtChassi"
        ColunaED6.HeaderText = "Chassi"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "colChassi"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = ""
        ColunaED7.HeaderText = "Marca/Modelo/Ano"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = True
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "MarcaModelo"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = ""
        ColunaED8.HeaderText = "Componente"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = True
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "Componente"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "qtdInformada"
        ColunaED9.HeaderText = "Quantidade"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = False
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "Quantidade"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = ""
        ColunaED10.HeaderText = "Acoplado"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = True
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "Acoplado"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED10.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED10.Visible = True
        ColunaED10.Width = 60
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "tpSituacao"
        ColunaED11.HeaderText = "Situação Peça"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = True
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "SituacaoPeca"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED11.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "txtObs"
        ColunaED12.HeaderText = "Observações"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.MontaCelulaPorEvento = True
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "Observacoes"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED12.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED12.Visible = False
        ColunaED12.Width = 100
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = ""
        ColunaED13.HeaderText = "Identificador"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.MontaCelulaPorEvento = True
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "CodigoEstoque"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED13.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED13.Visible = True
        ColunaED13.Width = 100
        ColunaED14.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED14.ColunaFinal = -1
        ColunaED14.ColunaInicial = -1
        ColunaED14.ColunaPai = ""
        ColunaED14.DataPropertyName = ""
        ColunaED14.HeaderText = "Originário"
        ColunaED14.Historico_PRCombos = ""
        ColunaED14.Mascara = ""
        ColunaED14.MontaCelulaPorEvento = True
        ColunaED14.Mostrar_Codigo_Dominio = False
        ColunaED14.Name = "Originario"
        ColunaED14.Nivel = 0
        ColunaED14.Ordenavel = True
        ColunaED14.ReadOnly = True
        ColunaED14.Somatorio = False
        ColunaED14.Tabela_Dominio = ""
        ColunaED14.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Normal
        ColunaED14.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Lista_Criterio
        ColunaED14.Visible = True
        ColunaED14.Width = 100
        Me.dtgEstoqueEntrada.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12, ColunaED13, ColunaED14})
        Me.dtgEstoqueEntrada.ContadorPlural = "itens listados"
        Me.dtgEstoqueEntrada.ContadorSingular = "item listado"
        Me.dtgEstoqueEntrada.Controls.Add(Me.pnFiltros)
        Me.dtgEstoqueEntrada.Controls.Add(Me.pnCredenciado)
        Me.dtgEstoqueEntrada.Dialogo = False
        Me.dtgEstoqueEntrada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgEstoqueEntrada.GridLines = False
        Me.dtgEstoqueEntrada.InfoStatus = ""
        Me.dtgEstoqueEntrada.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Padrao
        Me.dtgEstoqueEntrada.LinhaColunaBaseZERO = True
        Me.dtgEstoqueEntrada.ListaDragImage = Nothing
        Me.dtgEstoqueEntrada.Location = New System.Drawing.Point(0, 0)
        Me.dtgEstoqueEntrada.MargemLateralExterna = 7
        Me.dtgEstoqueEntrada.MargemVerticalExterna = 3
        Me.dtgEstoqueEntrada.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.dtgEstoqueEntrada.MultiSelect = True
        Me.dtgEstoqueEntrada.Name = "dtgEstoqueEntrada"
        Me.dtgEstoqueEntrada.NaoSelecionar = False
        Me.dtgEstoqueEntrada.NiveisTreeView = ""
        Me.dtgEstoqueEntrada.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.PRPage
        Me.dtgEstoqueEntrada.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgEstoqueEntrada.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgEstoqueEntrada.PermitirOrdenacaoPorColuna = True
        Me.dtgEstoqueEntrada.PodeCopiar = True
        Me.dtgEstoqueEntrada.ReadOnly = False
        Me.dtgEstoqueEntrada.Size = New System.Drawing.Size(1088, 578)
        Me.dtgEstoqueEntrada.SmallIcons = Nothing
        Me.dtgEstoqueEntrada.StatusBarVisible = True
        Me.dtgEstoqueEntrada.TabIndex = 1
        Me.dtgEstoqueEntrada.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Todos
        Me.dtgEstoqueEntrada.TituloItemTreeView = ""
        Me.dtgEstoqueEntrada.ToolTipText = ""
        Me.dtgEstoqueEntrada.TotalizacaoAtiva = False
        Me.dtgEstoqueEntrada.VisualizacaoListaArvore = False
        '
        'pnFiltros
        '
        Me.pnFiltros.AutoSize = True
        Me.pnFiltros.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnFiltros.Controls.Add(Me.CdvVeiculo)
        Me.pnFiltros.Controls.Add(Me.CdvNotaFiscalCompra)
        Me.pnFiltros.Controls.Add(Me.grpBoxOpcoes)
        Me.pnFiltros.Controls.Add(Me.grpBoxComponente)
        Me.pnFiltros.Location = New System.Drawing.Point(17, 45)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(709, 376)
        Me.pnFiltros.TabIndex = 1180
        '
        'CdvVeiculo
        '
        Me.CdvVeiculo.Ano_Modelo = ""
        Me.CdvVeiculo.AutoSize = True
        Me.CdvVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CdvVeiculo.Cod_Marca = 0
        Me.CdvVeiculo.Cod_TipoVeiculo = 0
        Me.CdvVeiculo.Largura = 667
        Me.CdvVeiculo.Location = New System.Drawing.Point(3, 139)
        Me.CdvVeiculo.Margin = New System.Windows.Forms.Padding(4)
        Me.CdvVeiculo.MinimumSize = New System.Drawing.Size(557, 0)
        Me.CdvVeiculo.Name = "CdvVeiculo"
        Me.CdvVeiculo.Nro_Int_Modelo = 0
        Me.CdvVeiculo.Size = New System.Drawing.Size(667, 92)
        Me.CdvVeiculo.TabIndex = 1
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
        Me.CdvNotaFiscalCompra.ExibeTipoEntrada = True
        Me.CdvNotaFiscalCompra.Location = New System.Drawing.Point(4, 2)
        Me.CdvNotaFiscalCompra.Margin = New System.Windows.Forms.Padding(4)
        Me.CdvNotaFiscalCompra.MinimumSize = New System.Drawing.Size(586, 166)
        Me.CdvNotaFiscalCompra.Name = "CdvNotaFiscalCompra"
        Me.CdvNotaFiscalCompra.Numero = ""
        Me.CdvNotaFiscalCompra.Observacoes = ""
        Me.CdvNotaFiscalCompra.Serie = ""
        Me.CdvNotaFiscalCompra.Size = New System.Drawing.Size(627, 198)
        Me.CdvNotaFiscalCompra.TabIndex = 0
        Me.CdvNotaFiscalCompra.TipoEntrada = "C"
        '
        'grpBoxOpcoes
        '
        Me.grpBoxOpcoes.Controls.Add(Me.chkNomeReduzido)
        Me.grpBoxOpcoes.Controls.Add(Me.txtCNPJCPF)
        Me.grpBoxOpcoes.Location = New System.Drawing.Point(3, 331)
        Me.grpBoxOpcoes.Name = "grpBoxOpcoes"
        Me.grpBoxOpcoes.Size = New System.Drawing.Size(703, 42)
        Me.grpBoxOpcoes.TabIndex = 8
        Me.grpBoxOpcoes.TabStop = False
        Me.grpBoxOpcoes.Text = "Outras opções"
        '
        'chkNomeReduzido
        '
        Me.chkNomeReduzido.AutoSize = True
        Me.chkNomeReduzido.Location = New System.Drawing.Point(6, 18)
        Me.chkNomeReduzido.Name = "chkNomeReduzido"
        Me.chkNomeReduzido.Size = New System.Drawing.Size(149, 17)
        Me.chkNomeReduzido.TabIndex = 9
        Me.chkNomeReduzido.Text = "Exibir Originário | Derivada"
        Me.chkNomeReduzido.UseVisualStyleBackColor = True
        '
        'txtCNPJCPF
        '
        Me.txtCNPJCPF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCNPJCPF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCNPJCPF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCNPJCPF.LabelText = "CNPJ/CPF:"
        Me.txtCNPJCPF.LeftControl = 82
        Me.txtCNPJCPF.Location = New System.Drawing.Point(214, 16)
        Me.txtCNPJCPF.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCNPJCPF.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtCNPJCPF.Name = "txtCNPJCPF"
        Me.txtCNPJCPF.NoBorderReadOnly = False
        Me.txtCNPJCPF.ReadOnly = False
        Me.txtCNPJCPF.SelTextNoFoco = False
        Me.txtCNPJCPF.Size = New System.Drawing.Size(193, 20)
        Me.txtCNPJCPF.TabIndex = 10
        Me.txtCNPJCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCNPJCPF.TextMask = "   .   .   -"
        Me.txtCNPJCPF.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtCNPJCPF.ToolTipText = ""
        '
        'grpBoxComponente
        '
        Me.grpBoxComponente.Controls.Add(Me.txtNomeComponente)
        Me.grpBoxComponente.Controls.Add(Me.cbSituacaoPeca)
        Me.grpBoxComponente.Controls.Add(Me.cbPrincipal)
        Me.grpBoxComponente.Controls.Add(Me.cbAcoplado)
        Me.grpBoxComponente.Controls.Add(Me.cbComponente)
        Me.grpBoxComponente.Location = New System.Drawing.Point(2, 223)
        Me.grpBoxComponente.Name = "grpBoxComponente"
        Me.grpBoxComponente.Size = New System.Drawing.Size(704, 108)
        Me.grpBoxComponente.TabIndex = 2
        Me.grpBoxComponente.TabStop = False
        Me.grpBoxComponente.Text = " Estoque entrada "
        '
        'txtNomeComponente
        '
        Me.txtNomeComponente.AcceptsReturn = False
        Me.txtNomeComponente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeComponente.CaracteresAceitos = ""
        Me.txtNomeComponente.CaracteresNaoAceitos = ""
        Me.txtNomeComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeComponente.LabelText = "Nome Componente:"
        Me.txtNomeComponente.LeftControl = 110
        Me.txtNomeComponente.Location = New System.Drawing.Point(7, 19)
        Me.txtNomeComponente.Mask = ""
        Me.txtNomeComponente.MaxLength = 30
        Me.txtNomeComponente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeComponente.Multiline = False
        Me.txtNomeComponente.Name = "txtNomeComponente"
        Me.txtNomeComponente.NoBorderReadOnly = False
        Me.txtNomeComponente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeComponente.ReadOnly = False
        Me.txtNomeComponente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeComponente.SelTextNoFoco = False
        Me.txtNomeComponente.Size = New System.Drawing.Size(318, 20)
        Me.txtNomeComponente.SomenteMaiusculas = True
        Me.txtNomeComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtNomeComponente.TabIndex = 3
        Me.txtNomeComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeComponente.TextMask = ""
        Me.txtNomeComponente.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtNomeComponente.ToolTipText = ""
        '
        'cbSituacaoPeca
        '
        Me.cbSituacaoPeca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbSituacaoPeca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbSituacaoPeca.ColDelim = ";"
        Me.cbSituacaoPeca.DisplayMember = ""
        Me.cbSituacaoPeca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSituacaoPeca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbSituacaoPeca.LabelText = "Situação peça:"
        Me.cbSituacaoPeca.LeftControl = 110
        Me.cbSituacaoPeca.Location = New System.Drawing.Point(7, 74)
        Me.cbSituacaoPeca.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbSituacaoPeca.MaxLength = 0
        Me.cbSituacaoPeca.Name = "cbSituacaoPeca"
        Me.cbSituacaoPeca.NomeChaveHistorico = ""
        Me.cbSituacaoPeca.ReadOnly = False
        Me.cbSituacaoPeca.Size = New System.Drawing.Size(183, 21)
        Me.cbSituacaoPeca.SomenteMaiusculas = False
        Me.cbSituacaoPeca.Sorted = True
        Me.cbSituacaoPeca.TabIndex = 6
        Me.cbSituacaoPeca.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.cbSituacaoPeca.ToolTipText = ""
        Me.cbSituacaoPeca.UsarHistorico = False
        Me.cbSituacaoPeca.ValueCol = 0
        Me.cbSituacaoPeca.ValueMember = ""
        '
        'cbPrincipal
        '
        Me.cbPrincipal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPrincipal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPrincipal.ColDelim = ";"
        Me.cbPrincipal.DisplayMember = ""
        Me.cbPrincipal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPrincipal.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbPrincipal.LabelText = "Principal:"
        Me.cbPrincipal.LeftControl = 76
        Me.cbPrincipal.Location = New System.Drawing.Point(365, 74)
        Me.cbPrincipal.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbPrincipal.MaxLength = 0
        Me.cbPrincipal.Name = "cbPrincipal"
        Me.cbPrincipal.NomeChaveHistorico = ""
        Me.cbPrincipal.ReadOnly = False
        Me.cbPrincipal.Size = New System.Drawing.Size(167, 21)
        Me.cbPrincipal.SomenteMaiusculas = False
        Me.cbPrincipal.Sorted = True
        Me.cbPrincipal.TabIndex = 7
        Me.cbPrincipal.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.cbPrincipal.ToolTipText = ""
        Me.cbPrincipal.UsarHistorico = False
        Me.cbPrincipal.ValueCol = 0
        Me.cbPrincipal.ValueMember = ""
        '
        'cbAcoplado
        '
        Me.cbAcoplado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbAcoplado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAcoplado.ColDelim = ";"
        Me.cbAcoplado.DisplayMember = ""
        Me.cbAcoplado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAcoplado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbAcoplado.LabelText = "Acoplado:"
        Me.cbAcoplado.LeftControl = 76
        Me.cbAcoplado.Location = New System.Drawing.Point(365, 46)
        Me.cbAcoplado.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbAcoplado.MaxLength = 0
        Me.cbAcoplado.Name = "cbAcoplado"
        Me.cbAcoplado.NomeChaveHistorico = ""
        Me.cbAcoplado.ReadOnly = False
        Me.cbAcoplado.Size = New System.Drawing.Size(167, 21)
        Me.cbAcoplado.SomenteMaiusculas = False
        Me.cbAcoplado.Sorted = True
        Me.cbAcoplado.TabIndex = 5
        Me.cbAcoplado.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.cbAcoplado.ToolTipText = ""
        Me.cbAcoplado.UsarHistorico = False
        Me.cbAcoplado.ValueCol = 0
        Me.cbAcoplado.ValueMember = ""
        '
        'cbComponente
        '
        Me.cbComponente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbComponente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbComponente.ColDelim = ";"
        Me.cbComponente.DisplayMember = ""
        Me.cbComponente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbComponente.LabelText = "Componente:"
        Me.cbComponente.LeftControl = 110
        Me.cbComponente.Location = New System.Drawing.Point(6, 46)
        Me.cbComponente.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbComponente.MaxLength = 0
        Me.cbComponente.Name = "cbComponente"
        Me.cbComponente.NomeChaveHistorico = ""
        Me.cbComponente.ReadOnly = True
        Me.cbComponente.Size = New System.Drawing.Size(319, 21)
        Me.cbComponente.SomenteMaiusculas = False
        Me.cbComponente.Sorted = True
        Me.cbComponente.TabIndex = 4
        Me.cbComponente.TabStop = False
        Me.cbComponente.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.cbComponente.ToolTipText = ""
        Me.cbComponente.UsarHistorico = False
        Me.cbComponente.ValueCol = 0
        Me.cbComponente.ValueMember = ""
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnCredenciado.Location = New System.Drawing.Point(17, 12)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(706, 28)
        Me.pnCredenciado.TabIndex = 1179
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
        Me.cbCredenciado.Location = New System.Drawing.Point(2, 3)
        Me.cbCredenciado.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(271, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Texto_Imutavel
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmEstoqueEntradaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1088, 578)
        Me.Controls.Add(Me.dtgEstoqueEntrada)
        Me.MinimumSize = New System.Drawing.Size(1102, 533)
        Me.Name = "FrmEstoqueEntradaLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Itens de Entrada"
        Me.dtgEstoqueEntrada.ResumeLayout(False)
        Me.dtgEstoqueEntrada.PerformLayout()
        Me.pnFiltros.ResumeLayout(False)
        Me.pnFiltros.PerformLayout()
        Me.grpBoxOpcoes.ResumeLayout(False)
        Me.grpBoxOpcoes.PerformLayout()
        Me.grpBoxComponente.ResumeLayout(False)
        Me.pnCredenciado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgEstoqueEntrada As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents txtCNPJCPF As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents grpBoxComponente As System.Windows.Forms.GroupBox
    Friend WithEvents cbSituacaoPeca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbPrincipal As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbAcoplado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbComponente As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents grpBoxOpcoes As System.Windows.Forms.GroupBox
    Friend WithEvents chkNomeReduzido As System.Windows.Forms.CheckBox
    Friend WithEvents CdvVeiculo As SELTETOR.CdvVeiculo
    Friend WithEvents CdvNotaFiscalCompra As SELTETOR.CdvNotaFiscalCompra
    Friend WithEvents txtNomeComponente As NorteNix.Controls.Gerais.prMask
End Class
