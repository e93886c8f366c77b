<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTeste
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
        Me.CdvTVGNFSearch1 = New SELTETOR.CdvTVGNFSearch
        Me.SuspendLayout()
        '
        'CdvTVGNFSearch1
        '
        Me.CdvTVGNFSearch1.Location = New System.Drawing.Point(12, 12)
        Me.CdvTVGNFSearch1.Name = "CdvTVGNFSearch1"
        Me.CdvTVGNFSearch1.Size = New System.Drawing.Size(662, 45)
        Me.CdvTVGNFSearch1.TabIndex = 0
        '
        'FrmTeste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 459)
        Me.Controls.Add(Me.CdvTVGNFSearch1)
        Me.Name = "FrmTeste"
        Me.Text = "FrmTeste"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CdvTVGNFSearch1 As SELTETOR.CdvTVGNFSearch
End Class
