<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLiberacaoSelecionaPlacas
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
        Me.btnInserir = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.dgvPlacas = New System.Windows.Forms.DataGridView()
        Me.placa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.validacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnLimpar = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPlacas = New System.Windows.Forms.TextBox()
        CType(Me.dgvPlacas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnInserir
        '
        Me.btnInserir.Location = New System.Drawing.Point(20, 183)
        Me.btnInserir.Margin = New System.Windows.Forms.Padding(4)
        Me.btnInserir.Name = "btnInserir"
        Me.btnInserir.Size = New System.Drawing.Size(100, 28)
        Me.btnInserir.TabIndex = 1
        Me.btnInserir.Text = "Inserir"
        Me.btnInserir.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(389, 511)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(100, 28)
        Me.btnCancelar.TabIndex = 5
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'dgvPlacas
        '
        Me.dgvPlacas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPlacas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvPlacas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPlacas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.placa, Me.validacao})
        Me.dgvPlacas.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgvPlacas.Location = New System.Drawing.Point(17, 230)
        Me.dgvPlacas.Margin = New System.Windows.Forms.Padding(0)
        Me.dgvPlacas.Name = "dgvPlacas"
        Me.dgvPlacas.RowHeadersWidth = 25
        Me.dgvPlacas.RowTemplate.Height = 24
        Me.dgvPlacas.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvPlacas.Size = New System.Drawing.Size(715, 260)
        Me.dgvPlacas.TabIndex = 3
        '
        'placa
        '
        Me.placa.HeaderText = "Placa"
        Me.placa.MinimumWidth = 7
        Me.placa.Name = "placa"
        '
        'validacao
        '
        Me.validacao.HeaderText = "Resultado"
        Me.validacao.MinimumWidth = 7
        Me.validacao.Name = "validacao"
        Me.validacao.ReadOnly = True
        '
        'btnLimpar
        '
        Me.btnLimpar.Location = New System.Drawing.Point(128, 183)
        Me.btnLimpar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(100, 28)
        Me.btnLimpar.TabIndex = 2
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnOk.Location = New System.Drawing.Point(281, 511)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(100, 28)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(412, 165)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Separadores aceitos: vírgula, ponto e vírgula e nova linha."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Placas:"
        '
        'txtPlacas
        '
        Me.txtPlacas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlacas.Location = New System.Drawing.Point(17, 41)
        Me.txtPlacas.Multiline = True
        Me.txtPlacas.Name = "txtPlacas"
        Me.txtPlacas.Size = New System.Drawing.Size(715, 121)
        Me.txtPlacas.TabIndex = 0
        '
        'FrmLiberacaoSelecionaPlacas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(752, 552)
        Me.Controls.Add(Me.txtPlacas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnInserir)
        Me.Controls.Add(Me.dgvPlacas)
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancelar)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(770, 600)
        Me.Name = "FrmLiberacaoSelecionaPlacas"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Informar placas para liberação manual"
        CType(Me.dgvPlacas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnInserir As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents dgvPlacas As System.Windows.Forms.DataGridView
    Friend WithEvents resultado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnLimpar As Button
    Friend WithEvents btnOk As Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents placa As DataGridViewTextBoxColumn
    Friend WithEvents validacao As DataGridViewTextBoxColumn
    Friend WithEvents Label3 As Label
    Friend WithEvents txtPlacas As TextBox
End Class
