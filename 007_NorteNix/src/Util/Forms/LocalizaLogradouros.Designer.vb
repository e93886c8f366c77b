Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LocalizaLogradouros
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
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
	Public WithEvents ucLogradouros1 As NorteNix.Controls.Enderecos.prLogradouros
	Public WithEvents cmdOK As NorteNix.Controls.Gerais.prButton
	Public WithEvents optExata As System.Windows.Forms.RadioButton
	Public WithEvents optContenham As System.Windows.Forms.RadioButton
	Public WithEvents optIniciem As System.Windows.Forms.RadioButton
	Public WithEvents lblExata As System.Windows.Forms.Label
	Public WithEvents lblContenham As System.Windows.Forms.Label
	Public WithEvents lblIniciam As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.Panel
	Public WithEvents optEstadual As System.Windows.Forms.RadioButton
	Public WithEvents optLocal As System.Windows.Forms.RadioButton
	Public WithEvents txtLogradouro As NorteNix.Controls.Gerais.prMask
	Public WithEvents cboMunicipio As NorteNix.Controls.Gerais.prCombo
	Public WithEvents prUF1 As NorteNix.Controls.Gerais.prUF
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.Panel
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents prFrame1 As NorteNix.Controls.Gerais.prFrame
	Public WithEvents cmdAtuTabela As NorteNix.Controls.Gerais.prButton
	Public WithEvents cmdNovo As NorteNix.Controls.Gerais.prButton
	Public WithEvents cmdLocalizar As NorteNix.Controls.Gerais.prButton
	Public WithEvents cmdAjuda As NorteNix.Controls.Gerais.prButton
	Public WithEvents cmdFechar As NorteNix.Controls.Gerais.prButton
	Public WithEvents lblMensagem As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LocalizaLogradouros))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtLogradouro = New NorteNix.Controls.Gerais.prMask
		Me.ucLogradouros1 = New NorteNix.Controls.Enderecos.prLogradouros
		Me.cmdOK = New NorteNix.Controls.Gerais.prButton
		Me.prFrame1 = New NorteNix.Controls.Gerais.prFrame
		Me.Frame2 = New System.Windows.Forms.Panel
		Me.lblIniciam = New System.Windows.Forms.Label
		Me.optExata = New System.Windows.Forms.RadioButton
		Me.optContenham = New System.Windows.Forms.RadioButton
		Me.optIniciem = New System.Windows.Forms.RadioButton
		Me.lblExata = New System.Windows.Forms.Label
		Me.lblContenham = New System.Windows.Forms.Label
		Me.optEstadual = New System.Windows.Forms.RadioButton
		Me.optLocal = New System.Windows.Forms.RadioButton
		Me.Frame1 = New System.Windows.Forms.Panel
		Me.cboMunicipio = New NorteNix.Controls.Gerais.prCombo
		Me.prUF1 = New NorteNix.Controls.Gerais.prUF
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.cmdAtuTabela = New NorteNix.Controls.Gerais.prButton
		Me.cmdNovo = New NorteNix.Controls.Gerais.prButton
		Me.cmdLocalizar = New NorteNix.Controls.Gerais.prButton
		Me.cmdAjuda = New NorteNix.Controls.Gerais.prButton
		Me.cmdFechar = New NorteNix.Controls.Gerais.prButton
		Me.lblMensagem = New System.Windows.Forms.Label
		Me.prFrame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'txtLogradouro
		'
		Me.txtLogradouro.AcceptsReturn = False
		Me.txtLogradouro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtLogradouro.CaracteresAceitos = "( )-"
		Me.txtLogradouro.CaracteresNaoAceitos = ""
		Me.txtLogradouro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
		Me.txtLogradouro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtLogradouro.LabelText = "&Logradouro:"
		Me.txtLogradouro.LeftControl = 70
		Me.txtLogradouro.Location = New System.Drawing.Point(10, 37)
		Me.txtLogradouro.Mask = ""
		Me.txtLogradouro.MaxLength = 30
		Me.txtLogradouro.MinimumSize = New System.Drawing.Size(5, 20)
		Me.txtLogradouro.Multiline = False
		Me.txtLogradouro.Name = "txtLogradouro"
		Me.txtLogradouro.NoBorderReadOnly = False
		Me.txtLogradouro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.txtLogradouro.ReadOnly = False
		Me.txtLogradouro.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtLogradouro.SelTextNoFoco = False
		Me.txtLogradouro.Size = New System.Drawing.Size(470, 20)
		Me.txtLogradouro.SomenteMaiusculas = True
		Me.txtLogradouro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarAceitos
		Me.txtLogradouro.TabIndex = 5
		Me.txtLogradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtLogradouro.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumeros
		Me.ToolTip1.SetToolTip(Me.txtLogradouro, "Digite alguma parte do nome do logradouro sem o tipo (rua, avenida, rodovia, etc)" & _
		". Ex: Salgado Filho, Bento Goncalves, BR 386, RS 040, Filho, Goncalves, 386, 040" & _
		"...")
		'
		'ucLogradouros1
		'
		Me.ucLogradouros1.Location = New System.Drawing.Point(4, 163)
		Me.ucLogradouros1.Name = "ucLogradouros1"
		Me.ucLogradouros1.Size = New System.Drawing.Size(491, 239)
		Me.ucLogradouros1.TabIndex = 7
		Me.ucLogradouros1.Uso = NorteNix.Controls.Enderecos.prLogradouros.OpcoesDeUso.ComCriterio
		'
		'cmdOK
		'
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.None
		Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Image = Nothing
		Me.cmdOK.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdOK.Location = New System.Drawing.Point(500, 5)
		Me.cmdOK.LockFormOnClick = False
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(84, 22)
		Me.cmdOK.TabIndex = 8
		Me.cmdOK.Text = "&OK"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'prFrame1
		'
		Me.prFrame1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.prFrame1.Controls.Add(Me.Frame2)
		Me.prFrame1.Controls.Add(Me.optEstadual)
		Me.prFrame1.Controls.Add(Me.optLocal)
		Me.prFrame1.Controls.Add(Me.txtLogradouro)
		Me.prFrame1.Controls.Add(Me.Frame1)
		Me.prFrame1.Controls.Add(Me.Label3)
		Me.prFrame1.LabelText = ""
		Me.prFrame1.Location = New System.Drawing.Point(4, 4)
		Me.prFrame1.Name = "prFrame1"
		Me.prFrame1.Size = New System.Drawing.Size(491, 150)
		Me.prFrame1.TabIndex = 0
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.Transparent
		Me.Frame2.Controls.Add(Me.lblIniciam)
		Me.Frame2.Controls.Add(Me.optExata)
		Me.Frame2.Controls.Add(Me.optContenham)
		Me.Frame2.Controls.Add(Me.optIniciem)
		Me.Frame2.Controls.Add(Me.lblExata)
		Me.Frame2.Controls.Add(Me.lblContenham)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(7, 60)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(368, 81)
		Me.Frame2.TabIndex = 17
		'
		'lblIniciam
		'
		Me.lblIniciam.AutoSize = True
		Me.lblIniciam.BackColor = System.Drawing.Color.Transparent
		Me.lblIniciam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIniciam.Location = New System.Drawing.Point(23, 13)
		Me.lblIniciam.Name = "lblIniciam"
		Me.lblIniciam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIniciam.Size = New System.Drawing.Size(161, 13)
		Me.lblIniciam.TabIndex = 21
		Me.lblIniciam.Text = "Logradouros que iniciam com  ' '."
		'
		'optExata
		'
		Me.optExata.BackColor = System.Drawing.Color.Transparent
		Me.optExata.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optExata.Location = New System.Drawing.Point(4, 56)
		Me.optExata.Name = "optExata"
		Me.optExata.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optExata.Size = New System.Drawing.Size(23, 17)
		Me.optExata.TabIndex = 20
		Me.optExata.TabStop = True
		Me.optExata.UseVisualStyleBackColor = False
		'
		'optContenham
		'
		Me.optContenham.BackColor = System.Drawing.Color.Transparent
		Me.optContenham.Checked = True
		Me.optContenham.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optContenham.Location = New System.Drawing.Point(4, 35)
		Me.optContenham.Name = "optContenham"
		Me.optContenham.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optContenham.Size = New System.Drawing.Size(23, 17)
		Me.optContenham.TabIndex = 19
		Me.optContenham.TabStop = True
		Me.optContenham.UseVisualStyleBackColor = False
		'
		'optIniciem
		'
		Me.optIniciem.BackColor = System.Drawing.Color.Transparent
		Me.optIniciem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optIniciem.Location = New System.Drawing.Point(4, 14)
		Me.optIniciem.Name = "optIniciem"
		Me.optIniciem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optIniciem.Size = New System.Drawing.Size(25, 17)
		Me.optIniciem.TabIndex = 18
		Me.optIniciem.TabStop = True
		Me.optIniciem.UseVisualStyleBackColor = False
		'
		'lblExata
		'
		Me.lblExata.AutoSize = True
		Me.lblExata.BackColor = System.Drawing.Color.Transparent
		Me.lblExata.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblExata.Location = New System.Drawing.Point(23, 56)
		Me.lblExata.Name = "lblExata"
		Me.lblExata.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblExata.Size = New System.Drawing.Size(172, 13)
		Me.lblExata.TabIndex = 23
		Me.lblExata.Text = "Logradouros que sejam iguais à  ' '."
		'
		'lblContenham
		'
		Me.lblContenham.AutoSize = True
		Me.lblContenham.BackColor = System.Drawing.Color.Transparent
		Me.lblContenham.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblContenham.Location = New System.Drawing.Point(23, 34)
		Me.lblContenham.Name = "lblContenham"
		Me.lblContenham.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblContenham.Size = New System.Drawing.Size(159, 13)
		Me.lblContenham.TabIndex = 22
		Me.lblContenham.Text = "Logradouros que contenham  ' '."
		'
		'optEstadual
		'
		Me.optEstadual.BackColor = System.Drawing.Color.Transparent
		Me.optEstadual.Checked = True
		Me.optEstadual.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optEstadual.Location = New System.Drawing.Point(389, 76)
		Me.optEstadual.Name = "optEstadual"
		Me.optEstadual.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optEstadual.Size = New System.Drawing.Size(96, 17)
		Me.optEstadual.TabIndex = 12
		Me.optEstadual.TabStop = True
		Me.optEstadual.Text = "Base &Estadual"
		Me.optEstadual.UseVisualStyleBackColor = False
		Me.optEstadual.Visible = False
		'
		'optLocal
		'
		Me.optLocal.BackColor = System.Drawing.Color.Transparent
		Me.optLocal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLocal.Location = New System.Drawing.Point(389, 100)
		Me.optLocal.Name = "optLocal"
		Me.optLocal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLocal.Size = New System.Drawing.Size(100, 17)
		Me.optLocal.TabIndex = 11
		Me.optLocal.TabStop = True
		Me.optLocal.Text = "Base L&ocal"
		Me.optLocal.UseVisualStyleBackColor = False
		Me.optLocal.Visible = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.Transparent
		Me.Frame1.Controls.Add(Me.cboMunicipio)
		Me.Frame1.Controls.Add(Me.prUF1)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(68, 4)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(415, 57)
		Me.Frame1.TabIndex = 16
		'
		'cboMunicipio
		'
		Me.cboMunicipio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
		Me.cboMunicipio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.cboMunicipio.ColDelim = ";"
		Me.cboMunicipio.DisplayMember = ""
		Me.cboMunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
		Me.cboMunicipio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.cboMunicipio.LabelText = ""
		Me.cboMunicipio.LeftControl = 0
		Me.cboMunicipio.Location = New System.Drawing.Point(121, 7)
		Me.cboMunicipio.MaxLength = 0
		Me.cboMunicipio.Name = "cboMunicipio"
		Me.cboMunicipio.NomeChaveHistorico = ""
		Me.cboMunicipio.ReadOnly = False
		Me.cboMunicipio.Size = New System.Drawing.Size(291, 21)
		Me.cboMunicipio.SomenteMaiusculas = False
		Me.cboMunicipio.Sorted = False
		Me.cboMunicipio.TabIndex = 4
		Me.cboMunicipio.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
		Me.cboMunicipio.ToolTipText = ""
		Me.cboMunicipio.UsarHistorico = False
		Me.cboMunicipio.ValueCol = 1
		Me.cboMunicipio.ValueMember = ""
		'
		'prUF1
		'
		Me.prUF1.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.prUF1.LabelText = ""
		Me.prUF1.LeftControl = 0
		Me.prUF1.Location = New System.Drawing.Point(12, 7)
		Me.prUF1.Name = "prUF1"
		Me.prUF1.ReadOnly = False
		Me.prUF1.RetirarUF = ""
		Me.prUF1.Size = New System.Drawing.Size(45, 21)
		Me.prUF1.TabIndex = 2
		Me.prUF1.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
		Me.prUF1.ToolTipText = ""
		Me.prUF1.UFsRENAINF = False
		Me.prUF1.UsarEstrangeira = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(63, 10)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(57, 13)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "&Município:"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(9, 15)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(27, 13)
		Me.Label3.TabIndex = 1
		Me.Label3.Text = "U&F: "
		'
		'cmdAtuTabela
		'
		Me.cmdAtuTabela.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAtuTabela.DialogResult = System.Windows.Forms.DialogResult.None
		Me.cmdAtuTabela.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.cmdAtuTabela.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAtuTabela.Image = Nothing
		Me.cmdAtuTabela.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdAtuTabela.Location = New System.Drawing.Point(500, 255)
		Me.cmdAtuTabela.LockFormOnClick = False
		Me.cmdAtuTabela.Name = "cmdAtuTabela"
		Me.cmdAtuTabela.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAtuTabela.Size = New System.Drawing.Size(84, 22)
		Me.cmdAtuTabela.TabIndex = 14
		Me.cmdAtuTabela.Text = "Atualizar"
		Me.cmdAtuTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'cmdNovo
		'
		Me.cmdNovo.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNovo.DialogResult = System.Windows.Forms.DialogResult.None
		Me.cmdNovo.Enabled = False
		Me.cmdNovo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.cmdNovo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNovo.Image = Nothing
		Me.cmdNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdNovo.Location = New System.Drawing.Point(500, 130)
		Me.cmdNovo.LockFormOnClick = False
		Me.cmdNovo.Name = "cmdNovo"
		Me.cmdNovo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNovo.Size = New System.Drawing.Size(84, 22)
		Me.cmdNovo.TabIndex = 13
		Me.cmdNovo.Text = "&Novo..."
		Me.cmdNovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'cmdLocalizar
		'
		Me.cmdLocalizar.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLocalizar.DialogResult = System.Windows.Forms.DialogResult.None
		Me.cmdLocalizar.Enabled = False
		Me.cmdLocalizar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.cmdLocalizar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLocalizar.Image = Nothing
		Me.cmdLocalizar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdLocalizar.Location = New System.Drawing.Point(500, 99)
		Me.cmdLocalizar.LockFormOnClick = False
		Me.cmdLocalizar.Name = "cmdLocalizar"
		Me.cmdLocalizar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLocalizar.Size = New System.Drawing.Size(84, 22)
		Me.cmdLocalizar.TabIndex = 6
		Me.cmdLocalizar.Text = "&Localizar"
		Me.cmdLocalizar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'cmdAjuda
		'
		Me.cmdAjuda.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAjuda.DialogResult = System.Windows.Forms.DialogResult.None
		Me.cmdAjuda.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.cmdAjuda.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAjuda.Image = Nothing
		Me.cmdAjuda.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdAjuda.Location = New System.Drawing.Point(500, 59)
		Me.cmdAjuda.LockFormOnClick = False
		Me.cmdAjuda.Name = "cmdAjuda"
		Me.cmdAjuda.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAjuda.Size = New System.Drawing.Size(84, 22)
		Me.cmdAjuda.TabIndex = 10
		Me.cmdAjuda.Text = "Aj&uda"
		Me.cmdAjuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'cmdFechar
		'
		Me.cmdFechar.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFechar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdFechar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.cmdFechar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFechar.Image = Nothing
		Me.cmdFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdFechar.Location = New System.Drawing.Point(500, 32)
		Me.cmdFechar.LockFormOnClick = False
		Me.cmdFechar.Name = "cmdFechar"
		Me.cmdFechar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFechar.Size = New System.Drawing.Size(84, 22)
		Me.cmdFechar.TabIndex = 9
		Me.cmdFechar.Text = "&Cancelar"
		Me.cmdFechar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblMensagem
		'
		Me.lblMensagem.AutoSize = True
		Me.lblMensagem.BackColor = System.Drawing.Color.Transparent
		Me.lblMensagem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMensagem.Location = New System.Drawing.Point(18, 313)
		Me.lblMensagem.Name = "lblMensagem"
		Me.lblMensagem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMensagem.Size = New System.Drawing.Size(0, 13)
		Me.lblMensagem.TabIndex = 15
		'
		'LocalizaLogradouros
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.cmdFechar
		Me.ClientSize = New System.Drawing.Size(586, 414)
		Me.Controls.Add(Me.ucLogradouros1)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.prFrame1)
		Me.Controls.Add(Me.cmdAtuTabela)
		Me.Controls.Add(Me.cmdNovo)
		Me.Controls.Add(Me.cmdLocalizar)
		Me.Controls.Add(Me.cmdAjuda)
		Me.Controls.Add(Me.cmdFechar)
		Me.Controls.Add(Me.lblMensagem)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(138, 157)
		Me.MaximizeBox = False
		Me.Name = "LocalizaLogradouros"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Logradouros"
		Me.prFrame1.ResumeLayout(False)
		Me.prFrame1.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
End Namespace
