<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CdvTVGSucata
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CdvTVGSucata))
        Me.panTVGRows = New System.Windows.Forms.Panel
        Me.ilTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.panTVGColumns = New System.Windows.Forms.Panel
        Me.vsbTVG = New System.Windows.Forms.VScrollBar
        Me.SuspendLayout()
        '
        'panTVGRows
        '
        Me.panTVGRows.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panTVGRows.BackColor = System.Drawing.SystemColors.Control
        Me.panTVGRows.Location = New System.Drawing.Point(0, 23)
        Me.panTVGRows.Margin = New System.Windows.Forms.Padding(0)
        Me.panTVGRows.Name = "panTVGRows"
        Me.panTVGRows.Size = New System.Drawing.Size(590, 240)
        Me.panTVGRows.TabIndex = 4
        '
        'ilTreeView
        '
        Me.ilTreeView.ImageStream = CType(resources.GetObject("ilTreeView.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilTreeView.TransparentColor = System.Drawing.Color.Transparent
        Me.ilTreeView.Images.SetKeyName(0, "treeview_line_bottom")
        Me.ilTreeView.Images.SetKeyName(1, "treeview_line_branch")
        Me.ilTreeView.Images.SetKeyName(2, "treeview_line_flat")
        Me.ilTreeView.Images.SetKeyName(3, "treeview_line_top")
        Me.ilTreeView.Images.SetKeyName(4, "treeview_minus_bottom")
        Me.ilTreeView.Images.SetKeyName(5, "treeview_minus_branch")
        Me.ilTreeView.Images.SetKeyName(6, "treeview_minus_top")
        Me.ilTreeView.Images.SetKeyName(7, "treeview_plus_bottom")
        Me.ilTreeView.Images.SetKeyName(8, "treeview_plus_branch")
        Me.ilTreeView.Images.SetKeyName(9, "treeview_plus_top")
        Me.ilTreeView.Images.SetKeyName(10, "treeview_plus")
        Me.ilTreeView.Images.SetKeyName(11, "treeview_minus")
        '
        'panTVGColumns
        '
        Me.panTVGColumns.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panTVGColumns.BackColor = System.Drawing.SystemColors.Control
        Me.panTVGColumns.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.panTVGColumns.Location = New System.Drawing.Point(0, 0)
        Me.panTVGColumns.Margin = New System.Windows.Forms.Padding(0)
        Me.panTVGColumns.Name = "panTVGColumns"
        Me.panTVGColumns.Size = New System.Drawing.Size(590, 38)
        Me.panTVGColumns.TabIndex = 5
        '
        'vsbTVG
        '
        Me.vsbTVG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vsbTVG.LargeChange = 44
        Me.vsbTVG.Location = New System.Drawing.Point(574, 0)
        Me.vsbTVG.Name = "vsbTVG"
        Me.vsbTVG.Size = New System.Drawing.Size(16, 262)
        Me.vsbTVG.SmallChange = 22
        Me.vsbTVG.TabIndex = 6
        Me.vsbTVG.Visible = False
        '
        'CdvTVGSucata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.vsbTVG)
        Me.Controls.Add(Me.panTVGColumns)
        Me.Controls.Add(Me.panTVGRows)
        Me.Name = "CdvTVGSucata"
        Me.Size = New System.Drawing.Size(590, 262)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panTVGRows As System.Windows.Forms.Panel
    Friend WithEvents ilTreeView As System.Windows.Forms.ImageList
    Friend WithEvents panTVGColumns As System.Windows.Forms.Panel
    Friend WithEvents vsbTVG As System.Windows.Forms.VScrollBar
End Class
