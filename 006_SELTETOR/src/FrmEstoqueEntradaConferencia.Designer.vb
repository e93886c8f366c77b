<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueEntradaConferencia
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
        Me.colCodNotaFiscal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPlacaVeiculo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDescVeiculo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNomeEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSituacaoEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colQtd = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.dtgConfere.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCodNotaFiscal, Me.colPlacaVeiculo, Me.colDescVeiculo, Me.colNomeEstoque, Me.colSituacaoEstoque, Me.colQtd})
        Me.dtgConfere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgConfere.Location = New System.Drawing.Point(0, 0)
        Me.dtgConfere.Margin = New System.Windows.Forms.Padding(4)
        Me.dtgConfere.MultiSelect = False
        Me.dtgConfere.Name = "dtgConfere"
        Me.dtgConfere.ReadOnly = True
        Me.dtgConfere.RowHeadersWidth = 15
        Me.dtgConfere.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.dtgConfere.Size = New System.Drawing.Size(913, 519)
        Me.dtgConfere.TabIndex = 5
        '
        'colCodNotaFiscal
        '
        Me.colCodNotaFiscal.DataPropertyName = "CodNotaFiscal"
        Me.colCodNotaFiscal.HeaderText = "Código NF"
        Me.colCodNotaFiscal.MinimumWidth = 7
        Me.colCodNotaFiscal.Name = "colCodNotaFiscal"
        Me.colCodNotaFiscal.ReadOnly = True
        Me.colCodNotaFiscal.Width = 100
        '
        'colPlacaVeiculo
        '
        Me.colPlacaVeiculo.DataPropertyName = "PlacaVeiculo"
        Me.colPlacaVeiculo.HeaderText = "Placa/Chassi"
        Me.colPlacaVeiculo.MinimumWidth = 7
        Me.colPlacaVeiculo.Name = "colPlacaVeiculo"
        Me.colPlacaVeiculo.ReadOnly = True
        Me.colPlacaVeiculo.Width = 130
        '
        'colDescVeiculo
        '
        Me.colDescVeiculo.DataPropertyName = "DescVeiculo"
        Me.colDescVeiculo.HeaderText = "Veículo"
        Me.colDescVeiculo.MinimumWidth = 7
        Me.colDescVeiculo.Name = "colDescVeiculo"
        Me.colDescVeiculo.ReadOnly = True
        Me.colDescVeiculo.Width = 220
        '
        'colNomeEstoque
        '
        Me.colNomeEstoque.DataPropertyName = "NomeEstoque"
        Me.colNomeEstoque.HeaderText = "Componente"
        Me.colNomeEstoque.MinimumWidth = 7
        Me.colNomeEstoque.Name = "colNomeEstoque"
        Me.colNomeEstoque.ReadOnly = True
        Me.colNomeEstoque.Width = 260
        '
        'colSituacaoEstoque
        '
        Me.colSituacaoEstoque.DataPropertyName = "SituacaoEstoque"
        Me.colSituacaoEstoque.HeaderText = "Situação"
        Me.colSituacaoEstoque.MinimumWidth = 7
        Me.colSituacaoEstoque.Name = "colSituacaoEstoque"
        Me.colSituacaoEstoque.ReadOnly = True
        Me.colSituacaoEstoque.Width = 100
        '
        'colQtd
        '
        Me.colQtd.DataPropertyName = "Qtd"
        Me.colQtd.HeaderText = "Qtd."
        Me.colQtd.MinimumWidth = 7
        Me.colQtd.Name = "colQtd"
        Me.colQtd.ReadOnly = True
        Me.colQtd.Width = 60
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
        'FrmEstoqueEntradaConferencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1061, 529)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "FrmEstoqueEntradaConferencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conferir Entrada de Estoque"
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
    Friend WithEvents colCodNotaFiscal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPlacaVeiculo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescVeiculo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNomeEstoque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSituacaoEstoque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colQtd As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
