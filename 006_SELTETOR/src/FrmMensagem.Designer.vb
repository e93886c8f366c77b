<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMensagem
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
    'Você pode modificá-lo usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rtbMensagem = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'rtbMensagem
        '
        Me.rtbMensagem.Location = New System.Drawing.Point(5, 5)
        Me.rtbMensagem.Name = "rtbMensagem"
        Me.rtbMensagem.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbMensagem.Size = New System.Drawing.Size(463, 226)
        Me.rtbMensagem.TabIndex = 1
        Me.rtbMensagem.Text = ""
        '
        'FrmMensagem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 236)
        Me.Controls.Add(Me.rtbMensagem)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(488, 274)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(488, 274)
        Me.Name = "FrmMensagem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmMensagem"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rtbMensagem As System.Windows.Forms.RichTextBox
End Class
