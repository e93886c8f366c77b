<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDocOrigemSucatas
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
        Me.ListViewSucatas = New System.Windows.Forms.ListView()
        Me.ColumnHeaderPlaca = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderQuantidade = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnFechar = New System.Windows.Forms.Button()
        Me.btnAnexar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnLimpar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListViewSucatas
        '
        Me.ListViewSucatas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewSucatas.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderPlaca, Me.ColumnHeaderQuantidade})
        Me.ListViewSucatas.FullRowSelect = True
        Me.ListViewSucatas.GridLines = True
        Me.ListViewSucatas.HideSelection = False
        Me.ListViewSucatas.Location = New System.Drawing.Point(12, 60)
        Me.ListViewSucatas.MultiSelect = False
        Me.ListViewSucatas.Name = "ListViewSucatas"
        Me.ListViewSucatas.Size = New System.Drawing.Size(388, 127)
        Me.ListViewSucatas.TabIndex = 0
        Me.ListViewSucatas.UseCompatibleStateImageBehavior = False
        Me.ListViewSucatas.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderPlaca
        '
        Me.ColumnHeaderPlaca.Text = "Placa/Chassi"
        Me.ColumnHeaderPlaca.Width = 240
        '
        'ColumnHeaderQuantidade
        '
        Me.ColumnHeaderQuantidade.Text = "Anexos"
        Me.ColumnHeaderQuantidade.Width = 120
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnFechar.Location = New System.Drawing.Point(406, 118)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 3
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'btnAnexar
        '
        Me.btnAnexar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnexar.Enabled = False
        Me.btnAnexar.Location = New System.Drawing.Point(406, 60)
        Me.btnAnexar.Name = "btnAnexar"
        Me.btnAnexar.Size = New System.Drawing.Size(75, 23)
        Me.btnAnexar.TabIndex = 1
        Me.btnAnexar.Text = "Anexar"
        Me.btnAnexar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(469, 31)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Selecione um ítem na lista abaixo e clique no botão para anexar o arquivo. Devem " & _
            "ser anexadas ao menos duas imagens para cada sucata relacionada."
        '
        'btnLimpar
        '
        Me.btnLimpar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpar.Enabled = False
        Me.btnLimpar.Location = New System.Drawing.Point(406, 89)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
        Me.btnLimpar.TabIndex = 2
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.UseVisualStyleBackColor = True
        '
        'FrmDocOrigemSucatas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(493, 200)
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAnexar)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.ListViewSucatas)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(509, 239)
        Me.Name = "FrmDocOrigemSucatas"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Comprovação da(s) sucata(s)"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListViewSucatas As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderQuantidade As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnFechar As System.Windows.Forms.Button
    Friend WithEvents btnAnexar As System.Windows.Forms.Button
    Friend WithEvents ColumnHeaderPlaca As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnLimpar As System.Windows.Forms.Button
End Class
