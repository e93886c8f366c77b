<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDerivado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDerivado))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lsvEstoqueDerivados = New System.Windows.Forms.ListView()
        Me.nomeComponente = New System.Windows.Forms.ColumnHeader()
        Me.codComponente = New System.Windows.Forms.ColumnHeader()
        Me.indAcoplado = New System.Windows.Forms.ColumnHeader()
        Me.ilTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.PrOkCancelarAjuda1 = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.pnCredenciado = New System.Windows.Forms.Panel()
        Me.pnFiltros = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(532, 332)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(524, 306)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Derivados"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lsvEstoqueDerivados)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(510, 295)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lsvEstoqueDerivados
        '
        Me.lsvEstoqueDerivados.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lsvEstoqueDerivados.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.nomeComponente, Me.codComponente, Me.indAcoplado})
        Me.lsvEstoqueDerivados.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvEstoqueDerivados.HideSelection = False
        Me.lsvEstoqueDerivados.Location = New System.Drawing.Point(2, 15)
        Me.lsvEstoqueDerivados.MultiSelect = False
        Me.lsvEstoqueDerivados.Name = "lsvEstoqueDerivados"
        Me.lsvEstoqueDerivados.Size = New System.Drawing.Size(504, 276)
        Me.lsvEstoqueDerivados.SmallImageList = Me.ilTreeView
        Me.lsvEstoqueDerivados.TabIndex = 0
        Me.lsvEstoqueDerivados.UseCompatibleStateImageBehavior = False
        Me.lsvEstoqueDerivados.View = System.Windows.Forms.View.Details
        '
        'nomeComponente
        '
        Me.nomeComponente.Text = "Componente"
        Me.nomeComponente.Width = 285
        '
        'codComponente
        '
        Me.codComponente.Text = "Cód. Estoque"
        Me.codComponente.Width = 100
        '
        'indAcoplado
        '
        Me.indAcoplado.Text = "Acoplado"
        Me.indAcoplado.Width = 80
        '
        'ilTreeView
        '
        Me.ilTreeView.ImageStream = CType(resources.GetObject("ilTreeView.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilTreeView.TransparentColor = System.Drawing.Color.Transparent
        Me.ilTreeView.Images.SetKeyName(0, "treeview_line_bottom")
        Me.ilTreeView.Images.SetKeyName(1, "treeview_line_branch")
        Me.ilTreeView.Images.SetKeyName(2, "treeview_line_flat")
        Me.ilTreeView.Images.SetKeyName(3, "treeview_line_top")
        Me.ilTreeView.Images.SetKeyName(4, "treeview_minus_bottom")
        Me.ilTreeView.Images.SetKeyName(5, "treeview_minus_branch")
        Me.ilTreeView.Images.SetKeyName(6, "treeview_minus_top")
        Me.ilTreeView.Images.SetKeyName(7, "treeview_plus_bottom")
        Me.ilTreeView.Images.SetKeyName(8, "treeview_plus_branch")
        Me.ilTreeView.Images.SetKeyName(9, "treeview_plus_top")
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.FecharText = "Fechar"
        Me.PrOkCancelarAjuda1.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Medio
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(306, 387)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Direita
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        Me.PrOkCancelarAjuda1.ToolTipText = ""
        '
        'txtCredenciado
        '
        Me.txtCredenciado.AcceptsReturn = False
        Me.txtCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciado.CaracteresAceitos = ""
        Me.txtCredenciado.CaracteresNaoAceitos = ""
        Me.txtCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.LabelText = "Credenciado:"
        Me.txtCredenciado.LeftControl = 75
        Me.txtCredenciado.Location = New System.Drawing.Point(2, 4)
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
        Me.txtCredenciado.Size = New System.Drawing.Size(240, 20)
        Me.txtCredenciado.SomenteMaiusculas = True
        Me.txtCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.ApenasNumerosInteiros
        Me.txtCredenciado.TabIndex = 2
        Me.txtCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.TextMask = ""
        Me.txtCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.InteiroNaoNegativo
        Me.txtCredenciado.ToolTipText = ""
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.txtCredenciado)
        Me.pnCredenciado.Location = New System.Drawing.Point(10, 8)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(532, 30)
        Me.pnCredenciado.TabIndex = 3
        '
        'pnFiltros
        '
        Me.pnFiltros.Controls.Add(Me.TabControl1)
        Me.pnFiltros.Location = New System.Drawing.Point(10, 44)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(532, 339)
        Me.pnFiltros.TabIndex = 4
        '
        'FrmDerivado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 416)
        Me.Controls.Add(Me.pnFiltros)
        Me.Controls.Add(Me.pnCredenciado)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Name = "FrmDerivado"
        Me.Text = "Derivados"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnCredenciado.ResumeLayout(False)
        Me.pnFiltros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lsvEstoqueDerivados As System.Windows.Forms.ListView
    Friend WithEvents PrOkCancelarAjuda1 As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents nomeComponente As System.Windows.Forms.ColumnHeader
    Friend WithEvents indAcoplado As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents ilTreeView As System.Windows.Forms.ImageList
    Friend WithEvents codComponente As System.Windows.Forms.ColumnHeader
End Class
