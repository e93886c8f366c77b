Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LocalizarMunicipios
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtUF As NorteNix.Controls.Gerais.prUF
    Public WithEvents txtLocalidade As NorteNix.Controls.Gerais.prMask

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public dlgImportOpen As System.Windows.Forms.OpenFileDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ColunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Dim ItemMenu1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LocalizarMunicipios))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtUF = New NorteNix.Controls.Gerais.prUF()
        Me.txtLocalidade = New NorteNix.Controls.Gerais.prMask()
        Me.dlgImportOpen = New System.Windows.Forms.OpenFileDialog()
        Me.PrDataGrid1 = New NorteNix.Controls.Listas.prDataGrid()
        Me.PrDataGrid1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtUF
        '
        Me.txtUF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUF.LabelText = "&UF:"
        Me.txtUF.LeftControl = 30
        Me.txtUF.Location = New System.Drawing.Point(12, 12)
        Me.txtUF.Name = "txtUF"
        Me.txtUF.ReadOnly = False
        Me.txtUF.RetirarUF = ""
        Me.txtUF.Size = New System.Drawing.Size(114, 21)
        Me.txtUF.TabIndex = 9
        Me.txtUF.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.txtUF.ToolTipText = ""
        Me.txtUF.UFsRENAINF = False
        Me.txtUF.UsarEstrangeira = False
        '
        'txtLocalidade
        '
        Me.txtLocalidade.AcceptsReturn = False
        Me.txtLocalidade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLocalidade.CaracteresAceitos = ""
        Me.txtLocalidade.CaracteresNaoAceitos = ""
        Me.txtLocalidade.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtLocalidade.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLocalidade.LabelText = "&Localidade:"
        Me.txtLocalidade.LeftControl = 70
        Me.txtLocalidade.Location = New System.Drawing.Point(12, 39)
        Me.txtLocalidade.Mask = ""
        Me.txtLocalidade.MaxLength = 0
        Me.txtLocalidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLocalidade.Multiline = False
        Me.txtLocalidade.Name = "txtLocalidade"
        Me.txtLocalidade.NoBorderReadOnly = False
        Me.txtLocalidade.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtLocalidade.ReadOnly = False
        Me.txtLocalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLocalidade.SelTextNoFoco = False
        Me.txtLocalidade.Size = New System.Drawing.Size(423, 20)
        Me.txtLocalidade.SomenteMaiusculas = False
        Me.txtLocalidade.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtLocalidade.TabIndex = 0
        Me.txtLocalidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLocalidade.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtLocalidade.ToolTipText = ""
        '
        'PrDataGrid1
        '
        Me.PrDataGrid1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrDataGrid1.BarraCriteriosAltura = 88
        Me.PrDataGrid1.BarraCriteriosAtiva = True
        Me.PrDataGrid1.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrDataGrid1.BarraCriteriosInfoMsg = ""
        Me.PrDataGrid1.BarraCriteriosSSTab = Nothing
        Me.PrDataGrid1.BotaoDetalhesAlturaBotao = 23
        Me.PrDataGrid1.BotaoDetalhesGerarBotao = True
        Me.PrDataGrid1.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrDataGrid1.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrDataGrid1.BotaoDetalhesToolTip = "Detalhes"
        Me.PrDataGrid1.BotaoDetalhesVisible = False
        Me.PrDataGrid1.BotaoEditarAlturaBotao = 23
        Me.PrDataGrid1.BotaoEditarGerarBotao = True
        Me.PrDataGrid1.BotaoEditarTitulo = "Editar..."
        Me.PrDataGrid1.BotaoEditarTituloBotao = "Editar..."
        Me.PrDataGrid1.BotaoEditarToolTip = "Editar"
        Me.PrDataGrid1.BotaoEditarVisible = False
        Me.PrDataGrid1.BotaoEliminar = False
        Me.PrDataGrid1.BotaoExcluirAlturaBotao = 23
        Me.PrDataGrid1.BotaoExcluirGerarBotao = True
        Me.PrDataGrid1.BotaoExcluirTitulo = "Excluir"
        Me.PrDataGrid1.BotaoExcluirTituloBotao = "Excluir"
        Me.PrDataGrid1.BotaoExcluirToolTip = "Excluir"
        Me.PrDataGrid1.BotaoExcluirVisible = False
        Me.PrDataGrid1.BotaoImprimirEnabled = False
        Me.PrDataGrid1.BotaoImprimirText = "Imprimir"
        Me.PrDataGrid1.BotaoImprimirVisible = False
        Me.PrDataGrid1.BotaoLimparVisible = True
        Me.PrDataGrid1.BotaoLocalizarDefault = True
        Me.PrDataGrid1.BotaoLocalizarEnabled = True
        Me.PrDataGrid1.BotaoLocalizarText = "Localizar"
        Me.PrDataGrid1.BotaoLocalizarVisible = True
        Me.PrDataGrid1.BotaoMovBaixo = True
        Me.PrDataGrid1.BotaoMovCima = True
        Me.PrDataGrid1.BotaoNovoAlturaBotao = 23
        Me.PrDataGrid1.BotaoNovoGerarBotao = True
        Me.PrDataGrid1.BotaoNovoTitulo = "Novo..."
        Me.PrDataGrid1.BotaoNovoTituloBotao = "Novo..."
        Me.PrDataGrid1.BotaoNovoToolTip = "Novo"
        Me.PrDataGrid1.BotaoNovoVisible = False
        Me.PrDataGrid1.BotaoOkEnabled = True
        Me.PrDataGrid1.BotaoOkTitulo = "OK"
        Me.PrDataGrid1.BotaoRodapeEnabled = False
        Me.PrDataGrid1.BotaoRodapeText = "Mais"
        Me.PrDataGrid1.BotaoRodapeVisible = False
        Me.PrDataGrid1.BotoesAlinharAoTopoDoGrid = True
        Me.PrDataGrid1.BotoesFecharAjuda = True
        Me.PrDataGrid1.BotoesLaterais = True
        Me.PrDataGrid1.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.BotoesInvisiveis
        Me.PrDataGrid1.CabecalhoMultiLinha = False
        Me.PrDataGrid1.CancelaImpressao = False
        Me.PrDataGrid1.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = True
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuPRLObjCarregar"
        ItemMenu1.Nome = "mnuPRLObjCarregar"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Carregar..."
        ItemMenu1.TituloBotao = "Carregar..."
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        Me.PrDataGrid1.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1})
        Me.PrDataGrid1.ColumnHeadersVisible = True
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "NomeMunicipio"
        ColunaED4.HeaderText = "Nome"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Nome"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 518
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "CodigoMunicipio"
        ColunaED5.HeaderText = "Código"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Codigo"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 83
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "UF"
        ColunaED7.HeaderText = "UF"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "Uf"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 65
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "CodigoRenavam"
        ColunaED8.HeaderText = "RENAVAM"
        ColunaED8.Historico_PRCombos = "Renavam"
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "Coluna3"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 118
        Me.PrDataGrid1.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED4, ColunaED5, ColunaED7, ColunaED8})
        Me.PrDataGrid1.ContadorPlural = "municípios listados"
        Me.PrDataGrid1.ContadorSingular = "município listado"
        Me.PrDataGrid1.Controls.Add(Me.txtUF)
        Me.PrDataGrid1.Controls.Add(Me.txtLocalidade)
        Me.PrDataGrid1.Dialogo = True
        Me.PrDataGrid1.GridLines = False
        Me.PrDataGrid1.InfoStatus = ""
        Me.PrDataGrid1.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Pequeno
        Me.PrDataGrid1.LinhaColunaBaseZERO = True
        Me.PrDataGrid1.ListaDragImage = Nothing
        Me.PrDataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.PrDataGrid1.MultiSelect = True
        Me.PrDataGrid1.Name = "PrDataGrid1"
        Me.PrDataGrid1.NaoSelecionar = False
        Me.PrDataGrid1.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Automatico
        Me.PrDataGrid1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrDataGrid1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrDataGrid1.PermitirOrdenacaoPorColuna = True
        Me.PrDataGrid1.PodeCopiar = True
        Me.PrDataGrid1.ReadOnly = False
        Me.PrDataGrid1.Size = New System.Drawing.Size(566, 309)
        Me.PrDataGrid1.SmallIcons = Nothing
        Me.PrDataGrid1.StatusBarVisible = True
        Me.PrDataGrid1.TabIndex = 10
        Me.PrDataGrid1.ToolTipText = ""
        Me.PrDataGrid1.TotalizacaoAtiva = False
        '
        'LocalizarMunicipios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(565, 310)
        Me.Controls.Add(Me.PrDataGrid1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(74, 238)
        Me.MaximizeBox = False
        Me.Name = "LocalizarMunicipios"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Localidades"
        Me.PrDataGrid1.ResumeLayout(False)
        Me.PrDataGrid1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrDataGrid1 As NorteNix.Controls.Listas.prDataGrid

End Class
End Namespace
