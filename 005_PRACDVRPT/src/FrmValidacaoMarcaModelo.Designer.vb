<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmValidacaoMarcaModelo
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
        Dim mnuPRLObjAtivar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjInativar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim mnuPRLObjExportar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim Coluna2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna21 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna41 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna42 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna43 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna45 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna46 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna44 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmValidacaoMarcaModelo))
        Me.dtgMarcaModeloRenavam = New NorteNix.Controls.Listas.prDataGrid
        Me.txtDtInicio = New NorteNix.Controls.Gerais.prDataHora
        Me.txtDtFim = New NorteNix.Controls.Gerais.prDataHora
        Me.txtMatricula = New NorteNix.Controls.Gerais.prMask
        Me.dtgMarcaModeloRenavam.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgMarcaModeloRenavam
        '
        Me.dtgMarcaModeloRenavam.AutoSize = True
        Me.dtgMarcaModeloRenavam.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgMarcaModeloRenavam.BarraCriteriosAltura = 80
        Me.dtgMarcaModeloRenavam.BarraCriteriosAtiva = True
        Me.dtgMarcaModeloRenavam.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgMarcaModeloRenavam.BarraCriteriosInfoMsg = ""
        Me.dtgMarcaModeloRenavam.BarraCriteriosSSTab = Nothing
        Me.dtgMarcaModeloRenavam.BotaoDetalhesAlturaBotao = 23
        Me.dtgMarcaModeloRenavam.BotaoDetalhesGerarBotao = True
        Me.dtgMarcaModeloRenavam.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgMarcaModeloRenavam.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgMarcaModeloRenavam.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgMarcaModeloRenavam.BotaoDetalhesVisible = False
        Me.dtgMarcaModeloRenavam.BotaoEditarAlturaBotao = 23
        Me.dtgMarcaModeloRenavam.BotaoEditarGerarBotao = True
        Me.dtgMarcaModeloRenavam.BotaoEditarTitulo = "Editar..."
        Me.dtgMarcaModeloRenavam.BotaoEditarTituloBotao = "Editar..."
        Me.dtgMarcaModeloRenavam.BotaoEditarToolTip = "Editar"
        Me.dtgMarcaModeloRenavam.BotaoEditarVisible = False
        Me.dtgMarcaModeloRenavam.BotaoEliminar = False
        Me.dtgMarcaModeloRenavam.BotaoExcluirAlturaBotao = 23
        Me.dtgMarcaModeloRenavam.BotaoExcluirGerarBotao = True
        Me.dtgMarcaModeloRenavam.BotaoExcluirTitulo = "Excluir"
        Me.dtgMarcaModeloRenavam.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgMarcaModeloRenavam.BotaoExcluirToolTip = "Excluir"
        Me.dtgMarcaModeloRenavam.BotaoExcluirVisible = False
        Me.dtgMarcaModeloRenavam.BotaoImprimirEnabled = False
        Me.dtgMarcaModeloRenavam.BotaoImprimirText = "Imprimir"
        Me.dtgMarcaModeloRenavam.BotaoImprimirVisible = True
        Me.dtgMarcaModeloRenavam.BotaoLimparVisible = True
        Me.dtgMarcaModeloRenavam.BotaoLocalizarDefault = True
        Me.dtgMarcaModeloRenavam.BotaoLocalizarEnabled = True
        Me.dtgMarcaModeloRenavam.BotaoLocalizarText = "Localizar"
        Me.dtgMarcaModeloRenavam.BotaoLocalizarVisible = True
        Me.dtgMarcaModeloRenavam.BotaoMovBaixo = True
        Me.dtgMarcaModeloRenavam.BotaoMovCima = True
        Me.dtgMarcaModeloRenavam.BotaoNovoAlturaBotao = 23
        Me.dtgMarcaModeloRenavam.BotaoNovoGerarBotao = True
        Me.dtgMarcaModeloRenavam.BotaoNovoTitulo = "Novo..."
        Me.dtgMarcaModeloRenavam.BotaoNovoTituloBotao = "Novo..."
        Me.dtgMarcaModeloRenavam.BotaoNovoToolTip = "Novo"
        Me.dtgMarcaModeloRenavam.BotaoNovoVisible = False
        Me.dtgMarcaModeloRenavam.BotaoOkEnabled = True
        Me.dtgMarcaModeloRenavam.BotaoOkTitulo = "OK"
        Me.dtgMarcaModeloRenavam.BotaoRecolherVisible = True
        Me.dtgMarcaModeloRenavam.BotaoRodapeEnabled = True
        Me.dtgMarcaModeloRenavam.BotaoRodapeText = "Mais"
        Me.dtgMarcaModeloRenavam.BotaoRodapeVisible = True
        Me.dtgMarcaModeloRenavam.BotoesAlinharAoTopoDoGrid = True
        Me.dtgMarcaModeloRenavam.BotoesFecharAjuda = True
        Me.dtgMarcaModeloRenavam.BotoesLaterais = True
        Me.dtgMarcaModeloRenavam.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Ambos
        Me.dtgMarcaModeloRenavam.CabecalhoMultiLinha = False
        Me.dtgMarcaModeloRenavam.CancelaImpressao = False
        Me.dtgMarcaModeloRenavam.CheckBoxes = False
        Me.dtgMarcaModeloRenavam.ColumnHeadersVisible = True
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
        mnuPRLObjInativar.Enabled = False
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
        mnuPRLObjExportar.AlturaBotao = 23
        mnuPRLObjExportar.BeginGroup = False
        mnuPRLObjExportar.Checked = False
        mnuPRLObjExportar.DefaultDblClick = False
        mnuPRLObjExportar.DisponivelEmReadOnly = True
        mnuPRLObjExportar.Enabled = False
        mnuPRLObjExportar.GerarBotao = True
        mnuPRLObjExportar.Icone = Nothing
        mnuPRLObjExportar.ItemMenuPai = ""
        mnuPRLObjExportar.Name = "mnuPRLObjExportar"
        mnuPRLObjExportar.Nome = "mnuPRLObjExportar"
        mnuPRLObjExportar.PossuiPermissao = True
        mnuPRLObjExportar.Titulo = "Exportar"
        mnuPRLObjExportar.TituloBotao = "Exportar"
        mnuPRLObjExportar.ToolTip = ""
        mnuPRLObjExportar.TransacoesAssociadas = ""
        mnuPRLObjExportar.Visible = True
        Me.dtgMarcaModeloRenavam.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {mnuPRLObjAtivar, mnuPRLObjInativar, mnuPRLObjExportar})
        Me.dtgMarcaModeloRenavam.ColumnHeadersVisible = True
        Coluna2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna2.ColunaFinal = -1
        Coluna2.ColunaInicial = -1
        Coluna2.ColunaPai = ""
        Coluna2.DataPropertyName = "codMarcaRenavam"
        Coluna2.HeaderText = "Código RENAVAN"
        Coluna2.Historico_PRCombos = ""
        Coluna2.Mascara = ""
        Coluna2.MontaCelulaPorEvento = False
        Coluna2.Mostrar_Codigo_Dominio = False
        Coluna2.Name = "codMarcaRenavam"
        Coluna2.Nivel = 0
        Coluna2.Ordenavel = True
        Coluna2.ReadOnly = True
        Coluna2.Somatorio = False
        Coluna2.Tabela_Dominio = ""
        Coluna2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna2.Visible = True
        Coluna2.Width = 200
        Coluna21.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna21.ColunaFinal = -1
        Coluna21.ColunaInicial = -1
        Coluna21.ColunaPai = ""
        Coluna21.DataPropertyName = "nomeMarcaRenavam"
        Coluna21.HeaderText = "Marca RENAVAM"
        Coluna21.Historico_PRCombos = ""
        Coluna21.Mascara = ""
        Coluna21.MontaCelulaPorEvento = False
        Coluna21.Mostrar_Codigo_Dominio = False
        Coluna21.Name = "nomeMarcaRenavam"
        Coluna21.Nivel = 0
        Coluna21.Ordenavel = True
        Coluna21.ReadOnly = True
        Coluna21.Somatorio = False
        Coluna21.Tabela_Dominio = ""
        Coluna21.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna21.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna21.Visible = True
        Coluna21.Width = 200
        Coluna44.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna44.ColunaFinal = -1
        Coluna44.ColunaInicial = -1
        Coluna44.ColunaPai = ""
        Coluna44.DataPropertyName = "tipoVeiculoRenavam"
        Coluna44.HeaderText = "Tipo RENAVAM"
        Coluna44.Historico_PRCombos = ""
        Coluna44.Mascara = ""
        Coluna44.MontaCelulaPorEvento = False
        Coluna44.Mostrar_Codigo_Dominio = False
        Coluna44.Name = "tipoVeiculoRenavam"
        Coluna44.Nivel = 0
        Coluna44.Ordenavel = True
        Coluna44.ReadOnly = True
        Coluna44.Somatorio = False
        Coluna44.Tabela_Dominio = ""
        Coluna44.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna44.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna44.Visible = True
        Coluna44.Width = 200
        Coluna1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna1.ColunaFinal = -1
        Coluna1.ColunaInicial = -1
        Coluna1.ColunaPai = ""
        Coluna1.DataPropertyName = "nroMarca"
        Coluna1.HeaderText = "Nro Marca"
        Coluna1.Historico_PRCombos = ""
        Coluna1.Mascara = ""
        Coluna1.MontaCelulaPorEvento = False
        Coluna1.Mostrar_Codigo_Dominio = False
        Coluna1.Name = "nroMarca"
        Coluna1.Nivel = 0
        Coluna1.Ordenavel = True
        Coluna1.ReadOnly = True
        Coluna1.Somatorio = False
        Coluna1.Tabela_Dominio = ""
        Coluna1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna1.Visible = True
        Coluna1.Width = 200
        Coluna41.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna41.ColunaFinal = -1
        Coluna41.ColunaInicial = -1
        Coluna41.ColunaPai = ""
        Coluna41.DataPropertyName = "nomeMarca"
        Coluna41.HeaderText = "Marca"
        Coluna41.Historico_PRCombos = ""
        Coluna41.Mascara = ""
        Coluna41.MontaCelulaPorEvento = False
        Coluna41.Mostrar_Codigo_Dominio = False
        Coluna41.Name = "nomeMarca"
        Coluna41.Nivel = 0
        Coluna41.Ordenavel = True
        Coluna41.ReadOnly = True
        Coluna41.Somatorio = False
        Coluna41.Tabela_Dominio = ""
        Coluna41.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna41.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna41.Visible = True
        Coluna41.Width = 200
        Coluna42.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna42.ColunaFinal = -1
        Coluna42.ColunaInicial = -1
        Coluna42.ColunaPai = ""
        Coluna42.DataPropertyName = "nroModelo"
        Coluna42.HeaderText = "Nro Modelo"
        Coluna42.Historico_PRCombos = ""
        Coluna42.Mascara = ""
        Coluna42.MontaCelulaPorEvento = False
        Coluna42.Mostrar_Codigo_Dominio = False
        Coluna42.Name = "nroModelo"
        Coluna42.Nivel = 0
        Coluna42.Ordenavel = True
        Coluna42.ReadOnly = True
        Coluna42.Somatorio = False
        Coluna42.Tabela_Dominio = ""
        Coluna42.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna42.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna42.Visible = True
        Coluna42.Width = 200
        Coluna43.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna43.ColunaFinal = -1
        Coluna43.ColunaInicial = -1
        Coluna43.ColunaPai = ""
        Coluna43.DataPropertyName = "nomeModelo"
        Coluna43.HeaderText = "Modelo"
        Coluna43.Historico_PRCombos = ""
        Coluna43.Mascara = ""
        Coluna43.MontaCelulaPorEvento = False
        Coluna43.Mostrar_Codigo_Dominio = False
        Coluna43.Name = "nomeModelo"
        Coluna43.Nivel = 0
        Coluna43.Ordenavel = True
        Coluna43.ReadOnly = True
        Coluna43.Somatorio = False
        Coluna43.Tabela_Dominio = ""
        Coluna43.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna43.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna43.Visible = True
        Coluna43.Width = 200
        Coluna46.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna46.ColunaFinal = -1
        Coluna46.ColunaInicial = -1
        Coluna46.ColunaPai = ""
        Coluna46.DataPropertyName = "tipoVeiculo"
        Coluna46.HeaderText = "Tipo Veiculo"
        Coluna46.Historico_PRCombos = ""
        Coluna46.Mascara = ""
        Coluna46.MontaCelulaPorEvento = False
        Coluna46.Mostrar_Codigo_Dominio = False
        Coluna46.Name = "tipoVeiculo"
        Coluna46.Nivel = 0
        Coluna46.Ordenavel = True
        Coluna46.ReadOnly = True
        Coluna46.Somatorio = False
        Coluna46.Tabela_Dominio = ""
        Coluna46.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna46.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna46.Visible = True
        Coluna46.Width = 200
        Coluna45.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna45.ColunaFinal = -1
        Coluna45.ColunaInicial = -1
        Coluna45.ColunaPai = ""
        Coluna45.DataPropertyName = "nroModeloGenerico"
        Coluna45.HeaderText = "Nro Modelo Genérico"
        Coluna45.Historico_PRCombos = ""
        Coluna45.Mascara = ""
        Coluna45.MontaCelulaPorEvento = False
        Coluna45.Mostrar_Codigo_Dominio = False
        Coluna45.Name = "nroModeloGenerico"
        Coluna45.Nivel = 0
        Coluna45.Ordenavel = True
        Coluna45.ReadOnly = True
        Coluna45.Somatorio = False
        Coluna45.Tabela_Dominio = ""
        Coluna45.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna45.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna45.Visible = True
        Coluna45.Width = 200
        Coluna3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna3.ColunaFinal = -1
        Coluna3.ColunaInicial = -1
        Coluna3.ColunaPai = ""
        Coluna3.DataPropertyName = "nomeModeloGenerico"
        Coluna3.HeaderText = "Modelo Genérico"
        Coluna3.Historico_PRCombos = ""
        Coluna3.Mascara = ""
        Coluna3.MontaCelulaPorEvento = False
        Coluna3.Mostrar_Codigo_Dominio = False
        Coluna3.Name = "nomeModeloGenerico"
        Coluna3.Nivel = 0
        Coluna3.Ordenavel = True
        Coluna3.ReadOnly = True
        Coluna3.Somatorio = False
        Coluna3.Tabela_Dominio = ""
        Coluna3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna3.Visible = True
        Coluna3.Width = 200
        Coluna4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna4.ColunaFinal = -1
        Coluna4.ColunaInicial = -1
        Coluna4.ColunaPai = ""
        Coluna4.DataPropertyName = "nroAgrupadorSite"
        Coluna4.HeaderText = "Nro Agrupador Site"
        Coluna4.Historico_PRCombos = ""
        Coluna4.Mascara = ""
        Coluna4.MontaCelulaPorEvento = False
        Coluna4.Mostrar_Codigo_Dominio = False
        Coluna4.Name = "nroAgrupadorSite"
        Coluna4.Nivel = 0
        Coluna4.Ordenavel = True
        Coluna4.ReadOnly = True
        Coluna4.Somatorio = False
        Coluna4.Tabela_Dominio = ""
        Coluna4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna4.Visible = True
        Coluna4.Width = 200
        Coluna5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna5.ColunaFinal = -1
        Coluna5.ColunaInicial = -1
        Coluna5.ColunaPai = ""
        Coluna5.DataPropertyName = "nomeAgrupadorSite"
        Coluna5.HeaderText = "Agrupador Site"
        Coluna5.Historico_PRCombos = ""
        Coluna5.Mascara = ""
        Coluna5.MontaCelulaPorEvento = False
        Coluna5.Mostrar_Codigo_Dominio = False
        Coluna5.Name = "nomeAgrupadorSite"
        Coluna5.Nivel = 0
        Coluna5.Ordenavel = True
        Coluna5.ReadOnly = True
        Coluna5.Somatorio = False
        Coluna5.Tabela_Dominio = ""
        Coluna5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna5.Visible = True
        Coluna5.Width = 200
        Coluna6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna6.ColunaFinal = -1
        Coluna6.ColunaInicial = -1
        Coluna6.ColunaPai = ""
        Coluna6.DataPropertyName = "dataInclusao"
        Coluna6.HeaderText = "Data Validação"
        Coluna6.Historico_PRCombos = ""
        Coluna6.Mascara = ""
        Coluna6.MontaCelulaPorEvento = False
        Coluna6.Mostrar_Codigo_Dominio = False
        Coluna6.Name = "dataInclusao"
        Coluna6.Nivel = 0
        Coluna6.Ordenavel = True
        Coluna6.ReadOnly = True
        Coluna6.Somatorio = False
        Coluna6.Tabela_Dominio = ""
        Coluna6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.DataHora
        Coluna6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna6.Visible = True
        Coluna6.Width = 200
        Coluna7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna7.ColunaFinal = -1
        Coluna7.ColunaInicial = -1
        Coluna7.ColunaPai = ""
        Coluna7.DataPropertyName = "usuarioInclusao"
        Coluna7.HeaderText = "Usuário Validação"
        Coluna7.Historico_PRCombos = ""
        Coluna7.Mascara = ""
        Coluna7.MontaCelulaPorEvento = False
        Coluna7.Mostrar_Codigo_Dominio = False
        Coluna7.Name = "usuarioInclusao"
        Coluna7.Nivel = 0
        Coluna7.Ordenavel = True
        Coluna7.ReadOnly = True
        Coluna7.Somatorio = False
        Coluna7.Tabela_Dominio = ""
        Coluna7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Self
        Coluna7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.Text
        Coluna7.Visible = True
        Coluna7.Width = 200
        Me.dtgMarcaModeloRenavam.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {Coluna2, Coluna21, Coluna44, Coluna1, Coluna41, Coluna42, Coluna43, Coluna46, Coluna45, Coluna3, Coluna4, Coluna5, Coluna6, Coluna7})
        Me.dtgMarcaModeloRenavam.ContadorPlural = "itens listados"
        Me.dtgMarcaModeloRenavam.ContadorSingular = "item listado"
        Me.dtgMarcaModeloRenavam.Controls.Add(Me.txtDtInicio)
        Me.dtgMarcaModeloRenavam.Controls.Add(Me.txtDtFim)
        Me.dtgMarcaModeloRenavam.Controls.Add(Me.txtMatricula)
        Me.dtgMarcaModeloRenavam.Dialogo = False
        Me.dtgMarcaModeloRenavam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgMarcaModeloRenavam.GridLines = False
        Me.dtgMarcaModeloRenavam.InfoStatus = ""
        Me.dtgMarcaModeloRenavam.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Grande
        Me.dtgMarcaModeloRenavam.LinhaColunaBaseZERO = True
        Me.dtgMarcaModeloRenavam.ListaDragImage = Nothing
        Me.dtgMarcaModeloRenavam.Location = New System.Drawing.Point(0, 0)
        Me.dtgMarcaModeloRenavam.MargemLateralExterna = 7
        Me.dtgMarcaModeloRenavam.MargemVerticalExterna = 3
        Me.dtgMarcaModeloRenavam.Margin = New System.Windows.Forms.Padding(5)
        Me.dtgMarcaModeloRenavam.MultiSelect = True
        Me.dtgMarcaModeloRenavam.Name = "dtgMarcaModeloRenavam"
        Me.dtgMarcaModeloRenavam.NaoSelecionar = False
        Me.dtgMarcaModeloRenavam.NiveisTreeView = ""
        Me.dtgMarcaModeloRenavam.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgMarcaModeloRenavam.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgMarcaModeloRenavam.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgMarcaModeloRenavam.PermitirOrdenacaoPorColuna = True
        Me.dtgMarcaModeloRenavam.PodeCopiar = True
        Me.dtgMarcaModeloRenavam.ReadOnly = False
        Me.dtgMarcaModeloRenavam.Size = New System.Drawing.Size(720, 401)
        Me.dtgMarcaModeloRenavam.SmallIcons = Nothing
        Me.dtgMarcaModeloRenavam.StatusBarVisible = True
        Me.dtgMarcaModeloRenavam.TabIndex = 0
        Me.dtgMarcaModeloRenavam.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Detalhes
        Me.dtgMarcaModeloRenavam.TituloItemTreeView = ""
        Me.dtgMarcaModeloRenavam.ToolTipText = ""
        Me.dtgMarcaModeloRenavam.TotalizacaoAtiva = False
        Me.dtgMarcaModeloRenavam.VisualizacaoListaArvore = False
        '
        'txtDtInicio
        '
        Me.txtDtInicio.AutoTab = False
        Me.txtDtInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDtInicio.DataMaxima = "Hoje"
        Me.txtDtInicio.DataMinima = ""
        Me.txtDtInicio.ExibeCalendario = True
        Me.txtDtInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDtInicio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtInicio.LabelText = "Data Inicio:"
        Me.txtDtInicio.LeftControl = 93
        Me.txtDtInicio.Location = New System.Drawing.Point(12, 21)
        Me.txtDtInicio.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDtInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDtInicio.Name = "txtDtInicio"
        Me.txtDtInicio.NoBorderReadOnly = False
        Me.txtDtInicio.Obrigatorio = False
        Me.txtDtInicio.ReadOnly = False
        Me.txtDtInicio.SelTextNoFoco = False
        Me.txtDtInicio.Size = New System.Drawing.Size(187, 20)
        Me.txtDtInicio.TabIndex = 3
        Me.txtDtInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtInicio.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtDtInicio.ToolTipText = ""
        '
        'txtDtFim
        '
        Me.txtDtFim.AutoTab = False
        Me.txtDtFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDtFim.DataMaxima = "Hoje"
        Me.txtDtFim.DataMinima = ""
        Me.txtDtFim.ExibeCalendario = True
        Me.txtDtFim.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDtFim.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtFim.LabelText = "Data Fim:"
        Me.txtDtFim.LeftControl = 93
        Me.txtDtFim.Location = New System.Drawing.Point(264, 20)
        Me.txtDtFim.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDtFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDtFim.Name = "txtDtFim"
        Me.txtDtFim.NoBorderReadOnly = False
        Me.txtDtFim.Obrigatorio = False
        Me.txtDtFim.ReadOnly = False
        Me.txtDtFim.SelTextNoFoco = False
        Me.txtDtFim.Size = New System.Drawing.Size(187, 20)
        Me.txtDtFim.TabIndex = 4
        Me.txtDtFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDtFim.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtDtFim.ToolTipText = ""
        '
        'txtMatricula
        '
        Me.txtMatricula.AcceptsReturn = False
        Me.txtMatricula.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMatricula.CaracteresAceitos = ""
        Me.txtMatricula.CaracteresNaoAceitos = ""
        Me.txtMatricula.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMatricula.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMatricula.LabelText = "Matrícula:"
        Me.txtMatricula.LeftControl = 93
        Me.txtMatricula.Location = New System.Drawing.Point(12, 50)
        Me.txtMatricula.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMatricula.Mask = ""
        Me.txtMatricula.MaxLength = 10
        Me.txtMatricula.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMatricula.Multiline = False
        Me.txtMatricula.Name = "txtMatricula"
        Me.txtMatricula.NoBorderReadOnly = False
        Me.txtMatricula.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMatricula.ReadOnly = False
        Me.txtMatricula.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMatricula.SelTextNoFoco = False
        Me.txtMatricula.Size = New System.Drawing.Size(251, 20)
        Me.txtMatricula.SomenteMaiusculas = True
        Me.txtMatricula.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtMatricula.TabIndex = 5
        Me.txtMatricula.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMatricula.TextMask = ""
        Me.txtMatricula.Tipo = NorteNix.Controls.TipoDigitacao.NumerosInteiros
        Me.txtMatricula.ToolTipText = ""
        '
        'FrmValidacaoMarcaModelo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(692, 401)
        Me.Controls.Add(Me.dtgMarcaModeloRenavam)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(284, 263)
        Me.Name = "FrmValidacaoMarcaModelo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Validação Marca/Modelo"
        Me.dtgMarcaModeloRenavam.ResumeLayout(False)
        Me.dtgMarcaModeloRenavam.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgMarcaModeloRenavam As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents txtDtInicio As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtDtFim As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtMatricula As NorteNix.Controls.Gerais.prMask
End Class
