Namespace MDI.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Autorizacoes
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
        Me.txtControleAcesso = New System.Windows.Forms.TextBox
        Me.btnFechar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtControleAcesso
        '
        Me.txtControleAcesso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtControleAcesso.Location = New System.Drawing.Point(2, 2)
        Me.txtControleAcesso.Multiline = True
        Me.txtControleAcesso.Name = "txtControleAcesso"
        Me.txtControleAcesso.ReadOnly = True
        Me.txtControleAcesso.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtControleAcesso.Size = New System.Drawing.Size(480, 280)
        Me.txtControleAcesso.TabIndex = 2
        Me.txtControleAcesso.WordWrap = False
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(407, 288)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 5
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'Autorizacoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 314)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.txtControleAcesso)
        Me.MinimumSize = New System.Drawing.Size(500, 350)
        Me.Name = "Autorizacoes"
        Me.Text = "Autorizacoes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtControleAcesso As System.Windows.Forms.TextBox
    Friend WithEvents btnFechar As System.Windows.Forms.Button
End Class
End Namespace
