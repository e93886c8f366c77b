Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaCredenciado
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Coluna1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesquisaCredenciado))
        Me.prLista = New NorteNix.Controls.Listas.prDataGrid()
        Me.TabPesquisa = New System.Windows.Forms.TabControl()
        Me.tabEmpresa = New System.Windows.Forms.TabPage()
        Me.txtCpfCnpjE = New NorteNix.Controls.Gerais.prCPFCNPJ()
        Me.optCpfE = New System.Windows.Forms.RadioButton()
        Me.cboTipoEmpresa = New NorteNix.Controls.Gerais.prCombo()
        Me.cboMunicipioE = New NorteNix.Controls.Gerais.prCombo()
        Me.txtNomeFantasia = New NorteNix.Controls.Gerais.prMask()
        Me.txtCodCreden = New NorteNix.Controls.Gerais.prMask()
        Me.optCnpjE = New System.Windows.Forms.RadioButton()
        Me.tabProfissional = New System.Windows.Forms.TabPage()
        Me.cboAtividadeProfissional = New NorteNix.Controls.Gerais.prCombo()
        Me.txtCpfP = New NorteNix.Controls.Gerais.prCPFCNPJ()
        Me.txtNomeP = New NorteNix.Controls.Gerais.prMask()
        Me.txtDocIdentP = New NorteNix.Controls.Gerais.prMask()
        Me.cboMunicipioP = New NorteNix.Controls.Gerais.prCombo()
        Me.cboUFP = New NorteNix.Controls.Gerais.prUF()
        Me.prLista.SuspendLayout()
        Me.TabPesquisa.SuspendLayout()
        Me.tabEmpresa.SuspendLayout()
        Me.tabProfissional.SuspendLayout()
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.prLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLista.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.prLista.BarraCriteriosAltura = 132
        Me.prLista.BarraCriteriosAtiva = True
        Me.prLista.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prLista.BarraCriteriosInfoMsg = ""
        Me.prLista.BarraCriteriosSSTab = Nothing
        Me.prLista.BotaoDetalhesAlturaBotao = 23
        Me.prLista.BotaoDetalhesGerarBotao = True
        Me.prLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prLista.BotaoDetalhesToolTip = "Detalhes"
        Me.prLista.BotaoDetalhesVisible = False
        Me.prLista.BotaoEditarAlturaBotao = 23
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarTituloBotao = "Editar..."
        Me.prLista.BotaoEditarToolTip = "Editar"
        Me.prLista.BotaoEditarVisible = False
        Me.prLista.BotaoEliminar = False
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirTituloBotao = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnabled = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = True
        Me.prLista.BotaoLocalizarDefault = True
        Me.prLista.BotaoLocalizarEnabled = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = True
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Novo..."
        Me.prLista.BotaoNovoTituloBotao = "Novo..."
        Me.prLista.BotaoNovoToolTip = "Novo"
        Me.prLista.BotaoNovoVisible = False
        Me.prLista.BotaoOkEnabled = False
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRecolherVisible = True
        Me.prLista.BotaoRodapeEnabled = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = True
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.BotoesInvisiveis
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CancelaImpressao = False
        Me.prLista.CausesValidation = False
        Me.prLista.CheckBoxes = False
        Me.prLista.ColumnHeadersVisible = True
        Coluna1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna1.ColunaFinal = -1
        Coluna1.ColunaInicial = -1
        Coluna1.ColunaPai = ""
        Coluna1.DataPropertyName = ""
        Coluna1.HeaderText = "Credenciado"
        Coluna1.Historico_PRCombos = ""
        Coluna1.Mascara = ""
        Coluna1.MontaCelulaPorEvento = False
        Coluna1.Mostrar_Codigo_Dominio = False
        Coluna1.Name = "Credenciado"
        Coluna1.Nivel = 0
        Coluna1.Ordenavel = True
        Coluna1.ReadOnly = True
        Coluna1.Somatorio = False
        Coluna1.Tabela_Dominio = ""
        Coluna1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna1.Visible = True
        Coluna1.Width = 100
        Coluna2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna2.ColunaFinal = -1
        Coluna2.ColunaInicial = -1
        Coluna2.ColunaPai = ""
        Coluna2.DataPropertyName = ""
        Coluna2.HeaderText = "Nome Fantasia"
        Coluna2.Historico_PRCombos = ""
        Coluna2.Mascara = ""
        Coluna2.MontaCelulaPorEvento = False
        Coluna2.Mostrar_Codigo_Dominio = False
        Coluna2.Name = "NomeFantasia"
        Coluna2.Nivel = 0
        Coluna2.Ordenavel = True
        Coluna2.ReadOnly = True
        Coluna2.Somatorio = False
        Coluna2.Tabela_Dominio = ""
        Coluna2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna2.Visible = True
        Coluna2.Width = 150
        Coluna3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna3.ColunaFinal = -1
        Coluna3.ColunaInicial = -1
        Coluna3.ColunaPai = ""
        Coluna3.DataPropertyName = ""
        Coluna3.HeaderText = "Atividade"
        Coluna3.Historico_PRCombos = ""
        Coluna3.Mascara = ""
        Coluna3.MontaCelulaPorEvento = False
        Coluna3.Mostrar_Codigo_Dominio = False
        Coluna3.Name = "Atividade"
        Coluna3.Nivel = 0
        Coluna3.Ordenavel = True
        Coluna3.ReadOnly = True
        Coluna3.Somatorio = False
        Coluna3.Tabela_Dominio = ""
        Coluna3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna3.Visible = True
        Coluna3.Width = 100
        Coluna4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna4.ColunaFinal = -1
        Coluna4.ColunaInicial = -1
        Coluna4.ColunaPai = ""
        Coluna4.DataPropertyName = ""
        Coluna4.HeaderText = "Município"
        Coluna4.Historico_PRCombos = ""
        Coluna4.Mascara = ""
        Coluna4.MontaCelulaPorEvento = False
        Coluna4.Mostrar_Codigo_Dominio = False
        Coluna4.Name = "Municipio"
        Coluna4.Nivel = 0
        Coluna4.Ordenavel = True
        Coluna4.ReadOnly = True
        Coluna4.Somatorio = False
        Coluna4.Tabela_Dominio = ""
        Coluna4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna4.Visible = True
        Coluna4.Width = 100
        Coluna5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna5.ColunaFinal = -1
        Coluna5.ColunaInicial = -1
        Coluna5.ColunaPai = ""
        Coluna5.DataPropertyName = ""
        Coluna5.HeaderText = "Nº Identidade"
        Coluna5.Historico_PRCombos = ""
        Coluna5.Mascara = ""
        Coluna5.MontaCelulaPorEvento = False
        Coluna5.Mostrar_Codigo_Dominio = False
        Coluna5.Name = "Identidade"
        Coluna5.Nivel = 0
        Coluna5.Ordenavel = True
        Coluna5.ReadOnly = True
        Coluna5.Somatorio = False
        Coluna5.Tabela_Dominio = ""
        Coluna5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna5.Visible = True
        Coluna5.Width = 100
        Coluna6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna6.ColunaFinal = -1
        Coluna6.ColunaInicial = -1
        Coluna6.ColunaPai = ""
        Coluna6.DataPropertyName = ""
        Coluna6.HeaderText = "UF"
        Coluna6.Historico_PRCombos = ""
        Coluna6.Mascara = ""
        Coluna6.MontaCelulaPorEvento = False
        Coluna6.Mostrar_Codigo_Dominio = False
        Coluna6.Name = "UF"
        Coluna6.Nivel = 0
        Coluna6.Ordenavel = True
        Coluna6.ReadOnly = True
        Coluna6.Somatorio = False
        Coluna6.Tabela_Dominio = ""
        Coluna6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna6.Visible = True
        Coluna6.Width = 100
        Coluna7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna7.ColunaFinal = -1
        Coluna7.ColunaInicial = -1
        Coluna7.ColunaPai = ""
        Coluna7.DataPropertyName = ""
        Coluna7.HeaderText = "CPF/CNPJ"
        Coluna7.Historico_PRCombos = ""
        Coluna7.Mascara = ""
        Coluna7.MontaCelulaPorEvento = False
        Coluna7.Mostrar_Codigo_Dominio = False
        Coluna7.Name = "CpfCnpj"
        Coluna7.Nivel = 0
        Coluna7.Ordenavel = True
        Coluna7.ReadOnly = True
        Coluna7.Somatorio = False
        Coluna7.Tabela_Dominio = ""
        Coluna7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna7.Visible = True
        Coluna7.Width = 100
        Coluna8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna8.ColunaFinal = -1
        Coluna8.ColunaInicial = -1
        Coluna8.ColunaPai = ""
        Coluna8.DataPropertyName = ""
        Coluna8.HeaderText = "Situação"
        Coluna8.Historico_PRCombos = ""
        Coluna8.Mascara = ""
        Coluna8.MontaCelulaPorEvento = False
        Coluna8.Mostrar_Codigo_Dominio = False
        Coluna8.Name = "Situacao"
        Coluna8.Nivel = 0
        Coluna8.Ordenavel = True
        Coluna8.ReadOnly = True
        Coluna8.Somatorio = False
        Coluna8.Tabela_Dominio = ""
        Coluna8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna8.Visible = True
        Coluna8.Width = 100
        Me.prLista.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {Coluna1, Coluna2, Coluna3, Coluna4, Coluna5, Coluna6, Coluna7, Coluna8})
        Me.prLista.ContadorPlural = "credenciados listados"
        Me.prLista.ContadorSingular = "credenciado listado"
        Me.prLista.Controls.Add(Me.TabPesquisa)
        Me.prLista.Dialogo = True
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.GridLines = False
        Me.prLista.InfoStatus = ""
        Me.prLista.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.PRListVB6
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.ListaDragImage = Nothing
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MargemLateralExterna = 7
        Me.prLista.MargemVerticalExterna = 3
        Me.prLista.MultiSelect = False
        Me.prLista.Name = "prLista"
        Me.prLista.NaoSelecionar = False
        Me.prLista.NiveisTreeView = ""
        Me.prLista.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Automatico
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirOrdenacaoPorColuna = True
        Me.prLista.PodeCopiar = True
        Me.prLista.ReadOnly = False
        Me.prLista.Size = New System.Drawing.Size(680, 393)
        Me.prLista.SmallIcons = Nothing
        Me.prLista.StatusBarVisible = True
        Me.prLista.TabIndex = 7
        Me.prLista.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        Me.prLista.TituloItemTreeView = ""
        Me.prLista.ToolTipText = ""
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.VisualizacaoListaArvore = False
        '
        'TabPesquisa
        '
        Me.TabPesquisa.Controls.Add(Me.tabEmpresa)
        Me.TabPesquisa.Controls.Add(Me.tabProfissional)
        Me.TabPesquisa.Location = New System.Drawing.Point(3, 3)
        Me.TabPesquisa.Name = "TabPesquisa"
        Me.TabPesquisa.SelectedIndex = 0
        Me.TabPesquisa.Size = New System.Drawing.Size(579, 137)
        Me.TabPesquisa.TabIndex = 0
        '
        'tabEmpresa
        '
        Me.tabEmpresa.Controls.Add(Me.txtCpfCnpjE)
        Me.tabEmpresa.Controls.Add(Me.optCpfE)
        Me.tabEmpresa.Controls.Add(Me.cboTipoEmpresa)
        Me.tabEmpresa.Controls.Add(Me.cboMunicipioE)
        Me.tabEmpresa.Controls.Add(Me.txtNomeFantasia)
        Me.tabEmpresa.Controls.Add(Me.txtCodCreden)
        Me.tabEmpresa.Controls.Add(Me.optCnpjE)
        Me.tabEmpresa.Location = New System.Drawing.Point(4, 22)
        Me.tabEmpresa.Name = "tabEmpresa"
        Me.tabEmpresa.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEmpresa.Size = New System.Drawing.Size(571, 111)
        Me.tabEmpresa.TabIndex = 0
        Me.tabEmpresa.Text = "Empresa"
        Me.tabEmpresa.UseVisualStyleBackColor = True
        '
        'txtCpfCnpjE
        '
        Me.txtCpfCnpjE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCpfCnpjE.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCpfCnpjE.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCpfCnpjE.LabelText = ""
        Me.txtCpfCnpjE.LeftControl = 0
        Me.txtCpfCnpjE.Location = New System.Drawing.Point(357, 30)
        Me.txtCpfCnpjE.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCpfCnpjE.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCpfCnpjE.Name = "txtCpfCnpjE"
        Me.txtCpfCnpjE.NoBorderReadOnly = False
        Me.txtCpfCnpjE.ReadOnly = False
        Me.txtCpfCnpjE.SelTextNoFoco = True
        Me.txtCpfCnpjE.Size = New System.Drawing.Size(110, 20)
        Me.txtCpfCnpjE.TabIndex = 5
        Me.txtCpfCnpjE.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCpfCnpjE.TextMask = "   .   .   -"
        Me.txtCpfCnpjE.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
        Me.txtCpfCnpjE.ToolTipText = ""
        '
        'optCpfE
        '
        Me.optCpfE.AutoSize = True
        Me.optCpfE.Location = New System.Drawing.Point(306, 33)
        Me.optCpfE.Name = "optCpfE"
        Me.optCpfE.Size = New System.Drawing.Size(48, 17)
        Me.optCpfE.TabIndex = 4
        Me.optCpfE.TabStop = True
        Me.optCpfE.Text = "CPF:"
        Me.optCpfE.UseVisualStyleBackColor = True
        '
        'cboTipoEmpresa
        '
        Me.cboTipoEmpresa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTipoEmpresa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipoEmpresa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipoEmpresa.ColDelim = "|"
        Me.cboTipoEmpresa.DisplayMember = ""
        Me.cboTipoEmpresa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoEmpresa.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipoEmpresa.LabelText = "Tipo Empresa:"
        Me.cboTipoEmpresa.LeftControl = 100
        Me.cboTipoEmpresa.Location = New System.Drawing.Point(3, 87)
        Me.cboTipoEmpresa.MaxLength = 0
        Me.cboTipoEmpresa.Name = "cboTipoEmpresa"
        Me.cboTipoEmpresa.NomeChaveHistorico = ""
        Me.cboTipoEmpresa.ReadOnly = False
        Me.cboTipoEmpresa.Size = New System.Drawing.Size(508, 21)
        Me.cboTipoEmpresa.SomenteMaiusculas = False
        Me.cboTipoEmpresa.Sorted = False
        Me.cboTipoEmpresa.TabIndex = 7
        Me.cboTipoEmpresa.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboTipoEmpresa.ToolTipText = ""
        Me.cboTipoEmpresa.UsarHistorico = False
        Me.cboTipoEmpresa.ValueCol = 1
        Me.cboTipoEmpresa.ValueMember = ""
        '
        'cboMunicipioE
        '
        Me.cboMunicipioE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboMunicipioE.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMunicipioE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMunicipioE.ColDelim = ";"
        Me.cboMunicipioE.DisplayMember = ""
        Me.cboMunicipioE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboMunicipioE.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboMunicipioE.LabelText = "Município: "
        Me.cboMunicipioE.LeftControl = 100
        Me.cboMunicipioE.Location = New System.Drawing.Point(3, 3)
        Me.cboMunicipioE.MaxLength = 0
        Me.cboMunicipioE.Name = "cboMunicipioE"
        Me.cboMunicipioE.NomeChaveHistorico = ""
        Me.cboMunicipioE.ReadOnly = False
        Me.cboMunicipioE.Size = New System.Drawing.Size(565, 21)
        Me.cboMunicipioE.SomenteMaiusculas = False
        Me.cboMunicipioE.Sorted = False
        Me.cboMunicipioE.TabIndex = 1
        Me.cboMunicipioE.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboMunicipioE.ToolTipText = ""
        Me.cboMunicipioE.UsarHistorico = False
        Me.cboMunicipioE.ValueCol = 1
        Me.cboMunicipioE.ValueMember = ""
        '
        'txtNomeFantasia
        '
        Me.txtNomeFantasia.AcceptsReturn = False
        Me.txtNomeFantasia.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtNomeFantasia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeFantasia.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNomeFantasia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtNomeFantasia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeFantasia.CaracteresAceitos = ""
        Me.txtNomeFantasia.CaracteresNaoAceitos = "'"
        Me.txtNomeFantasia.CausesValidation = False
        Me.txtNomeFantasia.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeFantasia.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeFantasia.LabelText = "Nome Fantasia:"
        Me.txtNomeFantasia.LeftControl = 100
        Me.txtNomeFantasia.Location = New System.Drawing.Point(3, 56)
        Me.txtNomeFantasia.Mask = ""
        Me.txtNomeFantasia.MaxLength = 0
        Me.txtNomeFantasia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeFantasia.Multiline = False
        Me.txtNomeFantasia.Name = "txtNomeFantasia"
        Me.txtNomeFantasia.NoBorderReadOnly = False
        Me.txtNomeFantasia.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeFantasia.ReadOnly = False
        Me.txtNomeFantasia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeFantasia.SelTextNoFoco = True
        Me.txtNomeFantasia.Size = New System.Drawing.Size(565, 20)
        Me.txtNomeFantasia.SomenteMaiusculas = False
        Me.txtNomeFantasia.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarNaoAceitos
        Me.txtNomeFantasia.TabIndex = 6
        Me.txtNomeFantasia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeFantasia.TextMask = ""
        Me.txtNomeFantasia.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtNomeFantasia.ToolTipText = ""
        '
        'txtCodCreden
        '
        Me.txtCodCreden.AcceptsReturn = False
        Me.txtCodCreden.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtCodCreden.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCodCreden.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtCodCreden.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodCreden.CaracteresAceitos = ""
        Me.txtCodCreden.CaracteresNaoAceitos = ""
        Me.txtCodCreden.CausesValidation = False
        Me.txtCodCreden.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCodCreden.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodCreden.LabelText = "Cód. Credenciado: "
        Me.txtCodCreden.LeftControl = 100
        Me.txtCodCreden.Location = New System.Drawing.Point(3, 30)
        Me.txtCodCreden.Mask = ""
        Me.txtCodCreden.MaxLength = 8
        Me.txtCodCreden.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodCreden.Multiline = False
        Me.txtCodCreden.Name = "txtCodCreden"
        Me.txtCodCreden.NoBorderReadOnly = False
        Me.txtCodCreden.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodCreden.ReadOnly = False
        Me.txtCodCreden.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodCreden.SelTextNoFoco = True
        Me.txtCodCreden.Size = New System.Drawing.Size(216, 20)
        Me.txtCodCreden.SomenteMaiusculas = True
        Me.txtCodCreden.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCodCreden.TabIndex = 2
        Me.txtCodCreden.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodCreden.TextMask = ""
        Me.txtCodCreden.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtCodCreden.ToolTipText = ""
        '
        'optCnpjE
        '
        Me.optCnpjE.AutoSize = True
        Me.optCnpjE.Location = New System.Drawing.Point(245, 33)
        Me.optCnpjE.Name = "optCnpjE"
        Me.optCnpjE.Size = New System.Drawing.Size(52, 17)
        Me.optCnpjE.TabIndex = 3
        Me.optCnpjE.TabStop = True
        Me.optCnpjE.Text = "CNPJ"
        Me.optCnpjE.UseVisualStyleBackColor = True
        '
        'tabProfissional
        '
        Me.tabProfissional.Controls.Add(Me.cboAtividadeProfissional)
        Me.tabProfissional.Controls.Add(Me.txtCpfP)
        Me.tabProfissional.Controls.Add(Me.txtNomeP)
        Me.tabProfissional.Controls.Add(Me.txtDocIdentP)
        Me.tabProfissional.Controls.Add(Me.cboMunicipioP)
        Me.tabProfissional.Controls.Add(Me.cboUFP)
        Me.tabProfissional.Location = New System.Drawing.Point(4, 22)
        Me.tabProfissional.Name = "tabProfissional"
        Me.tabProfissional.Padding = New System.Windows.Forms.Padding(3)
        Me.tabProfissional.Size = New System.Drawing.Size(571, 111)
        Me.tabProfissional.TabIndex = 1
        Me.tabProfissional.Text = "Profissional"
        Me.tabProfissional.UseVisualStyleBackColor = True
        '
        'cboAtividadeProfissional
        '
        Me.cboAtividadeProfissional.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAtividadeProfissional.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboAtividadeProfissional.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboAtividadeProfissional.ColDelim = "|"
        Me.cboAtividadeProfissional.DisplayMember = ""
        Me.cboAtividadeProfissional.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAtividadeProfissional.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboAtividadeProfissional.LabelText = "Atividade:"
        Me.cboAtividadeProfissional.LeftControl = 100
        Me.cboAtividadeProfissional.Location = New System.Drawing.Point(3, 82)
        Me.cboAtividadeProfissional.MaxLength = 0
        Me.cboAtividadeProfissional.Name = "cboAtividadeProfissional"
        Me.cboAtividadeProfissional.NomeChaveHistorico = ""
        Me.cboAtividadeProfissional.ReadOnly = False
        Me.cboAtividadeProfissional.Size = New System.Drawing.Size(499, 21)
        Me.cboAtividadeProfissional.SomenteMaiusculas = False
        Me.cboAtividadeProfissional.Sorted = False
        Me.cboAtividadeProfissional.TabIndex = 13
        Me.cboAtividadeProfissional.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboAtividadeProfissional.ToolTipText = ""
        Me.cboAtividadeProfissional.UsarHistorico = False
        Me.cboAtividadeProfissional.ValueCol = 1
        Me.cboAtividadeProfissional.ValueMember = ""
        '
        'txtCpfP
        '
        Me.txtCpfP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCpfP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCpfP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCpfP.LabelText = "CPF:"
        Me.txtCpfP.LeftControl = 30
        Me.txtCpfP.Location = New System.Drawing.Point(370, 56)
        Me.txtCpfP.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCpfP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCpfP.Name = "txtCpfP"
        Me.txtCpfP.NoBorderReadOnly = False
        Me.txtCpfP.ReadOnly = False
        Me.txtCpfP.SelTextNoFoco = True
        Me.txtCpfP.Size = New System.Drawing.Size(139, 20)
        Me.txtCpfP.TabIndex = 12
        Me.txtCpfP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCpfP.TextMask = "   .   .   -"
        Me.txtCpfP.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
        Me.txtCpfP.ToolTipText = ""
        '
        'txtNomeP
        '
        Me.txtNomeP.AcceptsReturn = False
        Me.txtNomeP.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtNomeP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNomeP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtNomeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeP.CaracteresAceitos = ""
        Me.txtNomeP.CaracteresNaoAceitos = "'"
        Me.txtNomeP.CausesValidation = False
        Me.txtNomeP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeP.LabelText = "Nome:"
        Me.txtNomeP.LeftControl = 100
        Me.txtNomeP.Location = New System.Drawing.Point(3, 30)
        Me.txtNomeP.Mask = ""
        Me.txtNomeP.MaxLength = 0
        Me.txtNomeP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeP.Multiline = False
        Me.txtNomeP.Name = "txtNomeP"
        Me.txtNomeP.NoBorderReadOnly = False
        Me.txtNomeP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeP.ReadOnly = False
        Me.txtNomeP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeP.SelTextNoFoco = True
        Me.txtNomeP.Size = New System.Drawing.Size(565, 20)
        Me.txtNomeP.SomenteMaiusculas = False
        Me.txtNomeP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarNaoAceitos
        Me.txtNomeP.TabIndex = 9
        Me.txtNomeP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeP.TextMask = ""
        Me.txtNomeP.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtNomeP.ToolTipText = ""
        '
        'txtDocIdentP
        '
        Me.txtDocIdentP.AcceptsReturn = False
        Me.txtDocIdentP.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtDocIdentP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDocIdentP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDocIdentP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDocIdentP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDocIdentP.CaracteresAceitos = ""
        Me.txtDocIdentP.CaracteresNaoAceitos = "'"
        Me.txtDocIdentP.CausesValidation = False
        Me.txtDocIdentP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDocIdentP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDocIdentP.LabelText = "Nº Identidade:"
        Me.txtDocIdentP.LeftControl = 100
        Me.txtDocIdentP.Location = New System.Drawing.Point(3, 56)
        Me.txtDocIdentP.Mask = ""
        Me.txtDocIdentP.MaxLength = 15
        Me.txtDocIdentP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDocIdentP.Multiline = False
        Me.txtDocIdentP.Name = "txtDocIdentP"
        Me.txtDocIdentP.NoBorderReadOnly = False
        Me.txtDocIdentP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDocIdentP.ReadOnly = False
        Me.txtDocIdentP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDocIdentP.SelTextNoFoco = True
        Me.txtDocIdentP.Size = New System.Drawing.Size(229, 20)
        Me.txtDocIdentP.SomenteMaiusculas = False
        Me.txtDocIdentP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarNaoAceitos
        Me.txtDocIdentP.TabIndex = 10
        Me.txtDocIdentP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDocIdentP.TextMask = ""
        Me.txtDocIdentP.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtDocIdentP.ToolTipText = ""
        '
        'cboMunicipioP
        '
        Me.cboMunicipioP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboMunicipioP.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMunicipioP.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMunicipioP.ColDelim = ";"
        Me.cboMunicipioP.DisplayMember = ""
        Me.cboMunicipioP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboMunicipioP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboMunicipioP.LabelText = "Município: "
        Me.cboMunicipioP.LeftControl = 100
        Me.cboMunicipioP.Location = New System.Drawing.Point(3, 3)
        Me.cboMunicipioP.MaxLength = 0
        Me.cboMunicipioP.Name = "cboMunicipioP"
        Me.cboMunicipioP.NomeChaveHistorico = ""
        Me.cboMunicipioP.ReadOnly = False
        Me.cboMunicipioP.Size = New System.Drawing.Size(565, 21)
        Me.cboMunicipioP.SomenteMaiusculas = False
        Me.cboMunicipioP.Sorted = False
        Me.cboMunicipioP.TabIndex = 8
        Me.cboMunicipioP.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboMunicipioP.ToolTipText = ""
        Me.cboMunicipioP.UsarHistorico = False
        Me.cboMunicipioP.ValueCol = 1
        Me.cboMunicipioP.ValueMember = ""
        '
        'cboUFP
        '
        Me.cboUFP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboUFP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboUFP.LabelText = "UF:"
        Me.cboUFP.LeftControl = 25
        Me.cboUFP.Location = New System.Drawing.Point(238, 55)
        Me.cboUFP.MaximumSize = New System.Drawing.Size(0, 21)
        Me.cboUFP.MinimumSize = New System.Drawing.Size(80, 21)
        Me.cboUFP.Name = "cboUFP"
        Me.cboUFP.ReadOnly = False
        Me.cboUFP.RetirarUF = ""
        Me.cboUFP.Size = New System.Drawing.Size(80, 21)
        Me.cboUFP.TabIndex = 11
        Me.cboUFP.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.cboUFP.ToolTipText = ""
        Me.cboUFP.UFsRENAINF = False
        Me.cboUFP.UsarEstrangeira = False
        '
        'frmPesquisaCredenciado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 393)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(510, 421)
        Me.Name = "frmPesquisaCredenciado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pesquisa Credenciado"
        Me.prLista.ResumeLayout(False)
        Me.prLista.PerformLayout()
        Me.TabPesquisa.ResumeLayout(False)
        Me.tabEmpresa.ResumeLayout(False)
        Me.tabEmpresa.PerformLayout()
        Me.tabProfissional.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPesquisa As System.Windows.Forms.TabControl
    Friend WithEvents tabEmpresa As System.Windows.Forms.TabPage
    Friend WithEvents tabProfissional As System.Windows.Forms.TabPage
    Friend WithEvents cboUFP As Controls.Gerais.prUF
    Friend WithEvents cboMunicipioE As Controls.Gerais.prCombo
    Friend WithEvents txtNomeFantasia As Controls.Gerais.prMask
    Friend WithEvents txtCodCreden As Controls.Gerais.prMask
    Friend WithEvents cboTipoEmpresa As Controls.Gerais.prCombo
    Friend WithEvents prLista As Controls.Listas.prDataGrid
    Friend WithEvents txtCpfCnpjE As Controls.Gerais.prCPFCNPJ
    Friend WithEvents optCnpjE As System.Windows.Forms.RadioButton
    Friend WithEvents optCpfE As System.Windows.Forms.RadioButton
    Friend WithEvents cboMunicipioP As Controls.Gerais.prCombo
    Friend WithEvents txtNomeP As Controls.Gerais.prMask
    Friend WithEvents txtDocIdentP As Controls.Gerais.prMask
    Friend WithEvents cboAtividadeProfissional As Controls.Gerais.prCombo
    Friend WithEvents txtCpfP As Controls.Gerais.prCPFCNPJ
End Class
End Namespace
