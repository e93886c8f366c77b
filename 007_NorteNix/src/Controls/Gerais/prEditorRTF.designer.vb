Namespace Controls.Gerais
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prEditorRTF
    Inherits NorteNix.Controls.prBaseControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picRodape As System.Windows.Forms.Panel
    Friend WithEvents lblPercentual As System.Windows.Forms.Label
    Friend WithEvents rtfRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prEditorRTF))
        Me.picRodape = New System.Windows.Forms.Panel()
        Me.lblPercentual = New System.Windows.Forms.Label()
        Me.rtfRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.picControles = New System.Windows.Forms.Panel()
        Me.tsToolbar = New System.Windows.Forms.ToolStrip()
        Me.chkFontBold = New System.Windows.Forms.ToolStripButton()
        Me.chkFontItalic = New System.Windows.Forms.ToolStripButton()
        Me.chkFontUnderline = New System.Windows.Forms.ToolStripButton()
        Me.chkFontStrikeout = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.chkFormatColor = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.chkAlignLeft = New System.Windows.Forms.ToolStripButton()
        Me.chkAlignCenter = New System.Windows.Forms.ToolStripButton()
        Me.chkAlignRight = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.chkList = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnCut = New System.Windows.Forms.ToolStripButton()
        Me.btnCopy = New System.Windows.Forms.ToolStripButton()
        Me.btnPaste = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cboFontCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.cboSizeCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.cdColor = New System.Windows.Forms.ColorDialog()
        Me.picRodape.SuspendLayout()
        Me.picControles.SuspendLayout()
        Me.tsToolbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'picRodape
        '
        Me.picRodape.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picRodape.Controls.Add(Me.lblPercentual)
        Me.picRodape.Cursor = System.Windows.Forms.Cursors.Default
        Me.picRodape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picRodape.Location = New System.Drawing.Point(0, 107)
        Me.picRodape.Name = "picRodape"
        Me.picRodape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picRodape.Size = New System.Drawing.Size(300, 13)
        Me.picRodape.TabIndex = 25
        Me.picRodape.TabStop = True
        '
        'lblPercentual
        '
        Me.lblPercentual.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPercentual.BackColor = System.Drawing.Color.Transparent
        Me.lblPercentual.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentual.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblPercentual.Location = New System.Drawing.Point(167, 0)
        Me.lblPercentual.Name = "lblPercentual"
        Me.lblPercentual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentual.Size = New System.Drawing.Size(127, 13)
        Me.lblPercentual.TabIndex = 22
        Me.lblPercentual.Text = "Label1"
        Me.lblPercentual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rtfRichTextBox
        '
        Me.rtfRichTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtfRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfRichTextBox.HideSelection = False
        Me.rtfRichTextBox.Location = New System.Drawing.Point(0, 46)
        Me.rtfRichTextBox.Name = "rtfRichTextBox"
        Me.rtfRichTextBox.Size = New System.Drawing.Size(300, 58)
        Me.rtfRichTextBox.TabIndex = 0
        Me.rtfRichTextBox.Text = ""
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'picControles
        '
        Me.picControles.Controls.Add(Me.tsToolbar)
        Me.picControles.Location = New System.Drawing.Point(0, 0)
        Me.picControles.Name = "picControles"
        Me.picControles.Size = New System.Drawing.Size(300, 45)
        Me.picControles.TabIndex = 26
        '
        'tsToolbar
        '
        Me.tsToolbar.GripMargin = New System.Windows.Forms.Padding(0)
        Me.tsToolbar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.chkFontBold, Me.chkFontItalic, Me.chkFontUnderline, Me.chkFontStrikeout, Me.tsSeparator2, Me.chkFormatColor, Me.ToolStripSeparator1, Me.chkAlignLeft, Me.chkAlignCenter, Me.chkAlignRight, Me.tsSeparator3, Me.chkList, Me.ToolStripSeparator2, Me.btnCut, Me.btnCopy, Me.btnPaste, Me.tsSeparator1, Me.cboFontCombo, Me.cboSizeCombo})
        Me.tsToolbar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.tsToolbar.Location = New System.Drawing.Point(0, 0)
        Me.tsToolbar.Name = "tsToolbar"
        Me.tsToolbar.Padding = New System.Windows.Forms.Padding(0)
        Me.tsToolbar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsToolbar.Size = New System.Drawing.Size(300, 46)
        Me.tsToolbar.TabIndex = 1
        '
        'chkFontBold
        '
        Me.chkFontBold.CheckOnClick = True
        Me.chkFontBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkFontBold.Image = CType(resources.GetObject("chkFontBold.Image"), System.Drawing.Image)
        Me.chkFontBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.chkFontBold.Name = "chkFontBold"
        Me.chkFontBold.Size = New System.Drawing.Size(23, 20)
        Me.chkFontBold.ToolTipText = "Negrito"
        '
        'chkFontItalic
        '
        Me.chkFontItalic.CheckOnClick = True
        Me.chkFontItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkFontItalic.Image = CType(resources.GetObject("chkFontItalic.Image"), System.Drawing.Image)
        Me.chkFontItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.chkFontItalic.Name = "chkFontItalic"
        Me.chkFontItalic.Size = New System.Drawing.Size(23, 20)
        Me.chkFontItalic.ToolTipText = "Itálico"
        '
        'chkFontUnderline
        '
        Me.chkFontUnderline.CheckOnClick = True
        Me.chkFontUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkFontUnderline.Image = CType(resources.GetObject("chkFontUnderline.Image"), System.Drawing.Image)
        Me.chkFontUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.chkFontUnderline.Name = "chkFontUnderline"
        Me.chkFontUnderline.Size = New System.Drawing.Size(23, 20)
        Me.chkFontUnderline.ToolTipText = "Sublinhado"
        '
        'chkFontStrikeout
        '
        Me.chkFontStrikeout.CheckOnClick = True
        Me.chkFontStrikeout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkFontStrikeout.Image = CType(resources.GetObject("chkFontStrikeout.Image"), System.Drawing.Image)
        Me.chkFontStrikeout.ImageTransparentColor = System.Drawing.Color.White
        Me.chkFontStrikeout.Name = "chkFontStrikeout"
        Me.chkFontStrikeout.Size = New System.Drawing.Size(23, 20)
        Me.chkFontStrikeout.ToolTipText = "Tachado"
        '
        'tsSeparator2
        '
        Me.tsSeparator2.Name = "tsSeparator2"
        Me.tsSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'chkFormatColor
        '
        Me.chkFormatColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkFormatColor.Image = CType(resources.GetObject("chkFormatColor.Image"), System.Drawing.Image)
        Me.chkFormatColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.chkFormatColor.Name = "chkFormatColor"
        Me.chkFormatColor.Size = New System.Drawing.Size(23, 20)
        Me.chkFormatColor.Text = "ToolStripButton7"
        Me.chkFormatColor.ToolTipText = "Cor da fonte"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'chkAlignLeft
        '
        Me.chkAlignLeft.CheckOnClick = True
        Me.chkAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkAlignLeft.Image = CType(resources.GetObject("chkAlignLeft.Image"), System.Drawing.Image)
        Me.chkAlignLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.chkAlignLeft.Name = "chkAlignLeft"
        Me.chkAlignLeft.Size = New System.Drawing.Size(23, 20)
        Me.chkAlignLeft.ToolTipText = "Alinhar à esquerda"
        '
        'chkAlignCenter
        '
        Me.chkAlignCenter.CheckOnClick = True
        Me.chkAlignCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkAlignCenter.Image = CType(resources.GetObject("chkAlignCenter.Image"), System.Drawing.Image)
        Me.chkAlignCenter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.chkAlignCenter.Name = "chkAlignCenter"
        Me.chkAlignCenter.Size = New System.Drawing.Size(23, 20)
        Me.chkAlignCenter.ToolTipText = "Centralizar"
        '
        'chkAlignRight
        '
        Me.chkAlignRight.CheckOnClick = True
        Me.chkAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkAlignRight.Image = CType(resources.GetObject("chkAlignRight.Image"), System.Drawing.Image)
        Me.chkAlignRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.chkAlignRight.Name = "chkAlignRight"
        Me.chkAlignRight.Size = New System.Drawing.Size(23, 20)
        Me.chkAlignRight.ToolTipText = "Alinhar à direita"
        '
        'tsSeparator3
        '
        Me.tsSeparator3.Name = "tsSeparator3"
        Me.tsSeparator3.Size = New System.Drawing.Size(6, 23)
        '
        'chkList
        '
        Me.chkList.CheckOnClick = True
        Me.chkList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.chkList.Image = CType(resources.GetObject("chkList.Image"), System.Drawing.Image)
        Me.chkList.ImageTransparentColor = System.Drawing.Color.Silver
        Me.chkList.Name = "chkList"
        Me.chkList.Size = New System.Drawing.Size(23, 20)
        Me.chkList.ToolTipText = "Marcadores"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'btnCut
        '
        Me.btnCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCut.Image = CType(resources.GetObject("btnCut.Image"), System.Drawing.Image)
        Me.btnCut.ImageTransparentColor = System.Drawing.Color.Silver
        Me.btnCut.Name = "btnCut"
        Me.btnCut.Size = New System.Drawing.Size(23, 20)
        Me.btnCut.ToolTipText = "Recortar"
        '
        'btnCopy
        '
        Me.btnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCopy.Image = CType(resources.GetObject("btnCopy.Image"), System.Drawing.Image)
        Me.btnCopy.ImageTransparentColor = System.Drawing.Color.Silver
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(23, 20)
        Me.btnCopy.ToolTipText = "Copiar"
        '
        'btnPaste
        '
        Me.btnPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPaste.Image = CType(resources.GetObject("btnPaste.Image"), System.Drawing.Image)
        Me.btnPaste.ImageTransparentColor = System.Drawing.Color.Silver
        Me.btnPaste.Name = "btnPaste"
        Me.btnPaste.Size = New System.Drawing.Size(23, 20)
        Me.btnPaste.ToolTipText = "Colar"
        '
        'tsSeparator1
        '
        Me.tsSeparator1.Name = "tsSeparator1"
        Me.tsSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'cboFontCombo
        '
        Me.cboFontCombo.Name = "cboFontCombo"
        Me.cboFontCombo.Size = New System.Drawing.Size(150, 23)
        Me.cboFontCombo.ToolTipText = "Nome da fonte"
        '
        'cboSizeCombo
        '
        Me.cboSizeCombo.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.cboSizeCombo.Name = "cboSizeCombo"
        Me.cboSizeCombo.Size = New System.Drawing.Size(75, 23)
        Me.cboSizeCombo.ToolTipText = "Tamanho da fonte"
        '
        'cdColor
        '
        Me.cdColor.AllowFullOpen = False
        Me.cdColor.SolidColorOnly = True
        '
        'prEditorRTF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.picControles)
        Me.Controls.Add(Me.rtfRichTextBox)
        Me.Controls.Add(Me.picRodape)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.MinimumSize = New System.Drawing.Size(300, 120)
        Me.Name = "prEditorRTF"
        Me.Size = New System.Drawing.Size(300, 120)
        Me.picRodape.ResumeLayout(False)
        Me.picControles.ResumeLayout(False)
        Me.picControles.PerformLayout()
        Me.tsToolbar.ResumeLayout(False)
        Me.tsToolbar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picControles As System.Windows.Forms.Panel
    Friend WithEvents tsToolbar As System.Windows.Forms.ToolStrip
    Private WithEvents chkFontBold As System.Windows.Forms.ToolStripButton
    Private WithEvents chkFontItalic As System.Windows.Forms.ToolStripButton
    Private WithEvents chkFontUnderline As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkFontStrikeout As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents chkFormatColor As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents chkAlignLeft As System.Windows.Forms.ToolStripButton
    Private WithEvents chkAlignCenter As System.Windows.Forms.ToolStripButton
    Private WithEvents chkAlignRight As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkList As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnCut As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents cboFontCombo As System.Windows.Forms.ToolStripComboBox
    Private WithEvents cboSizeCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cdColor As System.Windows.Forms.ColorDialog

End Class
End Namespace
