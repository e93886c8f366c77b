<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotaFiscalRetornoLista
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
        Me.dtgNotaFiscalRetorno = New NorteNix.Controls.Listas.prDataGrid
        Me.pnCredenciado = New System.Windows.Forms.Panel
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.pnFiltros = New System.Windows.Forms.Panel
        Me.CdvFornecedor = New SELTETOR.CdvFornecedor
        Me.CdvNotaFiscalRetorno = New SELTETOR.CdvNotaFiscalRetorno
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgNotaFiscalRetorno.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgNotaFiscalRetorno
        '
        Me.dtgNotaFiscalRetorno.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgNotaFiscalRetorno.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.dtgNotaFiscalRetorno.BarraCriteriosAltura = 380
        Me.dtgNotaFiscalRetorno.BarraCriteriosAtiva = True
        Me.dtgNotaFiscalRetorno.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgNotaFiscalRetorno.BarraCriteriosInfoMsg = ""
        Me.dtgNotaFiscalRetorno.BarraCriteriosSSTab = Nothing
        Me.dtgNotaFiscalRetorno.BotaoDetalhesAlturaBotao = 23
        Me.dtgNotaFiscalRetorno.BotaoDetalhesGerarBotao = True
        Me.dtgNotaFiscalRetorno.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgNotaFiscalRetorno.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgNotaFiscalRetorno.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgNotaFiscalRetorno.BotaoDetalhesVisible = True
        Me.dtgNotaFiscalRetorno.BotaoEditarAlturaBotao = 23
        Me.dtgNotaFiscalRetorno.BotaoEditarGerarBotao = True
        Me.dtgNotaFiscalRetorno.BotaoEditarTitulo = "Editar..."
        Me.dtgNotaFiscalRetorno.BotaoEditarTituloBotao = "Editar..."
        Me.dtgNotaFiscalRetorno.BotaoEditarToolTip = "Editar"
        Me.dtgNotaFiscalRetorno.BotaoEditarVisible = True
        Me.dtgNotaFiscalRetorno.BotaoEliminar = True
        Me.dtgNotaFiscalRetorno.BotaoExcluirAlturaBotao = 23
        Me.dtgNotaFiscalRetorno.BotaoExcluirGerarBotao = True
        Me.dtgNotaFiscalRetorno.BotaoExcluirTitulo = "Excluir"
        Me.dtgNotaFiscalRetorno.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgNotaFiscalRetorno.BotaoExcluirToolTip = "Excluir"
        Me.dtgNotaFiscalRetorno.BotaoExcluirVisible = True
        Me.dtgNotaFiscalRetorno.BotaoImprimirEnabled = False
        Me.dtgNotaFiscalRetorno.BotaoImprimirText = "Imprimir"
        Me.dtgNotaFiscalRetorno.BotaoImprimirVisible = True
        Me.dtgNotaFiscalRetorno.BotaoLimparVisible = True
        Me.dtgNotaFiscalRetorno.BotaoLocalizarDefault = True
        Me.dtgNotaFiscalRetorno.BotaoLocalizarEnabled = True
        Me.dtgNotaFiscalRetorno.BotaoLocalizarText = "Localizar"
        Me.dtgNotaFiscalRetorno.BotaoLocalizarVisible = True
        Me.dtgNotaFiscalRetorno.BotaoMovBaixo = True
        Me.dtgNotaFiscalRetorno.BotaoMovCima = True
        Me.dtgNotaFiscalRetorno.BotaoNovoAlturaBotao = 23
        Me.dtgNotaFiscalRetorno.BotaoNovoGerarBotao = True
        Me.dtgNotaFiscalRetorno.BotaoNovoTitulo = "Novo..."
        Me.dtgNotaFiscalRetorno.BotaoNovoTituloBotao = "Novo..."
        Me.dtgNotaFiscalRetorno.BotaoNovoToolTip = "Novo"
        Me.dtgNotaFiscalRetorno.BotaoNovoVisible = True
        Me.dtgNotaFiscalRetorno.BotaoOkEnabled = True
        Me.dtgNotaFiscalRetorno.BotaoOkTitulo = "OK"
        Me.dtgNotaFiscalRetorno.BotaoRecolherVisible = True
        Me.dtgNotaFiscalRetorno.BotaoRodapeEnabled = True
        Me.dtgNotaFiscalRetorno.BotaoRodapeText = "Mais"
        Me.dtgNotaFiscalRetorno.BotaoRodapeVisible = True
        Me.dtgNotaFiscalRetorno.BotoesAlinharAoTopoDoGrid = True
        Me.dtgNotaFiscalRetorno.BotoesFecharAjuda = True
        Me.dtgNotaFiscalRetorno.BotoesLaterais = True
        Me.dtgNotaFiscalRetorno.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgNotaFiscalRetorno.CabecalhoMultiLinha = False
        Me.dtgNotaFiscalRetorno.CancelaImpressao = False
        Me.dtgNotaFiscalRetorno.CheckBoxes = True
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuPRLObjVincular"
        ItemMenu1.Nome = "mnuPRLObjVincular"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Vincular"
        ItemMenu1.TituloBotao = "Vincular"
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
        ItemMenu2.Name = "mnuPRLObjEstoque"
        ItemMenu2.Nome = "mnuPRLObjEstoque"
        ItemMenu2.PossuiPermissao = True
        ItemMenu2.Titulo = "Estoque"
        ItemMenu2.TituloBotao = "Estoque"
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
        ItemMenu3.Name = "mnuPRLObjInativar"
        ItemMenu3.Nome = "mnuPRLObjInativar"
        ItemMenu3.PossuiPermissao = True
        ItemMenu3.Titulo = "Inativar"
        ItemMenu3.TituloBotao = "Inativar"
        ItemMenu3.ToolTip = ""
        ItemMenu3.TransacoesAssociadas = ""
        ItemMenu3.Visible = False
        ItemMenu4.AlturaBotao = 23
        ItemMenu4.BeginGroup = False
        ItemMenu4.Checked = False
        ItemMenu4.DefaultDblClick = False
        ItemMenu4.DisponivelEmReadOnly = True
        ItemMenu4.Enabled = True
        ItemMenu4.GerarBotao = False
        ItemMenu4.Icone = Nothing
        ItemMenu4.ItemMenuPai = "mnuPRLObjVincular"
        ItemMenu4.Name = "mnuPRLObjVincularNotaFiscal"
        ItemMenu4.Nome = "mnuPRLObjVincularNotaFiscal"
        ItemMenu4.oBotao = Nothing
        ItemMenu4.PossuiPermissao = True
        ItemMenu4.Titulo = "Nota de Saída"
        ItemMenu4.TituloBotao = "Nota de Saída"
        ItemMenu4.ToolTip = ""
        ItemMenu4.TransacoesAssociadas = ""
        ItemMenu4.Visible = True
        ItemMenu5.AlturaBotao = 23
        ItemMenu5.BeginGroup = False
        ItemMenu5.Checked = False
        ItemMenu5.DefaultDblClick = False
        ItemMenu5.DisponivelEmReadOnly = True
        ItemMenu5.Enabled = True
        ItemMenu5.GerarBotao = False
        ItemMenu5.Icone = Nothing
        ItemMenu5.ItemMenuPai = "mnuPRLObjVincular"
        ItemMenu5.Name = "mnuPRLObjVincularItemNotaFiscal"
        ItemMenu5.Nome = "mnuPRLObjVincularItemNotaFiscal"
        ItemMenu5.oBotao = Nothing
        ItemMenu5.PossuiPermissao = True
        ItemMenu5.Titulo = "Itens da Nota de Retorno"
        ItemMenu5.TituloBotao = "Itens da Nota de Retorno"
        ItemMenu5.ToolTip = ""
        ItemMenu5.TransacoesAssociadas = ""
        ItemMenu5.Visible = True
        Me.dtgNotaFiscalRetorno.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1, ItemMenu2, ItemMenu3, ItemMenu4, ItemMenu5})
        Me.dtgNotaFiscalRetorno.ColumnHeadersVisible = True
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
        ColunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Nome/Razão Social"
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
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "dthNotaFinalizada"
        ColunaED10.HeaderText = "Data Digitação"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = True
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "DataDigitacao"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED10.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "txtObs"
        ColunaED11.HeaderText = "Observação"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = False
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "Observacao"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED11.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = ""
        ColunaED12.HeaderText = "NF Saída Número/Série"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.MontaCelulaPorEvento = True
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "NotaFiscalSaida"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Text
        ColunaED12.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        Me.dtgNotaFiscalRetorno.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12})
        Me.dtgNotaFiscalRetorno.ContadorPlural = "itens listados"
        Me.dtgNotaFiscalRetorno.ContadorSingular = "item listado"
        Me.dtgNotaFiscalRetorno.Controls.Add(Me.pnCredenciado)
        Me.dtgNotaFiscalRetorno.Controls.Add(Me.pnFiltros)
        Me.dtgNotaFiscalRetorno.Dialogo = False
        Me.dtgNotaFiscalRetorno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgNotaFiscalRetorno.GridLines = False
        Me.dtgNotaFiscalRetorno.InfoStatus = ""
        Me.dtgNotaFiscalRetorno.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Largura_Padrao
        Me.dtgNotaFiscalRetorno.LinhaColunaBaseZERO = True
        Me.dtgNotaFiscalRetorno.ListaDragImage = Nothing
        Me.dtgNotaFiscalRetorno.Location = New System.Drawing.Point(0, 0)
        Me.dtgNotaFiscalRetorno.MargemLateralExterna = 7
        Me.dtgNotaFiscalRetorno.MargemVerticalExterna = 3
        Me.dtgNotaFiscalRetorno.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgNotaFiscalRetorno.MultiSelect = True
        Me.dtgNotaFiscalRetorno.Name = "dtgNotaFiscalRetorno"
        Me.dtgNotaFiscalRetorno.NaoSelecionar = False
        Me.dtgNotaFiscalRetorno.NiveisTreeView = ""
        Me.dtgNotaFiscalRetorno.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgNotaFiscalRetorno.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgNotaFiscalRetorno.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgNotaFiscalRetorno.PermitirOrdenacaoPorColuna = True
        Me.dtgNotaFiscalRetorno.PodeCopiar = True
        Me.dtgNotaFiscalRetorno.ReadOnly = False
        Me.dtgNotaFiscalRetorno.Size = New System.Drawing.Size(879, 629)
        Me.dtgNotaFiscalRetorno.SmallIcons = Nothing
        Me.dtgNotaFiscalRetorno.StatusBarVisible = True
        Me.dtgNotaFiscalRetorno.TabIndex = 19
        Me.dtgNotaFiscalRetorno.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Listagem
        Me.dtgNotaFiscalRetorno.TituloItemTreeView = ""
        Me.dtgNotaFiscalRetorno.ToolTipText = ""
        Me.dtgNotaFiscalRetorno.TotalizacaoAtiva = False
        Me.dtgNotaFiscalRetorno.VisualizacaoListaArvore = False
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
        Me.cbCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbCredenciado.ColDelim = ";"
        Me.cbCredenciado.DisplayMember = ""
        Me.cbCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 97
        Me.cbCredenciado.Location = New System.Drawing.Point(3, 3)
        Me.cbCredenciado.Margin = New System.Windows.Forms.Padding(5)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(254, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Tipo_Combo_Editavel
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'pnFiltros
        '
        Me.pnFiltros.AutoSize = True
        Me.pnFiltros.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnFiltros.Controls.Add(Me.CdvFornecedor)
        Me.pnFiltros.Controls.Add(Me.CdvNotaFiscalRetorno)
        Me.pnFiltros.Location = New System.Drawing.Point(10, 41)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(630, 205)
        Me.pnFiltros.TabIndex = 1179
        '
        'CdvFornecedor
        '
        Me.CdvFornecedor.Largura = 624
        Me.CdvFornecedor.Location = New System.Drawing.Point(-2, 4)
        Me.CdvFornecedor.Name = "CdvFornecedor"
        Me.CdvFornecedor.Numero_Documento = ""
        Me.CdvFornecedor.Size = New System.Drawing.Size(629, 52)
        Me.CdvFornecedor.TabIndex = 1140
        Me.CdvFornecedor.Tipo_Documento = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
        '
        'CdvNotaFiscalRetorno
        '
        Me.CdvNotaFiscalRetorno.AutoSize = True
        Me.CdvNotaFiscalRetorno.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CdvNotaFiscalRetorno.BackColor = System.Drawing.SystemColors.Control
        Me.CdvNotaFiscalRetorno.Codigo = ""
        Me.CdvNotaFiscalRetorno.DataDigitacao = "/  /"
        Me.CdvNotaFiscalRetorno.DataDigitacaoAte = "/  /"
        Me.CdvNotaFiscalRetorno.DataEmissao = "/  /"
        Me.CdvNotaFiscalRetorno.DataEmissaoAte = "/  /"
        Me.CdvNotaFiscalRetorno.Location = New System.Drawing.Point(0, 59)
        Me.CdvNotaFiscalRetorno.Name = "CdvNotaFiscalRetorno"
        Me.CdvNotaFiscalRetorno.Numero = ""
        Me.CdvNotaFiscalRetorno.Serie = ""
        Me.CdvNotaFiscalRetorno.Size = New System.Drawing.Size(624, 143)
        Me.CdvNotaFiscalRetorno.TabIndex = 1139
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'frmNotaFiscalRetornoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 629)
        Me.Controls.Add(Me.dtgNotaFiscalRetorno)
        Me.MinimumSize = New System.Drawing.Size(632, 337)
        Me.Name = "frmNotaFiscalRetornoLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Nota Fiscal Recusa/Devolução/Retorno Conserto"
        Me.dtgNotaFiscalRetorno.ResumeLayout(False)
        Me.dtgNotaFiscalRetorno.PerformLayout()
        Me.pnCredenciado.ResumeLayout(False)
        Me.pnFiltros.ResumeLayout(False)
        Me.pnFiltros.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgNotaFiscalRetorno As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents CdvNotaFiscalRetorno As SELTETOR.CdvNotaFiscalRetorno
    Friend WithEvents CdvFornecedor As SELTETOR.CdvFornecedor
End Class
