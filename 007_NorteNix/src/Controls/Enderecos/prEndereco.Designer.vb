Namespace Controls.Enderecos
Partial Class prEndereco
#Region "Código gerado pelo Windows Form Designer "
    Inherits NorteNix.Controls.prBaseControl
    'Descartar substituições de formulário para limpar a lista de componentes
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdCEP As NorteNix.Controls.Gerais.prButton
    Friend WithEvents cmdLogradouro As NorteNix.Controls.Gerais.prButton
    Friend WithEvents txtLogradouro As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComplemento As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNro As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboMunicipio As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtCEP As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtBairro As NorteNix.Controls.Gerais.prMask
    Friend WithEvents fmEstiloCEP As System.Windows.Forms.Panel
    Friend WithEvents cmdEndereco As NorteNix.Controls.Gerais.prButton
    Friend WithEvents lblEnd1 As System.Windows.Forms.TextBox
    Friend WithEvents lblEnd2 As System.Windows.Forms.TextBox
    Friend WithEvents lblLabel As System.Windows.Forms.Label

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  Não o modifique
    'usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prEndereco))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCEP = New NorteNix.Controls.Gerais.prButton
        Me.cmdLogradouro = New NorteNix.Controls.Gerais.prButton
        Me.fmEstiloCEP = New System.Windows.Forms.Panel
        Me.txtLogradouro = New NorteNix.Controls.Gerais.prMask
        Me.txtComplemento = New NorteNix.Controls.Gerais.prMask
        Me.txtNro = New NorteNix.Controls.Gerais.prMask
        Me.cboMunicipio = New NorteNix.Controls.Gerais.prCombo
        Me.txtCEP = New NorteNix.Controls.Gerais.prMask
        Me.txtBairro = New NorteNix.Controls.Gerais.prMask
        Me.cmdEndereco = New NorteNix.Controls.Gerais.prButton
        Me.lblEnd1 = New System.Windows.Forms.TextBox
        Me.lblEnd2 = New System.Windows.Forms.TextBox
        Me.lblLabel = New System.Windows.Forms.Label
        Me.fmEstiloCEP.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCEP
        '
        Me.cmdCEP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCEP.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdCEP.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdCEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCEP.Image = CType(resources.GetObject("cmdCEP.Image"), System.Drawing.Image)
        Me.cmdCEP.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdCEP.Location = New System.Drawing.Point(98, 0)
        Me.cmdCEP.LockFormOnClick = False
        Me.cmdCEP.Name = "cmdCEP"
        Me.cmdCEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCEP.Size = New System.Drawing.Size(25, 21)
        Me.cmdCEP.TabIndex = 11
        Me.cmdCEP.TabStop = False
        Me.cmdCEP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdCEP, "Clique se desejar localizar o município e logradouro associado ao CEP digitado.")
        Me.cmdCEP.ToolTipText = ""
        '
        'cmdLogradouro
        '
        Me.cmdLogradouro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLogradouro.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLogradouro.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLogradouro.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdLogradouro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLogradouro.Image = CType(resources.GetObject("cmdLogradouro.Image"), System.Drawing.Image)
        Me.cmdLogradouro.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLogradouro.Location = New System.Drawing.Point(368, 27)
        Me.cmdLogradouro.LockFormOnClick = False
        Me.cmdLogradouro.Name = "cmdLogradouro"
        Me.cmdLogradouro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLogradouro.Size = New System.Drawing.Size(25, 21)
        Me.cmdLogradouro.TabIndex = 4
        Me.cmdLogradouro.TabStop = False
        Me.cmdLogradouro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdLogradouro, "Clique se desejar pesquisar um logradouro no banco de dados.")
        Me.cmdLogradouro.ToolTipText = ""
        '
        'fmEstiloCEP
        '
        Me.fmEstiloCEP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fmEstiloCEP.BackColor = System.Drawing.Color.Transparent
        Me.fmEstiloCEP.Controls.Add(Me.cmdCEP)
        Me.fmEstiloCEP.Controls.Add(Me.cmdLogradouro)
        Me.fmEstiloCEP.Controls.Add(Me.txtLogradouro)
        Me.fmEstiloCEP.Controls.Add(Me.txtComplemento)
        Me.fmEstiloCEP.Controls.Add(Me.txtNro)
        Me.fmEstiloCEP.Controls.Add(Me.cboMunicipio)
        Me.fmEstiloCEP.Controls.Add(Me.txtCEP)
        Me.fmEstiloCEP.Controls.Add(Me.txtBairro)
        Me.fmEstiloCEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fmEstiloCEP.Location = New System.Drawing.Point(0, 72)
        Me.fmEstiloCEP.Name = "fmEstiloCEP"
        Me.fmEstiloCEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fmEstiloCEP.Size = New System.Drawing.Size(394, 76)
        Me.fmEstiloCEP.TabIndex = 0
        Me.fmEstiloCEP.Visible = False
        '
        'txtLogradouro
        '
        Me.txtLogradouro.AcceptsReturn = False
        Me.txtLogradouro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLogradouro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLogradouro.CaracteresAceitos = ""
        Me.txtLogradouro.CaracteresNaoAceitos = "-/\"
        Me.txtLogradouro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtLogradouro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLogradouro.LabelText = "Logradouro:"
        Me.txtLogradouro.LeftControl = 69
        Me.txtLogradouro.Location = New System.Drawing.Point(0, 27)
        Me.txtLogradouro.Mask = ""
        Me.txtLogradouro.MaxLength = 0
        Me.txtLogradouro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLogradouro.Multiline = False
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.NoBorderReadOnly = False
        Me.txtLogradouro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtLogradouro.ReadOnly = False
        Me.txtLogradouro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLogradouro.SelTextNoFoco = False
        Me.txtLogradouro.Size = New System.Drawing.Size(366, 20)
        Me.txtLogradouro.SomenteMaiusculas = False
        Me.txtLogradouro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarNaoAceitos
        Me.txtLogradouro.TabIndex = 3
        Me.txtLogradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLogradouro.TextMask = ""
        Me.txtLogradouro.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtLogradouro.ToolTipText = ""
        '
        'txtComplemento
        '
        Me.txtComplemento.AcceptsReturn = False
        Me.txtComplemento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComplemento.CaracteresAceitos = ""
        Me.txtComplemento.CaracteresNaoAceitos = "-/\"
        Me.txtComplemento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtComplemento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComplemento.LabelText = "Complemento:"
        Me.txtComplemento.LeftControl = 79
        Me.txtComplemento.Location = New System.Drawing.Point(81, 54)
        Me.txtComplemento.Mask = ""
        Me.txtComplemento.MaxLength = 15
        Me.txtComplemento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComplemento.Multiline = False
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.NoBorderReadOnly = False
        Me.txtComplemento.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComplemento.ReadOnly = False
        Me.txtComplemento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComplemento.SelTextNoFoco = False
        Me.txtComplemento.Size = New System.Drawing.Size(170, 20)
        Me.txtComplemento.SomenteMaiusculas = False
        Me.txtComplemento.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarNaoAceitos
        Me.txtComplemento.TabIndex = 7
        Me.txtComplemento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComplemento.TextMask = ""
        Me.txtComplemento.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtComplemento.ToolTipText = ""
        '
        'txtNro
        '
        Me.txtNro.AcceptsReturn = False
        Me.txtNro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNro.CaracteresAceitos = ""
        Me.txtNro.CaracteresNaoAceitos = ""
        Me.txtNro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNro.LabelText = "Nº:"
        Me.txtNro.LeftControl = 39
        Me.txtNro.Location = New System.Drawing.Point(0, 54)
        Me.txtNro.Mask = ""
        Me.txtNro.MaxLength = 5
        Me.txtNro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNro.Multiline = False
        Me.txtNro.Name = "txtNro"
        Me.txtNro.NoBorderReadOnly = False
        Me.txtNro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNro.ReadOnly = False
        Me.txtNro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNro.SelTextNoFoco = False
        Me.txtNro.Size = New System.Drawing.Size(74, 20)
        Me.txtNro.SomenteMaiusculas = False
        Me.txtNro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNro.TabIndex = 5
        Me.txtNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNro.TextMask = ""
        Me.txtNro.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNro.ToolTipText = ""
        '
        'cboMunicipio
        '
        Me.cboMunicipio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboMunicipio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboMunicipio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMunicipio.ColDelim = ";"
        Me.cboMunicipio.DisplayMember = ""
        Me.cboMunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboMunicipio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboMunicipio.LabelText = "Município:"
        Me.cboMunicipio.LeftControl = 62
        Me.cboMunicipio.Location = New System.Drawing.Point(127, 1)
        Me.cboMunicipio.MaxLength = 0
        Me.cboMunicipio.Name = "cboMunicipio"
        Me.cboMunicipio.NomeChaveHistorico = ""
        Me.cboMunicipio.ReadOnly = False
        Me.cboMunicipio.Size = New System.Drawing.Size(264, 21)
        Me.cboMunicipio.SomenteMaiusculas = False
        Me.cboMunicipio.Sorted = False
        Me.cboMunicipio.TabIndex = 2
        Me.cboMunicipio.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboMunicipio.ToolTipText = ""
        Me.cboMunicipio.UsarHistorico = False
        Me.cboMunicipio.ValueCol = 1
        Me.cboMunicipio.ValueMember = ""
        '
        'txtCEP
        '
        Me.txtCEP.AcceptsReturn = False
        Me.txtCEP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCEP.CaracteresAceitos = ""
        Me.txtCEP.CaracteresNaoAceitos = ""
        Me.txtCEP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCEP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCEP.LabelText = "CEP:"
        Me.txtCEP.LeftControl = 39
        Me.txtCEP.Location = New System.Drawing.Point(0, 1)
        Me.txtCEP.Mask = "00000\-000"
        Me.txtCEP.MaxLength = 9
        Me.txtCEP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCEP.Multiline = False
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.NoBorderReadOnly = False
        Me.txtCEP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCEP.ReadOnly = False
        Me.txtCEP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCEP.SelTextNoFoco = False
        Me.txtCEP.Size = New System.Drawing.Size(96, 20)
        Me.txtCEP.SomenteMaiusculas = True
        Me.txtCEP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCEP.TabIndex = 1
        Me.txtCEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCEP.TextMask = "     -"
        Me.txtCEP.Tipo = NorteNix.Controls.TipoDigitacao.Mascarado
        Me.txtCEP.ToolTipText = ""
        '
        'txtBairro
        '
        Me.txtBairro.AcceptsReturn = False
        Me.txtBairro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBairro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtBairro.CaracteresAceitos = ""
        Me.txtBairro.CaracteresNaoAceitos = "-/\"
        Me.txtBairro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtBairro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtBairro.LabelText = "Bairro:"
        Me.txtBairro.LeftControl = 39
        Me.txtBairro.Location = New System.Drawing.Point(261, 54)
        Me.txtBairro.Mask = ""
        Me.txtBairro.MaxLength = 0
        Me.txtBairro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtBairro.Multiline = False
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.NoBorderReadOnly = False
        Me.txtBairro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtBairro.ReadOnly = False
        Me.txtBairro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtBairro.SelTextNoFoco = False
        Me.txtBairro.Size = New System.Drawing.Size(130, 20)
        Me.txtBairro.SomenteMaiusculas = False
        Me.txtBairro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarNaoAceitos
        Me.txtBairro.TabIndex = 8
        Me.txtBairro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtBairro.TextMask = ""
        Me.txtBairro.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtBairro.ToolTipText = ""
        '
        'cmdEndereco
        '
        Me.cmdEndereco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEndereco.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEndereco.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdEndereco.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdEndereco.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEndereco.Image = CType(resources.GetObject("cmdEndereco.Image"), System.Drawing.Image)
        Me.cmdEndereco.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdEndereco.Location = New System.Drawing.Point(364, 0)
        Me.cmdEndereco.LockFormOnClick = False
        Me.cmdEndereco.Name = "cmdEndereco"
        Me.cmdEndereco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEndereco.Size = New System.Drawing.Size(25, 21)
        Me.cmdEndereco.TabIndex = 6
        Me.cmdEndereco.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdEndereco.ToolTipText = ""
        '
        'lblEnd1
        '
        Me.lblEnd1.AcceptsReturn = True
        Me.lblEnd1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEnd1.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnd1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblEnd1.Location = New System.Drawing.Point(1, 0)
        Me.lblEnd1.MaxLength = 0
        Me.lblEnd1.Name = "lblEnd1"
        Me.lblEnd1.ReadOnly = True
        Me.lblEnd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnd1.Size = New System.Drawing.Size(363, 20)
        Me.lblEnd1.TabIndex = 10
        Me.lblEnd1.TabStop = False
        '
        'lblEnd2
        '
        Me.lblEnd2.AcceptsReturn = True
        Me.lblEnd2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEnd2.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnd2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblEnd2.Location = New System.Drawing.Point(1, 28)
        Me.lblEnd2.MaxLength = 0
        Me.lblEnd2.Name = "lblEnd2"
        Me.lblEnd2.ReadOnly = True
        Me.lblEnd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnd2.Size = New System.Drawing.Size(388, 20)
        Me.lblEnd2.TabIndex = 9
        Me.lblEnd2.TabStop = False
        '
        'lblLabel
        '
        Me.lblLabel.AutoSize = True
        Me.lblLabel.BackColor = System.Drawing.SystemColors.Control
        Me.lblLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLabel.Location = New System.Drawing.Point(0, 3)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLabel.Size = New System.Drawing.Size(59, 13)
        Me.lblLabel.TabIndex = 12
        Me.lblLabel.Text = "Endereço: "
        '
        'prEndereco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.fmEstiloCEP)
        Me.Controls.Add(Me.cmdEndereco)
        Me.Controls.Add(Me.lblEnd1)
        Me.Controls.Add(Me.lblEnd2)
        Me.Controls.Add(Me.lblLabel)
        Me.Name = "prEndereco"
        Me.Size = New System.Drawing.Size(394, 161)
        Me.fmEstiloCEP.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
End Namespace
