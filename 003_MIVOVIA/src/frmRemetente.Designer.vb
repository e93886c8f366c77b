<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemetente
    Inherits NorteNix.MDI.Forms.BaseDadosControle

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btFechar = New NorteNix.Controls.Gerais.prButton()
        Me.btOk = New NorteNix.Controls.Gerais.prButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtTelefone = New NorteNix.Controls.Gerais.prMask()
        Me.txtCPFCNPJ = New NorteNix.Controls.Gerais.prCPFCNPJ()
        Me.txtEmail = New NorteNix.Controls.Gerais.prMask()
        Me.txtNomeRazaoSocial = New NorteNix.Controls.Gerais.prMask()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbCPF = New System.Windows.Forms.RadioButton()
        Me.rbCNPJ = New System.Windows.Forms.RadioButton()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.btOk)
        Me.pnlRodape.Controls.Add(Me.btFechar)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 235)
        Me.pnlRodape.Size = New System.Drawing.Size(578, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.GroupBox1)
        Me.pnlForm.Size = New System.Drawing.Size(578, 174)
        '
        'btFechar
        '
        Me.btFechar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btFechar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btFechar.Image = Nothing
        Me.btFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btFechar.Location = New System.Drawing.Point(500, 3)
        Me.btFechar.LockFormOnClick = False
        Me.btFechar.Name = "btFechar"
        Me.btFechar.Size = New System.Drawing.Size(75, 23)
        Me.btFechar.TabIndex = 8
        Me.btFechar.Text = "Fechar"
        Me.btFechar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btFechar.ToolTipText = ""
        '
        'btOk
        '
        Me.btOk.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btOk.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btOk.Image = Nothing
        Me.btOk.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btOk.Location = New System.Drawing.Point(419, 3)
        Me.btOk.LockFormOnClick = False
        Me.btOk.Name = "btOk"
        Me.btOk.Size = New System.Drawing.Size(75, 23)
        Me.btOk.TabIndex = 7
        Me.btOk.Text = "Ok"
        Me.btOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btOk.ToolTipText = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTelefone)
        Me.GroupBox1.Controls.Add(Me.txtCPFCNPJ)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.txtNomeRazaoSocial)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(553, 165)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtTelefone
        '
        Me.txtTelefone.AcceptsReturn = False
        Me.txtTelefone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTelefone.CaracteresAceitos = ""
        Me.txtTelefone.CaracteresNaoAceitos = ""
        Me.txtTelefone.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTelefone.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTelefone.LabelText = "Telefone:"
        Me.txtTelefone.LeftControl = 120
        Me.txtTelefone.Location = New System.Drawing.Point(7, 98)
        Me.txtTelefone.Mask = "(00) 0000-00000"
        Me.txtTelefone.MaxLength = 15
        Me.txtTelefone.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTelefone.Multiline = False
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.NoBorderReadOnly = True
        Me.txtTelefone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTelefone.ReadOnly = False
        Me.txtTelefone.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTelefone.SelTextNoFoco = True
        Me.txtTelefone.Size = New System.Drawing.Size(217, 20)
        Me.txtTelefone.SomenteMaiusculas = True
        Me.txtTelefone.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tcComumValidacao
        Me.txtTelefone.TabIndex = 5
        Me.txtTelefone.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTelefone.TextMask = "(  )     -"
        Me.txtTelefone.Tipo = NorteNix.Controls.TipoDigitacao.tdNumeroTelefone
        Me.txtTelefone.ToolTipText = ""
        '
        'txtCPFCNPJ
        '
        Me.txtCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPFCNPJ.LabelText = ""
        Me.txtCPFCNPJ.LeftControl = 0
        Me.txtCPFCNPJ.Location = New System.Drawing.Point(126, 65)
        Me.txtCPFCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCPFCNPJ.Name = "txtCPFCNPJ"
        Me.txtCPFCNPJ.NoBorderReadOnly = False
        Me.txtCPFCNPJ.ReadOnly = False
        Me.txtCPFCNPJ.SelTextNoFoco = False
        Me.txtCPFCNPJ.Size = New System.Drawing.Size(130, 20)
        Me.txtCPFCNPJ.TabIndex = 4
        Me.txtCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPFCNPJ.TextMask = "   .   .   -"
        Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtCPFCNPJ.ToolTipText = ""
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = False
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEmail.CaracteresAceitos = ""
        Me.txtEmail.CaracteresNaoAceitos = ""
        Me.txtEmail.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtEmail.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEmail.LabelText = "E-mail:"
        Me.txtEmail.LeftControl = 120
        Me.txtEmail.Location = New System.Drawing.Point(7, 126)
        Me.txtEmail.Mask = ""
        Me.txtEmail.MaxLength = 0
        Me.txtEmail.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEmail.Multiline = False
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.NoBorderReadOnly = False
        Me.txtEmail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEmail.ReadOnly = False
        Me.txtEmail.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEmail.SelTextNoFoco = False
        Me.txtEmail.Size = New System.Drawing.Size(496, 20)
        Me.txtEmail.SomenteMaiusculas = True
        Me.txtEmail.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tcComumValidacao
        Me.txtEmail.TabIndex = 6
        Me.txtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEmail.TextMask = ""
        Me.txtEmail.Tipo = NorteNix.Controls.TipoDigitacao.tdNomeAbreviado
        Me.txtEmail.ToolTipText = ""
        '
        'txtNomeRazaoSocial
        '
        Me.txtNomeRazaoSocial.AcceptsReturn = False
        Me.txtNomeRazaoSocial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeRazaoSocial.CaracteresAceitos = ""
        Me.txtNomeRazaoSocial.CaracteresNaoAceitos = ""
        Me.txtNomeRazaoSocial.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeRazaoSocial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeRazaoSocial.LabelText = "Nome/Razão Social:"
        Me.txtNomeRazaoSocial.LeftControl = 120
        Me.txtNomeRazaoSocial.Location = New System.Drawing.Point(6, 22)
        Me.txtNomeRazaoSocial.Mask = ""
        Me.txtNomeRazaoSocial.MaxLength = 0
        Me.txtNomeRazaoSocial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeRazaoSocial.Multiline = False
        Me.txtNomeRazaoSocial.Name = "txtNomeRazaoSocial"
        Me.txtNomeRazaoSocial.NoBorderReadOnly = False
        Me.txtNomeRazaoSocial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeRazaoSocial.ReadOnly = False
        Me.txtNomeRazaoSocial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeRazaoSocial.SelTextNoFoco = False
        Me.txtNomeRazaoSocial.Size = New System.Drawing.Size(497, 20)
        Me.txtNomeRazaoSocial.SomenteMaiusculas = True
        Me.txtNomeRazaoSocial.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tcComumValidacao
        Me.txtNomeRazaoSocial.TabIndex = 0
        Me.txtNomeRazaoSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeRazaoSocial.TextMask = ""
        Me.txtNomeRazaoSocial.Tipo = NorteNix.Controls.TipoDigitacao.tdNomeAbreviado
        Me.txtNomeRazaoSocial.ToolTipText = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbCPF)
        Me.GroupBox2.Controls.Add(Me.rbCNPJ)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 48)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(115, 44)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'rbCPF
        '
        Me.rbCPF.AutoSize = True
        Me.rbCPF.Location = New System.Drawing.Point(64, 17)
        Me.rbCPF.Name = "rbCPF"
        Me.rbCPF.Size = New System.Drawing.Size(45, 17)
        Me.rbCPF.TabIndex = 3
        Me.rbCPF.Text = "CPF"
        Me.rbCPF.UseVisualStyleBackColor = True
        '
        'rbCNPJ
        '
        Me.rbCNPJ.AutoSize = True
        Me.rbCNPJ.Checked = True
        Me.rbCNPJ.Location = New System.Drawing.Point(6, 17)
        Me.rbCNPJ.Name = "rbCNPJ"
        Me.rbCNPJ.Size = New System.Drawing.Size(52, 17)
        Me.rbCNPJ.TabIndex = 2
        Me.rbCNPJ.TabStop = True
        Me.rbCNPJ.Text = "CNPJ"
        Me.rbCNPJ.UseVisualStyleBackColor = True
        '
        'prValidacao
        '
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'frmRemetente
        '
        Me.AcceptButton = Me.btOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 264)
        Me.Name = "frmRemetente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar Fornecedor"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btOk As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btFechar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCPFCNPJ As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents txtEmail As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeRazaoSocial As NorteNix.Controls.Gerais.prMask
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbCPF As System.Windows.Forms.RadioButton
    Friend WithEvents rbCNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents txtTelefone As NorteNix.Controls.Gerais.prMask
End Class
