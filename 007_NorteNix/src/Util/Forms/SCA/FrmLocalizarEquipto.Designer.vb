Namespace Util.Forms.SCA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLocalizarEquipto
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
        Dim btnDesativar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim btnReativar As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ColunaNroIntEquipto As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaDescricao As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaTipo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaModelo As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgEquiptos = New NorteNix.Controls.Listas.prDataGrid
        Me.cmbTipoConsulta = New NorteNix.Controls.Gerais.prCombo
        Me.txtCliente = New NorteNix.Controls.Gerais.prMask
        Me.txtDescricao = New NorteNix.Controls.Gerais.prMask
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask
        Me.txtIMEI = New NorteNix.Controls.Gerais.prMask
        Me.cmbTipoEquipto = New NorteNix.Controls.Gerais.prCombo
        Me.chkInativos = New System.Windows.Forms.CheckBox
        Me.dtgEquiptos.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgEquiptos
        '
        Me.dtgEquiptos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgEquiptos.BarraCriteriosAltura = 118
        Me.dtgEquiptos.BarraCriteriosAtiva = True
        Me.dtgEquiptos.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgEquiptos.BarraCriteriosInfoMsg = ""
        Me.dtgEquiptos.BarraCriteriosSSTab = Nothing
        Me.dtgEquiptos.BotaoDetalhesAlturaBotao = 23
        Me.dtgEquiptos.BotaoDetalhesGerarBotao = True
        Me.dtgEquiptos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgEquiptos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgEquiptos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgEquiptos.BotaoDetalhesVisible = True
        Me.dtgEquiptos.BotaoEditarAlturaBotao = 23
        Me.dtgEquiptos.BotaoEditarGerarBotao = True
        Me.dtgEquiptos.BotaoEditarTitulo = "Editar..."
        Me.dtgEquiptos.BotaoEditarTituloBotao = "Editar..."
        Me.dtgEquiptos.BotaoEditarToolTip = "Editar"
        Me.dtgEquiptos.BotaoEditarVisible = True
        Me.dtgEquiptos.BotaoEliminar = False
        Me.dtgEquiptos.BotaoExcluirAlturaBotao = 23
        Me.dtgEquiptos.BotaoExcluirGerarBotao = False
        Me.dtgEquiptos.BotaoExcluirTitulo = "Remover"
        Me.dtgEquiptos.BotaoExcluirTituloBotao = "Remover"
        Me.dtgEquiptos.BotaoExcluirToolTip = "Remover"
        Me.dtgEquiptos.BotaoExcluirVisible = False
        Me.dtgEquiptos.BotaoImprimirEnabled = False
        Me.dtgEquiptos.BotaoImprimirText = "Imprimir"
        Me.dtgEquiptos.BotaoImprimirVisible = True
        Me.dtgEquiptos.BotaoLimparVisible = True
        Me.dtgEquiptos.BotaoLocalizarDefault = True
        Me.dtgEquiptos.BotaoLocalizarEnabled = True
        Me.dtgEquiptos.BotaoLocalizarText = "Localizar"
        Me.dtgEquiptos.BotaoLocalizarVisible = True
        Me.dtgEquiptos.BotaoMovBaixo = True
        Me.dtgEquiptos.BotaoMovCima = True
        Me.dtgEquiptos.BotaoNovoAlturaBotao = 23
        Me.dtgEquiptos.BotaoNovoGerarBotao = True
        Me.dtgEquiptos.BotaoNovoTitulo = "Novo..."
        Me.dtgEquiptos.BotaoNovoTituloBotao = "Novo..."
        Me.dtgEquiptos.BotaoNovoToolTip = "Novo"
        Me.dtgEquiptos.BotaoNovoVisible = True
        Me.dtgEquiptos.BotaoOkEnabled = True
        Me.dtgEquiptos.BotaoOkTitulo = "OK"
        Me.dtgEquiptos.BotaoRecolherVisible = True
        Me.dtgEquiptos.BotaoRodapeEnabled = True
        Me.dtgEquiptos.BotaoRodapeText = "Mais"
        Me.dtgEquiptos.BotaoRodapeVisible = True
        Me.dtgEquiptos.BotoesAlinharAoTopoDoGrid = True
        Me.dtgEquiptos.BotoesFecharAjuda = True
        Me.dtgEquiptos.BotoesLaterais = True
        Me.dtgEquiptos.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.BotoesInvisiveis
        Me.dtgEquiptos.CabecalhoMultiLinha = False
        Me.dtgEquiptos.CancelaImpressao = False
        Me.dtgEquiptos.CheckBoxes = False
        btnDesativar.AlturaBotao = 23
        btnDesativar.BeginGroup = False
        btnDesativar.Checked = False
        btnDesativar.DefaultDblClick = False
        btnDesativar.DisponivelEmReadOnly = True
        btnDesativar.Enabled = True
        btnDesativar.GerarBotao = True
        btnDesativar.Icone = Nothing
        btnDesativar.ItemMenuPai = ""
        btnDesativar.Name = "btnDesativar"
        btnDesativar.Nome = "btnDesativar"
        btnDesativar.PossuiPermissao = True
        btnDesativar.Titulo = "Desativar"
        btnDesativar.TituloBotao = "Desativar"
        btnDesativar.ToolTip = "Desativar"
        btnDesativar.TransacoesAssociadas = ""
        btnDesativar.Visible = True
        btnReativar.AlturaBotao = 23
        btnReativar.BeginGroup = False
        btnReativar.Checked = False
        btnReativar.DefaultDblClick = False
        btnReativar.DisponivelEmReadOnly = True
        btnReativar.Enabled = True
        btnReativar.GerarBotao = True
        btnReativar.Icone = Nothing
        btnReativar.ItemMenuPai = ""
        btnReativar.Name = "btnReativar"
        btnReativar.Nome = "btnReativar"
        btnReativar.PossuiPermissao = True
        btnReativar.Titulo = "Reativar"
        btnReativar.TituloBotao = "Reativar"
        btnReativar.ToolTip = "Reativar"
        btnReativar.TransacoesAssociadas = ""
        btnReativar.Visible = True
        Me.dtgEquiptos.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {btnDesativar, btnReativar})
        Me.dtgEquiptos.ColumnHeadersVisible = True
        ColunaNroIntEquipto.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaNroIntEquipto.ColunaFinal = -1
        ColunaNroIntEquipto.ColunaInicial = -1
        ColunaNroIntEquipto.ColunaPai = ""
        ColunaNroIntEquipto.DataPropertyName = "nroIntEquip"
        ColunaNroIntEquipto.HeaderText = "Código"
        ColunaNroIntEquipto.Historico_PRCombos = ""
        ColunaNroIntEquipto.Mascara = ""
        ColunaNroIntEquipto.Mostrar_Codigo_Dominio = False
        ColunaNroIntEquipto.Name = "nroIntEquip"
        ColunaNroIntEquipto.Nivel = 0
        ColunaNroIntEquipto.Ordenavel = True
        ColunaNroIntEquipto.ReadOnly = True
        ColunaNroIntEquipto.Somatorio = False
        ColunaNroIntEquipto.Tabela_Dominio = ""
        ColunaNroIntEquipto.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaNroIntEquipto.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaNroIntEquipto.Visible = True
        ColunaNroIntEquipto.Width = 70
        ColunaDescricao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaDescricao.ColunaFinal = -1
        ColunaDescricao.ColunaInicial = -1
        ColunaDescricao.ColunaPai = ""
        ColunaDescricao.DataPropertyName = "descricao"
        ColunaDescricao.HeaderText = "Descrição"
        ColunaDescricao.Historico_PRCombos = ""
        ColunaDescricao.Mascara = ""
        ColunaDescricao.Mostrar_Codigo_Dominio = False
        ColunaDescricao.Name = "descricao"
        ColunaDescricao.Nivel = 0
        ColunaDescricao.Ordenavel = True
        ColunaDescricao.ReadOnly = True
        ColunaDescricao.Somatorio = False
        ColunaDescricao.Tabela_Dominio = ""
        ColunaDescricao.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaDescricao.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaDescricao.Visible = True
        ColunaDescricao.Width = 140
        ColunaTipo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaTipo.ColunaFinal = -1
        ColunaTipo.ColunaInicial = -1
        ColunaTipo.ColunaPai = ""
        ColunaTipo.DataPropertyName = "tipoEquip"
        ColunaTipo.HeaderText = "Tipo"
        ColunaTipo.Historico_PRCombos = ""
        ColunaTipo.Mascara = ""
        ColunaTipo.Mostrar_Codigo_Dominio = False
        ColunaTipo.Name = "tipo"
        ColunaTipo.Nivel = 0
        ColunaTipo.Ordenavel = False
        ColunaTipo.ReadOnly = True
        ColunaTipo.Somatorio = False
        ColunaTipo.Tabela_Dominio = "1=Smartphone|2=Tablet"
        ColunaTipo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaTipo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaTipo.Visible = True
        ColunaTipo.Width = 100
        ColunaModelo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaModelo.ColunaFinal = -1
        ColunaModelo.ColunaInicial = -1
        ColunaModelo.ColunaPai = ""
        ColunaModelo.DataPropertyName = "modelo"
        ColunaModelo.HeaderText = "Modelo"
        ColunaModelo.Historico_PRCombos = ""
        ColunaModelo.Mascara = ""
        ColunaModelo.Mostrar_Codigo_Dominio = False
        ColunaModelo.Name = "modelo"
        ColunaModelo.Nivel = 0
        ColunaModelo.Ordenavel = True
        ColunaModelo.ReadOnly = True
        ColunaModelo.Somatorio = False
        ColunaModelo.Tabela_Dominio = ""
        ColunaModelo.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaModelo.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaModelo.Visible = True
        ColunaModelo.Width = 100
        Me.dtgEquiptos.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaNroIntEquipto, ColunaDescricao, ColunaTipo, ColunaModelo})
        Me.dtgEquiptos.ContadorPlural = "itens listados"
        Me.dtgEquiptos.ContadorSingular = "item listado"
        Me.dtgEquiptos.Controls.Add(Me.cmbTipoConsulta)
        Me.dtgEquiptos.Controls.Add(Me.txtCliente)
        Me.dtgEquiptos.Controls.Add(Me.txtDescricao)
        Me.dtgEquiptos.Controls.Add(Me.txtCodigo)
        Me.dtgEquiptos.Controls.Add(Me.txtIMEI)
        Me.dtgEquiptos.Controls.Add(Me.cmbTipoEquipto)
        Me.dtgEquiptos.Controls.Add(Me.chkInativos)
        Me.dtgEquiptos.Dialogo = False
        Me.dtgEquiptos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgEquiptos.GridLines = False
        Me.dtgEquiptos.InfoStatus = ""
        Me.dtgEquiptos.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Pequeno
        Me.dtgEquiptos.LinhaColunaBaseZERO = True
        Me.dtgEquiptos.ListaDragImage = Nothing
        Me.dtgEquiptos.Location = New System.Drawing.Point(0, 0)
        Me.dtgEquiptos.MargemLateralExterna = 7
        Me.dtgEquiptos.MargemVerticalExterna = 3
        Me.dtgEquiptos.MultiSelect = False
        Me.dtgEquiptos.Name = "dtgEquiptos"
        Me.dtgEquiptos.NaoSelecionar = False
        Me.dtgEquiptos.NiveisTreeView = ""
        Me.dtgEquiptos.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Automatico
        Me.dtgEquiptos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgEquiptos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgEquiptos.PermitirOrdenacaoPorColuna = True
        Me.dtgEquiptos.PodeCopiar = True
        Me.dtgEquiptos.ReadOnly = False
        Me.dtgEquiptos.Size = New System.Drawing.Size(628, 382)
        Me.dtgEquiptos.SmallIcons = Nothing
        Me.dtgEquiptos.StatusBarVisible = True
        Me.dtgEquiptos.TabIndex = 0
        Me.dtgEquiptos.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        Me.dtgEquiptos.TituloItemTreeView = ""
        Me.dtgEquiptos.ToolTipText = ""
        Me.dtgEquiptos.TotalizacaoAtiva = False
        Me.dtgEquiptos.VisualizacaoListaArvore = False
        '
        'cmbTipoConsulta
        '
        Me.cmbTipoConsulta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbTipoConsulta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbTipoConsulta.ColDelim = "|"
        Me.cmbTipoConsulta.DisplayMember = ""
        Me.cmbTipoConsulta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoConsulta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cmbTipoConsulta.LabelText = "Critério:"
        Me.cmbTipoConsulta.LeftControl = 70
        Me.cmbTipoConsulta.Location = New System.Drawing.Point(12, 39)
        Me.cmbTipoConsulta.MaxLength = 0
        Me.cmbTipoConsulta.Name = "cmbTipoConsulta"
        Me.cmbTipoConsulta.NomeChaveHistorico = ""
        Me.cmbTipoConsulta.ReadOnly = False
        Me.cmbTipoConsulta.Size = New System.Drawing.Size(262, 21)
        Me.cmbTipoConsulta.SomenteMaiusculas = False
        Me.cmbTipoConsulta.Sorted = False
        Me.cmbTipoConsulta.TabIndex = 1
        Me.cmbTipoConsulta.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cmbTipoConsulta.ToolTipText = ""
        Me.cmbTipoConsulta.UsarHistorico = False
        Me.cmbTipoConsulta.ValueCol = 1
        Me.cmbTipoConsulta.ValueMember = ""
        '
        'txtCliente
        '
        Me.txtCliente.AcceptsReturn = False
        Me.txtCliente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliente.CaracteresAceitos = ""
        Me.txtCliente.CaracteresNaoAceitos = ""
        Me.txtCliente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCliente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliente.LabelText = "Cliente:"
        Me.txtCliente.LeftControl = 70
        Me.txtCliente.Location = New System.Drawing.Point(12, 12)
        Me.txtCliente.Mask = ""
        Me.txtCliente.MaxLength = 8
        Me.txtCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliente.Multiline = False
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.NoBorderReadOnly = False
        Me.txtCliente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCliente.ReadOnly = False
        Me.txtCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliente.SelTextNoFoco = False
        Me.txtCliente.Size = New System.Drawing.Size(178, 20)
        Me.txtCliente.SomenteMaiusculas = True
        Me.txtCliente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCliente.TabIndex = 0
        Me.txtCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliente.TextMask = ""
        Me.txtCliente.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtCliente.ToolTipText = ""
        '
        'txtDescricao
        '
        Me.txtDescricao.AcceptsReturn = False
        Me.txtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.CaracteresAceitos = ""
        Me.txtDescricao.CaracteresNaoAceitos = ""
        Me.txtDescricao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDescricao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.LabelText = "Descrição:"
        Me.txtDescricao.LeftControl = 70
        Me.txtDescricao.Location = New System.Drawing.Point(13, 93)
        Me.txtDescricao.Mask = ""
        Me.txtDescricao.MaxLength = 50
        Me.txtDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescricao.Multiline = False
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.NoBorderReadOnly = False
        Me.txtDescricao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDescricao.ReadOnly = False
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescricao.SelTextNoFoco = False
        Me.txtDescricao.Size = New System.Drawing.Size(436, 20)
        Me.txtDescricao.SomenteMaiusculas = False
        Me.txtDescricao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtDescricao.TabIndex = 6
        Me.txtDescricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.TextMask = ""
        Me.txtDescricao.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtDescricao.ToolTipText = ""
        '
        'txtCodigo
        '
        Me.txtCodigo.AcceptsReturn = False
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.CaracteresAceitos = ""
        Me.txtCodigo.CaracteresNaoAceitos = ""
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 70
        Me.txtCodigo.Location = New System.Drawing.Point(13, 67)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLength = 6
        Me.txtCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigo.Multiline = False
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.NoBorderReadOnly = False
        Me.txtCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigo.ReadOnly = False
        Me.txtCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigo.SelTextNoFoco = False
        Me.txtCodigo.Size = New System.Drawing.Size(159, 20)
        Me.txtCodigo.SomenteMaiusculas = True
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCodigo.TabIndex = 4
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtCodigo.ToolTipText = ""
        '
        'txtIMEI
        '
        Me.txtIMEI.AcceptsReturn = False
        Me.txtIMEI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIMEI.CaracteresAceitos = ""
        Me.txtIMEI.CaracteresNaoAceitos = ""
        Me.txtIMEI.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtIMEI.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIMEI.LabelText = "IMEI:"
        Me.txtIMEI.LeftControl = 70
        Me.txtIMEI.Location = New System.Drawing.Point(13, 66)
        Me.txtIMEI.Mask = ""
        Me.txtIMEI.MaxLength = 15
        Me.txtIMEI.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIMEI.Multiline = False
        Me.txtIMEI.Name = "txtIMEI"
        Me.txtIMEI.NoBorderReadOnly = False
        Me.txtIMEI.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIMEI.ReadOnly = False
        Me.txtIMEI.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIMEI.SelTextNoFoco = False
        Me.txtIMEI.Size = New System.Drawing.Size(229, 20)
        Me.txtIMEI.SomenteMaiusculas = True
        Me.txtIMEI.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtIMEI.TabIndex = 5
        Me.txtIMEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIMEI.TextMask = ""
        Me.txtIMEI.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtIMEI.ToolTipText = ""
        '
        'cmbTipoEquipto
        '
        Me.cmbTipoEquipto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbTipoEquipto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbTipoEquipto.ColDelim = "|"
        Me.cmbTipoEquipto.DisplayMember = ""
        Me.cmbTipoEquipto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEquipto.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cmbTipoEquipto.LabelText = "Tipo Equipto:"
        Me.cmbTipoEquipto.LeftControl = 70
        Me.cmbTipoEquipto.Location = New System.Drawing.Point(14, 66)
        Me.cmbTipoEquipto.MaxLength = 0
        Me.cmbTipoEquipto.Name = "cmbTipoEquipto"
        Me.cmbTipoEquipto.NomeChaveHistorico = ""
        Me.cmbTipoEquipto.ReadOnly = False
        Me.cmbTipoEquipto.Size = New System.Drawing.Size(158, 21)
        Me.cmbTipoEquipto.SomenteMaiusculas = False
        Me.cmbTipoEquipto.Sorted = False
        Me.cmbTipoEquipto.TabIndex = 3
        Me.cmbTipoEquipto.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cmbTipoEquipto.ToolTipText = ""
        Me.cmbTipoEquipto.UsarHistorico = False
        Me.cmbTipoEquipto.ValueCol = 1
        Me.cmbTipoEquipto.ValueMember = ""
        '
        'chkInativos
        '
        Me.chkInativos.AutoSize = True
        Me.chkInativos.Location = New System.Drawing.Point(368, 39)
        Me.chkInativos.Name = "chkInativos"
        Me.chkInativos.Size = New System.Drawing.Size(128, 17)
        Me.chkInativos.TabIndex = 2
        Me.chkInativos.Text = "Listar apenas inativos"
        Me.chkInativos.UseVisualStyleBackColor = True
        '
        'FrmLocalizarEquipto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 382)
        Me.Controls.Add(Me.dtgEquiptos)
        Me.MinimumSize = New System.Drawing.Size(644, 418)
        Me.Name = "FrmLocalizarEquipto"
        Me.Text = "Equipamentos"
        Me.dtgEquiptos.ResumeLayout(False)
        Me.dtgEquiptos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cmbTipoEquipto As NorteNix.Controls.Gerais.prCombo
    Protected Friend WithEvents dtgEquiptos As NorteNix.Controls.Listas.prDataGrid
    Protected Friend WithEvents txtCliente As NorteNix.Controls.Gerais.prMask
    Protected Friend WithEvents cmbTipoConsulta As NorteNix.Controls.Gerais.prCombo
    Protected Friend WithEvents txtIMEI As NorteNix.Controls.Gerais.prMask
    Protected Friend WithEvents txtDescricao As NorteNix.Controls.Gerais.prMask
    Protected Friend WithEvents chkInativos As System.Windows.Forms.CheckBox


End Class
End Namespace
