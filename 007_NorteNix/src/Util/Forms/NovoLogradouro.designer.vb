Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class NovoLogradouro
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtNome As NorteNix.Controls.Gerais.prMask
	Public WithEvents txtBairro As NorteNix.Controls.Gerais.prMask
	Public WithEvents txtCEP As NorteNix.Controls.Gerais.prMask
	Public WithEvents framDados As System.Windows.Forms.Panel
	Public WithEvents txtDica As System.Windows.Forms.TextBox
	Public WithEvents cboTipoPrinc As NorteNix.Controls.Gerais.prCombo
	Public WithEvents cboTipo As NorteNix.Controls.Gerais.prCombo
	Public WithEvents txtMunic As NorteNix.Controls.Gerais.prMask
	Public WithEvents cmdCancelar As NorteNix.Controls.Gerais.prButton
	Public WithEvents cmdAjuda As NorteNix.Controls.Gerais.prButton
	Public WithEvents cmdOk As NorteNix.Controls.Gerais.prButton
	Public WithEvents lblOutros As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NovoLogradouro))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.framDados = New System.Windows.Forms.Panel()
        Me.txtNome = New NorteNix.Controls.Gerais.prMask()
        Me.txtBairro = New NorteNix.Controls.Gerais.prMask()
        Me.txtCEP = New NorteNix.Controls.Gerais.prMask()
        Me.txtDica = New System.Windows.Forms.TextBox()
        Me.cboTipoPrinc = New NorteNix.Controls.Gerais.prCombo()
        Me.cboTipo = New NorteNix.Controls.Gerais.prCombo()
        Me.txtMunic = New NorteNix.Controls.Gerais.prMask()
        Me.cmdCancelar = New NorteNix.Controls.Gerais.prButton()
        Me.cmdAjuda = New NorteNix.Controls.Gerais.prButton()
        Me.cmdOk = New NorteNix.Controls.Gerais.prButton()
        Me.lblOutros = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.framDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'framDados
        '
        Me.framDados.BackColor = System.Drawing.SystemColors.Control
        Me.framDados.Controls.Add(Me.txtNome)
        Me.framDados.Controls.Add(Me.txtBairro)
        Me.framDados.Controls.Add(Me.txtCEP)
        Me.framDados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.framDados.Location = New System.Drawing.Point(4, 92)
        Me.framDados.Name = "framDados"
        Me.framDados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.framDados.Size = New System.Drawing.Size(373, 89)
        Me.framDados.TabIndex = 8
        Me.framDados.Text = "Frame1"
        Me.framDados.Visible = False
        '
        'txtNome
        '
        Me.txtNome.AcceptsReturn = False
        Me.txtNome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.CaracteresAceitos = "( )-"
        Me.txtNome.CaracteresNaoAceitos = ""
        Me.txtNome.Enabled = False
        Me.txtNome.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.LabelText = "&Nome:"
        Me.txtNome.LeftControl = 65
        Me.txtNome.Location = New System.Drawing.Point(4, 8)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLength = 40
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNome.ReadOnly = False
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelTextNoFoco = False
        Me.txtNome.Size = New System.Drawing.Size(365, 20)
        Me.txtNome.SomenteMaiusculas = True
        Me.txtNome.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarAceitos
        Me.txtNome.TabIndex = 9
        Me.txtNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumeros
        '
        'txtBairro
        '
        Me.txtBairro.AcceptsReturn = False
        Me.txtBairro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtBairro.CaracteresAceitos = "/-,.( );"
        Me.txtBairro.CaracteresNaoAceitos = ""
        Me.txtBairro.Enabled = False
        Me.txtBairro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtBairro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtBairro.LabelText = "&Bairro:"
        Me.txtBairro.LeftControl = 65
        Me.txtBairro.Location = New System.Drawing.Point(4, 36)
        Me.txtBairro.Mask = ""
        Me.txtBairro.MaxLength = 20
        Me.txtBairro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtBairro.Multiline = False
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.NoBorderReadOnly = False
        Me.txtBairro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtBairro.ReadOnly = False
        Me.txtBairro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtBairro.SelTextNoFoco = False
        Me.txtBairro.Size = New System.Drawing.Size(365, 20)
        Me.txtBairro.SomenteMaiusculas = True
        Me.txtBairro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarAceitos
        Me.txtBairro.TabIndex = 10
        Me.txtBairro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtBairro.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumeros
        '
        'txtCEP
        '
        Me.txtCEP.AcceptsReturn = False
        Me.txtCEP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCEP.CaracteresAceitos = ""
        Me.txtCEP.CaracteresNaoAceitos = ""
        Me.txtCEP.Enabled = False
        Me.txtCEP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCEP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCEP.LabelText = "C&EP:"
        Me.txtCEP.LeftControl = 65
        Me.txtCEP.Location = New System.Drawing.Point(4, 64)
        Me.txtCEP.Mask = "%%%%%-%%%"
        Me.txtCEP.MaxLength = 9
        Me.txtCEP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCEP.Multiline = False
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.NoBorderReadOnly = False
        Me.txtCEP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCEP.ReadOnly = False
        Me.txtCEP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCEP.SelTextNoFoco = False
        Me.txtCEP.Size = New System.Drawing.Size(142, 20)
        Me.txtCEP.SomenteMaiusculas = True
        Me.txtCEP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCEP.TabIndex = 11
        Me.txtCEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCEP.Tipo = NorteNix.Controls.TipoDigitacao.Mascarado
        '
        'txtDica
        '
        Me.txtDica.AcceptsReturn = True
        Me.txtDica.BackColor = System.Drawing.SystemColors.Info
        Me.txtDica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDica.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDica.Location = New System.Drawing.Point(68, 184)
        Me.txtDica.MaxLength = 0
        Me.txtDica.Multiline = True
        Me.txtDica.Name = "txtDica"
        Me.txtDica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDica.Size = New System.Drawing.Size(307, 47)
        Me.txtDica.TabIndex = 7
        Me.txtDica.Text = "Escolha o tipo do logradouro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cboTipoPrinc
        '
        Me.cboTipoPrinc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboTipoPrinc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTipoPrinc.ColDelim = "|"
        Me.cboTipoPrinc.DisplayMember = ""
        Me.cboTipoPrinc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboTipoPrinc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipoPrinc.LabelText = ""
        Me.cboTipoPrinc.LeftControl = 0
        Me.cboTipoPrinc.Location = New System.Drawing.Point(73, 38)
        Me.cboTipoPrinc.MaxLength = 0
        Me.cboTipoPrinc.Name = "cboTipoPrinc"
        Me.cboTipoPrinc.NomeChaveHistorico = ""
        Me.cboTipoPrinc.ReadOnly = False
        Me.cboTipoPrinc.Size = New System.Drawing.Size(300, 21)
        Me.cboTipoPrinc.SomenteMaiusculas = False
        Me.cboTipoPrinc.Sorted = False
        Me.cboTipoPrinc.TabIndex = 6
        Me.cboTipoPrinc.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboTipoPrinc.ToolTipText = ""
        Me.cboTipoPrinc.UsarHistorico = False
        Me.cboTipoPrinc.ValueCol = 1
        Me.cboTipoPrinc.ValueMember = ""
        '
        'cboTipo
        '
        Me.cboTipo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboTipo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTipo.ColDelim = "|"
        Me.cboTipo.DisplayMember = ""
        Me.cboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboTipo.Enabled = False
        Me.cboTipo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipo.LabelText = ""
        Me.cboTipo.LeftControl = 0
        Me.cboTipo.Location = New System.Drawing.Point(73, 68)
        Me.cboTipo.MaxLength = 0
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.NomeChaveHistorico = ""
        Me.cboTipo.ReadOnly = False
        Me.cboTipo.Size = New System.Drawing.Size(300, 21)
        Me.cboTipo.SomenteMaiusculas = False
        Me.cboTipo.Sorted = False
        Me.cboTipo.TabIndex = 1
        Me.cboTipo.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboTipo.ToolTipText = ""
        Me.cboTipo.UsarHistorico = False
        Me.cboTipo.ValueCol = 1
        Me.cboTipo.ValueMember = ""
        Me.cboTipo.Visible = False
        '
        'txtMunic
        '
        Me.txtMunic.AcceptsReturn = False
        Me.txtMunic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMunic.CaracteresAceitos = "& -"
        Me.txtMunic.CaracteresNaoAceitos = ""
        Me.txtMunic.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMunic.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunic.LabelText = "&Município:"
        Me.txtMunic.LeftControl = 65
        Me.txtMunic.Location = New System.Drawing.Point(8, 10)
        Me.txtMunic.Mask = ""
        Me.txtMunic.MaxLength = 86
        Me.txtMunic.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMunic.Multiline = False
        Me.txtMunic.Name = "txtMunic"
        Me.txtMunic.NoBorderReadOnly = False
        Me.txtMunic.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMunic.ReadOnly = True
        Me.txtMunic.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMunic.SelTextNoFoco = False
        Me.txtMunic.Size = New System.Drawing.Size(365, 20)
        Me.txtMunic.SomenteMaiusculas = True
        Me.txtMunic.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarAceitos
        Me.txtMunic.TabIndex = 5
        Me.txtMunic.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunic.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumeros
        '
        'cmdCancelar
        '
        Me.cmdCancelar.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar.Image = Nothing
        Me.cmdCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdCancelar.Location = New System.Drawing.Point(384, 40)
        Me.cmdCancelar.LockFormOnClick = False
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar.Size = New System.Drawing.Size(84, 23)
        Me.cmdCancelar.TabIndex = 3
        Me.cmdCancelar.Text = "&Cancelar"
        Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdAjuda
        '
        Me.cmdAjuda.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAjuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdAjuda.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdAjuda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAjuda.Image = Nothing
        Me.cmdAjuda.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdAjuda.Location = New System.Drawing.Point(384, 72)
        Me.cmdAjuda.LockFormOnClick = False
        Me.cmdAjuda.Name = "cmdAjuda"
        Me.cmdAjuda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAjuda.Size = New System.Drawing.Size(84, 23)
        Me.cmdAjuda.TabIndex = 4
        Me.cmdAjuda.Text = "Aj&uda"
        Me.cmdAjuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdOk.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Image = Nothing
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdOk.Location = New System.Drawing.Point(384, 10)
        Me.cmdOk.LockFormOnClick = False
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 2
        Me.cmdOk.Text = "&OK"
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOutros
        '
        Me.lblOutros.AutoSize = True
        Me.lblOutros.BackColor = System.Drawing.Color.Transparent
        Me.lblOutros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutros.Location = New System.Drawing.Point(8, 70)
        Me.lblOutros.Name = "lblOutros"
        Me.lblOutros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutros.Size = New System.Drawing.Size(41, 13)
        Me.lblOutros.TabIndex = 12
        Me.lblOutros.Text = "&Outros:"
        Me.lblOutros.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "&Tipo:"
        '
        'NovoLogradouro
        '
        Me.AcceptButton = Me.cmdOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(472, 240)
        Me.Controls.Add(Me.framDados)
        Me.Controls.Add(Me.txtDica)
        Me.Controls.Add(Me.cboTipoPrinc)
        Me.Controls.Add(Me.cboTipo)
        Me.Controls.Add(Me.txtMunic)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdAjuda)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.lblOutros)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(183, 262)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NovoLogradouro"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Novo Logradouro"
        Me.framDados.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
End Namespace
