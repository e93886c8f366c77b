Namespace MDI.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ajuda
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ajuda))
        Me.webAjuda = New System.Windows.Forms.WebBrowser
        Me.btnAutorizacoes = New System.Windows.Forms.Button
        Me.btnFechar = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'webAjuda
        '
        Me.webAjuda.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.webAjuda.Location = New System.Drawing.Point(1, 2)
        Me.webAjuda.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webAjuda.Name = "webAjuda"
        Me.webAjuda.Size = New System.Drawing.Size(774, 435)
        Me.webAjuda.TabIndex = 2
        '
        'btnAutorizacoes
        '
        Me.btnAutorizacoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAutorizacoes.Image = CType(resources.GetObject("btnAutorizacoes.Image"), System.Drawing.Image)
        Me.btnAutorizacoes.Location = New System.Drawing.Point(662, 443)
        Me.btnAutorizacoes.Name = "btnAutorizacoes"
        Me.btnAutorizacoes.Size = New System.Drawing.Size(32, 23)
        Me.btnAutorizacoes.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btnAutorizacoes, "Autorizações do Usuário")
        Me.btnAutorizacoes.UseVisualStyleBackColor = True
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(700, 443)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 4
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'Ajuda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 469)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnAutorizacoes)
        Me.Controls.Add(Me.webAjuda)
        Me.MinimumSize = New System.Drawing.Size(500, 350)
        Me.Name = "Ajuda"
        Me.Text = "Ajuda"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents webAjuda As System.Windows.Forms.WebBrowser
    Friend WithEvents btnAutorizacoes As System.Windows.Forms.Button
    Friend WithEvents btnFechar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
