<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFavoritoMarcaLista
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

        Me.components = New System.ComponentModel.Container()
        Dim ItemMenu1 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ItemMenu2 As NorteNix.Controls.Listas.ItemMenu = New NorteNix.Controls.Listas.ItemMenu
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgFavoritos = New NorteNix.Controls.Listas.prDataGrid()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.txtMarca = New NorteNix.Controls.Gerais.prMask()
        Me.cboNaoFavorita = New NorteNix.Controls.Gerais.prCombo()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgFavoritos.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgFavoritos
        '
        Me.dtgFavoritos.BarraCriteriosAltura = 106
        Me.dtgFavoritos.BarraCriteriosAtiva = True
        Me.dtgFavoritos.BotaoNovoVisible = True
        Me.dtgFavoritos.BotaoEditarVisible = False
        Me.dtgFavoritos.BotaoDetalhesVisible = True
        Me.dtgFavoritos.BotaoExcluirVisible = False
        Me.dtgFavoritos.BotaoLimparVisible = True
        Me.dtgFavoritos.BotaoLocalizarVisible = True
        Me.dtgFavoritos.BotaoLocalizarDefault = True
        Me.dtgFavoritos.BotaoRodapeText = "Mais"
        Me.dtgFavoritos.BotaoRodapeVisible = True
        Me.dtgFavoritos.BotoesLaterais = True
        Me.dtgFavoritos.BotoesFecharAjuda = True
        Me.dtgFavoritos.CheckBoxes = True
        Me.dtgFavoritos.LinhaColunaBaseZERO = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Name = CType("mnuPRLObjAtivar", Object)
        ItemMenu1.Nome = "mnuPRLObjAtivar"
        ItemMenu1.Titulo = "Ativar"
        ItemMenu1.TituloBotao = "Ativar"
        ItemMenu2.GerarBotao = True
        ItemMenu2.Name = CType("mnuPRLObjInativar", Object)
        ItemMenu2.Nome = "mnuPRLObjInativar"
        ItemMenu2.Titulo = "Inativar"
        ItemMenu2.TituloBotao = "Inativar"
        Me.dtgFavoritos.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1, ItemMenu2})
        ColunaED1.DataPropertyName = "codCredenciado"
        ColunaED1.HeaderText = "Credenciado"
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Name = "codCredenciado"
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Visible = True
        ColunaED1.Width = 120
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "Marca"
        ColunaED2.MontaCelulaPorEvento = True
        ColunaED2.Name = "nomeMarca"
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Visible = True
        ColunaED2.Width = 250
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Situação"
        ColunaED3.MontaCelulaPorEvento = True
        ColunaED3.Name = "tpSituacao"
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.dtgFavoritos.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.dtgFavoritos.ContadorPlural = "itens listados"
        Me.dtgFavoritos.ContadorSingular = "item listado"
        Me.dtgFavoritos.Controls.Add(Me.cbCredenciado)
        Me.dtgFavoritos.Controls.Add(Me.txtMarca)
        Me.dtgFavoritos.Controls.Add(Me.cboNaoFavorita)
        Me.dtgFavoritos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgFavoritos.Location = New System.Drawing.Point(0, 0)
        Me.dtgFavoritos.MultiSelect = True
        Me.dtgFavoritos.Name = "dtgFavoritos"
        Me.dtgFavoritos.Size = New System.Drawing.Size(760, 480)
        Me.dtgFavoritos.TabIndex = 0
        Me.dtgFavoritos.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        '
        'cbCredenciado
        '
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 120
        Me.cbCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCredenciado.Location = New System.Drawing.Point(12, 12)
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.Size = New System.Drawing.Size(370, 21)
        Me.cbCredenciado.TabIndex = 1
        '
        'txtMarca
        '
        Me.txtMarca.LabelText = "Marca:"
        Me.txtMarca.LeftControl = 120
        Me.txtMarca.MaxLength = 100
        Me.txtMarca.Location = New System.Drawing.Point(12, 39)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(470, 20)
        Me.txtMarca.TabIndex = 2
        '
        'cboNaoFavorita
        '
        Me.cboNaoFavorita.LabelText = "Incluir Marca:"
        Me.cboNaoFavorita.LeftControl = 120
        Me.cboNaoFavorita.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNaoFavorita.Location = New System.Drawing.Point(12, 65)
        Me.cboNaoFavorita.Name = "cboNaoFavorita"
        Me.cboNaoFavorita.Size = New System.Drawing.Size(470, 21)
        Me.cboNaoFavorita.TabIndex = 3
        '
        'FrmFavoritoMarcaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.dtgFavoritos)
        Me.MinimumSize = New System.Drawing.Size(284, 263)
        Me.Name = "FrmFavoritoMarcaLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Favoritos Marca"
        Me.dtgFavoritos.ResumeLayout(False)
        Me.dtgFavoritos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgFavoritos As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtMarca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboNaoFavorita As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
