Namespace Controls.Enderecos
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prLogradouros
    Inherits prBaseControl


    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim colunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colunaED2 As NorteNix.Controls.Listas.ColunaED
        Dim colunaED12 As NorteNix.Controls.Listas.ColunaED
        Dim colunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colunaED9 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colunaED10 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim colunaED11 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        colunaED2 = New NorteNix.Controls.Listas.ColunaED
        colunaED12 = New NorteNix.Controls.Listas.ColunaED
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.prlLograd = New NorteNix.Controls.Listas.prDataGrid
        Me.SuspendLayout()
        '
        'prlLograd
        '
        Me.prlLograd.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlLograd.BarraCriteriosAltura = 88
        Me.prlLograd.BarraCriteriosAtiva = False
        Me.prlLograd.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prlLograd.BarraCriteriosInfoMsg = ""
        Me.prlLograd.BarraCriteriosSSTab = Nothing
        Me.prlLograd.BotaoDetalhesAlturaBotao = 23
        Me.prlLograd.BotaoDetalhesGerarBotao = True
        Me.prlLograd.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlLograd.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prlLograd.BotaoDetalhesToolTip = "Detalhes"
        Me.prlLograd.BotaoDetalhesVisible = False
        Me.prlLograd.BotaoEditarAlturaBotao = 23
        Me.prlLograd.BotaoEditarGerarBotao = True
        Me.prlLograd.BotaoEditarTitulo = "Editar..."
        Me.prlLograd.BotaoEditarTituloBotao = "Editar..."
        Me.prlLograd.BotaoEditarToolTip = "Editar"
        Me.prlLograd.BotaoEditarVisible = False
        Me.prlLograd.BotaoEliminar = False
        Me.prlLograd.BotaoExcluirAlturaBotao = 23
        Me.prlLograd.BotaoExcluirGerarBotao = True
        Me.prlLograd.BotaoExcluirTitulo = "Excluir"
        Me.prlLograd.BotaoExcluirTituloBotao = "Excluir"
        Me.prlLograd.BotaoExcluirToolTip = "Excluir"
        Me.prlLograd.BotaoExcluirVisible = False
        Me.prlLograd.BotaoImprimirEnabled = False
        Me.prlLograd.BotaoImprimirText = "Imprimir"
        Me.prlLograd.BotaoImprimirVisible = True
        Me.prlLograd.BotaoLimparVisible = True
        Me.prlLograd.BotaoLocalizarDefault = True
        Me.prlLograd.BotaoLocalizarEnabled = True
        Me.prlLograd.BotaoLocalizarText = "Localizar"
        Me.prlLograd.BotaoLocalizarVisible = True
        Me.prlLograd.BotaoMovBaixo = True
        Me.prlLograd.BotaoMovCima = True
        Me.prlLograd.BotaoNovoAlturaBotao = 23
        Me.prlLograd.BotaoNovoGerarBotao = True
        Me.prlLograd.BotaoNovoTitulo = "Novo..."
        Me.prlLograd.BotaoNovoTituloBotao = "Novo..."
        Me.prlLograd.BotaoNovoToolTip = "Novo"
        Me.prlLograd.BotaoNovoVisible = False
        Me.prlLograd.BotaoOkEnabled = True
        Me.prlLograd.BotaoOkTitulo = "OK"
        Me.prlLograd.BotaoRodapeEnabled = False
        Me.prlLograd.BotaoRodapeText = "Mais"
        Me.prlLograd.BotaoRodapeVisible = True
        Me.prlLograd.BotoesAlinharAoTopoDoGrid = True
        Me.prlLograd.BotoesFecharAjuda = True
        Me.prlLograd.BotoesLaterais = False
        Me.prlLograd.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.BotoesInvisiveis
        Me.prlLograd.CabecalhoMultiLinha = False
        Me.prlLograd.CancelaImpressao = False
        Me.prlLograd.CheckBoxes = False
        Me.prlLograd.ColumnHeadersVisible = True
        colunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED1.ColunaFinal = -1
        colunaED1.ColunaInicial = -1
        colunaED1.ColunaPai = ""
        colunaED1.DataPropertyName = ""
        colunaED1.HeaderText = "Nome"
        colunaED1.Historico_PRCombos = ""
        colunaED1.Mascara = ""
        colunaED1.Mostrar_Codigo_Dominio = False
        colunaED1.Name = "Coluna_1_1"
        colunaED1.Nivel = 0
        colunaED1.Ordenavel = True
        colunaED1.ReadOnly = True
        colunaED1.Somatorio = False
        colunaED1.Tabela_Dominio = ""
        colunaED1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED1.Visible = True
        colunaED1.Width = 324
        colunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED7.ColunaFinal = -1
        colunaED7.ColunaInicial = -1
        colunaED7.ColunaPai = ""
        colunaED7.DataPropertyName = ""
        colunaED7.HeaderText = "Tipo"
        colunaED7.Historico_PRCombos = ""
        colunaED7.Mascara = ""
        colunaED7.Mostrar_Codigo_Dominio = False
        colunaED7.Name = "Coluna_1_2"
        colunaED7.Nivel = 0
        colunaED7.Ordenavel = True
        colunaED7.ReadOnly = True
        colunaED7.Somatorio = False
        colunaED7.Tabela_Dominio = ""
        colunaED7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED7.Visible = True
        colunaED7.Width = 53
        colunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED3.ColunaFinal = -1
        colunaED3.ColunaInicial = -1
        colunaED3.ColunaPai = ""
        colunaED3.DataPropertyName = ""
        colunaED3.HeaderText = "CEP"
        colunaED3.Historico_PRCombos = ""
        colunaED3.Mascara = ""
        colunaED3.Mostrar_Codigo_Dominio = False
        colunaED3.Name = "Coluna_1_3"
        colunaED3.Nivel = 0
        colunaED3.Ordenavel = True
        colunaED3.ReadOnly = True
        colunaED3.Somatorio = False
        colunaED3.Tabela_Dominio = ""
        colunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED3.Visible = True
        colunaED3.Width = 83
        colunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED8.ColunaFinal = -1
        colunaED8.ColunaInicial = -1
        colunaED8.ColunaPai = ""
        colunaED8.DataPropertyName = ""
        colunaED8.HeaderText = "Critério"
        colunaED8.Historico_PRCombos = ""
        colunaED8.Mascara = ""
        colunaED8.Mostrar_Codigo_Dominio = False
        colunaED8.Name = "Coluna_1_4"
        colunaED8.Nivel = 0
        colunaED8.Ordenavel = True
        colunaED8.ReadOnly = True
        colunaED8.Somatorio = False
        colunaED8.Tabela_Dominio = ""
        colunaED8.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED8.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED8.Visible = True
        colunaED8.Width = 201
        colunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED9.ColunaFinal = -1
        colunaED9.ColunaInicial = -1
        colunaED9.ColunaPai = ""
        colunaED9.DataPropertyName = ""
        colunaED9.HeaderText = "Bairro Inicial"
        colunaED9.Historico_PRCombos = ""
        colunaED9.Mascara = ""
        colunaED9.Mostrar_Codigo_Dominio = False
        colunaED9.Name = "Coluna_1_5"
        colunaED9.Nivel = 0
        colunaED9.Ordenavel = True
        colunaED9.ReadOnly = True
        colunaED9.Somatorio = False
        colunaED9.Tabela_Dominio = ""
        colunaED9.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED9.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED9.Visible = True
        colunaED9.Width = 151
        colunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED10.ColunaFinal = -1
        colunaED10.ColunaInicial = -1
        colunaED10.ColunaPai = ""
        colunaED10.DataPropertyName = ""
        colunaED10.HeaderText = "Bairro Final"
        colunaED10.Historico_PRCombos = ""
        colunaED10.Mascara = ""
        colunaED10.Mostrar_Codigo_Dominio = False
        colunaED10.Name = "Coluna_1_6"
        colunaED10.Nivel = 0
        colunaED10.Ordenavel = True
        colunaED10.ReadOnly = True
        colunaED10.Somatorio = False
        colunaED10.Tabela_Dominio = ""
        colunaED10.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED10.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED10.Visible = True
        colunaED10.Width = 144
        colunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED5.ColunaFinal = -1
        colunaED5.ColunaInicial = -1
        colunaED5.ColunaPai = ""
        colunaED5.DataPropertyName = ""
        colunaED5.HeaderText = "LogradCod"
        colunaED5.Historico_PRCombos = ""
        colunaED5.Mascara = ""
        colunaED5.Mostrar_Codigo_Dominio = False
        colunaED5.Name = "Coluna_1_7"
        colunaED5.Nivel = 0
        colunaED5.Ordenavel = True
        colunaED5.ReadOnly = True
        colunaED5.Somatorio = False
        colunaED5.Tabela_Dominio = ""
        colunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED5.Visible = True
        colunaED5.Width = 42
        colunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED4.ColunaFinal = -1
        colunaED4.ColunaInicial = -1
        colunaED4.ColunaPai = ""
        colunaED4.DataPropertyName = ""
        colunaED4.HeaderText = "CorreioCod"
        colunaED4.Historico_PRCombos = ""
        colunaED4.Mascara = ""
        colunaED4.Mostrar_Codigo_Dominio = False
        colunaED4.Name = "Coluna_1_8"
        colunaED4.Nivel = 0
        colunaED4.Ordenavel = True
        colunaED4.ReadOnly = True
        colunaED4.Somatorio = False
        colunaED4.Tabela_Dominio = ""
        colunaED4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED4.Visible = True
        colunaED4.Width = 39
        colunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED11.ColunaFinal = -1
        colunaED11.ColunaInicial = -1
        colunaED11.ColunaPai = ""
        colunaED11.DataPropertyName = ""
        colunaED11.HeaderText = "TrechoInd"
        colunaED11.Historico_PRCombos = ""
        colunaED11.Mascara = ""
        colunaED11.Mostrar_Codigo_Dominio = False
        colunaED11.Name = "Coluna_1_9"
        colunaED11.Nivel = 0
        colunaED11.Ordenavel = True
        colunaED11.ReadOnly = True
        colunaED11.Somatorio = False
        colunaED11.Tabela_Dominio = ""
        colunaED11.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED11.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED11.Visible = True
        colunaED11.Width = 40
        colunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED2.ColunaFinal = -1
        colunaED2.ColunaInicial = -1
        colunaED2.ColunaPai = ""
        colunaED2.DataPropertyName = ""
        colunaED2.HeaderText = "MunicCod"
        colunaED2.Historico_PRCombos = ""
        colunaED2.Mascara = ""
        colunaED2.Mostrar_Codigo_Dominio = False
        colunaED2.Name = "Coluna_1_10"
        colunaED2.Nivel = 0
        colunaED2.Ordenavel = True
        colunaED2.ReadOnly = True
        colunaED2.Somatorio = False
        colunaED2.Tabela_Dominio = ""
        colunaED2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED2.Visible = True
        colunaED2.Width = 64
        colunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED12.ColunaFinal = -1
        colunaED12.ColunaInicial = -1
        colunaED12.ColunaPai = ""
        colunaED12.DataPropertyName = ""
        colunaED12.HeaderText = "Ativo"
        colunaED12.Historico_PRCombos = ""
        colunaED12.Mascara = ""
        colunaED12.Mostrar_Codigo_Dominio = False
        colunaED12.Name = "Coluna_1_11"
        colunaED12.Nivel = 0
        colunaED12.Ordenavel = True
        colunaED12.ReadOnly = True
        colunaED12.Somatorio = False
        colunaED12.Tabela_Dominio = ""
        colunaED12.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        colunaED12.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        colunaED12.Visible = True
        colunaED12.Width = 55
        Me.prlLograd.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {colunaED1, colunaED7, colunaED3, colunaED8, colunaED9, colunaED10, colunaED5, colunaED4, colunaED11, colunaED2, colunaED12})
        Me.prlLograd.ContadorPlural = "itens listados"
        Me.prlLograd.ContadorSingular = "item listado"
        Me.prlLograd.Dialogo = False
        Me.prlLograd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prlLograd.GridLines = False
        Me.prlLograd.InfoStatus = ""
        Me.prlLograd.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Pequeno
        Me.prlLograd.LinhaColunaBaseZERO = False
        Me.prlLograd.ListaDragImage = Nothing
        Me.prlLograd.Location = New System.Drawing.Point(0, 0)
        Me.prlLograd.MultiSelect = True
        Me.prlLograd.Name = "prlLograd"
        Me.prlLograd.NaoSelecionar = False
        Me.prlLograd.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Automatico
        Me.prlLograd.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlLograd.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlLograd.PermitirOrdenacaoPorColuna = True
        Me.prlLograd.PodeCopiar = True
        Me.prlLograd.ReadOnly = False
        Me.prlLograd.Size = New System.Drawing.Size(443, 213)
        Me.prlLograd.SmallIcons = Nothing
        Me.prlLograd.StatusBarVisible = True
        Me.prlLograd.TabIndex = 0
        Me.prlLograd.TotalizacaoAtiva = False
        '
        'prLogradouros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.prlLograd)
        Me.Name = "prLogradouros"
        Me.Size = New System.Drawing.Size(443, 213)
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents prlLograd As NorteNix.Controls.Listas.prDataGrid
End Class
End Namespace
