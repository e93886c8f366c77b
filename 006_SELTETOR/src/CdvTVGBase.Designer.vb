<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CdvTVGBase
    Inherits System.Windows.Forms.UserControl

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
        Me.components = New System.ComponentModel.Container
        Me.vsbTVG = New System.Windows.Forms.VScrollBar
        Me.panTVGColumns = New System.Windows.Forms.Panel
        Me.prErrorProvider = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.panTVGRows = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'vsbTVG
        '
        Me.vsbTVG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vsbTVG.LargeChange = 44
        Me.vsbTVG.Location = New System.Drawing.Point(912, 0)
        Me.vsbTVG.Name = "vsbTVG"
        Me.vsbTVG.Size = New System.Drawing.Size(16, 512)
        Me.vsbTVG.SmallChange = 22
        Me.vsbTVG.TabIndex = 9
        '
        'panTVGColumns
        '
        Me.panTVGColumns.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panTVGColumns.BackColor = System.Drawing.SystemColors.Control
        Me.panTVGColumns.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.panTVGColumns.Location = New System.Drawing.Point(0, 0)
        Me.panTVGColumns.Margin = New System.Windows.Forms.Padding(0)
        Me.panTVGColumns.MinimumSize = New System.Drawing.Size(590, 38)
        Me.panTVGColumns.Name = "panTVGColumns"
        Me.panTVGColumns.Size = New System.Drawing.Size(928, 38)
        Me.panTVGColumns.TabIndex = 8
        '
        'prErrorProvider
        '
        Me.prErrorProvider.CodigoErro = Nothing
        Me.prErrorProvider.IntervaloValidacaoAutomatica = 0
        Me.prErrorProvider.ValidacaoAutomatica = False
        '
        'panTVGRows
        '
        Me.panTVGRows.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panTVGRows.BackColor = System.Drawing.SystemColors.Control
        Me.panTVGRows.Location = New System.Drawing.Point(0, 38)
        Me.panTVGRows.Margin = New System.Windows.Forms.Padding(0)
        Me.panTVGRows.MinimumSize = New System.Drawing.Size(590, 0)
        Me.panTVGRows.Name = "panTVGRows"
        Me.panTVGRows.Size = New System.Drawing.Size(928, 474)
        Me.panTVGRows.TabIndex = 7
        '
        'CdvTVGBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.vsbTVG)
        Me.Controls.Add(Me.panTVGColumns)
        Me.Controls.Add(Me.panTVGRows)
        Me.Name = "CdvTVGBase"
        Me.Size = New System.Drawing.Size(928, 512)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents vsbTVG As System.Windows.Forms.VScrollBar
    Friend WithEvents panTVGColumns As System.Windows.Forms.Panel
    Friend WithEvents prErrorProvider As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents CdvTVGRow As SELTETOR.CdvTVGRow
    Friend WithEvents panTVGRows As System.Windows.Forms.Panel

End Class
