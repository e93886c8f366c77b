Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LocalizaOatOtr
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
        Dim Coluna1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim Coluna3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.sstDados = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.cboUF = New NorteNix.Controls.Gerais.prUF
        Me.txtNome = New NorteNix.Controls.Gerais.prMask
        Me.prLista = New NorteNix.Controls.Listas.prDataGrid
        Me.sstDados.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'sstDados
        '
        Me.sstDados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sstDados.Controls.Add(Me.TabPage1)
        Me.sstDados.Controls.Add(Me.TabPage2)
        Me.sstDados.Location = New System.Drawing.Point(12, 12)
        Me.sstDados.Name = "sstDados"
        Me.sstDados.SelectedIndex = 0
        Me.sstDados.Size = New System.Drawing.Size(290, 83)
        Me.sstDados.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtCodigo)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(282, 57)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Código"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtCodigo
        '
        Me.txtCodigo.AcceptsReturn = False
        Me.txtCodigo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.CaracteresAceitos = ""
        Me.txtCodigo.CaracteresNaoAceitos = ""
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 50
        Me.txtCodigo.Location = New System.Drawing.Point(6, 20)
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
        Me.txtCodigo.Size = New System.Drawing.Size(135, 20)
        Me.txtCodigo.SomenteMaiusculas = False
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cboUF)
        Me.TabPage2.Controls.Add(Me.txtNome)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(282, 57)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Nome"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cboUF
        '
        Me.cboUF.LabelText = "UF:"
        Me.cboUF.LeftControl = 40
        Me.cboUF.Location = New System.Drawing.Point(6, 32)
        Me.cboUF.MaximumSize = New System.Drawing.Size(0, 21)
        Me.cboUF.MinimumSize = New System.Drawing.Size(80, 21)
        Me.cboUF.Name = "cboUF"
        Me.cboUF.ReadOnly = False
        Me.cboUF.RetirarUF = ""
        Me.cboUF.Size = New System.Drawing.Size(80, 21)
        Me.cboUF.TabIndex = 1
        Me.cboUF.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.cboUF.ToolTipText = ""
        Me.cboUF.UFsRENAINF = False
        Me.cboUF.UsarEstrangeira = False
        '
        'txtNome
        '
        Me.txtNome.AcceptsReturn = False
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.CaracteresAceitos = ""
        Me.txtNome.CaracteresNaoAceitos = ""
        Me.txtNome.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNome.LabelText = "Nome:"
        Me.txtNome.LeftControl = 40
        Me.txtNome.Location = New System.Drawing.Point(6, 6)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLength = 60
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNome.ReadOnly = False
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelTextNoFoco = False
        Me.txtNome.Size = New System.Drawing.Size(270, 20)
        Me.txtNome.SomenteMaiusculas = False
        Me.txtNome.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNome.TabIndex = 0
        Me.txtNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        '
        'prLista
        '
        Me.prLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLista.BarraCriteriosAltura = 88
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
        Me.prLista.BotaoLocalizarDefault = False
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
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnabled = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = False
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
        Coluna1.HeaderText = "Código"
        Coluna1.Historico_PRCombos = ""
        Coluna1.Mascara = "000000"
        Coluna1.Mostrar_Codigo_Dominio = False
        Coluna1.Name = "codigo"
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
        Coluna2.HeaderText = "Nome"
        Coluna2.Historico_PRCombos = ""
        Coluna2.Mascara = ""
        Coluna2.Mostrar_Codigo_Dominio = False
        Coluna2.Name = "nome"
        Coluna2.Nivel = 0
        Coluna2.Ordenavel = True
        Coluna2.ReadOnly = True
        Coluna2.Somatorio = False
        Coluna2.Tabela_Dominio = ""
        Coluna2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna2.Visible = True
        Coluna2.Width = 100
        Coluna3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna3.ColunaFinal = -1
        Coluna3.ColunaInicial = -1
        Coluna3.ColunaPai = ""
        Coluna3.DataPropertyName = ""
        Coluna3.HeaderText = "UF"
        Coluna3.Historico_PRCombos = ""
        Coluna3.Mascara = ""
        Coluna3.Mostrar_Codigo_Dominio = False
        Coluna3.Name = "uf"
        Coluna3.Nivel = 0
        Coluna3.Ordenavel = True
        Coluna3.ReadOnly = True
        Coluna3.Somatorio = False
        Coluna3.Tabela_Dominio = ""
        Coluna3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Coluna3.Visible = True
        Coluna3.Width = 100
        Me.prLista.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {Coluna1, Coluna2, Coluna3})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Dialogo = True
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.GridLines = False
        Me.prLista.InfoStatus = ""
        Me.prLista.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Pequeno
        Me.prLista.LinhaColunaBaseZERO = False
        Me.prLista.ListaDragImage = Nothing
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = False
        Me.prLista.Name = "prLista"
        Me.prLista.NaoSelecionar = False
        Me.prLista.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Automatico
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirOrdenacaoPorColuna = True
        Me.prLista.PodeCopiar = True
        Me.prLista.Size = New System.Drawing.Size(460, 351)
        Me.prLista.SmallIcons = Nothing
        Me.prLista.StatusBarVisible = True
        Me.prLista.TabIndex = 0
        Me.prLista.TotalizacaoAtiva = False
        '
        'LocalizaOatOtr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 351)
        Me.Controls.Add(Me.sstDados)
        Me.Controls.Add(Me.prLista)
        Me.MinimumSize = New System.Drawing.Size(476, 386)
        Me.Name = "LocalizaOatOtr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Localizar Órgão"
        Me.sstDados.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents sstDados As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cboUF As NorteNix.Controls.Gerais.prUF
    Friend WithEvents txtNome As NorteNix.Controls.Gerais.prMask
End Class
End Namespace
