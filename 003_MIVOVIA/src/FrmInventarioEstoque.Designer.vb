<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInventarioEstoque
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
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgInventario = New NorteNix.Controls.Listas.prDataGrid()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.txtPeca = New NorteNix.Controls.Gerais.prMask()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgInventario.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgInventario
        '
        Me.dtgInventario.BarraCriteriosAltura = 80
        Me.dtgInventario.BarraCriteriosAtiva = True
        Me.dtgInventario.BotaoNovoVisible = False
        Me.dtgInventario.BotaoEditarVisible = False
        Me.dtgInventario.BotaoDetalhesVisible = True
        Me.dtgInventario.BotaoExcluirVisible = False
        Me.dtgInventario.BotaoLimparVisible = True
        Me.dtgInventario.BotaoLocalizarVisible = True
        Me.dtgInventario.BotaoLocalizarDefault = True
        Me.dtgInventario.BotaoRodapeText = "Mais"
        Me.dtgInventario.BotaoRodapeVisible = False
        Me.dtgInventario.BotoesLaterais = True
        Me.dtgInventario.BotoesFecharAjuda = True
        Me.dtgInventario.CheckBoxes = True
        Me.dtgInventario.LinhaColunaBaseZERO = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Name = CType("mnuPRLObjObs", Object)
        ItemMenu1.Nome = "mnuPRLObjObs"
        ItemMenu1.Titulo = "Observações"
        ItemMenu1.TituloBotao = "Observações"
        Me.dtgInventario.ColecaoMenusPersonalizados.AddRange(New NorteNix.Controls.Listas.ItemMenu() {ItemMenu1})
        ColunaED1.DataPropertyName = "nomePeca"
        ColunaED1.HeaderText = "Peça"
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Name = "nomePeca"
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Visible = True
        ColunaED1.Width = 250
        ColunaED2.DataPropertyName = "qtdAvulsas"
        ColunaED2.HeaderText = "Qtd Avulsas"
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Name = "qtdAvulsas"
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Visible = True
        ColunaED2.Width = 90
        ColunaED3.DataPropertyName = "qtdAcopladas"
        ColunaED3.HeaderText = "Qtd Acopladas"
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Name = "qtdAcopladas"
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Visible = True
        ColunaED3.Width = 90
        ColunaED4.DataPropertyName = "qtdTotal"
        ColunaED4.HeaderText = "Qtd Total"
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Name = "qtdTotal"
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Visible = True
        ColunaED4.Width = 90
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Data Revisão"
        ColunaED5.MontaCelulaPorEvento = True
        ColunaED5.Name = "dthInventario"
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.DataPropertyName = "txtObs"
        ColunaED6.HeaderText = "Observações"
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Name = "txtObs"
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Visible = True
        ColunaED6.Width = 250
        Me.dtgInventario.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6})
        Me.dtgInventario.ContadorPlural = "itens listados"
        Me.dtgInventario.ContadorSingular = "item listado"
        Me.dtgInventario.Controls.Add(Me.cbCredenciado)
        Me.dtgInventario.Controls.Add(Me.txtPeca)
        Me.dtgInventario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgInventario.Location = New System.Drawing.Point(0, 0)
        Me.dtgInventario.MultiSelect = True
        Me.dtgInventario.Name = "dtgInventario"
        Me.dtgInventario.Size = New System.Drawing.Size(760, 480)
        Me.dtgInventario.TabIndex = 0
        Me.dtgInventario.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        '
        'cbCredenciado
        '
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 100
        Me.cbCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCredenciado.Location = New System.Drawing.Point(12, 12)
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.Size = New System.Drawing.Size(350, 21)
        Me.cbCredenciado.TabIndex = 1
        '
        'txtPeca
        '
        Me.txtPeca.LabelText = "Peça:"
        Me.txtPeca.LeftControl = 100
        Me.txtPeca.MaxLength = 100
        Me.txtPeca.Location = New System.Drawing.Point(12, 39)
        Me.txtPeca.Name = "txtPeca"
        Me.txtPeca.Size = New System.Drawing.Size(450, 20)
        Me.txtPeca.TabIndex = 2
        '
        'FrmInventarioEstoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.dtgInventario)
        Me.MinimumSize = New System.Drawing.Size(284, 263)
        Me.Name = "FrmInventarioEstoque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventário de Estoque"
        Me.dtgInventario.ResumeLayout(False)
        Me.dtgInventario.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgInventario As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtPeca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
