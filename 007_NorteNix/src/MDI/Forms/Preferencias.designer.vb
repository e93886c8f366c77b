Namespace MDI.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preferencias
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Preferencias))
        Me.PrFrame1 = New NorteNix.Controls.Gerais.prFrame
        Me.chkImpPreview = New System.Windows.Forms.CheckBox
        Me.chkMenorAreaImp = New System.Windows.Forms.CheckBox
        Me.grpImpPadrao = New System.Windows.Forms.GroupBox
        Me.cboImpPadrao = New NorteNix.Controls.Gerais.prCombo
        Me.tabPreferencias = New System.Windows.Forms.TabControl
        Me.tabGeral = New System.Windows.Forms.TabPage
        Me.PrFrame3 = New NorteNix.Controls.Gerais.prFrame
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnLimparLOG = New NorteNix.Controls.Gerais.prButton
        Me.btnVisualizarLOG = New NorteNix.Controls.Gerais.prButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnMDBs = New NorteNix.Controls.Gerais.prButton
        Me.PrFrame2 = New NorteNix.Controls.Gerais.prFrame
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtQuantHist = New System.Windows.Forms.NumericUpDown
        Me.chkNaoOcultarCriterios = New System.Windows.Forms.CheckBox
        Me.chkBotoes = New System.Windows.Forms.CheckBox
        Me.imgTela = New System.Windows.Forms.PictureBox
        Me.tabSistema = New System.Windows.Forms.TabPage
        Me.prOK = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.PrFrame1.SuspendLayout()
        Me.grpImpPadrao.SuspendLayout()
        Me.tabPreferencias.SuspendLayout()
        Me.tabGeral.SuspendLayout()
        Me.PrFrame3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.PrFrame2.SuspendLayout()
        CType(Me.txtQuantHist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgTela, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrFrame1
        '
        Me.PrFrame1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrFrame1.BackColor = System.Drawing.Color.Transparent
        Me.PrFrame1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrFrame1.Controls.Add(Me.chkImpPreview)
        Me.PrFrame1.Controls.Add(Me.chkMenorAreaImp)
        Me.PrFrame1.Controls.Add(Me.grpImpPadrao)
        Me.PrFrame1.LabelText = ""
        Me.PrFrame1.Location = New System.Drawing.Point(3, 3)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(525, 78)
        Me.PrFrame1.TabIndex = 2
        '
        'chkImpPreview
        '
        Me.chkImpPreview.AutoSize = True
        Me.chkImpPreview.Location = New System.Drawing.Point(267, 59)
        Me.chkImpPreview.Name = "chkImpPreview"
        Me.chkImpPreview.Size = New System.Drawing.Size(108, 17)
        Me.chkImpPreview.TabIndex = 3
        Me.chkImpPreview.Text = "Imprimir no Vídeo"
        Me.chkImpPreview.UseVisualStyleBackColor = True
        '
        'chkMenorAreaImp
        '
        Me.chkMenorAreaImp.AutoSize = True
        Me.chkMenorAreaImp.Location = New System.Drawing.Point(13, 59)
        Me.chkMenorAreaImp.Name = "chkMenorAreaImp"
        Me.chkMenorAreaImp.Size = New System.Drawing.Size(221, 17)
        Me.chkMenorAreaImp.TabIndex = 2
        Me.chkMenorAreaImp.Text = "Impressora com menor área de impressão"
        Me.chkMenorAreaImp.UseVisualStyleBackColor = True
        '
        'grpImpPadrao
        '
        Me.grpImpPadrao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpImpPadrao.Controls.Add(Me.cboImpPadrao)
        Me.grpImpPadrao.Location = New System.Drawing.Point(3, 3)
        Me.grpImpPadrao.Name = "grpImpPadrao"
        Me.grpImpPadrao.Size = New System.Drawing.Size(517, 50)
        Me.grpImpPadrao.TabIndex = 0
        Me.grpImpPadrao.TabStop = False
        Me.grpImpPadrao.Text = "Impressora Padrão"
        '
        'cboImpPadrao
        '
        Me.cboImpPadrao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboImpPadrao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboImpPadrao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboImpPadrao.ColDelim = "|"
        Me.cboImpPadrao.DisplayMember = "ImpNome"
        Me.cboImpPadrao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImpPadrao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboImpPadrao.LabelText = ""
        Me.cboImpPadrao.LeftControl = 0
        Me.cboImpPadrao.Location = New System.Drawing.Point(10, 19)
        Me.cboImpPadrao.MaxLength = 0
        Me.cboImpPadrao.Name = "cboImpPadrao"
        Me.cboImpPadrao.NomeChaveHistorico = ""
        Me.cboImpPadrao.ReadOnly = False
        Me.cboImpPadrao.Size = New System.Drawing.Size(501, 21)
        Me.cboImpPadrao.SomenteMaiusculas = False
        Me.cboImpPadrao.Sorted = False
        Me.cboImpPadrao.TabIndex = 0
        Me.cboImpPadrao.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboImpPadrao.ToolTipText = ""
        Me.cboImpPadrao.UsarHistorico = False
        Me.cboImpPadrao.ValueCol = 0
        Me.cboImpPadrao.ValueMember = "ImpNome"
        '
        'tabPreferencias
        '
        Me.tabPreferencias.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabPreferencias.Controls.Add(Me.tabGeral)
        Me.tabPreferencias.Controls.Add(Me.tabSistema)
        Me.tabPreferencias.Location = New System.Drawing.Point(1, 3)
        Me.tabPreferencias.Name = "tabPreferencias"
        Me.tabPreferencias.SelectedIndex = 0
        Me.tabPreferencias.Size = New System.Drawing.Size(539, 338)
        Me.tabPreferencias.TabIndex = 8
        '
        'tabGeral
        '
        Me.tabGeral.Controls.Add(Me.PrFrame3)
        Me.tabGeral.Controls.Add(Me.PrFrame2)
        Me.tabGeral.Controls.Add(Me.PrFrame1)
        Me.tabGeral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeral.Name = "tabGeral"
        Me.tabGeral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeral.Size = New System.Drawing.Size(531, 312)
        Me.tabGeral.TabIndex = 0
        Me.tabGeral.Text = "Preferências Gerais"
        Me.tabGeral.UseVisualStyleBackColor = True
        '
        'PrFrame3
        '
        Me.PrFrame3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrFrame3.BackColor = System.Drawing.Color.Transparent
        Me.PrFrame3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrFrame3.Controls.Add(Me.TableLayoutPanel1)
        Me.PrFrame3.LabelText = ""
        Me.PrFrame3.Location = New System.Drawing.Point(3, 251)
        Me.PrFrame3.Name = "PrFrame3"
        Me.PrFrame3.Size = New System.Drawing.Size(525, 59)
        Me.PrFrame3.TabIndex = 5
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox3, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(525, 59)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnLimparLOG)
        Me.GroupBox2.Controls.Add(Me.btnVisualizarLOG)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 53)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Log de Erros"
        '
        'btnLimparLOG
        '
        Me.btnLimparLOG.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimparLOG.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimparLOG.Image = CType(resources.GetObject("btnLimparLOG.Image"), System.Drawing.Image)
        Me.btnLimparLOG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimparLOG.Location = New System.Drawing.Point(131, 19)
        Me.btnLimparLOG.LockFormOnClick = False
        Me.btnLimparLOG.Name = "btnLimparLOG"
        Me.btnLimparLOG.Size = New System.Drawing.Size(121, 26)
        Me.btnLimparLOG.TabIndex = 1
        Me.btnLimparLOG.Text = "&Limpar"
        Me.btnLimparLOG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnVisualizarLOG
        '
        Me.btnVisualizarLOG.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnVisualizarLOG.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnVisualizarLOG.Image = CType(resources.GetObject("btnVisualizarLOG.Image"), System.Drawing.Image)
        Me.btnVisualizarLOG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVisualizarLOG.Location = New System.Drawing.Point(10, 19)
        Me.btnVisualizarLOG.LockFormOnClick = False
        Me.btnVisualizarLOG.Name = "btnVisualizarLOG"
        Me.btnVisualizarLOG.Size = New System.Drawing.Size(115, 26)
        Me.btnVisualizarLOG.TabIndex = 0
        Me.btnVisualizarLOG.Text = "&Visualizar"
        Me.btnVisualizarLOG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.btnMDBs)
        Me.GroupBox3.Location = New System.Drawing.Point(265, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(257, 53)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Bancos de Dados"
        '
        'btnMDBs
        '
        Me.btnMDBs.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMDBs.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnMDBs.Image = CType(resources.GetObject("btnMDBs.Image"), System.Drawing.Image)
        Me.btnMDBs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMDBs.Location = New System.Drawing.Point(27, 19)
        Me.btnMDBs.LockFormOnClick = False
        Me.btnMDBs.Name = "btnMDBs"
        Me.btnMDBs.Size = New System.Drawing.Size(209, 26)
        Me.btnMDBs.TabIndex = 2
        Me.btnMDBs.Text = "&Configurar os bancos de dados "
        Me.btnMDBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrFrame2
        '
        Me.PrFrame2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrFrame2.BackColor = System.Drawing.Color.Transparent
        Me.PrFrame2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrFrame2.Controls.Add(Me.Label1)
        Me.PrFrame2.Controls.Add(Me.txtQuantHist)
        Me.PrFrame2.Controls.Add(Me.chkNaoOcultarCriterios)
        Me.PrFrame2.Controls.Add(Me.chkBotoes)
        Me.PrFrame2.Controls.Add(Me.imgTela)
        Me.PrFrame2.LabelText = ""
        Me.PrFrame2.Location = New System.Drawing.Point(3, 85)
        Me.PrFrame2.Name = "PrFrame2"
        Me.PrFrame2.Size = New System.Drawing.Size(525, 160)
        Me.PrFrame2.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "&Nº de entradas recentes salvas nos históricos:"
        '
        'txtQuantHist
        '
        Me.txtQuantHist.Location = New System.Drawing.Point(247, 5)
        Me.txtQuantHist.Name = "txtQuantHist"
        Me.txtQuantHist.Size = New System.Drawing.Size(33, 20)
        Me.txtQuantHist.TabIndex = 6
        '
        'chkNaoOcultarCriterios
        '
        Me.chkNaoOcultarCriterios.Location = New System.Drawing.Point(172, 99)
        Me.chkNaoOcultarCriterios.Name = "chkNaoOcultarCriterios"
        Me.chkNaoOcultarCriterios.Size = New System.Drawing.Size(352, 36)
        Me.chkNaoOcultarCriterios.TabIndex = 5
        Me.chkNaoOcultarCriterios.Text = "Não ocultar automaticamente o painel de critérios após a localização nas listas."
        Me.chkNaoOcultarCriterios.UseVisualStyleBackColor = True
        '
        'chkBotoes
        '
        Me.chkBotoes.Location = New System.Drawing.Point(172, 48)
        Me.chkBotoes.Name = "chkBotoes"
        Me.chkBotoes.Size = New System.Drawing.Size(352, 36)
        Me.chkBotoes.TabIndex = 4
        Me.chkBotoes.Text = "Forçar apresentação de botões em listas com opções no botão direito."
        Me.chkBotoes.UseVisualStyleBackColor = True
        '
        'imgTela
        '
        Me.imgTela.Image = My.Resources.Resources.T
        Me.imgTela.Location = New System.Drawing.Point(10, 30)
        Me.imgTela.Name = "imgTela"
        Me.imgTela.Size = New System.Drawing.Size(156, 121)
        Me.imgTela.TabIndex = 3
        Me.imgTela.TabStop = False
        '
        'tabSistema
        '
        Me.tabSistema.Location = New System.Drawing.Point(4, 22)
        Me.tabSistema.Name = "tabSistema"
        Me.tabSistema.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSistema.Size = New System.Drawing.Size(531, 312)
        Me.tabSistema.TabIndex = 1
        Me.tabSistema.Text = "Preferências do Sistema"
        Me.tabSistema.UseVisualStyleBackColor = True
        '
        'prOK
        '
        Me.prOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Cancelar"
        Me.prOK.FecharText = "Fechar"
        Me.prOK.Location = New System.Drawing.Point(546, 25)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.prOK.ReadOnly = False
        Me.prOK.Size = New System.Drawing.Size(75, 81)
        Me.prOK.TabIndex = 9
        '
        'Preferencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 343)
        Me.Controls.Add(Me.prOK)
        Me.Controls.Add(Me.tabPreferencias)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Preferencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferências"
        Me.PrFrame1.ResumeLayout(False)
        Me.PrFrame1.PerformLayout()
        Me.grpImpPadrao.ResumeLayout(False)
        Me.tabPreferencias.ResumeLayout(False)
        Me.tabGeral.ResumeLayout(False)
        Me.PrFrame3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.PrFrame2.ResumeLayout(False)
        Me.PrFrame2.PerformLayout()
        CType(Me.txtQuantHist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgTela, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpImpPadrao As System.Windows.Forms.GroupBox
    Friend WithEvents cboImpPadrao As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents PrFrame1 As NorteNix.Controls.Gerais.prFrame
    Friend WithEvents chkImpPreview As System.Windows.Forms.CheckBox
    Friend WithEvents chkMenorAreaImp As System.Windows.Forms.CheckBox
    Friend WithEvents tabPreferencias As System.Windows.Forms.TabControl
    Friend WithEvents tabGeral As System.Windows.Forms.TabPage
    Protected Friend WithEvents tabSistema As System.Windows.Forms.TabPage
    Friend WithEvents PrFrame2 As NorteNix.Controls.Gerais.prFrame
    Friend WithEvents imgTela As System.Windows.Forms.PictureBox
    Friend WithEvents chkNaoOcultarCriterios As System.Windows.Forms.CheckBox
    Friend WithEvents chkBotoes As System.Windows.Forms.CheckBox
    Friend WithEvents txtQuantHist As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrFrame3 As NorteNix.Controls.Gerais.prFrame
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnLimparLOG As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnVisualizarLOG As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnMDBs As NorteNix.Controls.Gerais.prButton
    Friend WithEvents prOK As NorteNix.Controls.Gerais.prOkCancelarAjuda
End Class
End Namespace
