Partial Class FrmDocOrigemAvaliar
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
        Me.btCancelar = New System.Windows.Forms.Button()
        Me.rbAprovado = New System.Windows.Forms.RadioButton()
        Me.rbEmAnalise = New System.Windows.Forms.RadioButton()
        Me.btOk = New System.Windows.Forms.Button()
        Me.lblObservacoes = New System.Windows.Forms.Label()
        Me.txtObservacoes = New System.Windows.Forms.TextBox()
        Me.BackgroundWorkerAvaliar = New System.ComponentModel.BackgroundWorker()
        Me.rbReprovado = New System.Windows.Forms.RadioButton()
        Me.LabelAviso = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btCancelar
        '
        Me.btCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancelar.Location = New System.Drawing.Point(236, 156)
        Me.btCancelar.Name = "btCancelar"
        Me.btCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btCancelar.TabIndex = 5
        Me.btCancelar.Text = "Cancelar"
        Me.btCancelar.UseVisualStyleBackColor = True
        '
        'rbAprovado
        '
        Me.rbAprovado.AutoSize = True
        Me.rbAprovado.Location = New System.Drawing.Point(109, 23)
        Me.rbAprovado.Name = "rbAprovado"
        Me.rbAprovado.Size = New System.Drawing.Size(71, 17)
        Me.rbAprovado.TabIndex = 1
        Me.rbAprovado.TabStop = True
        Me.rbAprovado.Text = "Aprovado"
        Me.rbAprovado.UseVisualStyleBackColor = True
        '
        'rbEmAnalise
        '
        Me.rbEmAnalise.AutoSize = True
        Me.rbEmAnalise.Location = New System.Drawing.Point(27, 23)
        Me.rbEmAnalise.Name = "rbEmAnalise"
        Me.rbEmAnalise.Size = New System.Drawing.Size(76, 17)
        Me.rbEmAnalise.TabIndex = 0
        Me.rbEmAnalise.TabStop = True
        Me.rbEmAnalise.Text = "Em análise"
        Me.rbEmAnalise.UseVisualStyleBackColor = True
        '
        'btOk
        '
        Me.btOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btOk.Location = New System.Drawing.Point(155, 156)
        Me.btOk.Name = "btOk"
        Me.btOk.Size = New System.Drawing.Size(75, 23)
        Me.btOk.TabIndex = 4
        Me.btOk.Text = "Ok"
        Me.btOk.UseVisualStyleBackColor = True
        '
        'lblObservacoes
        '
        Me.lblObservacoes.AutoSize = True
        Me.lblObservacoes.Location = New System.Drawing.Point(22, 55)
        Me.lblObservacoes.Name = "lblObservacoes"
        Me.lblObservacoes.Size = New System.Drawing.Size(73, 13)
        Me.lblObservacoes.TabIndex = 6
        Me.lblObservacoes.Text = "Observações:"
        '
        'txtObservacoes
        '
        Me.txtObservacoes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservacoes.Location = New System.Drawing.Point(25, 71)
        Me.txtObservacoes.MaxLength = 500
        Me.txtObservacoes.Multiline = True
        Me.txtObservacoes.Name = "txtObservacoes"
        Me.txtObservacoes.Size = New System.Drawing.Size(285, 58)
        Me.txtObservacoes.TabIndex = 3
        '
        'rbReprovado
        '
        Me.rbReprovado.AutoSize = True
        Me.rbReprovado.Location = New System.Drawing.Point(186, 23)
        Me.rbReprovado.Name = "rbReprovado"
        Me.rbReprovado.Size = New System.Drawing.Size(78, 17)
        Me.rbReprovado.TabIndex = 2
        Me.rbReprovado.TabStop = True
        Me.rbReprovado.Text = "Reprovado"
        Me.rbReprovado.UseVisualStyleBackColor = True
        '
        'LabelAviso
        '
        Me.LabelAviso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelAviso.AutoSize = True
        Me.LabelAviso.Location = New System.Drawing.Point(24, 134)
        Me.LabelAviso.Name = "LabelAviso"
        Me.LabelAviso.Size = New System.Drawing.Size(242, 13)
        Me.LabelAviso.TabIndex = 7
        Me.LabelAviso.Text = "Esta observação será disponibilizada para o CDV."
        '
        'FrmDocOrigemAvaliar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(337, 191)
        Me.Controls.Add(Me.LabelAviso)
        Me.Controls.Add(Me.rbReprovado)
        Me.Controls.Add(Me.txtObservacoes)
        Me.Controls.Add(Me.lblObservacoes)
        Me.Controls.Add(Me.btOk)
        Me.Controls.Add(Me.rbEmAnalise)
        Me.Controls.Add(Me.rbAprovado)
        Me.Controls.Add(Me.btCancelar)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(353, 230)
        Me.Name = "FrmDocOrigemAvaliar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Documento de origem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btCancelar As System.Windows.Forms.Button
    Friend WithEvents rbAprovado As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmAnalise As System.Windows.Forms.RadioButton
    Friend WithEvents btOk As System.Windows.Forms.Button
    Friend WithEvents lblObservacoes As System.Windows.Forms.Label
    Friend WithEvents txtObservacoes As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorkerAvaliar As System.ComponentModel.BackgroundWorker
    Friend WithEvents rbReprovado As System.Windows.Forms.RadioButton
    Friend WithEvents LabelAviso As System.Windows.Forms.Label

End Class
