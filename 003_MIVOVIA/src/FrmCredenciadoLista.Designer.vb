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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ItemMenu2 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu3 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu4 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu5 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu6 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu7 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCredenciadoLista))
        Me.dtgCredenciados = New NorteNix.Controls.Listas.prDataGrid
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbSim = New System.Windows.Forms.RadioButton
        Me.rbAndamento = New System.Windows.Forms.RadioButton
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rbRtSim = New System.Windows.Forms.RadioButton
        Me.rbRtNao = New System.Windows.Forms.RadioButton
        Me.rbRtTodos = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rbAtivosSim = New System.Windows.Forms.RadioButton
        Me.rbAtivosNao = New System.Windows.Forms.RadioButton
        Me.rbAtivosTodos = New System.Windows.Forms.RadioButton
        Me.dtgCredenciados.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgCredenciados
        '
        Me.dtgCredenciados.AutoSize = True
        Me.dtgCredenciados.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgCredenciados.BarraCriteriosAltura = 105
        Me.dtgCredenciados.BarraCriteriosAtiva = True
        Me.dtgCredenciados.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgCredenciados.BarraCriteriosInfoMsg = ""
        Me.dtgCredenciados.BarraCriteriosSSTab = Nothing
        Me.dtgCredenciados.BotaoDetalhesAlturaBotao = 23
        Me.dtgCredenciados.BotaoDetalhesGerarBotao = True
        Me.dtgCredenciados.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgCredenciados.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgCredenciados.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgCredenciados.BotaoDetalhesVisible = True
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
        ItemMenu2.AlturaBotao = 23
        ItemMenu2.BeginGroup = False
        ItemMenu2.Checked = False
        ItemMenu2.DefaultDblClick = False
        ItemMenu2.DisponivelEmReadOnly = True
        ItemMenu2.Enabled = True
        ItemMenu2.GerarBotao = True
        ItemMenu2.Icone = Nothing
        ItemMenu2.ItemMenuPai = ""
        ItemMenu2.Name = "mnuLiberacao"
        ItemMenu2.Nome = "mnuLiberacao"
        ItemMenu2.PossuiPermissao = True
        ItemMenu2.Titulo = "Liberação"
        ItemMenu2.TituloBotao = "Liberação"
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
        ItemMenu3.Name = "mnuExigir"
        ItemMenu3.Nome = "mnuExigir"
        ItemMenu3.PossuiPermissao = True
        ItemMenu3.Titulo = "Exigir"
        ItemMenu3.TituloBotao = "Exigir"
        ItemMenu3.ToolTip = ""
        ItemMenu3.TransacoesAssociadas = ""
        ItemMenu3.Visible = True
        ItemMenu4.AlturaBotao = 23
        ItemMenu4.BeginGroup = False
        ItemMenu4.Checked = False
        ItemMenu4.DefaultDblClick = False
        ItemMenu4.DisponivelEmReadOnly = True
        ItemMenu4.Enabled = True
        ItemMenu4.GerarBotao = False
        ItemMenu4.Icone = Nothing
        ItemMenu4.ItemMenuPai = "mnuExigir"
        ItemMenu4.Name = "mnuAtivaRT"
        ItemMenu4.Nome = "mnuAtivaRT"
        ItemMenu4.oBotao = Nothing
        ItemMenu4.PossuiPermissao = True
        ItemMenu4.Titulo = "Responsável Técnico"
        ItemMenu4.TituloBotao = "Responsável Técnico"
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
        ItemMenu5.ItemMenuPai = "mnuExigir"
        ItemMenu5.Name = "mnuExigePlaca"
        ItemMenu5.Nome = "mnuExigePlaca"
        ItemMenu5.oBotao = Nothing
        ItemMenu5.PossuiPermissao = True
        ItemMenu5.Titulo = "Placa para Componentes"
        ItemMenu5.TituloBotao = "Exige Placa"
        ItemMenu5.ToolTip = ""
        ItemMenu5.TransacoesAssociadas = ""
        ItemMenu5.Visible = True
        ItemMenu6.AlturaBotao = 23
        ItemMenu6.BeginGroup = False
        ItemMenu6.Checked = False
        ItemMenu6.DefaultDblClick = False
        ItemMenu6.DisponivelEmReadOnly = True
        ItemMenu6.Enabled = True
        ItemMenu6.GerarBotao = False
        ItemMenu6.Icone = Nothing
        ItemMenu6.ItemMenuPai = "mnuExigir"
        ItemMenu6.Name = "mnuExigeCertidao"
        ItemMenu6.Nome = "mnuExigeCertidao"
        ItemMenu6.oBotao = Nothing
        ItemMenu6.PossuiPermissao = True
        ItemMenu6.Titulo = "Certidão de Baixa para Sucatas"
        ItemMenu6.TituloBotao = "Exige Certidão de Baixa"
        ItemMenu6.ToolTip = ""
        ItemMenu6.TransacoesAssociadas = ""
        ItemMenu6.Visible = True
        ItemMenu7.AlturaBotao = 23
        ItemMenu7.BeginGroup = False
        ItemMenu7.Checked = False
        ItemMenu7.DefaultDblClick = False
        ItemMenu7.DisponivelEmReadOnly = True
        ItemMenu7.Enabled = True
        ItemMenu7.GerarBotao = False
        ItemMenu7.Icone = Nothing
        ItemMenu7.ItemMenuPai = "mnuExigir"
        ItemMenu7.Name = "mnuDtBloqueio"
        ItemMenu7.Nome = "mnuDtBloqueio"
        ItemMenu7.oBotao = Nothing
        ItemMenu7.PossuiPermissao = True
        ItemMenu7.Titulo = "Data de Bloqueio do Legado"
        ItemMenu7.TituloBotao = "Bloqueio"
        ItemMenu7.ToolTip = ""
        ItemMenu7.TransacoesAssociadas = ""
        ItemMenu7.Visible = True
        Me.dtgCredenciados.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu2, ItemMenu3, ItemMenu4, ItemMenu5, ItemMenu6, ItemMenu7})
        Me.dtgCredenciados.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codCredenciado"
        ColunaED1.HeaderText = "Cod Credenciado"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codCredenciado"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED1.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED1.Visible = True
        ColunaED1.Width = 150
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nomeFantasia"
        ColunaED2.HeaderText = "Nome Fantasia"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeFantasia"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED2.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED2.Visible = True
        ColunaED2.Width = 250
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Ativo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "tpSituacao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED3.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED3.Visible = True
        ColunaED3.Width = 80
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Status Integração"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = True
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "tpIntegrado"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED4.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED4.Visible = True
        ColunaED4.Width = 80
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Data Integração"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = True
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "dataIntegracaoSaida"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED5.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Nfe Saida"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = True
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "tpIntegradoSaida"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED6.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = ""
        ColunaED7.HeaderText = "Nfe Entrada"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = True
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "tpIntegradoEntrada"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED7.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED7.Visible = True
        ColunaED7.Width = 80
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = ""
        ColunaED8.HeaderText = "Data Nfe Entrada"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = True
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "dataIntegracaoEntrada"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED8.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = ""
        ColunaED9.HeaderText = "Data Bloqueio"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = True
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "dataLimteLegado"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED9.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "indExigeRT"
        ColunaED10.HeaderText = "Responsável Técnico"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = False
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "exigeRT"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = "S=Sim|N=Não"
        ColunaED10.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED10.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = ""
        ColunaED11.HeaderText = "Exige Placa"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = True
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "exigePlaca"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED11.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = ""
        ColunaED12.HeaderText = "Exige Certidão"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.MontaCelulaPorEvento = True
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "exigeCertidao"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = CType(0, NorteNix.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED12.Type = CType(1, NorteNix.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        Me.dtgCredenciados.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12})
        Me.dtgCredenciados.ContadorPlural = "credenciados listados"
        Me.dtgCredenciados.ContadorSingular = "credenciado listado"
        Me.dtgCredenciados.Controls.Add(Me.Panel1)
        Me.dtgCredenciados.Controls.Add(Me.txtCredenciado)
        Me.dtgCredenciados.Controls.Add(Me.Label1)
        Me.dtgCredenciados.Controls.Add(Me.Label2)
        Me.dtgCredenciados.Controls.Add(Me.Panel2)
        Me.dtgCredenciados.Controls.Add(Me.Panel3)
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
        Me.dtgCredenciados.Margin = New System.Windows.Forms.Padding(5)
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbSim)
        Me.Panel1.Controls.Add(Me.rbAndamento)
        Me.Panel1.Controls.Add(Me.rbTodos)
        Me.Panel1.Location = New System.Drawing.Point(148, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(296, 23)
        Me.Panel1.TabIndex = 1151
        '
        'rbSim
        '
        Me.rbSim.AutoSize = True
        Me.rbSim.Location = New System.Drawing.Point(61, 2)
        Me.rbSim.Name = "rbSim"
        Me.rbSim.Size = New System.Drawing.Size(42, 17)
        Me.rbSim.TabIndex = 1152
        Me.rbSim.Text = "Sim"
        Me.rbSim.UseVisualStyleBackColor = True
        '
        'rbAndamento
        '
        Me.rbAndamento.AutoSize = True
        Me.rbAndamento.Location = New System.Drawing.Point(109, 2)
        Me.rbAndamento.Name = "rbAndamento"
        Me.rbAndamento.Size = New System.Drawing.Size(97, 17)
        Me.rbAndamento.TabIndex = 1153
        Me.rbAndamento.Text = "Em Andamento"
        Me.rbAndamento.UseVisualStyleBackColor = True
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Checked = True
        Me.rbTodos.Location = New System.Drawing.Point(0, 2)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbTodos.TabIndex = 1151
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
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
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbRtSim)
        Me.Panel2.Controls.Add(Me.rbRtNao)
        Me.Panel2.Controls.Add(Me.rbRtTodos)
        Me.Panel2.Location = New System.Drawing.Point(462, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(296, 23)
        Me.Panel2.TabIndex = 1151
        Me.Panel2.Visible = False
        '
        'rbRtSim
        '
        Me.rbRtSim.AutoSize = True
        Me.rbRtSim.Location = New System.Drawing.Point(61, 3)
        Me.rbRtSim.Name = "rbRtSim"
        Me.rbRtSim.Size = New System.Drawing.Size(42, 17)
        Me.rbRtSim.TabIndex = 1152
        Me.rbRtSim.Text = "Sim"
        Me.rbRtSim.UseVisualStyleBackColor = True
        '
        'rbRtNao
        '
        Me.rbRtNao.AutoSize = True
        Me.rbRtNao.Location = New System.Drawing.Point(109, 4)
        Me.rbRtNao.Name = "rbRtNao"
        Me.rbRtNao.Size = New System.Drawing.Size(45, 17)
        Me.rbRtNao.TabIndex = 1153
        Me.rbRtNao.Text = "Não"
        Me.rbRtNao.UseVisualStyleBackColor = True
        '
        'rbRtTodos
        '
        Me.rbRtTodos.AutoSize = True
        Me.rbRtTodos.Checked = True
        Me.rbRtTodos.Location = New System.Drawing.Point(0, 4)
        Me.rbRtTodos.Name = "rbRtTodos"
        Me.rbRtTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbRtTodos.TabIndex = 1150
        Me.rbRtTodos.TabStop = True
        Me.rbRtTodos.Text = "Todos"
        Me.rbRtTodos.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 1150
        Me.Label2.Text = "Ativo:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbAtivosSim)
        Me.Panel3.Controls.Add(Me.rbAtivosNao)
        Me.Panel3.Controls.Add(Me.rbAtivosTodos)
        Me.Panel3.Location = New System.Drawing.Point(148, 76)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(296, 23)
        Me.Panel3.TabIndex = 1151
        '
        'rbAtivosSim
        '
        Me.rbAtivosSim.AutoSize = True
        Me.rbAtivosSim.Location = New System.Drawing.Point(61, 3)
        Me.rbAtivosSim.Name = "rbAtivosSim"
        Me.rbAtivosSim.Size = New System.Drawing.Size(42, 17)
        Me.rbAtivosSim.TabIndex = 1152
        Me.rbAtivosSim.Text = "Sim"
        Me.rbAtivosSim.UseVisualStyleBackColor = True
        '
        'rbAtivosNao
        '
        Me.rbAtivosNao.AutoSize = True
        Me.rbAtivosNao.Location = New System.Drawing.Point(109, 4)
        Me.rbAtivosNao.Name = "rbAtivosNao"
        Me.rbAtivosNao.Size = New System.Drawing.Size(45, 17)
        Me.rbAtivosNao.TabIndex = 1153
        Me.rbAtivosNao.Text = "Não"
        Me.rbAtivosNao.UseVisualStyleBackColor = True
        '
        'rbAtivosTodos
        '
        Me.rbAtivosTodos.AutoSize = True
        Me.rbAtivosTodos.Checked = True
        Me.rbAtivosTodos.Location = New System.Drawing.Point(0, 4)
        Me.rbAtivosTodos.Name = "rbAtivosTodos"
        Me.rbAtivosTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbAtivosTodos.TabIndex = 1150
        Me.rbAtivosTodos.TabStop = True
        Me.rbAtivosTodos.Text = "Todos"
        Me.rbAtivosTodos.UseVisualStyleBackColor = True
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
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgCredenciados As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbAndamento As System.Windows.Forms.RadioButton
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rbRtSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbRtNao As System.Windows.Forms.RadioButton
    Friend WithEvents rbRtTodos As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rbAtivosSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtivosNao As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtivosTodos As System.Windows.Forms.RadioButton
End Class
