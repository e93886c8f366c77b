Namespace Controls.Gerais
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prDataHora
    Inherits NorteNix.Controls.prBaseText

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prDataHora))
        Me.btnCalendario = New NorteNix.Controls.Gerais.prButton()
        Me.SuspendLayout()
        '
        'btnCalendario
        '
        Me.btnCalendario.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendario.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCalendario.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnCalendario.Image = CType(resources.GetObject("btnCalendario.Image"), System.Drawing.Image)
        Me.btnCalendario.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalendario.Location = New System.Drawing.Point(75, -1)
        Me.btnCalendario.LockFormOnClick = False
        Me.btnCalendario.Name = "btnCalendario"
        Me.btnCalendario.Size = New System.Drawing.Size(25, 21)
        Me.btnCalendario.TabIndex = 7
        Me.btnCalendario.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCalendario.ToolTipText = ""
        Me.btnCalendario.Visible = False
        '
        'prDataHora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnCalendario)
        Me.LabelText = "Data:"
        Me.Name = "prDataHora"
        Me.Controls.SetChildIndex(Me.btnCalendario, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalendario As NorteNix.Controls.Gerais.prButton

End Class
End Namespace
