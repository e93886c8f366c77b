Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CapturaEndereco
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents optExata As System.Windows.Forms.RadioButton
    Public WithEvents optContenham As System.Windows.Forms.RadioButton
    Public WithEvents optIniciam As System.Windows.Forms.RadioButton
    Public WithEvents lblExata As System.Windows.Forms.Label
    Public WithEvents lblContenham As System.Windows.Forms.Label
    Public WithEvents lblIniciam As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents optEstadual As System.Windows.Forms.RadioButton
    Public WithEvents optLocal As System.Windows.Forms.RadioButton
    Public WithEvents fmBase As System.Windows.Forms.GroupBox
    Public WithEvents ucLogradouros1 As NorteNix.Controls.Enderecos.prLogradouros
    Public WithEvents cmdNovo As NorteNix.Controls.Gerais.prButton
    Public WithEvents cmdLocMunic As NorteNix.Controls.Gerais.prButton
    Public WithEvents cboPais As NorteNix.Controls.Gerais.prCombo
    Public WithEvents cmdLogradouro As NorteNix.Controls.Gerais.prButton
    Public WithEvents cboUF As NorteNix.Controls.Gerais.prUF
    Public WithEvents cboMunicipio As NorteNix.Controls.Gerais.prCombo
    Public WithEvents txtLogradouro As NorteNix.Controls.Gerais.prMask
    Public WithEvents txtNro As NorteNix.Controls.Gerais.prMask
    Public WithEvents txtCompl As NorteNix.Controls.Gerais.prMask
    Public WithEvents txtCEP As NorteNix.Controls.Gerais.prMask
    Public WithEvents lblPais As System.Windows.Forms.Label
    Public WithEvents lblMunicipio As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CapturaEndereco))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdLocMunic = New NorteNix.Controls.Gerais.prButton
        Me.cmdLogradouro = New NorteNix.Controls.Gerais.prButton
        Me.txtLogradouro = New NorteNix.Controls.Gerais.prMask
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.optExata = New System.Windows.Forms.RadioButton
        Me.optContenham = New System.Windows.Forms.RadioButton
        Me.optIniciam = New System.Windows.Forms.RadioButton
        Me.lblExata = New System.Windows.Forms.Label
        Me.lblContenham = New System.Windows.Forms.Label
        Me.lblIniciam = New System.Windows.Forms.Label
        Me.fmBase = New System.Windows.Forms.GroupBox
        Me.optEstadual = New System.Windows.Forms.RadioButton
        Me.optLocal = New System.Windows.Forms.RadioButton
        Me.ucLogradouros1 = New NorteNix.Controls.Enderecos.prLogradouros
        Me.cmdNovo = New NorteNix.Controls.Gerais.prButton
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.cboPais = New NorteNix.Controls.Gerais.prCombo
        Me.cboUF = New NorteNix.Controls.Gerais.prUF
        Me.cboMunicipio = New NorteNix.Controls.Gerais.prCombo
        Me.txtNro = New NorteNix.Controls.Gerais.prMask
        Me.txtCompl = New NorteNix.Controls.Gerais.prMask
        Me.txtCEP = New NorteNix.Controls.Gerais.prMask
        Me.lblPais = New System.Windows.Forms.Label
        Me.lblMunicipio = New System.Windows.Forms.Label
        Me.PrOkCancelarAjuda1 = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.optDNE = New System.Windows.Forms.RadioButton
        Me.Frame1.SuspendLayout()
        Me.fmBase.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdLocMunic
        '
        Me.cmdLocMunic.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLocMunic.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLocMunic.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdLocMunic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLocMunic.Image = CType(resources.GetObject("cmdLocMunic.Image"), System.Drawing.Image)
        Me.cmdLocMunic.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLocMunic.Location = New System.Drawing.Point(0, 0)
        Me.cmdLocMunic.LockFormOnClick = False
        Me.cmdLocMunic.Name = "cmdLocMunic"
        Me.cmdLocMunic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLocMunic.Size = New System.Drawing.Size(25, 21)
        Me.cmdLocMunic.TabIndex = 19
        Me.cmdLocMunic.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdLocMunic, "Incluir informações do Documento")
        Me.cmdLocMunic.ToolTipText = ""
        Me.cmdLocMunic.Visible = False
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
        Me.cmdLogradouro.Location = New System.Drawing.Point(497, 65)
        Me.cmdLogradouro.LockFormOnClick = False
        Me.cmdLogradouro.Name = "cmdLogradouro"
        Me.cmdLogradouro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLogradouro.Size = New System.Drawing.Size(25, 21)
        Me.cmdLogradouro.TabIndex = 3
        Me.cmdLogradouro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdLogradouro, "Clique para pesquisar o logradouro digitado.")
        Me.cmdLogradouro.ToolTipText = ""
        '
        'txtLogradouro
        '
        Me.txtLogradouro.AcceptsReturn = False
        Me.txtLogradouro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLogradouro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLogradouro.CaracteresAceitos = "( )-"
        Me.txtLogradouro.CaracteresNaoAceitos = ""
        Me.txtLogradouro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtLogradouro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLogradouro.LabelText = "Logra&douro:"
        Me.txtLogradouro.LeftControl = 70
        Me.txtLogradouro.Location = New System.Drawing.Point(8, 66)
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
        Me.txtLogradouro.Size = New System.Drawing.Size(489, 20)
        Me.txtLogradouro.SomenteMaiusculas = True
        Me.txtLogradouro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtLogradouro.TabIndex = 2
        Me.txtLogradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLogradouro.TextMask = ""
        Me.txtLogradouro.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumerosEspacoHifen
        Me.ToolTip1.SetToolTip(Me.txtLogradouro, "Digite alguma parte do nome do logradouro sem o tipo (rua, avenida, rodovia, etc)" & _
                ". Ex: Salgado Filho, Bento Goncalves, BR 386, RS 040, Filho, Goncalves, 386, 04" & _
                "0...")
        Me.txtLogradouro.ToolTipText = ""
        '
        'Frame1
        '
        Me.Frame1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.optExata)
        Me.Frame1.Controls.Add(Me.optContenham)
        Me.Frame1.Controls.Add(Me.optIniciam)
        Me.Frame1.Controls.Add(Me.lblExata)
        Me.Frame1.Controls.Add(Me.lblContenham)
        Me.Frame1.Controls.Add(Me.lblIniciam)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(6, 129)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(503, 79)
        Me.Frame1.TabIndex = 20
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Filtros da Pesquisa"
        '
        'optExata
        '
        Me.optExata.BackColor = System.Drawing.SystemColors.Control
        Me.optExata.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optExata.Location = New System.Drawing.Point(41, 57)
        Me.optExata.Name = "optExata"
        Me.optExata.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optExata.Size = New System.Drawing.Size(22, 17)
        Me.optExata.TabIndex = 23
        Me.optExata.TabStop = True
        Me.optExata.UseVisualStyleBackColor = False
        '
        'optContenham
        '
        Me.optContenham.BackColor = System.Drawing.SystemColors.Control
        Me.optContenham.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optContenham.Location = New System.Drawing.Point(41, 38)
        Me.optContenham.Name = "optContenham"
        Me.optContenham.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optContenham.Size = New System.Drawing.Size(24, 17)
        Me.optContenham.TabIndex = 22
        Me.optContenham.TabStop = True
        Me.optContenham.UseVisualStyleBackColor = False
        '
        'optIniciam
        '
        Me.optIniciam.BackColor = System.Drawing.SystemColors.Control
        Me.optIniciam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optIniciam.Location = New System.Drawing.Point(41, 18)
        Me.optIniciam.Name = "optIniciam"
        Me.optIniciam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optIniciam.Size = New System.Drawing.Size(22, 17)
        Me.optIniciam.TabIndex = 21
        Me.optIniciam.TabStop = True
        Me.optIniciam.UseVisualStyleBackColor = False
        '
        'lblExata
        '
        Me.lblExata.AutoSize = True
        Me.lblExata.BackColor = System.Drawing.SystemColors.Control
        Me.lblExata.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExata.Location = New System.Drawing.Point(67, 58)
        Me.lblExata.Name = "lblExata"
        Me.lblExata.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExata.Size = New System.Drawing.Size(172, 13)
        Me.lblExata.TabIndex = 26
        Me.lblExata.Text = "Logradouros que sejam iguais à  ' '."
        '
        'lblContenham
        '
        Me.lblContenham.AutoSize = True
        Me.lblContenham.BackColor = System.Drawing.SystemColors.Control
        Me.lblContenham.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContenham.Location = New System.Drawing.Point(67, 38)
        Me.lblContenham.Name = "lblContenham"
        Me.lblContenham.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContenham.Size = New System.Drawing.Size(159, 13)
        Me.lblContenham.TabIndex = 25
        Me.lblContenham.Text = "Logradouros que contenham  ' '."
        '
        'lblIniciam
        '
        Me.lblIniciam.AutoSize = True
        Me.lblIniciam.BackColor = System.Drawing.SystemColors.Control
        Me.lblIniciam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIniciam.Location = New System.Drawing.Point(67, 18)
        Me.lblIniciam.Name = "lblIniciam"
        Me.lblIniciam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIniciam.Size = New System.Drawing.Size(161, 13)
        Me.lblIniciam.TabIndex = 24
        Me.lblIniciam.Text = "Logradouros que iniciam com  ' '."
        '
        'fmBase
        '
        Me.fmBase.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fmBase.BackColor = System.Drawing.SystemColors.Control
        Me.fmBase.Controls.Add(Me.optDNE)
        Me.fmBase.Controls.Add(Me.optEstadual)
        Me.fmBase.Controls.Add(Me.optLocal)
        Me.fmBase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fmBase.Location = New System.Drawing.Point(515, 129)
        Me.fmBase.Name = "fmBase"
        Me.fmBase.Padding = New System.Windows.Forms.Padding(0)
        Me.fmBase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fmBase.Size = New System.Drawing.Size(102, 79)
        Me.fmBase.TabIndex = 13
        Me.fmBase.TabStop = False
        Me.fmBase.Text = "Buscar na Base"
        Me.fmBase.Visible = False
        '
        'optEstadual
        '
        Me.optEstadual.BackColor = System.Drawing.SystemColors.Control
        Me.optEstadual.ForeColor = System.Drawing.SystemColors.WindowText
        Me.optEstadual.Location = New System.Drawing.Point(14, 38)
        Me.optEstadual.Name = "optEstadual"
        Me.optEstadual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optEstadual.Size = New System.Drawing.Size(77, 17)
        Me.optEstadual.TabIndex = 15
        Me.optEstadual.Text = "&Estadual"
        Me.optEstadual.UseVisualStyleBackColor = False
        '
        'optLocal
        '
        Me.optLocal.BackColor = System.Drawing.SystemColors.Control
        Me.optLocal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.optLocal.Location = New System.Drawing.Point(14, 18)
        Me.optLocal.Name = "optLocal"
        Me.optLocal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLocal.Size = New System.Drawing.Size(77, 17)
        Me.optLocal.TabIndex = 14
        Me.optLocal.Text = "&Local"
        Me.optLocal.UseVisualStyleBackColor = False
        '
        'ucLogradouros1
        '
        Me.ucLogradouros1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucLogradouros1.Location = New System.Drawing.Point(0, 214)
        Me.ucLogradouros1.Name = "ucLogradouros1"
        Me.ucLogradouros1.Size = New System.Drawing.Size(624, 229)
        Me.ucLogradouros1.TabIndex = 4
        Me.ucLogradouros1.ToolTipText = ""
        Me.ucLogradouros1.Uso = NorteNix.Controls.Enderecos.prLogradouros.OpcoesDeUso.SemCriterio
        '
        'cmdNovo
        '
        Me.cmdNovo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNovo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNovo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdNovo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdNovo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNovo.Image = Nothing
        Me.cmdNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdNovo.Location = New System.Drawing.Point(542, 100)
        Me.cmdNovo.LockFormOnClick = False
        Me.cmdNovo.Name = "cmdNovo"
        Me.cmdNovo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNovo.Size = New System.Drawing.Size(75, 23)
        Me.cmdNovo.TabIndex = 11
        Me.cmdNovo.Text = "&Novo..."
        Me.cmdNovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdNovo.ToolTipText = ""
        '
        'Frame2
        '
        Me.Frame2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.cmdLocMunic)
        Me.Frame2.Controls.Add(Me.cboPais)
        Me.Frame2.Controls.Add(Me.cmdLogradouro)
        Me.Frame2.Controls.Add(Me.cboUF)
        Me.Frame2.Controls.Add(Me.cboMunicipio)
        Me.Frame2.Controls.Add(Me.txtLogradouro)
        Me.Frame2.Controls.Add(Me.txtNro)
        Me.Frame2.Controls.Add(Me.txtCompl)
        Me.Frame2.Controls.Add(Me.txtCEP)
        Me.Frame2.Controls.Add(Me.lblPais)
        Me.Frame2.Controls.Add(Me.lblMunicipio)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame2.Location = New System.Drawing.Point(6, 6)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(530, 122)
        Me.Frame2.TabIndex = 12
        Me.Frame2.TabStop = False
        '
        'cboPais
        '
        Me.cboPais.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboPais.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboPais.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPais.ColDelim = ";"
        Me.cboPais.DisplayMember = ""
        Me.cboPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboPais.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboPais.LabelText = ""
        Me.cboPais.LeftControl = 0
        Me.cboPais.Location = New System.Drawing.Point(78, 14)
        Me.cboPais.MaxLength = 0
        Me.cboPais.Name = "cboPais"
        Me.cboPais.NomeChaveHistorico = ""
        Me.cboPais.ReadOnly = False
        Me.cboPais.Size = New System.Drawing.Size(306, 21)
        Me.cboPais.SomenteMaiusculas = False
        Me.cboPais.Sorted = False
        Me.cboPais.TabIndex = 17
        Me.cboPais.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoEspaco
        Me.cboPais.ToolTipText = ""
        Me.cboPais.UsarHistorico = False
        Me.cboPais.ValueCol = 0
        Me.cboPais.ValueMember = ""
        '
        'cboUF
        '
        Me.cboUF.Enabled = False
        Me.cboUF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboUF.LabelText = "&UF:"
        Me.cboUF.LeftControl = 70
        Me.cboUF.Location = New System.Drawing.Point(8, 40)
        Me.cboUF.Name = "cboUF"
        Me.cboUF.ReadOnly = False
        Me.cboUF.RetirarUF = ""
        Me.cboUF.Size = New System.Drawing.Size(112, 21)
        Me.cboUF.TabIndex = 18
        Me.cboUF.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.cboUF.ToolTipText = ""
        Me.cboUF.UFsRENAINF = False
        Me.cboUF.UsarEstrangeira = False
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
        Me.cboMunicipio.LabelText = ""
        Me.cboMunicipio.LeftControl = 0
        Me.cboMunicipio.Location = New System.Drawing.Point(189, 40)
        Me.cboMunicipio.MaxLength = 0
        Me.cboMunicipio.Name = "cboMunicipio"
        Me.cboMunicipio.NomeChaveHistorico = ""
        Me.cboMunicipio.ReadOnly = False
        Me.cboMunicipio.Size = New System.Drawing.Size(333, 21)
        Me.cboMunicipio.SomenteMaiusculas = False
        Me.cboMunicipio.Sorted = False
        Me.cboMunicipio.TabIndex = 1
        Me.cboMunicipio.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoEspaco
        Me.cboMunicipio.ToolTipText = ""
        Me.cboMunicipio.UsarHistorico = False
        Me.cboMunicipio.ValueCol = 1
        Me.cboMunicipio.ValueMember = ""
        '
        'txtNro
        '
        Me.txtNro.AcceptsReturn = False
        Me.txtNro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNro.CaracteresAceitos = ""
        Me.txtNro.CaracteresNaoAceitos = ""
        Me.txtNro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNro.LabelText = "Núme&ro:"
        Me.txtNro.LeftControl = 70
        Me.txtNro.Location = New System.Drawing.Point(8, 94)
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
        Me.txtNro.Size = New System.Drawing.Size(120, 20)
        Me.txtNro.SomenteMaiusculas = True
        Me.txtNro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNro.TabIndex = 5
        Me.txtNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNro.TextMask = ""
        Me.txtNro.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNro.ToolTipText = ""
        '
        'txtCompl
        '
        Me.txtCompl.AcceptsReturn = False
        Me.txtCompl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCompl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCompl.CaracteresAceitos = "/ ,"
        Me.txtCompl.CaracteresNaoAceitos = ""
        Me.txtCompl.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCompl.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCompl.LabelText = "Complemen&to:"
        Me.txtCompl.LeftControl = 78
        Me.txtCompl.Location = New System.Drawing.Point(149, 94)
        Me.txtCompl.Mask = ""
        Me.txtCompl.MaxLength = 15
        Me.txtCompl.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCompl.Multiline = False
        Me.txtCompl.Name = "txtCompl"
        Me.txtCompl.NoBorderReadOnly = False
        Me.txtCompl.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCompl.ReadOnly = False
        Me.txtCompl.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCompl.SelTextNoFoco = False
        Me.txtCompl.Size = New System.Drawing.Size(235, 20)
        Me.txtCompl.SomenteMaiusculas = True
        Me.txtCompl.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.UsarAceitos
        Me.txtCompl.TabIndex = 6
        Me.txtCompl.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCompl.TextMask = ""
        Me.txtCompl.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumerosEspacoHifen
        Me.txtCompl.ToolTipText = ""
        '
        'txtCEP
        '
        Me.txtCEP.AcceptsReturn = False
        Me.txtCEP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCEP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCEP.CaracteresAceitos = ""
        Me.txtCEP.CaracteresNaoAceitos = ""
        Me.txtCEP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCEP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCEP.LabelText = "CE&P:"
        Me.txtCEP.LeftControl = 37
        Me.txtCEP.Location = New System.Drawing.Point(408, 94)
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
        Me.txtCEP.Size = New System.Drawing.Size(114, 20)
        Me.txtCEP.SomenteMaiusculas = True
        Me.txtCEP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCEP.TabIndex = 7
        Me.txtCEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCEP.TextMask = "     -"
        Me.txtCEP.Tipo = NorteNix.Controls.TipoDigitacao.Mascarado
        Me.txtCEP.ToolTipText = ""
        '
        'lblPais
        '
        Me.lblPais.AutoSize = True
        Me.lblPais.BackColor = System.Drawing.Color.Transparent
        Me.lblPais.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPais.Location = New System.Drawing.Point(9, 19)
        Me.lblPais.Name = "lblPais"
        Me.lblPais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPais.Size = New System.Drawing.Size(32, 13)
        Me.lblPais.TabIndex = 16
        Me.lblPais.Text = "Paí&s:"
        '
        'lblMunicipio
        '
        Me.lblMunicipio.AutoSize = True
        Me.lblMunicipio.BackColor = System.Drawing.Color.Transparent
        Me.lblMunicipio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMunicipio.Location = New System.Drawing.Point(132, 44)
        Me.lblMunicipio.Name = "lblMunicipio"
        Me.lblMunicipio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMunicipio.Size = New System.Drawing.Size(57, 13)
        Me.lblMunicipio.TabIndex = 0
        Me.lblMunicipio.Text = "Mun&icípio:"
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda1.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.FecharText = "Fechar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(542, 11)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 22
        Me.PrOkCancelarAjuda1.ToolTipText = ""
        '
        'optDNE
        '
        Me.optDNE.BackColor = System.Drawing.SystemColors.Control
        Me.optDNE.Checked = True
        Me.optDNE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.optDNE.Location = New System.Drawing.Point(14, 56)
        Me.optDNE.Name = "optDNE"
        Me.optDNE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDNE.Size = New System.Drawing.Size(77, 17)
        Me.optDNE.TabIndex = 16
        Me.optDNE.Text = "&DNE"
        Me.optDNE.UseVisualStyleBackColor = False
        '
        'CapturaEndereco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(624, 444)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.fmBase)
        Me.Controls.Add(Me.ucLogradouros1)
        Me.Controls.Add(Me.cmdNovo)
        Me.Controls.Add(Me.Frame2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(224, 186)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "CapturaEndereco"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Informação de Endereço"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.fmBase.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda1 As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Public WithEvents optDNE As System.Windows.Forms.RadioButton
End Class
End Namespace
