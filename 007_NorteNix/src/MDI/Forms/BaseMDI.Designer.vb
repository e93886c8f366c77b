Namespace MDI.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseMDI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BaseMDI))
        Me.mnuGID = New System.Windows.Forms.MenuStrip
        Me.mnuFileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuALogon = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuALogoff = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuABloquearSessao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuATrocaSenha = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAPropriedades = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuABancosDeDados = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuATabelasGDD = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAConsAutoModulos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAMensagensRecebidas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAListaTrabalho = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuASair = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAcoes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowToolBar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowStatusBar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuJOrganizarJanelas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuJFecharTodasJanelas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuATopicosAjuda = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuASobre = New System.Windows.Forms.ToolStripMenuItem
        Me.tlbGID = New System.Windows.Forms.ToolStrip
        Me.statusGID = New System.Windows.Forms.StatusStrip
        Me.btnCanc = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.tooltipMDI = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureSplash = New System.Windows.Forms.PictureBox
        Me.mnuGID.SuspendLayout()
        Me.statusGID.SuspendLayout()
        CType(Me.PictureSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuGID
        '
        Me.mnuGID.GripMargin = New System.Windows.Forms.Padding(2)
        Me.mnuGID.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.mnuGID.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileMenu, Me.mnuAcoes, Me.mnuViewMenu, Me.mnuWindowsMenu, Me.mnuHelpMenu})
        Me.mnuGID.Location = New System.Drawing.Point(0, 0)
        Me.mnuGID.MdiWindowListItem = Me.mnuWindowsMenu
        Me.mnuGID.Name = "mnuGID"
        Me.mnuGID.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.mnuGID.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuGID.Size = New System.Drawing.Size(632, 24)
        Me.mnuGID.TabIndex = 5
        Me.mnuGID.Text = "MenuStrip"
        '
        'mnuFileMenu
        '
        Me.mnuFileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuALogon, Me.mnuALogoff, Me.mnuABloquearSessao, Me.mnuATrocaSenha, Me.mnuToolStripSeparator9, Me.mnuAPropriedades, Me.mnuABancosDeDados, Me.mnuATabelasGDD, Me.mnuAConsAutoModulos, Me.mnuToolStripSeparator5, Me.mnuAMensagensRecebidas, Me.mnuAListaTrabalho, Me.mnuToolStripSeparator4, Me.mnuASair})
        Me.mnuFileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.mnuFileMenu.Name = "mnuFileMenu"
        Me.mnuFileMenu.Size = New System.Drawing.Size(61, 24)
        Me.mnuFileMenu.Text = "&Arquivo"
        '
        'mnuALogon
        '
        Me.mnuALogon.Image = CType(resources.GetObject("mnuALogon.Image"), System.Drawing.Image)
        Me.mnuALogon.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuALogon.Name = "mnuALogon"
        Me.mnuALogon.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuALogon.Size = New System.Drawing.Size(203, 22)
        Me.mnuALogon.Text = "&Logon..."
        '
        'mnuALogoff
        '
        Me.mnuALogoff.Enabled = False
        Me.mnuALogoff.Image = CType(resources.GetObject("mnuALogoff.Image"), System.Drawing.Image)
        Me.mnuALogoff.Name = "mnuALogoff"
        Me.mnuALogoff.Size = New System.Drawing.Size(203, 22)
        Me.mnuALogoff.Text = "Logoff"
        Me.mnuALogoff.Visible = False
        '
        'mnuABloquearSessao
        '
        Me.mnuABloquearSessao.Image = CType(resources.GetObject("mnuABloquearSessao.Image"), System.Drawing.Image)
        Me.mnuABloquearSessao.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuABloquearSessao.Name = "mnuABloquearSessao"
        Me.mnuABloquearSessao.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.mnuABloquearSessao.Size = New System.Drawing.Size(203, 22)
        Me.mnuABloquearSessao.Text = "&Bloquear Sessão"
        '
        'mnuATrocaSenha
        '
        Me.mnuATrocaSenha.Name = "mnuATrocaSenha"
        Me.mnuATrocaSenha.Size = New System.Drawing.Size(203, 22)
        Me.mnuATrocaSenha.Text = "&Trocar Senha..."
        '
        'mnuToolStripSeparator9
        '
        Me.mnuToolStripSeparator9.Name = "mnuToolStripSeparator9"
        Me.mnuToolStripSeparator9.Size = New System.Drawing.Size(200, 6)
        '
        'mnuAPropriedades
        '
        Me.mnuAPropriedades.Image = CType(resources.GetObject("mnuAPropriedades.Image"), System.Drawing.Image)
        Me.mnuAPropriedades.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAPropriedades.Name = "mnuAPropriedades"
        Me.mnuAPropriedades.Size = New System.Drawing.Size(203, 22)
        Me.mnuAPropriedades.Text = "Preferências..."
        '
        'mnuABancosDeDados
        '
        Me.mnuABancosDeDados.Name = "mnuABancosDeDados"
        Me.mnuABancosDeDados.Size = New System.Drawing.Size(203, 22)
        Me.mnuABancosDeDados.Text = "Bancos de Dados..."
        '
        'mnuATabelasGDD
        '
        Me.mnuATabelasGDD.Image = CType(resources.GetObject("mnuATabelasGDD.Image"), System.Drawing.Image)
        Me.mnuATabelasGDD.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuATabelasGDD.Name = "mnuATabelasGDD"
        Me.mnuATabelasGDD.Size = New System.Drawing.Size(203, 22)
        Me.mnuATabelasGDD.Text = "Atualização de Tabelas..."
        '
        'mnuAConsAutoModulos
        '
        Me.mnuAConsAutoModulos.Name = "mnuAConsAutoModulos"
        Me.mnuAConsAutoModulos.Size = New System.Drawing.Size(203, 22)
        Me.mnuAConsAutoModulos.Text = "Módulos Externos..."
        '
        'mnuToolStripSeparator5
        '
        Me.mnuToolStripSeparator5.Name = "mnuToolStripSeparator5"
        Me.mnuToolStripSeparator5.Size = New System.Drawing.Size(200, 6)
        '
        'mnuAMensagensRecebidas
        '
        Me.mnuAMensagensRecebidas.Name = "mnuAMensagensRecebidas"
        Me.mnuAMensagensRecebidas.Size = New System.Drawing.Size(203, 22)
        Me.mnuAMensagensRecebidas.Text = "Mensagens Recebidas..."
        '
        'mnuAListaTrabalho
        '
        Me.mnuAListaTrabalho.Image = CType(resources.GetObject("mnuAListaTrabalho.Image"), System.Drawing.Image)
        Me.mnuAListaTrabalho.Name = "mnuAListaTrabalho"
        Me.mnuAListaTrabalho.Size = New System.Drawing.Size(203, 22)
        Me.mnuAListaTrabalho.Text = "Lista de Trabalho..."
        Me.mnuAListaTrabalho.Visible = False
        '
        'mnuToolStripSeparator4
        '
        Me.mnuToolStripSeparator4.Name = "mnuToolStripSeparator4"
        Me.mnuToolStripSeparator4.Size = New System.Drawing.Size(200, 6)
        '
        'mnuASair
        '
        Me.mnuASair.Name = "mnuASair"
        Me.mnuASair.Size = New System.Drawing.Size(203, 22)
        Me.mnuASair.Text = "Sai&r"
        '
        'mnuAcoes
        '
        Me.mnuAcoes.Enabled = False
        Me.mnuAcoes.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
        Me.mnuAcoes.Name = "mnuAcoes"
        Me.mnuAcoes.Size = New System.Drawing.Size(51, 24)
        Me.mnuAcoes.Text = "Ações"
        '
        'mnuViewMenu
        '
        Me.mnuViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowToolBar, Me.mnuShowStatusBar})
        Me.mnuViewMenu.Name = "mnuViewMenu"
        Me.mnuViewMenu.Size = New System.Drawing.Size(47, 24)
        Me.mnuViewMenu.Text = "E&xibir"
        '
        'mnuShowToolBar
        '
        Me.mnuShowToolBar.Checked = True
        Me.mnuShowToolBar.CheckOnClick = True
        Me.mnuShowToolBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuShowToolBar.Name = "mnuShowToolBar"
        Me.mnuShowToolBar.Size = New System.Drawing.Size(185, 22)
        Me.mnuShowToolBar.Text = "&Barra de Ferramentas"
        '
        'mnuShowStatusBar
        '
        Me.mnuShowStatusBar.Checked = True
        Me.mnuShowStatusBar.CheckOnClick = True
        Me.mnuShowStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuShowStatusBar.Name = "mnuShowStatusBar"
        Me.mnuShowStatusBar.Size = New System.Drawing.Size(185, 22)
        Me.mnuShowStatusBar.Text = "&Barra de Status"
        '
        'mnuWindowsMenu
        '
        Me.mnuWindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuJOrganizarJanelas, Me.mnuJFecharTodasJanelas})
        Me.mnuWindowsMenu.Name = "mnuWindowsMenu"
        Me.mnuWindowsMenu.Size = New System.Drawing.Size(51, 24)
        Me.mnuWindowsMenu.Text = "&Janela"
        '
        'mnuJOrganizarJanelas
        '
        Me.mnuJOrganizarJanelas.Name = "mnuJOrganizarJanelas"
        Me.mnuJOrganizarJanelas.Size = New System.Drawing.Size(198, 22)
        Me.mnuJOrganizarJanelas.Text = "&Organizar Janelas"
        '
        'mnuJFecharTodasJanelas
        '
        Me.mnuJFecharTodasJanelas.Name = "mnuJFecharTodasJanelas"
        Me.mnuJFecharTodasJanelas.Size = New System.Drawing.Size(198, 22)
        Me.mnuJFecharTodasJanelas.Text = "Fechar Todas as Janelas"
        '
        'mnuHelpMenu
        '
        Me.mnuHelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuATopicosAjuda, Me.mnuToolStripSeparator8, Me.mnuASobre})
        Me.mnuHelpMenu.Name = "mnuHelpMenu"
        Me.mnuHelpMenu.Size = New System.Drawing.Size(50, 24)
        Me.mnuHelpMenu.Text = "Aj&uda"
        '
        'mnuATopicosAjuda
        '
        Me.mnuATopicosAjuda.Image = CType(resources.GetObject("mnuATopicosAjuda.Image"), System.Drawing.Image)
        Me.mnuATopicosAjuda.Name = "mnuATopicosAjuda"
        Me.mnuATopicosAjuda.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.mnuATopicosAjuda.Size = New System.Drawing.Size(244, 22)
        Me.mnuATopicosAjuda.Text = "&Tópicos de Ajuda <sistema>"
        '
        'mnuToolStripSeparator8
        '
        Me.mnuToolStripSeparator8.Name = "mnuToolStripSeparator8"
        Me.mnuToolStripSeparator8.Size = New System.Drawing.Size(241, 6)
        '
        'mnuASobre
        '
        Me.mnuASobre.Name = "mnuASobre"
        Me.mnuASobre.Size = New System.Drawing.Size(244, 22)
        Me.mnuASobre.Text = "&Sobre <sistema>..."
        '
        'tlbGID
        '
        Me.tlbGID.CanOverflow = False
        Me.tlbGID.Location = New System.Drawing.Point(0, 24)
        Me.tlbGID.Name = "tlbGID"
        Me.tlbGID.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tlbGID.Size = New System.Drawing.Size(632, 25)
        Me.tlbGID.TabIndex = 6
        Me.tlbGID.Text = "ToolStrip"
        '
        'statusGID
        '
        Me.statusGID.BackColor = System.Drawing.SystemColors.Control
        Me.statusGID.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCanc, Me.statusLbl1, Me.statusLbl2, Me.statusLbl3, Me.statusLbl4, Me.statusLbl5, Me.statusProgressBar})
        Me.statusGID.Location = New System.Drawing.Point(0, 428)
        Me.statusGID.Name = "statusGID"
        Me.statusGID.Size = New System.Drawing.Size(632, 25)
        Me.statusGID.TabIndex = 7
        Me.statusGID.Text = "StatusStrip"
        '
        'btnCanc
        '
        Me.btnCanc.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.btnCanc.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.btnCanc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCanc.Image = My.Resources.Resources.botaoCancelar_barraStatus
        Me.btnCanc.Name = "btnCanc"
        Me.btnCanc.Size = New System.Drawing.Size(20, 20)
        Me.btnCanc.Text = "Cancelar Transação"
        Me.btnCanc.Visible = False
        '
        'statusLbl1
        '
        Me.statusLbl1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.statusLbl1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl1.Name = "statusLbl1"
        Me.statusLbl1.Size = New System.Drawing.Size(64, 20)
        Me.statusLbl1.Text = "statusLbl1"
        '
        'statusLbl2
        '
        Me.statusLbl2.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl2.Name = "statusLbl2"
        Me.statusLbl2.Size = New System.Drawing.Size(64, 20)
        Me.statusLbl2.Text = "statusLbl2"
        '
        'statusLbl3
        '
        Me.statusLbl3.AutoSize = False
        Me.statusLbl3.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl3.Name = "statusLbl3"
        Me.statusLbl3.Size = New System.Drawing.Size(358, 20)
        Me.statusLbl3.Spring = True
        Me.statusLbl3.Text = "statusLbl3"
        Me.statusLbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusLbl4
        '
        Me.statusLbl4.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl4.Name = "statusLbl4"
        Me.statusLbl4.Size = New System.Drawing.Size(81, 20)
        Me.statusLbl4.Text = "dd/mm/aaaa"
        '
        'statusLbl5
        '
        Me.statusLbl5.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl5.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl5.Name = "statusLbl5"
        Me.statusLbl5.Size = New System.Drawing.Size(50, 20)
        Me.statusLbl5.Text = "hh:mm"
        '
        'statusProgressBar
        '
        Me.statusProgressBar.Name = "statusProgressBar"
        Me.statusProgressBar.Size = New System.Drawing.Size(100, 16)
        Me.statusProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PictureSplash
        '
        Me.PictureSplash.Location = New System.Drawing.Point(47, 96)
        Me.PictureSplash.Name = "PictureSplash"
        Me.PictureSplash.Size = New System.Drawing.Size(174, 144)
        Me.PictureSplash.TabIndex = 17
        Me.PictureSplash.TabStop = False
        '
        'BaseMDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.PictureSplash)
        Me.Controls.Add(Me.tlbGID)
        Me.Controls.Add(Me.mnuGID)
        Me.Controls.Add(Me.statusGID)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mnuGID
        Me.Name = "BaseMDI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TELTALIX Gerenciador de Aplicações"
        Me.mnuGID.ResumeLayout(False)
        Me.mnuGID.PerformLayout()
        Me.statusGID.ResumeLayout(False)
        Me.statusGID.PerformLayout()
        CType(Me.PictureSplash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents mnuATopicosAjuda As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuShowToolBar As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tlbGID As System.Windows.Forms.ToolStrip
    Private WithEvents mnuFileMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuViewMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuHelpMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuWindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents mnuASobre As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuJOrganizarJanelas As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuJFecharTodasJanelas As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tooltipMDI As System.Windows.Forms.ToolTip
    Private WithEvents statusGID As System.Windows.Forms.StatusStrip
    Private WithEvents mnuASair As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuShowStatusBar As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuALogon As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuABloquearSessao As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuATrocaSenha As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuAConsAutoModulos As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuATabelasGDD As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuAPropriedades As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents mnuToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents mnuAMensagensRecebidas As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents statusLbl1 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusLbl2 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusLbl3 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusLbl4 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusLbl5 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents statusProgressBar As System.Windows.Forms.ToolStripProgressBar
    <System.ComponentModel.Browsable(False)> _
    Public WithEvents PictureSplash As System.Windows.Forms.PictureBox
    Private WithEvents mnuGID As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuABancosDeDados As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAcoes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuALogoff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAListaTrabalho As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCanc As System.Windows.Forms.ToolStripStatusLabel
End Class
End Namespace
