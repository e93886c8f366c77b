Namespace Controls.Gerais
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prImagem
    Inherits prBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents imCursor As System.Windows.Forms.ImageList
    Friend WithEvents imgFoto As System.Windows.Forms.PictureBox
    Friend WithEvents picArea As System.Windows.Forms.Panel
    Friend WithEvents vslImgFoto As System.Windows.Forms.VScrollBar
    Friend WithEvents hslImgFoto As System.Windows.Forms.HScrollBar
    Public CommonDialog2Save As System.Windows.Forms.SaveFileDialog
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prImagem))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imCursor = New System.Windows.Forms.ImageList(Me.components)
        Me.picArea = New System.Windows.Forms.Panel
        Me.imgFoto = New System.Windows.Forms.PictureBox
        Me.vslImgFoto = New System.Windows.Forms.VScrollBar
        Me.hslImgFoto = New System.Windows.Forms.HScrollBar
        Me.CommonDialog2Save = New System.Windows.Forms.SaveFileDialog
        Me.toolBarItens = New System.Windows.Forms.ToolStrip
        Me.toolSalvar = New System.Windows.Forms.ToolStripButton
        Me.toolImprimir = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.toolZoomMais = New System.Windows.Forms.ToolStripButton
        Me.toolZoomMenos = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.toolRotacionaEsq = New System.Windows.Forms.ToolStripButton
        Me.toolRotacionaDir = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.toolPagina = New System.Windows.Forms.ToolStripLabel
        Me.toolPaginaAnt = New System.Windows.Forms.ToolStripButton
        Me.toolPaginaSeg = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.picArea.SuspendLayout()
        CType(Me.imgFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toolBarItens.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'imCursor
        '
        Me.imCursor.ImageStream = CType(resources.GetObject("imCursor.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imCursor.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.imCursor.Images.SetKeyName(0, "")
        Me.imCursor.Images.SetKeyName(1, "")
        '
        'picArea
        '
        Me.picArea.BackColor = System.Drawing.SystemColors.Control
        Me.picArea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picArea.Controls.Add(Me.imgFoto)
        Me.picArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picArea.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picArea.Location = New System.Drawing.Point(0, 0)
        Me.picArea.Name = "picArea"
        Me.picArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picArea.Size = New System.Drawing.Size(292, 233)
        Me.picArea.TabIndex = 3
        Me.picArea.TabStop = True
        '
        'imgFoto
        '
        Me.imgFoto.BackColor = System.Drawing.SystemColors.Control
        Me.imgFoto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.imgFoto.Location = New System.Drawing.Point(7, 4)
        Me.imgFoto.Name = "imgFoto"
        Me.imgFoto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.imgFoto.Size = New System.Drawing.Size(49, 37)
        Me.imgFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgFoto.TabIndex = 4
        Me.imgFoto.TabStop = False
        Me.imgFoto.Visible = False
        '
        'vslImgFoto
        '
        Me.vslImgFoto.Dock = System.Windows.Forms.DockStyle.Right
        Me.vslImgFoto.Enabled = False
        Me.vslImgFoto.LargeChange = 1
        Me.vslImgFoto.Location = New System.Drawing.Point(292, 0)
        Me.vslImgFoto.Maximum = 32767
        Me.vslImgFoto.Name = "vslImgFoto"
        Me.vslImgFoto.Size = New System.Drawing.Size(16, 233)
        Me.vslImgFoto.TabIndex = 2
        Me.vslImgFoto.TabStop = True
        '
        'hslImgFoto
        '
        Me.hslImgFoto.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.hslImgFoto.Enabled = False
        Me.hslImgFoto.LargeChange = 1
        Me.hslImgFoto.Location = New System.Drawing.Point(0, 233)
        Me.hslImgFoto.Maximum = 32767
        Me.hslImgFoto.Name = "hslImgFoto"
        Me.hslImgFoto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hslImgFoto.Size = New System.Drawing.Size(308, 16)
        Me.hslImgFoto.TabIndex = 1
        Me.hslImgFoto.TabStop = True
        '
        'toolBarItens
        '
        Me.toolBarItens.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolSalvar, Me.toolImprimir, Me.ToolStripSeparator1, Me.toolZoomMais, Me.toolZoomMenos, Me.ToolStripSeparator2, Me.toolRotacionaEsq, Me.toolRotacionaDir, Me.ToolStripSeparator3, Me.toolPagina, Me.toolPaginaAnt, Me.toolPaginaSeg})
        Me.toolBarItens.Location = New System.Drawing.Point(0, 0)
        Me.toolBarItens.Name = "toolBarItens"
        Me.toolBarItens.Size = New System.Drawing.Size(308, 25)
        Me.toolBarItens.TabIndex = 4
        Me.toolBarItens.Text = "ToolStrip1"
        '
        'toolSalvar
        '
        Me.toolSalvar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolSalvar.Image = CType(resources.GetObject("toolSalvar.Image"), System.Drawing.Image)
        Me.toolSalvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolSalvar.Name = "toolSalvar"
        Me.toolSalvar.Size = New System.Drawing.Size(23, 22)
        Me.toolSalvar.Text = "ToolStripButton1"
        '
        'toolImprimir
        '
        Me.toolImprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolImprimir.Image = CType(resources.GetObject("toolImprimir.Image"), System.Drawing.Image)
        Me.toolImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolImprimir.Name = "toolImprimir"
        Me.toolImprimir.Size = New System.Drawing.Size(23, 22)
        Me.toolImprimir.Text = "ToolStripButton1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'toolZoomMais
        '
        Me.toolZoomMais.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolZoomMais.Image = CType(resources.GetObject("toolZoomMais.Image"), System.Drawing.Image)
        Me.toolZoomMais.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolZoomMais.Name = "toolZoomMais"
        Me.toolZoomMais.Size = New System.Drawing.Size(23, 22)
        Me.toolZoomMais.Text = "ToolStripButton1"
        '
        'toolZoomMenos
        '
        Me.toolZoomMenos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolZoomMenos.Image = CType(resources.GetObject("toolZoomMenos.Image"), System.Drawing.Image)
        Me.toolZoomMenos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolZoomMenos.Name = "toolZoomMenos"
        Me.toolZoomMenos.Size = New System.Drawing.Size(23, 22)
        Me.toolZoomMenos.Text = "ToolStripButton1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'toolRotacionaEsq
        '
        Me.toolRotacionaEsq.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolRotacionaEsq.Image = CType(resources.GetObject("toolRotacionaEsq.Image"), System.Drawing.Image)
        Me.toolRotacionaEsq.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolRotacionaEsq.Name = "toolRotacionaEsq"
        Me.toolRotacionaEsq.Size = New System.Drawing.Size(23, 22)
        Me.toolRotacionaEsq.Text = "ToolStripButton1"
        '
        'toolRotacionaDir
        '
        Me.toolRotacionaDir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolRotacionaDir.Image = CType(resources.GetObject("toolRotacionaDir.Image"), System.Drawing.Image)
        Me.toolRotacionaDir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolRotacionaDir.Name = "toolRotacionaDir"
        Me.toolRotacionaDir.Size = New System.Drawing.Size(23, 22)
        Me.toolRotacionaDir.Text = "ToolStripButton1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'toolPagina
        '
        Me.toolPagina.Name = "toolPagina"
        Me.toolPagina.Size = New System.Drawing.Size(79, 22)
        Me.toolPagina.Text = "Página X de Y"
        '
        'toolPaginaAnt
        '
        Me.toolPaginaAnt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolPaginaAnt.Enabled = False
        Me.toolPaginaAnt.Image = CType(resources.GetObject("toolPaginaAnt.Image"), System.Drawing.Image)
        Me.toolPaginaAnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolPaginaAnt.Name = "toolPaginaAnt"
        Me.toolPaginaAnt.Size = New System.Drawing.Size(23, 22)
        Me.toolPaginaAnt.Text = "ToolStripButton1"
        '
        'toolPaginaSeg
        '
        Me.toolPaginaSeg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolPaginaSeg.Enabled = False
        Me.toolPaginaSeg.Image = CType(resources.GetObject("toolPaginaSeg.Image"), System.Drawing.Image)
        Me.toolPaginaSeg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolPaginaSeg.Name = "toolPaginaSeg"
        Me.toolPaginaSeg.Size = New System.Drawing.Size(23, 22)
        Me.toolPaginaSeg.Text = "ToolStripButton1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.picArea)
        Me.Panel1.Controls.Add(Me.vslImgFoto)
        Me.Panel1.Controls.Add(Me.hslImgFoto)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(308, 249)
        Me.Panel1.TabIndex = 5
        '
        'prImagem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.toolBarItens)
        Me.Name = "prImagem"
        Me.Size = New System.Drawing.Size(308, 274)
        Me.picArea.ResumeLayout(False)
        Me.picArea.PerformLayout()
        CType(Me.imgFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toolBarItens.ResumeLayout(False)
        Me.toolBarItens.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents toolBarItens As System.Windows.Forms.ToolStrip
    Friend WithEvents toolSalvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolZoomMais As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolZoomMenos As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolRotacionaEsq As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolRotacionaDir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolPagina As System.Windows.Forms.ToolStripLabel
    Friend WithEvents toolPaginaAnt As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolPaginaSeg As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
End Namespace
