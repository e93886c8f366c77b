Namespace MDI.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Sobre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sobre))
        Me.cmdConfiguracao = New System.Windows.Forms.Button
        Me.lblMemUso = New System.Windows.Forms.Label
        Me.lblMemAtual = New System.Windows.Forms.Label
        Me.lblMemInicial = New System.Windows.Forms.Label
        Me.cmdVersoes = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdModulos = New System.Windows.Forms.Button
        Me.fraDivisor = New System.Windows.Forms.GroupBox
        Me.lblVersaoSistema = New System.Windows.Forms.Label
        Me.lblTituloLicenca = New System.Windows.Forms.Label
        Me.lblLicenca = New System.Windows.Forms.Label
        Me.lblAviso = New System.Windows.Forms.Label
        Me.lblVersaoMTM = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.imgIcon = New System.Windows.Forms.PictureBox
        Me.lblDescricaoSistema = New System.Windows.Forms.Label
        Me.lblNomeSistema = New System.Windows.Forms.Label
        Me.imgSobre = New System.Windows.Forms.PictureBox
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSobre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdConfiguracao
        '
        Me.cmdConfiguracao.BackColor = System.Drawing.SystemColors.Control
        Me.cmdConfiguracao.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdConfiguracao.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfiguracao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdConfiguracao.Location = New System.Drawing.Point(309, 302)
        Me.cmdConfiguracao.Name = "cmdConfiguracao"
        Me.cmdConfiguracao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdConfiguracao.Size = New System.Drawing.Size(93, 22)
        Me.cmdConfiguracao.TabIndex = 35
        Me.cmdConfiguracao.Text = "&Configuração..."
        Me.cmdConfiguracao.UseVisualStyleBackColor = False
        '
        'lblMemUso
        '
        Me.lblMemUso.AutoSize = True
        Me.lblMemUso.Location = New System.Drawing.Point(10, 232)
        Me.lblMemUso.Name = "lblMemUso"
        Me.lblMemUso.Size = New System.Drawing.Size(264, 13)
        Me.lblMemUso.TabIndex = 34
        Me.lblMemUso.Text = "Memória alocada desde a abertura do sistema: 999MB"
        '
        'lblMemAtual
        '
        Me.lblMemAtual.AutoSize = True
        Me.lblMemAtual.Location = New System.Drawing.Point(10, 218)
        Me.lblMemAtual.Name = "lblMemAtual"
        Me.lblMemAtual.Size = New System.Drawing.Size(216, 13)
        Me.lblMemAtual.TabIndex = 33
        Me.lblMemAtual.Text = "Memória Disponível neste momento: 999MB"
        '
        'lblMemInicial
        '
        Me.lblMemInicial.AutoSize = True
        Me.lblMemInicial.Location = New System.Drawing.Point(10, 204)
        Me.lblMemInicial.Name = "lblMemInicial"
        Me.lblMemInicial.Size = New System.Drawing.Size(251, 13)
        Me.lblMemInicial.TabIndex = 32
        Me.lblMemInicial.Text = "Memória Disponível na abertura do sistema: 999MB"
        '
        'cmdVersoes
        '
        Me.cmdVersoes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVersoes.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVersoes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVersoes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVersoes.Location = New System.Drawing.Point(309, 246)
        Me.cmdVersoes.Name = "cmdVersoes"
        Me.cmdVersoes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVersoes.Size = New System.Drawing.Size(93, 22)
        Me.cmdVersoes.TabIndex = 28
        Me.cmdVersoes.Text = "&Versões..."
        Me.cmdVersoes.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(309, 330)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(93, 22)
        Me.cmdOK.TabIndex = 24
        Me.cmdOK.Text = "&Fechar"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdModulos
        '
        Me.cmdModulos.BackColor = System.Drawing.SystemColors.Control
        Me.cmdModulos.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdModulos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModulos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdModulos.Location = New System.Drawing.Point(309, 274)
        Me.cmdModulos.Name = "cmdModulos"
        Me.cmdModulos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdModulos.Size = New System.Drawing.Size(93, 22)
        Me.cmdModulos.TabIndex = 25
        Me.cmdModulos.Text = "&Módulos..."
        Me.cmdModulos.UseVisualStyleBackColor = False
        '
        'fraDivisor
        '
        Me.fraDivisor.BackColor = System.Drawing.SystemColors.Control
        Me.fraDivisor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDivisor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDivisor.Location = New System.Drawing.Point(13, 188)
        Me.fraDivisor.Name = "fraDivisor"
        Me.fraDivisor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDivisor.Size = New System.Drawing.Size(389, 8)
        Me.fraDivisor.TabIndex = 18
        Me.fraDivisor.TabStop = False
        '
        'lblVersaoSistema
        '
        Me.lblVersaoSistema.AutoSize = True
        Me.lblVersaoSistema.BackColor = System.Drawing.Color.Transparent
        Me.lblVersaoSistema.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersaoSistema.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersaoSistema.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersaoSistema.Location = New System.Drawing.Point(85, 77)
        Me.lblVersaoSistema.Name = "lblVersaoSistema"
        Me.lblVersaoSistema.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersaoSistema.Size = New System.Drawing.Size(126, 14)
        Me.lblVersaoSistema.TabIndex = 29
        Me.lblVersaoSistema.Text = "Versçao do Sistema"
        '
        'lblTituloLicenca
        '
        Me.lblTituloLicenca.AutoSize = True
        Me.lblTituloLicenca.BackColor = System.Drawing.Color.Transparent
        Me.lblTituloLicenca.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTituloLicenca.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTituloLicenca.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTituloLicenca.Location = New System.Drawing.Point(85, 148)
        Me.lblTituloLicenca.Name = "lblTituloLicenca"
        Me.lblTituloLicenca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTituloLicenca.Size = New System.Drawing.Size(171, 14)
        Me.lblTituloLicenca.TabIndex = 27
        Me.lblTituloLicenca.Text = "Este produto está licenciado para:"
        '
        'lblLicenca
        '
        Me.lblLicenca.BackColor = System.Drawing.Color.Transparent
        Me.lblLicenca.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLicenca.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicenca.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLicenca.Location = New System.Drawing.Point(85, 164)
        Me.lblLicenca.Name = "lblLicenca"
        Me.lblLicenca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLicenca.Size = New System.Drawing.Size(302, 13)
        Me.lblLicenca.TabIndex = 26
        Me.lblLicenca.Text = "ClienteMTM"
        '
        'lblAviso
        '
        Me.lblAviso.BackColor = System.Drawing.Color.Transparent
        Me.lblAviso.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAviso.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.Black
        Me.lblAviso.Location = New System.Drawing.Point(11, 263)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAviso.Size = New System.Drawing.Size(280, 72)
        Me.lblAviso.TabIndex = 23
        Me.lblAviso.Text = resources.GetString("lblAviso.Text")
        '
        'lblVersaoMTM
        '
        Me.lblVersaoMTM.AutoSize = True
        Me.lblVersaoMTM.BackColor = System.Drawing.Color.Transparent
        Me.lblVersaoMTM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersaoMTM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersaoMTM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersaoMTM.Location = New System.Drawing.Point(85, 106)
        Me.lblVersaoMTM.Name = "lblVersaoMTM"
        Me.lblVersaoMTM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersaoMTM.Size = New System.Drawing.Size(65, 13)
        Me.lblVersaoMTM.TabIndex = 22
        Me.lblVersaoMTM.Text = "Versão 0.00"
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCopyright.Location = New System.Drawing.Point(85, 126)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCopyright.Size = New System.Drawing.Size(62, 14)
        Me.lblCopyright.TabIndex = 21
        Me.lblCopyright.Text = "Copyright..."
        '
        'imgIcon
        '
        Me.imgIcon.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.imgIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgIcon.Location = New System.Drawing.Point(28, 24)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(32, 32)
        Me.imgIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgIcon.TabIndex = 30
        Me.imgIcon.TabStop = False
        '
        'lblDescricaoSistema
        '
        Me.lblDescricaoSistema.AutoSize = True
        Me.lblDescricaoSistema.BackColor = System.Drawing.Color.Transparent
        Me.lblDescricaoSistema.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescricaoSistema.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescricaoSistema.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDescricaoSistema.Location = New System.Drawing.Point(85, 54)
        Me.lblDescricaoSistema.Name = "lblDescricaoSistema"
        Me.lblDescricaoSistema.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescricaoSistema.Size = New System.Drawing.Size(174, 14)
        Me.lblDescricaoSistema.TabIndex = 20
        Me.lblDescricaoSistema.Text = "Nome completo do Sistema"
        '
        'lblNomeSistema
        '
        Me.lblNomeSistema.BackColor = System.Drawing.Color.Transparent
        Me.lblNomeSistema.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNomeSistema.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeSistema.ForeColor = System.Drawing.Color.Black
        Me.lblNomeSistema.Location = New System.Drawing.Point(83, 8)
        Me.lblNomeSistema.Name = "lblNomeSistema"
        Me.lblNomeSistema.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNomeSistema.Size = New System.Drawing.Size(304, 41)
        Me.lblNomeSistema.TabIndex = 19
        Me.lblNomeSistema.Text = "Nome Sistema"
        '
        'imgSobre
        '
        Me.imgSobre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgSobre.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgSobre.Image = CType(resources.GetObject("imgSobre.Image"), System.Drawing.Image)
        Me.imgSobre.Location = New System.Drawing.Point(12, 12)
        Me.imgSobre.Name = "imgSobre"
        Me.imgSobre.Size = New System.Drawing.Size(63, 168)
        Me.imgSobre.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgSobre.TabIndex = 31
        Me.imgSobre.TabStop = False
        '
        'Sobre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 365)
        Me.Controls.Add(Me.cmdConfiguracao)
        Me.Controls.Add(Me.lblMemUso)
        Me.Controls.Add(Me.lblMemAtual)
        Me.Controls.Add(Me.lblMemInicial)
        Me.Controls.Add(Me.cmdVersoes)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdModulos)
        Me.Controls.Add(Me.fraDivisor)
        Me.Controls.Add(Me.lblVersaoSistema)
        Me.Controls.Add(Me.lblTituloLicenca)
        Me.Controls.Add(Me.lblLicenca)
        Me.Controls.Add(Me.lblAviso)
        Me.Controls.Add(Me.lblVersaoMTM)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.imgIcon)
        Me.Controls.Add(Me.lblDescricaoSistema)
        Me.Controls.Add(Me.lblNomeSistema)
        Me.Controls.Add(Me.imgSobre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Sobre"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmSobre"
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSobre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdConfiguracao As System.Windows.Forms.Button
    Friend WithEvents lblMemUso As System.Windows.Forms.Label
    Friend WithEvents lblMemAtual As System.Windows.Forms.Label
    Friend WithEvents lblMemInicial As System.Windows.Forms.Label
    Public WithEvents cmdVersoes As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents cmdModulos As System.Windows.Forms.Button
    Public WithEvents fraDivisor As System.Windows.Forms.GroupBox
    Public WithEvents lblVersaoSistema As System.Windows.Forms.Label
    Public WithEvents lblTituloLicenca As System.Windows.Forms.Label
    Public WithEvents lblLicenca As System.Windows.Forms.Label
    Public WithEvents lblAviso As System.Windows.Forms.Label
    Public WithEvents lblVersaoMTM As System.Windows.Forms.Label
    Public WithEvents lblCopyright As System.Windows.Forms.Label
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
    Public WithEvents lblDescricaoSistema As System.Windows.Forms.Label
    Public WithEvents lblNomeSistema As System.Windows.Forms.Label
    Public WithEvents imgSobre As System.Windows.Forms.PictureBox
End Class
End Namespace
