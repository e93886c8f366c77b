Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrazoHomologacao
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
	Public WithEvents cmdCancelar As NorteNix.Controls.Gerais.prButton
	Public WithEvents cmdAjuda As NorteNix.Controls.Gerais.prButton
	Public WithEvents _lvwVinculo_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvwVinculo_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvwVinculo_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvwVinculo_ColumnHeader_4 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvwVinculo_ColumnHeader_5 As System.Windows.Forms.ColumnHeader
	Public WithEvents lvwVinculo As System.Windows.Forms.ListView
	Public WithEvents lblUsuario As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents lblRazao As System.Windows.Forms.Label
	Public WithEvents lblCodCredenciado As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrazoHomologacao))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdCancelar = New NorteNix.Controls.Gerais.prButton()
		Me.cmdAjuda = New NorteNix.Controls.Gerais.prButton()
		Me.lvwVinculo = New System.Windows.Forms.ListView()
		Me._lvwVinculo_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader()
		Me._lvwVinculo_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader()
		Me._lvwVinculo_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader()
		Me._lvwVinculo_ColumnHeader_4 = New System.Windows.Forms.ColumnHeader()
		Me._lvwVinculo_ColumnHeader_5 = New System.Windows.Forms.ColumnHeader()
		Me.lblUsuario = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me._Label1_0 = New System.Windows.Forms.Label()
		Me.lblRazao = New System.Windows.Forms.Label()
		Me.lblCodCredenciado = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.lvwVinculo.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.Text = "Prazo do Credenciamento"
		Me.ClientSize = New System.Drawing.Size(548, 201)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Icon = CType(resources.GetObject("frmPrazoHomologacao.Icon"), System.Drawing.Icon)
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmPrazoHomologacao"
		Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CancelButton = Me.cmdCancelar
		Me.cmdCancelar.Text = "Fechar"
		Me.cmdCancelar.Size = New System.Drawing.Size(84, 22)
		Me.cmdCancelar.Location = New System.Drawing.Point(463, 10)
		Me.cmdCancelar.TabIndex = 0
		Me.cmdCancelar.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancelar.CausesValidation = True
		Me.cmdCancelar.Enabled = True
		Me.cmdCancelar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancelar.TabStop = True
		Me.cmdCancelar.Name = "cmdCancelar"
		Me.cmdAjuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdAjuda.Text = "Aj&uda"
		Me.cmdAjuda.Size = New System.Drawing.Size(84, 22)
		Me.cmdAjuda.Location = New System.Drawing.Point(463, 40)
		Me.cmdAjuda.TabIndex = 1
		Me.cmdAjuda.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAjuda.CausesValidation = True
		Me.cmdAjuda.Enabled = True
		Me.cmdAjuda.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAjuda.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAjuda.TabStop = True
		Me.cmdAjuda.Name = "cmdAjuda"
		Me.lvwVinculo.Size = New System.Drawing.Size(453, 118)
		Me.lvwVinculo.Location = New System.Drawing.Point(4, 78)
		Me.lvwVinculo.TabIndex = 2
		Me.lvwVinculo.View = System.Windows.Forms.View.Details
		Me.lvwVinculo.LabelEdit = False
		Me.lvwVinculo.LabelWrap = True
		Me.lvwVinculo.HideSelection = False
		Me.lvwVinculo.FullRowSelect = True
		Me.lvwVinculo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lvwVinculo.BackColor = System.Drawing.SystemColors.Window
		Me.lvwVinculo.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lvwVinculo.Name = "lvwVinculo"
		Me._lvwVinculo_ColumnHeader_1.Text = "Doc. identidade"
		Me._lvwVinculo_ColumnHeader_1.Width = 170
		Me._lvwVinculo_ColumnHeader_2.Text = "UF"
		Me._lvwVinculo_ColumnHeader_2.Width = 50
		Me._lvwVinculo_ColumnHeader_3.Text = "Tipo profissional"
		Me._lvwVinculo_ColumnHeader_3.Width = 212
		Me._lvwVinculo_ColumnHeader_4.Text = "Data vencimento"
		Me._lvwVinculo_ColumnHeader_4.Width = 165
		Me._lvwVinculo_ColumnHeader_5.Text = "Data vcto GAD"
		Me._lvwVinculo_ColumnHeader_5.Width = 165
		Me.lblUsuario.Text = "lblUsuario"
		Me.lblUsuario.Size = New System.Drawing.Size(46, 13)
		Me.lblUsuario.Location = New System.Drawing.Point(80, 54)
		Me.lblUsuario.TabIndex = 8
		Me.lblUsuario.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblUsuario.BackColor = System.Drawing.Color.Transparent
		Me.lblUsuario.Enabled = True
		Me.lblUsuario.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUsuario.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUsuario.UseMnemonic = True
		Me.lblUsuario.Visible = True
		Me.lblUsuario.AutoSize = True
		Me.lblUsuario.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblUsuario.Name = "lblUsuario"
		Me.Label3.Text = "Usuário:"
		Me.Label3.Size = New System.Drawing.Size(39, 13)
		Me.Label3.Location = New System.Drawing.Point(4, 54)
		Me.Label3.TabIndex = 7
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Enabled = True
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = True
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me._Label1_0.Text = "Razão Social:"
		Me._Label1_0.Size = New System.Drawing.Size(66, 13)
		Me._Label1_0.Location = New System.Drawing.Point(4, 10)
		Me._Label1_0.TabIndex = 6
		Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_0.BackColor = System.Drawing.Color.Transparent
		Me._Label1_0.Enabled = True
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.UseMnemonic = True
		Me._Label1_0.Visible = True
		Me._Label1_0.AutoSize = True
		Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_0.Name = "_Label1_0"
		Me.lblRazao.Text = "XXXXXXXXXXXXXXXX"
		Me.lblRazao.Size = New System.Drawing.Size(112, 13)
		Me.lblRazao.Location = New System.Drawing.Point(80, 10)
		Me.lblRazao.TabIndex = 5
		Me.lblRazao.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblRazao.BackColor = System.Drawing.Color.Transparent
		Me.lblRazao.Enabled = True
		Me.lblRazao.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRazao.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRazao.UseMnemonic = True
		Me.lblRazao.Visible = True
		Me.lblRazao.AutoSize = True
		Me.lblRazao.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblRazao.Name = "lblRazao"
		Me.lblCodCredenciado.Text = "CodCredenciado"
		Me.lblCodCredenciado.Size = New System.Drawing.Size(79, 13)
		Me.lblCodCredenciado.Location = New System.Drawing.Point(80, 32)
		Me.lblCodCredenciado.TabIndex = 4
		Me.lblCodCredenciado.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblCodCredenciado.BackColor = System.Drawing.Color.Transparent
		Me.lblCodCredenciado.Enabled = True
		Me.lblCodCredenciado.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCodCredenciado.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCodCredenciado.UseMnemonic = True
		Me.lblCodCredenciado.Visible = True
		Me.lblCodCredenciado.AutoSize = True
		Me.lblCodCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblCodCredenciado.Name = "lblCodCredenciado"
		Me.Label7.Text = "Credenciado:"
		Me.Label7.Size = New System.Drawing.Size(63, 13)
		Me.Label7.Location = New System.Drawing.Point(4, 32)
		Me.Label7.TabIndex = 3
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Enabled = True
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.UseMnemonic = True
		Me.Label7.Visible = True
		Me.Label7.AutoSize = True
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label7.Name = "Label7"
		Me.Controls.Add(cmdCancelar)
		Me.Controls.Add(cmdAjuda)
		Me.Controls.Add(lvwVinculo)
		Me.Controls.Add(lblUsuario)
		Me.Controls.Add(Label3)
		Me.Controls.Add(_Label1_0)
		Me.Controls.Add(lblRazao)
		Me.Controls.Add(lblCodCredenciado)
		Me.Controls.Add(Label7)
		Me.lvwVinculo.Columns.Add(_lvwVinculo_ColumnHeader_1)
		Me.lvwVinculo.Columns.Add(_lvwVinculo_ColumnHeader_2)
		Me.lvwVinculo.Columns.Add(_lvwVinculo_ColumnHeader_3)
		Me.lvwVinculo.Columns.Add(_lvwVinculo_ColumnHeader_4)
		Me.lvwVinculo.Columns.Add(_lvwVinculo_ColumnHeader_5)
		Me.lvwVinculo.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
End Namespace
