<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAvisos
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
        Me.btnFechar = New System.Windows.Forms.Button
        Me.btnDetalhes = New System.Windows.Forms.Button
        Me.dtgAvisos = New System.Windows.Forms.DataGridView
        Me.colMensagem = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dtgAvisos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(562, 5)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(94, 23)
        Me.btnFechar.TabIndex = 4
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'btnDetalhes
        '
        Me.btnDetalhes.Location = New System.Drawing.Point(562, 34)
        Me.btnDetalhes.Name = "btnDetalhes"
        Me.btnDetalhes.Size = New System.Drawing.Size(94, 23)
        Me.btnDetalhes.TabIndex = 4
        Me.btnDetalhes.Text = "Detalhes"
        Me.btnDetalhes.UseVisualStyleBackColor = True
        Me.btnDetalhes.Visible = False
        '
        'dtgAvisos
        '
        Me.dtgAvisos.AllowUserToAddRows = False
        Me.dtgAvisos.AllowUserToDeleteRows = False
        Me.dtgAvisos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dtgAvisos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgAvisos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgAvisos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMensagem})
        Me.dtgAvisos.Location = New System.Drawing.Point(5, 5)
        Me.dtgAvisos.MultiSelect = False
        Me.dtgAvisos.Name = "dtgAvisos"
        Me.dtgAvisos.ReadOnly = True
        Me.dtgAvisos.RowHeadersWidth = 15
        Me.dtgAvisos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dtgAvisos.Size = New System.Drawing.Size(551, 210)
        Me.dtgAvisos.TabIndex = 5
        '
        'colMensagem
        '
        Me.colMensagem.DataPropertyName = "Mensagem"
        Me.colMensagem.HeaderText = "Mensagem"
        Me.colMensagem.Name = "colMensagem"
        Me.colMensagem.ReadOnly = True
        Me.colMensagem.Width = 515
        '
        'FrmAvisos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(660, 221)
        Me.Controls.Add(Me.dtgAvisos)
        Me.Controls.Add(Me.btnDetalhes)
        Me.Controls.Add(Me.btnFechar)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(676, 259)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(676, 259)
        Me.Name = "FrmAvisos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mensagens do Sistema"
        CType(Me.dtgAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFechar As System.Windows.Forms.Button
    Friend WithEvents btnDetalhes As System.Windows.Forms.Button
    Friend WithEvents dtgAvisos As System.Windows.Forms.DataGridView
    Friend WithEvents colMensagem As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
