Namespace Controls.Gerais
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prOkCancelarAjuda
    Inherits NorteNix.Controls.prBaseControl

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
        Me.btnOK = New NorteNix.Controls.Gerais.prButton()
        Me.btnCancelar = New NorteNix.Controls.Gerais.prButton()
        Me.btnAjuda = New NorteNix.Controls.Gerais.prButton()
        Me.btnImprimir = New NorteNix.Controls.Gerais.prButton()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnOK.Image = Nothing
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOK.Location = New System.Drawing.Point(0, 0)
        Me.btnOK.LockFormOnClick = False
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1000
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOK.ToolTipText = ""
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.Location = New System.Drawing.Point(0, 29)
        Me.btnCancelar.LockFormOnClick = False
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 1001
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.ToolTipText = ""
        '
        'btnAjuda
        '
        Me.btnAjuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAjuda.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAjuda.Image = Nothing
        Me.btnAjuda.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAjuda.Location = New System.Drawing.Point(0, 58)
        Me.btnAjuda.LockFormOnClick = False
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(75, 23)
        Me.btnAjuda.TabIndex = 1002
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAjuda.ToolTipText = ""
        '
        'btnImprimir
        '
        Me.btnImprimir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnImprimir.Image = Nothing
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnImprimir.Location = New System.Drawing.Point(0, 87)
        Me.btnImprimir.LockFormOnClick = False
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimir.TabIndex = 1003
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnImprimir.ToolTipText = ""
        '
        'prOkCancelarAjuda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnAjuda)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "prOkCancelarAjuda"
        Me.Size = New System.Drawing.Size(75, 110)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnCancelar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAjuda As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnImprimir As NorteNix.Controls.Gerais.prButton

End Class
End Namespace
