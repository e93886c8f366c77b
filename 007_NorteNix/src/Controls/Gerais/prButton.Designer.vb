Namespace Controls.Gerais
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prButton
  Inherits NorteNix.Controls.prBaseControl

  'Control overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
    If Disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(Disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer
  Public ToolTip1 As System.Windows.Forms.ToolTip

  'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
  'Pode ser modificado usando o Windows Form Designer.  
  'Não o modifique usando o editor de códigos.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.cmd = New System.Windows.Forms.Button
    Me.SuspendLayout()
    '
    'cmd
    '
    Me.cmd.Dock = System.Windows.Forms.DockStyle.Fill
    Me.cmd.Location = New System.Drawing.Point(0, 0)
    Me.cmd.Name = "cmd"
    Me.cmd.Size = New System.Drawing.Size(75, 23)
    Me.cmd.TabIndex = 0
    Me.cmd.Text = ""
    Me.cmd.UseVisualStyleBackColor = True
    '
    'prButton
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.Controls.Add(Me.cmd)
    Me.Name = "prButton"
    Me.Size = New System.Drawing.Size(75, 23)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents cmd As System.Windows.Forms.Button

End Class
End Namespace
