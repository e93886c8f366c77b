Namespace Controls.Listas
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prDataGrid
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.dgvLista = New System.Windows.Forms.DataGridView()
        Me.pnlCriterios = New System.Windows.Forms.Panel()
        Me.lblInfoMsg = New System.Windows.Forms.Label()
        Me.pnlBotoes = New System.Windows.Forms.Panel()
        Me.btnLocalizar = New System.Windows.Forms.Button()
        Me.btnLimpar = New System.Windows.Forms.Button()
        Me.btnRecolher = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnFechar = New System.Windows.Forms.Button()
        Me.btnAjuda = New System.Windows.Forms.Button()
        Me.pnlRodape = New System.Windows.Forms.Panel()
        Me.lblContador = New System.Windows.Forms.Label()
        Me.lblInfoStatus = New System.Windows.Forms.Label()
        Me.btnImprimirRodape = New System.Windows.Forms.Button()
        Me.btnMaisRodape = New System.Windows.Forms.Button()
        Me.mnuBotao = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ttpDica = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.dgvLista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCriterios.SuspendLayout()
        Me.pnlBotoes.SuspendLayout()
        Me.pnlRodape.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvLista
        '
        Me.dgvLista.AllowUserToAddRows = False
        Me.dgvLista.AllowUserToDeleteRows = False
        Me.dgvLista.AllowUserToResizeRows = False
        Me.dgvLista.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvLista.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgvLista.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvLista.Name = "dgvLista"
        Me.dgvLista.ReadOnly = True
        Me.dgvLista.RowHeadersVisible = False
        Me.dgvLista.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLista.TabIndex = 1
        '
        'pnlCriterios
        '
        Me.pnlCriterios.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCriterios.Controls.Add(Me.lblInfoMsg)
        Me.pnlCriterios.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCriterios.Height = 80
        Me.pnlCriterios.Name = "pnlCriterios"
        Me.pnlCriterios.TabIndex = 0
        '
        'lblInfoMsg
        '
        Me.lblInfoMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfoMsg.Name = "lblInfoMsg"
        Me.lblInfoMsg.Visible = False
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.btnLocalizar)
        Me.pnlBotoes.Controls.Add(Me.btnLimpar)
        Me.pnlBotoes.Controls.Add(Me.btnRecolher)
        Me.pnlBotoes.Controls.Add(Me.btnOk)
        Me.pnlBotoes.Controls.Add(Me.btnCancelar)
        Me.pnlBotoes.Controls.Add(Me.btnFechar)
        Me.pnlBotoes.Controls.Add(Me.btnAjuda)
        Me.pnlBotoes.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.TabIndex = 2
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Text = "Localizar"
        '
        'btnLimpar
        '
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Text = "Limpar"
        '
        'btnRecolher
        '
        Me.btnRecolher.Name = "btnRecolher"
        Me.btnRecolher.Text = "Recolher"
        '
        'btnOk
        '
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Text = "OK"
        Me.btnOk.Visible = False
        '
        'btnCancelar
        '
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.Visible = False
        '
        'btnFechar
        '
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Text = "Fechar"
        '
        'btnAjuda
        '
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Text = "Ajuda"
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.lblInfoStatus)
        Me.pnlRodape.Controls.Add(Me.lblContador)
        Me.pnlRodape.Controls.Add(Me.btnMaisRodape)
        Me.pnlRodape.Controls.Add(Me.btnImprimirRodape)
        Me.pnlRodape.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlRodape.Height = 27
        Me.pnlRodape.Name = "pnlRodape"
        Me.pnlRodape.TabIndex = 3
        '
        'lblContador
        '
        Me.lblContador.AutoSize = True
        Me.lblContador.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblContador.Name = "lblContador"
        Me.lblContador.Padding = New System.Windows.Forms.Padding(3, 6, 10, 0)
        '
        'lblInfoStatus
        '
        Me.lblInfoStatus.AutoEllipsis = True
        Me.lblInfoStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfoStatus.Name = "lblInfoStatus"
        Me.lblInfoStatus.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        '
        'btnImprimirRodape
        '
        Me.btnImprimirRodape.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnImprimirRodape.Name = "btnImprimirRodape"
        Me.btnImprimirRodape.Text = "Imprimir"
        Me.btnImprimirRodape.Width = 75
        '
        'btnMaisRodape
        '
        Me.btnMaisRodape.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMaisRodape.Name = "btnMaisRodape"
        Me.btnMaisRodape.Text = "Mais"
        Me.btnMaisRodape.Width = 75
        '
        'mnuBotao
        '
        Me.mnuBotao.Name = "mnuBotao"
        '
        'prDataGrid
        '
        Me.Controls.Add(Me.dgvLista)
        Me.Controls.Add(Me.pnlCriterios)
        Me.Controls.Add(Me.pnlRodape)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Name = "prDataGrid"
        Me.Size = New System.Drawing.Size(460, 350)
        CType(Me.dgvLista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCriterios.ResumeLayout(False)
        Me.pnlBotoes.ResumeLayout(False)
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlRodape.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvLista As System.Windows.Forms.DataGridView
    Friend WithEvents pnlCriterios As System.Windows.Forms.Panel
    Friend WithEvents lblInfoMsg As System.Windows.Forms.Label
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents btnLocalizar As System.Windows.Forms.Button
    Friend WithEvents btnLimpar As System.Windows.Forms.Button
    Friend WithEvents btnRecolher As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnFechar As System.Windows.Forms.Button
    Friend WithEvents btnAjuda As System.Windows.Forms.Button
    Friend WithEvents pnlRodape As System.Windows.Forms.Panel
    Friend WithEvents lblContador As System.Windows.Forms.Label
    Friend WithEvents lblInfoStatus As System.Windows.Forms.Label
    Friend WithEvents btnImprimirRodape As System.Windows.Forms.Button
    Friend WithEvents btnMaisRodape As System.Windows.Forms.Button
    Friend WithEvents mnuBotao As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ttpDica As System.Windows.Forms.ToolTip

End Class
End Namespace
