<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponenteAdicaoConferencia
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
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.btnCorrigir = New System.Windows.Forms.Button()
        Me.dtgConfere = New System.Windows.Forms.DataGridView()
        Me.colTipoVeiculo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colComponente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colOriginario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEstrutura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.dtgConfere, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(4, 0)
        Me.btnSalvar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(125, 28)
        Me.btnSalvar.TabIndex = 4
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.UseVisualStyleBackColor = True
        '
        'btnCorrigir
        '
        Me.btnCorrigir.Location = New System.Drawing.Point(4, 36)
        Me.btnCorrigir.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCorrigir.Name = "btnCorrigir"
        Me.btnCorrigir.Size = New System.Drawing.Size(125, 28)
        Me.btnCorrigir.TabIndex = 4
        Me.btnCorrigir.Text = "Corrigir"
        Me.btnCorrigir.UseVisualStyleBackColor = True
        '
        'dtgConfere
        '
        Me.dtgConfere.AllowUserToAddRows = False
        Me.dtgConfere.AllowUserToDeleteRows = False
        Me.dtgConfere.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgConfere.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgConfere.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTipoVeiculo, Me.colComponente, Me.colOriginario, Me.colEstrutura})
        Me.dtgConfere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgConfere.Location = New System.Drawing.Point(0, 0)
        Me.dtgConfere.Margin = New System.Windows.Forms.Padding(4)
        Me.dtgConfere.MultiSelect = False
        Me.dtgConfere.Name = "dtgConfere"
        Me.dtgConfere.ReadOnly = True
        Me.dtgConfere.RowHeadersWidth = 15
        Me.dtgConfere.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dtgConfere.Size = New System.Drawing.Size(913, 519)
        Me.dtgConfere.TabIndex = 5
        '
        'colTipoVeiculo
        '
        Me.colTipoVeiculo.DataPropertyName = "TipoVeiculo"
        Me.colTipoVeiculo.HeaderText = "Tipo de Veiculo"
        Me.colTipoVeiculo.MinimumWidth = 7
        Me.colTipoVeiculo.Name = "colTipoVeiculo"
        Me.colTipoVeiculo.ReadOnly = True
        Me.colTipoVeiculo.Width = 180
        '
        'colComponente
        '
        Me.colComponente.DataPropertyName = "Componente"
        Me.colComponente.HeaderText = "Componente"
        Me.colComponente.MinimumWidth = 7
        Me.colComponente.Name = "colComponente"
        Me.colComponente.ReadOnly = True
        Me.colComponente.Width = 180
        '
        'colOriginario
        '
        Me.colOriginario.DataPropertyName = "Originario"
        Me.colOriginario.HeaderText = "Componente Originário"
        Me.colOriginario.MinimumWidth = 7
        Me.colOriginario.Name = "colOriginario"
        Me.colOriginario.ReadOnly = True
        Me.colOriginario.Width = 210
        '
        'colEstrutura
        '
        Me.colEstrutura.DataPropertyName = "Estrutura"
        Me.colEstrutura.HeaderText = "Nova Estrutura"
        Me.colEstrutura.MinimumWidth = 7
        Me.colEstrutura.Name = "colEstrutura"
        Me.colEstrutura.ReadOnly = True
        Me.colEstrutura.Width = 480
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.dtgConfere)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(913, 519)
        Me.Panel1.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.btnSalvar)
        Me.Panel2.Controls.Add(Me.btnCorrigir)
        Me.Panel2.Location = New System.Drawing.Point(924, 5)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(135, 519)
        Me.Panel2.TabIndex = 7
        '
        'FrmComponenteAdicaoConferencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1061, 529)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "FrmComponenteAdicaoConferencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conferir Adição de Componente"
        CType(Me.dtgConfere, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents btnCorrigir As System.Windows.Forms.Button
    Friend WithEvents dtgConfere As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents colTipoVeiculo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colComponente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colOriginario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEstrutura As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
