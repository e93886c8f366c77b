Namespace Controls.Gerais
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    <System.ComponentModel.Designer("System.Windows.Forms.Design.ParentControlDesigner, System.Design", GetType(System.ComponentModel.Design.IDesigner))> _
    Partial Class prFrame
        Inherits prBaseControl

        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.SuspendLayout()
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
            Me.BackColor = System.Drawing.SystemColors.Window
            Me.Name = "prFrame"
            Me.Size = New System.Drawing.Size(258, 81)
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
