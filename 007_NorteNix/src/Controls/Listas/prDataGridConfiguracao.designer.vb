Namespace Controls.Listas
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prDataGridConfiguracao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prDataGridConfiguracao))
        Me.grpObjetos = New System.Windows.Forms.GroupBox
        Me.btnParaBaixo = New System.Windows.Forms.Button
        Me.btnParaCima = New System.Windows.Forms.Button
        Me.lstObjetos = New System.Windows.Forms.ListBox
        Me.grpPropriedades = New System.Windows.Forms.GroupBox
        Me.pgrObjeto = New System.Windows.Forms.PropertyGrid
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnRemover = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.grpObjetos.SuspendLayout()
        Me.grpPropriedades.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpObjetos
        '
        Me.grpObjetos.Controls.Add(Me.btnParaBaixo)
        Me.grpObjetos.Controls.Add(Me.btnParaCima)
        Me.grpObjetos.Controls.Add(Me.lstObjetos)
        Me.grpObjetos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpObjetos.Location = New System.Drawing.Point(0, 0)
        Me.grpObjetos.Name = "grpObjetos"
        Me.grpObjetos.Size = New System.Drawing.Size(217, 342)
        Me.grpObjetos.TabIndex = 2
        Me.grpObjetos.TabStop = False
        Me.grpObjetos.Text = "Colunas:"
        '
        'btnParaBaixo
        '
        Me.btnParaBaixo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParaBaixo.Image = CType(resources.GetObject("btnParaBaixo.Image"), System.Drawing.Image)
        Me.btnParaBaixo.Location = New System.Drawing.Point(187, 50)
        Me.btnParaBaixo.Name = "btnParaBaixo"
        Me.btnParaBaixo.Size = New System.Drawing.Size(24, 24)
        Me.btnParaBaixo.TabIndex = 9
        Me.btnParaBaixo.UseVisualStyleBackColor = True
        '
        'btnParaCima
        '
        Me.btnParaCima.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParaCima.Image = CType(resources.GetObject("btnParaCima.Image"), System.Drawing.Image)
        Me.btnParaCima.Location = New System.Drawing.Point(187, 20)
        Me.btnParaCima.Name = "btnParaCima"
        Me.btnParaCima.Size = New System.Drawing.Size(24, 24)
        Me.btnParaCima.TabIndex = 8
        Me.btnParaCima.UseVisualStyleBackColor = True
        '
        'lstObjetos
        '
        Me.lstObjetos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstObjetos.FormattingEnabled = True
        Me.lstObjetos.Location = New System.Drawing.Point(6, 19)
        Me.lstObjetos.Name = "lstObjetos"
        Me.lstObjetos.Size = New System.Drawing.Size(175, 303)
        Me.lstObjetos.TabIndex = 3
        '
        'grpPropriedades
        '
        Me.grpPropriedades.Controls.Add(Me.pgrObjeto)
        Me.grpPropriedades.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPropriedades.Location = New System.Drawing.Point(0, 0)
        Me.grpPropriedades.Name = "grpPropriedades"
        Me.grpPropriedades.Size = New System.Drawing.Size(493, 342)
        Me.grpPropriedades.TabIndex = 3
        Me.grpPropriedades.TabStop = False
        Me.grpPropriedades.Text = "Propriedades da Coluna:"
        '
        'pgrObjeto
        '
        Me.pgrObjeto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pgrObjeto.HelpVisible = False
        Me.pgrObjeto.Location = New System.Drawing.Point(6, 19)
        Me.pgrObjeto.Name = "pgrObjeto"
        Me.pgrObjeto.Size = New System.Drawing.Size(479, 317)
        Me.pgrObjeto.TabIndex = 1
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Location = New System.Drawing.Point(644, 360)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(82, 26)
        Me.btnCancelar.TabIndex = 4
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(554, 360)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(84, 26)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(12, 360)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(84, 26)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Adicionar"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnRemover
        '
        Me.btnRemover.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRemover.Location = New System.Drawing.Point(102, 360)
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(84, 26)
        Me.btnRemover.TabIndex = 7
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(12, 12)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.grpObjetos)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpPropriedades)
        Me.SplitContainer1.Size = New System.Drawing.Size(714, 342)
        Me.SplitContainer1.SplitterDistance = 217
        Me.SplitContainer1.TabIndex = 8
        '
        'prDataGridConfiguracao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 391)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.btnRemover)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancelar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(482, 319)
        Me.Name = "prDataGridConfiguracao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar prList"
        Me.grpObjetos.ResumeLayout(False)
        Me.grpPropriedades.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpObjetos As System.Windows.Forms.GroupBox
    Friend WithEvents grpPropriedades As System.Windows.Forms.GroupBox
    Friend WithEvents lstObjetos As System.Windows.Forms.ListBox
    Friend WithEvents pgrObjeto As System.Windows.Forms.PropertyGrid
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRemover As System.Windows.Forms.Button
    Friend WithEvents btnParaCima As System.Windows.Forms.Button
    Friend WithEvents btnParaBaixo As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
End Class
End Namespace
