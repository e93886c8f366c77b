Namespace Util.Forms
Partial Class VeiculoSelecao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VeiculoSelecao))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._fmInfo_2 = New System.Windows.Forms.GroupBox()
        Me._fmInfoVei_1 = New System.Windows.Forms.Panel()
        Me.lblCarroceria = New System.Windows.Forms.Label()
        Me._Label1_6 = New System.Windows.Forms.Label()
        Me.lblCMT = New System.Windows.Forms.Label()
        Me._Label1_21 = New System.Windows.Forms.Label()
        Me.lblPBT = New System.Windows.Forms.Label()
        Me._Label1_22 = New System.Windows.Forms.Label()
        Me.lblCapCarga = New System.Windows.Forms.Label()
        Me._Label1_9 = New System.Windows.Forms.Label()
        Me.lblCapPass = New System.Windows.Forms.Label()
        Me._Label1_20 = New System.Windows.Forms.Label()
        Me.lblCV = New System.Windows.Forms.Label()
        Me._Label1_19 = New System.Windows.Forms.Label()
        Me.lblCilindradas = New System.Windows.Forms.Label()
        Me._Label1_18 = New System.Windows.Forms.Label()
        Me.lblMotor = New System.Windows.Forms.Label()
        Me._Label1_8 = New System.Windows.Forms.Label()
        Me.lblCor = New System.Windows.Forms.Label()
        Me._Label1_7 = New System.Windows.Forms.Label()
        Me.lblEspecie = New System.Windows.Forms.Label()
        Me._Label1_5 = New System.Windows.Forms.Label()
        Me.lblCombustivel = New System.Windows.Forms.Label()
        Me._Label1_17 = New System.Windows.Forms.Label()
        Me.lblProcedencia = New System.Windows.Forms.Label()
        Me.lblLProcedencia = New System.Windows.Forms.Label()
        Me.lblAnoFabMod = New System.Windows.Forms.Label()
        Me.lblTipo = New System.Windows.Forms.Label()
        Me.lblMarca = New System.Windows.Forms.Label()
        Me.lblRENAVAM = New System.Windows.Forms.Label()
        Me.lblChassi = New System.Windows.Forms.Label()
        Me._Label1_15 = New System.Windows.Forms.Label()
        Me._Label1_16 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me._Label1_13 = New System.Windows.Forms.Label()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me._Label1_10 = New System.Windows.Forms.Label()
        Me.lblMunicEmplac = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me.lblSitVeic = New System.Windows.Forms.Label()
        Me._Label1_24 = New System.Windows.Forms.Label()
        Me.lblCategoria = New System.Windows.Forms.Label()
        Me.lblLPlacaQuente = New System.Windows.Forms.Label()
        Me.lblPlacaQuente = New System.Windows.Forms.Label()
        Me._fmInfoVei_2 = New System.Windows.Forms.Panel()
        Me.lblLUltimaAtualizacao = New System.Windows.Forms.Label()
        Me.lblUltimaAtualizacao = New System.Windows.Forms.Label()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me._Label1_12 = New System.Windows.Forms.Label()
        Me._fmInfoVei_0 = New System.Windows.Forms.Panel()
        Me.lbllblProprietario = New System.Windows.Forms.Label()
        Me.lblProprietario = New System.Windows.Forms.Label()
        Me.lblPropEnd1 = New System.Windows.Forms.Label()
        Me.lblPropEnd2 = New System.Windows.Forms.Label()
        Me.lbllblPropEnd = New System.Windows.Forms.Label()
        Me.lblPropCpfCnpj = New System.Windows.Forms.Label()
        Me.lblUFPlaca = New System.Windows.Forms.Label()
        Me._Label1_23 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me.lblPlaca = New System.Windows.Forms.Label()
        Me.lblLPlacaNumeros = New System.Windows.Forms.Label()
        Me.lblPlacaNumeros = New System.Windows.Forms.Label()
        Me._cmdNav_5 = New System.Windows.Forms.Button()
        Me._cmdNav_4 = New System.Windows.Forms.Button()
        Me._cmdNav_3 = New System.Windows.Forms.Button()
        Me._cmdNav_2 = New System.Windows.Forms.Button()
        Me._cmdNav_1 = New System.Windows.Forms.Button()
        Me._cmdNav_0 = New System.Windows.Forms.Button()
        Me._fmInfo_0 = New System.Windows.Forms.GroupBox()
        Me.prVeiChassi1 = New NorteNix.Controls.Veiculos.VeiChassi()
        Me.prUF1 = New NorteNix.Controls.Gerais.prUF()
        Me.prVeiPlaca1 = New NorteNix.Controls.Veiculos.VeiPlaca()
        Me._lblToolTip_1 = New System.Windows.Forms.Label()
        Me._lblToolTip_0 = New System.Windows.Forms.Label()
        Me._fmInfo_1 = New System.Windows.Forms.GroupBox()
        Me.prlVeiculos = New NorteNix.Controls.Listas.prDataGrid()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.cmdNav = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.fmInfo = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.fmInfoVei = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me.lblToolTip = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me._fmInfo_2.SuspendLayout()
        Me._fmInfoVei_1.SuspendLayout()
        Me._fmInfoVei_2.SuspendLayout()
        Me._fmInfoVei_0.SuspendLayout()
        Me._fmInfo_0.SuspendLayout()
        Me._fmInfo_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdNav, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmInfoVei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblToolTip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Text = "Seleção de Veículo"
        Me.ClientSize = New System.Drawing.Size(643, 538)
        Me.Location = New System.Drawing.Point(49, 85)
        Me.Icon = CType(resources.GetObject("frmVeiculoSelecao.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmVeiculoSelecao"
        '
        '_fmInfo_2
        '
        Me._fmInfo_2.Text = "Informações do Veículo"
        Me._fmInfo_2.Size = New System.Drawing.Size(569, 325)
        Me._fmInfo_2.Location = New System.Drawing.Point(35, 79)
        Me._fmInfo_2.TabIndex = 10
        Me._fmInfo_2.BackColor = System.Drawing.SystemColors.Control
        Me._fmInfo_2.Enabled = True
        Me._fmInfo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fmInfo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fmInfo_2.Visible = True
        Me._fmInfo_2.Padding = New System.Windows.Forms.Padding(0)
        Me._fmInfo_2.Name = "_fmInfo_2"
        '
        '_fmInfoVei_1
        '
        Me._fmInfoVei_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._fmInfoVei_1.Size = New System.Drawing.Size(552, 185)
        Me._fmInfoVei_1.Location = New System.Drawing.Point(14, 32)
        Me._fmInfoVei_1.TabIndex = 22
        Me._fmInfoVei_1.BackColor = System.Drawing.SystemColors.Control
        Me._fmInfoVei_1.Enabled = True
        Me._fmInfoVei_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fmInfoVei_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fmInfoVei_1.Visible = True
        Me._fmInfoVei_1.Name = "_fmInfoVei_1"
        '
        'lblCarroceria
        '
        Me.lblCarroceria.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblCarroceria.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCarroceria.Size = New System.Drawing.Size(343, 13)
        Me.lblCarroceria.Location = New System.Drawing.Point(65, 62)
        Me.lblCarroceria.TabIndex = 64
        Me.lblCarroceria.UseMnemonic = False
        Me.lblCarroceria.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCarroceria.BackColor = System.Drawing.Color.Transparent
        Me.lblCarroceria.Enabled = True
        Me.lblCarroceria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCarroceria.Visible = True
        Me.lblCarroceria.AutoSize = True
        Me.lblCarroceria.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCarroceria.Name = "lblCarroceria"
        '
        '_Label1_6
        '
        Me._Label1_6.Text = "Carroceria:"
        Me._Label1_6.Size = New System.Drawing.Size(58, 13)
        Me._Label1_6.Location = New System.Drawing.Point(0, 62)
        Me._Label1_6.TabIndex = 63
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.Enabled = True
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.UseMnemonic = True
        Me._Label1_6.Visible = True
        Me._Label1_6.AutoSize = True
        Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_6.Name = "_Label1_6"
        '
        'lblCMT
        '
        Me.lblCMT.Text = "999,99  ton"
        Me.lblCMT.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCMT.Size = New System.Drawing.Size(54, 13)
        Me.lblCMT.Location = New System.Drawing.Point(65, 123)
        Me.lblCMT.TabIndex = 62
        Me.lblCMT.UseMnemonic = False
        Me.lblCMT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCMT.BackColor = System.Drawing.Color.Transparent
        Me.lblCMT.Enabled = True
        Me.lblCMT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCMT.Visible = True
        Me.lblCMT.AutoSize = True
        Me.lblCMT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCMT.Name = "lblCMT"
        '
        '_Label1_21
        '
        Me._Label1_21.Text = "CMT:"
        Me._Label1_21.Size = New System.Drawing.Size(26, 13)
        Me._Label1_21.Location = New System.Drawing.Point(0, 123)
        Me._Label1_21.TabIndex = 61
        Me._Label1_21.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_21.BackColor = System.Drawing.Color.Transparent
        Me._Label1_21.Enabled = True
        Me._Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.UseMnemonic = True
        Me._Label1_21.Visible = True
        Me._Label1_21.AutoSize = True
        Me._Label1_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_21.Name = "_Label1_21"
        '
        'lblPBT
        '
        Me.lblPBT.Text = "999,99  ton"
        Me.lblPBT.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblPBT.Size = New System.Drawing.Size(54, 13)
        Me.lblPBT.Location = New System.Drawing.Point(357, 123)
        Me.lblPBT.TabIndex = 60
        Me.lblPBT.UseMnemonic = False
        Me.lblPBT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPBT.BackColor = System.Drawing.Color.Transparent
        Me.lblPBT.Enabled = True
        Me.lblPBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPBT.Visible = True
        Me.lblPBT.AutoSize = True
        Me.lblPBT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPBT.Name = "lblPBT"
        '
        '_Label1_22
        '
        Me._Label1_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_22.Text = "PBT:"
        Me._Label1_22.Size = New System.Drawing.Size(105, 13)
        Me._Label1_22.Location = New System.Drawing.Point(248, 123)
        Me._Label1_22.TabIndex = 59
        Me._Label1_22.BackColor = System.Drawing.Color.Transparent
        Me._Label1_22.Enabled = True
        Me._Label1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_22.UseMnemonic = True
        Me._Label1_22.Visible = True
        Me._Label1_22.AutoSize = False
        Me._Label1_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_22.Name = "_Label1_22"
        '
        'lblCapCarga
        '
        Me.lblCapCarga.Text = "999,99  ton"
        Me.lblCapCarga.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCapCarga.Size = New System.Drawing.Size(54, 13)
        Me.lblCapCarga.Location = New System.Drawing.Point(357, 108)
        Me.lblCapCarga.TabIndex = 58
        Me.lblCapCarga.UseMnemonic = False
        Me.lblCapCarga.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCapCarga.BackColor = System.Drawing.Color.Transparent
        Me.lblCapCarga.Enabled = True
        Me.lblCapCarga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCapCarga.Visible = True
        Me.lblCapCarga.AutoSize = True
        Me.lblCapCarga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCapCarga.Name = "lblCapCarga"
        '
        '_Label1_9
        '
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_9.Text = "Capacidade carga:"
        Me._Label1_9.Size = New System.Drawing.Size(105, 13)
        Me._Label1_9.Location = New System.Drawing.Point(248, 108)
        Me._Label1_9.TabIndex = 57
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.Enabled = True
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.UseMnemonic = True
        Me._Label1_9.Visible = True
        Me._Label1_9.AutoSize = False
        Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_9.Name = "_Label1_9"
        '
        'lblCapPass
        '
        Me.lblCapPass.Text = "9999  pessoas"
        Me.lblCapPass.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCapPass.Size = New System.Drawing.Size(69, 13)
        Me.lblCapPass.Location = New System.Drawing.Point(65, 108)
        Me.lblCapPass.TabIndex = 56
        Me.lblCapPass.UseMnemonic = False
        Me.lblCapPass.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCapPass.BackColor = System.Drawing.Color.Transparent
        Me.lblCapPass.Enabled = True
        Me.lblCapPass.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCapPass.Visible = True
        Me.lblCapPass.AutoSize = True
        Me.lblCapPass.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCapPass.Name = "lblCapPass"
        '
        '_Label1_20
        '
        Me._Label1_20.Text = "Lotação:"
        Me._Label1_20.Size = New System.Drawing.Size(42, 13)
        Me._Label1_20.Location = New System.Drawing.Point(0, 108)
        Me._Label1_20.TabIndex = 55
        Me._Label1_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_20.BackColor = System.Drawing.Color.Transparent
        Me._Label1_20.Enabled = True
        Me._Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.UseMnemonic = True
        Me._Label1_20.Visible = True
        Me._Label1_20.AutoSize = True
        Me._Label1_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_20.Name = "_Label1_20"
        '
        'lblCV
        '
        Me.lblCV.Text = "9999  CV"
        Me.lblCV.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCV.Size = New System.Drawing.Size(44, 13)
        Me.lblCV.Location = New System.Drawing.Point(65, 92)
        Me.lblCV.TabIndex = 54
        Me.lblCV.UseMnemonic = False
        Me.lblCV.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCV.BackColor = System.Drawing.Color.Transparent
        Me.lblCV.Enabled = True
        Me.lblCV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCV.Visible = True
        Me.lblCV.AutoSize = True
        Me.lblCV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCV.Name = "lblCV"
        '
        '_Label1_19
        '
        Me._Label1_19.Text = "Potência:"
        Me._Label1_19.Size = New System.Drawing.Size(45, 13)
        Me._Label1_19.Location = New System.Drawing.Point(0, 92)
        Me._Label1_19.TabIndex = 53
        Me._Label1_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_19.BackColor = System.Drawing.Color.Transparent
        Me._Label1_19.Enabled = True
        Me._Label1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.UseMnemonic = True
        Me._Label1_19.Visible = True
        Me._Label1_19.AutoSize = True
        Me._Label1_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_19.Name = "_Label1_19"
        '
        'lblCilindradas
        '
        Me.lblCilindradas.Text = "9999"
        Me.lblCilindradas.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCilindradas.Size = New System.Drawing.Size(24, 13)
        Me.lblCilindradas.Location = New System.Drawing.Point(357, 92)
        Me.lblCilindradas.TabIndex = 52
        Me.lblCilindradas.UseMnemonic = False
        Me.lblCilindradas.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCilindradas.BackColor = System.Drawing.Color.Transparent
        Me.lblCilindradas.Enabled = True
        Me.lblCilindradas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCilindradas.Visible = True
        Me.lblCilindradas.AutoSize = True
        Me.lblCilindradas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCilindradas.Name = "lblCilindradas"
        '
        '_Label1_18
        '
        Me._Label1_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_18.Text = "Cilindradas:"
        Me._Label1_18.Size = New System.Drawing.Size(105, 13)
        Me._Label1_18.Location = New System.Drawing.Point(248, 92)
        Me._Label1_18.TabIndex = 51
        Me._Label1_18.BackColor = System.Drawing.Color.Transparent
        Me._Label1_18.Enabled = True
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.UseMnemonic = True
        Me._Label1_18.Visible = True
        Me._Label1_18.AutoSize = False
        Me._Label1_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_18.Name = "_Label1_18"
        '
        'lblMotor
        '
        Me.lblMotor.Text = "XXXXXXXXXXXXXXXXXXXXX"
        Me.lblMotor.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblMotor.Size = New System.Drawing.Size(147, 13)
        Me.lblMotor.Location = New System.Drawing.Point(65, 77)
        Me.lblMotor.TabIndex = 50
        Me.lblMotor.UseMnemonic = False
        Me.lblMotor.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMotor.BackColor = System.Drawing.Color.Transparent
        Me.lblMotor.Enabled = True
        Me.lblMotor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMotor.Visible = True
        Me.lblMotor.AutoSize = True
        Me.lblMotor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblMotor.Name = "lblMotor"
        '
        '_Label1_8
        '
        Me._Label1_8.Text = "Motor:"
        Me._Label1_8.Size = New System.Drawing.Size(30, 13)
        Me._Label1_8.Location = New System.Drawing.Point(0, 77)
        Me._Label1_8.TabIndex = 49
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_8.Enabled = True
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.UseMnemonic = True
        Me._Label1_8.Visible = True
        Me._Label1_8.AutoSize = True
        Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_8.Name = "_Label1_8"
        '
        'lblCor
        '
        Me.lblCor.Text = "XXXXXXXXXXXX"
        Me.lblCor.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCor.Size = New System.Drawing.Size(84, 13)
        Me.lblCor.Location = New System.Drawing.Point(357, 32)
        Me.lblCor.TabIndex = 48
        Me.lblCor.UseMnemonic = False
        Me.lblCor.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCor.BackColor = System.Drawing.Color.Transparent
        Me.lblCor.Enabled = True
        Me.lblCor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCor.Visible = True
        Me.lblCor.AutoSize = True
        Me.lblCor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCor.Name = "lblCor"
        '
        '_Label1_7
        '
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_7.Text = "Cor:"
        Me._Label1_7.Size = New System.Drawing.Size(105, 13)
        Me._Label1_7.Location = New System.Drawing.Point(248, 32)
        Me._Label1_7.TabIndex = 47
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.Enabled = True
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.UseMnemonic = True
        Me._Label1_7.Visible = True
        Me._Label1_7.AutoSize = False
        Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_7.Name = "_Label1_7"
        '
        'lblEspecie
        '
        Me.lblEspecie.Text = "XXXXXXXXXXX"
        Me.lblEspecie.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblEspecie.Size = New System.Drawing.Size(77, 13)
        Me.lblEspecie.Location = New System.Drawing.Point(65, 47)
        Me.lblEspecie.TabIndex = 46
        Me.lblEspecie.UseMnemonic = False
        Me.lblEspecie.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEspecie.BackColor = System.Drawing.Color.Transparent
        Me.lblEspecie.Enabled = True
        Me.lblEspecie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEspecie.Visible = True
        Me.lblEspecie.AutoSize = True
        Me.lblEspecie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblEspecie.Name = "lblEspecie"
        '
        '_Label1_5
        '
        Me._Label1_5.Text = "Espécie:"
        Me._Label1_5.Size = New System.Drawing.Size(41, 13)
        Me._Label1_5.Location = New System.Drawing.Point(0, 47)
        Me._Label1_5.TabIndex = 45
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.Enabled = True
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.UseMnemonic = True
        Me._Label1_5.Visible = True
        Me._Label1_5.AutoSize = True
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_5.Name = "_Label1_5"
        '
        'lblCombustivel
        '
        Me.lblCombustivel.Text = "XXXXXXXXXXXX"
        Me.lblCombustivel.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCombustivel.Size = New System.Drawing.Size(84, 13)
        Me.lblCombustivel.Location = New System.Drawing.Point(357, 77)
        Me.lblCombustivel.TabIndex = 44
        Me.lblCombustivel.UseMnemonic = False
        Me.lblCombustivel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCombustivel.BackColor = System.Drawing.Color.Transparent
        Me.lblCombustivel.Enabled = True
        Me.lblCombustivel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCombustivel.Visible = True
        Me.lblCombustivel.AutoSize = True
        Me.lblCombustivel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCombustivel.Name = "lblCombustivel"
        '
        '_Label1_17
        '
        Me._Label1_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_17.Text = "Combustível:"
        Me._Label1_17.Size = New System.Drawing.Size(105, 13)
        Me._Label1_17.Location = New System.Drawing.Point(248, 77)
        Me._Label1_17.TabIndex = 43
        Me._Label1_17.BackColor = System.Drawing.Color.Transparent
        Me._Label1_17.Enabled = True
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.UseMnemonic = True
        Me._Label1_17.Visible = True
        Me._Label1_17.AutoSize = False
        Me._Label1_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_17.Name = "_Label1_17"
        '
        'lblProcedencia
        '
        Me.lblProcedencia.Text = "XXXXXXXXXX"
        Me.lblProcedencia.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblProcedencia.Size = New System.Drawing.Size(70, 13)
        Me.lblProcedencia.Location = New System.Drawing.Point(357, 1)
        Me.lblProcedencia.TabIndex = 42
        Me.lblProcedencia.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblProcedencia.BackColor = System.Drawing.Color.Transparent
        Me.lblProcedencia.Enabled = True
        Me.lblProcedencia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProcedencia.UseMnemonic = True
        Me.lblProcedencia.Visible = True
        Me.lblProcedencia.AutoSize = True
        Me.lblProcedencia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblProcedencia.Name = "lblProcedencia"
        '
        'lblLProcedencia
        '
        Me.lblLProcedencia.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblLProcedencia.Text = "Procedência:"
        Me.lblLProcedencia.Size = New System.Drawing.Size(105, 13)
        Me.lblLProcedencia.Location = New System.Drawing.Point(248, 1)
        Me.lblLProcedencia.TabIndex = 41
        Me.lblLProcedencia.BackColor = System.Drawing.Color.Transparent
        Me.lblLProcedencia.Enabled = True
        Me.lblLProcedencia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLProcedencia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLProcedencia.UseMnemonic = True
        Me.lblLProcedencia.Visible = True
        Me.lblLProcedencia.AutoSize = False
        Me.lblLProcedencia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblLProcedencia.Name = "lblLProcedencia"
        '
        'lblAnoFabMod
        '
        Me.lblAnoFabMod.Text = "9999 / 9999"
        Me.lblAnoFabMod.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblAnoFabMod.Size = New System.Drawing.Size(59, 13)
        Me.lblAnoFabMod.Location = New System.Drawing.Point(357, 16)
        Me.lblAnoFabMod.TabIndex = 40
        Me.lblAnoFabMod.UseMnemonic = False
        Me.lblAnoFabMod.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAnoFabMod.BackColor = System.Drawing.Color.Transparent
        Me.lblAnoFabMod.Enabled = True
        Me.lblAnoFabMod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnoFabMod.Visible = True
        Me.lblAnoFabMod.AutoSize = True
        Me.lblAnoFabMod.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblAnoFabMod.Name = "lblAnoFabMod"
        '
        'lblTipo
        '
        Me.lblTipo.Text = "XXXXXXXXXX"
        Me.lblTipo.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblTipo.Size = New System.Drawing.Size(70, 13)
        Me.lblTipo.Location = New System.Drawing.Point(357, 47)
        Me.lblTipo.TabIndex = 39
        Me.lblTipo.UseMnemonic = False
        Me.lblTipo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTipo.BackColor = System.Drawing.Color.Transparent
        Me.lblTipo.Enabled = True
        Me.lblTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTipo.Visible = True
        Me.lblTipo.AutoSize = True
        Me.lblTipo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblTipo.Name = "lblTipo"
        '
        'lblMarca
        '
        Me.lblMarca.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblMarca.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblMarca.Size = New System.Drawing.Size(210, 13)
        Me.lblMarca.Location = New System.Drawing.Point(65, 32)
        Me.lblMarca.TabIndex = 38
        Me.lblMarca.UseMnemonic = False
        Me.lblMarca.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMarca.BackColor = System.Drawing.Color.Transparent
        Me.lblMarca.Enabled = True
        Me.lblMarca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMarca.Visible = True
        Me.lblMarca.AutoSize = True
        Me.lblMarca.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblMarca.Name = "lblMarca"
        '
        'lblRENAVAM
        '
        Me.lblRENAVAM.Text = "999999999"
        Me.lblRENAVAM.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblRENAVAM.Size = New System.Drawing.Size(54, 13)
        Me.lblRENAVAM.Location = New System.Drawing.Point(65, 1)
        Me.lblRENAVAM.TabIndex = 37
        Me.lblRENAVAM.UseMnemonic = False
        Me.lblRENAVAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRENAVAM.BackColor = System.Drawing.Color.Transparent
        Me.lblRENAVAM.Enabled = True
        Me.lblRENAVAM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRENAVAM.Visible = True
        Me.lblRENAVAM.AutoSize = True
        Me.lblRENAVAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblRENAVAM.Name = "lblRENAVAM"
        '
        'lblChassi
        '
        Me.lblChassi.Text = "XXXXXXXXXXXXXXXXXXXX"
        Me.lblChassi.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblChassi.Size = New System.Drawing.Size(140, 13)
        Me.lblChassi.Location = New System.Drawing.Point(65, 16)
        Me.lblChassi.TabIndex = 36
        Me.lblChassi.UseMnemonic = False
        Me.lblChassi.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblChassi.BackColor = System.Drawing.Color.Transparent
        Me.lblChassi.Enabled = True
        Me.lblChassi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChassi.Visible = True
        Me.lblChassi.AutoSize = True
        Me.lblChassi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblChassi.Name = "lblChassi"
        '
        '_Label1_15
        '
        Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_15.Text = "Fabricação/Modelo:"
        Me._Label1_15.Size = New System.Drawing.Size(105, 13)
        Me._Label1_15.Location = New System.Drawing.Point(248, 16)
        Me._Label1_15.TabIndex = 35
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.Enabled = True
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.UseMnemonic = True
        Me._Label1_15.Visible = True
        Me._Label1_15.AutoSize = False
        Me._Label1_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_15.Name = "_Label1_15"
        '
        '_Label1_16
        '
        Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_16.Text = "Tipo:"
        Me._Label1_16.Size = New System.Drawing.Size(105, 13)
        Me._Label1_16.Location = New System.Drawing.Point(248, 47)
        Me._Label1_16.TabIndex = 34
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.Enabled = True
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.UseMnemonic = True
        Me._Label1_16.Visible = True
        Me._Label1_16.AutoSize = False
        Me._Label1_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_16.Name = "_Label1_16"
        '
        '_Label1_4
        '
        Me._Label1_4.Text = "Marca:"
        Me._Label1_4.Size = New System.Drawing.Size(33, 13)
        Me._Label1_4.Location = New System.Drawing.Point(0, 32)
        Me._Label1_4.TabIndex = 33
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Enabled = True
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.UseMnemonic = True
        Me._Label1_4.Visible = True
        Me._Label1_4.AutoSize = True
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_4.Name = "_Label1_4"
        '
        '_Label1_13
        '
        Me._Label1_13.Text = "RENAVAM:"
        Me._Label1_13.Size = New System.Drawing.Size(56, 13)
        Me._Label1_13.Location = New System.Drawing.Point(0, 1)
        Me._Label1_13.TabIndex = 32
        Me._Label1_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.Enabled = True
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.UseMnemonic = True
        Me._Label1_13.Visible = True
        Me._Label1_13.AutoSize = True
        Me._Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_13.Name = "_Label1_13"
        '
        '_Label1_3
        '
        Me._Label1_3.Text = "Chassi:"
        Me._Label1_3.Size = New System.Drawing.Size(34, 13)
        Me._Label1_3.Location = New System.Drawing.Point(0, 16)
        Me._Label1_3.TabIndex = 31
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Enabled = True
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.UseMnemonic = True
        Me._Label1_3.Visible = True
        Me._Label1_3.AutoSize = True
        Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_3.Name = "_Label1_3"
        '
        '_Label1_10
        '
        Me._Label1_10.Text = "Município emplacamento:"
        Me._Label1_10.Size = New System.Drawing.Size(122, 13)
        Me._Label1_10.Location = New System.Drawing.Point(0, 172)
        Me._Label1_10.TabIndex = 30
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.Enabled = True
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.UseMnemonic = True
        Me._Label1_10.Visible = True
        Me._Label1_10.AutoSize = True
        Me._Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_10.Name = "_Label1_10"
        '
        'lblMunicEmplac
        '
        Me.lblMunicEmplac.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblMunicEmplac.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblMunicEmplac.Size = New System.Drawing.Size(217, 13)
        Me.lblMunicEmplac.Location = New System.Drawing.Point(128, 172)
        Me.lblMunicEmplac.TabIndex = 29
        Me.lblMunicEmplac.UseMnemonic = False
        Me.lblMunicEmplac.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMunicEmplac.BackColor = System.Drawing.Color.Transparent
        Me.lblMunicEmplac.Enabled = True
        Me.lblMunicEmplac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMunicEmplac.Visible = True
        Me.lblMunicEmplac.AutoSize = True
        Me.lblMunicEmplac.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblMunicEmplac.Name = "lblMunicEmplac"
        '
        '_Label1_0
        '
        Me._Label1_0.Text = "Situação:"
        Me._Label1_0.Size = New System.Drawing.Size(45, 13)
        Me._Label1_0.Location = New System.Drawing.Point(0, 156)
        Me._Label1_0.TabIndex = 28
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
        '
        'lblSitVeic
        '
        Me.lblSitVeic.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblSitVeic.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblSitVeic.Size = New System.Drawing.Size(300, 13)
        Me.lblSitVeic.Location = New System.Drawing.Point(66, 156)
        Me.lblSitVeic.TabIndex = 27
        Me.lblSitVeic.UseMnemonic = False
        Me.lblSitVeic.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSitVeic.BackColor = System.Drawing.Color.Transparent
        Me.lblSitVeic.Enabled = True
        Me.lblSitVeic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSitVeic.Visible = True
        Me.lblSitVeic.AutoSize = True
        Me.lblSitVeic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblSitVeic.Name = "lblSitVeic"
        '
        '_Label1_24
        '
        Me._Label1_24.Text = "Categoria:"
        Me._Label1_24.Size = New System.Drawing.Size(48, 13)
        Me._Label1_24.Location = New System.Drawing.Point(0, 138)
        Me._Label1_24.TabIndex = 26
        Me._Label1_24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_24.BackColor = System.Drawing.Color.Transparent
        Me._Label1_24.Enabled = True
        Me._Label1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_24.UseMnemonic = True
        Me._Label1_24.Visible = True
        Me._Label1_24.AutoSize = True
        Me._Label1_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_24.Name = "_Label1_24"
        '
        'lblCategoria
        '
        Me.lblCategoria.Text = "XXXXXXXXXXX"
        Me.lblCategoria.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblCategoria.Size = New System.Drawing.Size(77, 13)
        Me.lblCategoria.Location = New System.Drawing.Point(66, 138)
        Me.lblCategoria.TabIndex = 25
        Me.lblCategoria.UseMnemonic = False
        Me.lblCategoria.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCategoria.BackColor = System.Drawing.Color.Transparent
        Me.lblCategoria.Enabled = True
        Me.lblCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCategoria.Visible = True
        Me.lblCategoria.AutoSize = True
        Me.lblCategoria.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblCategoria.Name = "lblCategoria"
        '
        'lblLPlacaQuente
        '
        Me.lblLPlacaQuente.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblLPlacaQuente.Text = "Placa Original:"
        Me.lblLPlacaQuente.Size = New System.Drawing.Size(105, 13)
        Me.lblLPlacaQuente.Location = New System.Drawing.Point(248, 138)
        Me.lblLPlacaQuente.TabIndex = 24
        Me.lblLPlacaQuente.BackColor = System.Drawing.Color.Transparent
        Me.lblLPlacaQuente.Enabled = True
        Me.lblLPlacaQuente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLPlacaQuente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLPlacaQuente.UseMnemonic = True
        Me.lblLPlacaQuente.Visible = True
        Me.lblLPlacaQuente.AutoSize = False
        Me.lblLPlacaQuente.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblLPlacaQuente.Name = "lblLPlacaQuente"
        '
        'lblPlacaQuente
        '
        Me.lblPlacaQuente.Text = "XXXXXXX"
        Me.lblPlacaQuente.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblPlacaQuente.Size = New System.Drawing.Size(49, 13)
        Me.lblPlacaQuente.Location = New System.Drawing.Point(357, 138)
        Me.lblPlacaQuente.TabIndex = 23
        Me.lblPlacaQuente.UseMnemonic = False
        Me.lblPlacaQuente.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPlacaQuente.BackColor = System.Drawing.Color.Transparent
        Me.lblPlacaQuente.Enabled = True
        Me.lblPlacaQuente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPlacaQuente.Visible = True
        Me.lblPlacaQuente.AutoSize = True
        Me.lblPlacaQuente.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPlacaQuente.Name = "lblPlacaQuente"
        '
        '_fmInfoVei_2
        '
        Me._fmInfoVei_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._fmInfoVei_2.Size = New System.Drawing.Size(552, 31)
        Me._fmInfoVei_2.Location = New System.Drawing.Point(14, 284)
        Me._fmInfoVei_2.TabIndex = 65
        Me._fmInfoVei_2.BackColor = System.Drawing.SystemColors.Control
        Me._fmInfoVei_2.Enabled = True
        Me._fmInfoVei_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fmInfoVei_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fmInfoVei_2.Visible = True
        Me._fmInfoVei_2.Name = "_fmInfoVei_2"
        '
        'lblLUltimaAtualizacao
        '
        Me.lblLUltimaAtualizacao.Text = "Última atualização:"
        Me.lblLUltimaAtualizacao.Size = New System.Drawing.Size(89, 13)
        Me.lblLUltimaAtualizacao.Location = New System.Drawing.Point(0, 0)
        Me.lblLUltimaAtualizacao.TabIndex = 69
        Me.lblLUltimaAtualizacao.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblLUltimaAtualizacao.BackColor = System.Drawing.Color.Transparent
        Me.lblLUltimaAtualizacao.Enabled = True
        Me.lblLUltimaAtualizacao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLUltimaAtualizacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLUltimaAtualizacao.UseMnemonic = True
        Me.lblLUltimaAtualizacao.Visible = True
        Me.lblLUltimaAtualizacao.AutoSize = True
        Me.lblLUltimaAtualizacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblLUltimaAtualizacao.Name = "lblLUltimaAtualizacao"
        '
        'lblUltimaAtualizacao
        '
        Me.lblUltimaAtualizacao.Text = "99/99/9999"
        Me.lblUltimaAtualizacao.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblUltimaAtualizacao.Size = New System.Drawing.Size(58, 13)
        Me.lblUltimaAtualizacao.Location = New System.Drawing.Point(97, 0)
        Me.lblUltimaAtualizacao.TabIndex = 68
        Me.lblUltimaAtualizacao.UseMnemonic = False
        Me.lblUltimaAtualizacao.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUltimaAtualizacao.BackColor = System.Drawing.Color.Transparent
        Me.lblUltimaAtualizacao.Enabled = True
        Me.lblUltimaAtualizacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUltimaAtualizacao.Visible = True
        Me.lblUltimaAtualizacao.AutoSize = True
        Me.lblUltimaAtualizacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblUltimaAtualizacao.Name = "lblUltimaAtualizacao"
        '
        'lblAviso
        '
        Me.lblAviso.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblAviso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAviso.Size = New System.Drawing.Size(287, 13)
        Me.lblAviso.Location = New System.Drawing.Point(39, 18)
        Me.lblAviso.TabIndex = 67
        Me.lblAviso.UseMnemonic = False
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAviso.BackColor = System.Drawing.Color.Transparent
        Me.lblAviso.Enabled = True
        Me.lblAviso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAviso.Visible = True
        Me.lblAviso.AutoSize = True
        Me.lblAviso.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblAviso.Name = "lblAviso"
        '
        '_Label1_12
        '
        Me._Label1_12.Text = "Aviso:"
        Me._Label1_12.Size = New System.Drawing.Size(29, 13)
        Me._Label1_12.Location = New System.Drawing.Point(0, 18)
        Me._Label1_12.TabIndex = 66
        Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.Enabled = True
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.UseMnemonic = True
        Me._Label1_12.Visible = True
        Me._Label1_12.AutoSize = True
        Me._Label1_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_12.Name = "_Label1_12"
        '
        '_fmInfoVei_0
        '
        Me._fmInfoVei_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._fmInfoVei_0.Size = New System.Drawing.Size(561, 57)
        Me._fmInfoVei_0.Location = New System.Drawing.Point(3, 223)
        Me._fmInfoVei_0.TabIndex = 15
        Me._fmInfoVei_0.BackColor = System.Drawing.SystemColors.Control
        Me._fmInfoVei_0.Enabled = True
        Me._fmInfoVei_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fmInfoVei_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fmInfoVei_0.Visible = True
        Me._fmInfoVei_0.Name = "_fmInfoVei_0"
        '
        'lbllblProprietario
        '
        Me.lbllblProprietario.Text = "Proprietário:"
        Me.lbllblProprietario.Size = New System.Drawing.Size(56, 13)
        Me.lbllblProprietario.Location = New System.Drawing.Point(11, -1)
        Me.lbllblProprietario.TabIndex = 21
        Me.lbllblProprietario.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbllblProprietario.BackColor = System.Drawing.Color.Transparent
        Me.lbllblProprietario.Enabled = True
        Me.lbllblProprietario.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllblProprietario.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllblProprietario.UseMnemonic = True
        Me.lbllblProprietario.Visible = True
        Me.lbllblProprietario.AutoSize = True
        Me.lbllblProprietario.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbllblProprietario.Name = "lbllblProprietario"
        '
        'lblProprietario
        '
        Me.lblProprietario.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblProprietario.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblProprietario.Size = New System.Drawing.Size(427, 13)
        Me.lblProprietario.Location = New System.Drawing.Point(76, -1)
        Me.lblProprietario.TabIndex = 20
        Me.lblProprietario.UseMnemonic = False
        Me.lblProprietario.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblProprietario.BackColor = System.Drawing.Color.Transparent
        Me.lblProprietario.Enabled = True
        Me.lblProprietario.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProprietario.Visible = True
        Me.lblProprietario.AutoSize = True
        Me.lblProprietario.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblProprietario.Name = "lblProprietario"
        '
        'lblPropEnd1
        '
        Me.lblPropEnd1.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblPropEnd1.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblPropEnd1.Size = New System.Drawing.Size(406, 13)
        Me.lblPropEnd1.Location = New System.Drawing.Point(77, 30)
        Me.lblPropEnd1.TabIndex = 19
        Me.lblPropEnd1.UseMnemonic = False
        Me.lblPropEnd1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPropEnd1.BackColor = System.Drawing.Color.Transparent
        Me.lblPropEnd1.Enabled = True
        Me.lblPropEnd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPropEnd1.Visible = True
        Me.lblPropEnd1.AutoSize = True
        Me.lblPropEnd1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPropEnd1.Name = "lblPropEnd1"
        '
        'lblPropEnd2
        '
        Me.lblPropEnd2.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblPropEnd2.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblPropEnd2.Size = New System.Drawing.Size(406, 13)
        Me.lblPropEnd2.Location = New System.Drawing.Point(77, 44)
        Me.lblPropEnd2.TabIndex = 18
        Me.lblPropEnd2.UseMnemonic = False
        Me.lblPropEnd2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPropEnd2.BackColor = System.Drawing.Color.Transparent
        Me.lblPropEnd2.Enabled = True
        Me.lblPropEnd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPropEnd2.Visible = True
        Me.lblPropEnd2.AutoSize = True
        Me.lblPropEnd2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPropEnd2.Name = "lblPropEnd2"
        '
        'lbllblPropEnd
        '
        Me.lbllblPropEnd.Text = "Endereço:"
        Me.lbllblPropEnd.Size = New System.Drawing.Size(49, 13)
        Me.lbllblPropEnd.Location = New System.Drawing.Point(11, 28)
        Me.lbllblPropEnd.TabIndex = 17
        Me.lbllblPropEnd.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbllblPropEnd.BackColor = System.Drawing.SystemColors.Control
        Me.lbllblPropEnd.Enabled = True
        Me.lbllblPropEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllblPropEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllblPropEnd.UseMnemonic = True
        Me.lbllblPropEnd.Visible = True
        Me.lbllblPropEnd.AutoSize = True
        Me.lbllblPropEnd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbllblPropEnd.Name = "lbllblPropEnd"
        '
        'lblPropCpfCnpj
        '
        Me.lblPropCpfCnpj.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblPropCpfCnpj.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblPropCpfCnpj.Size = New System.Drawing.Size(427, 13)
        Me.lblPropCpfCnpj.Location = New System.Drawing.Point(76, 13)
        Me.lblPropCpfCnpj.TabIndex = 16
        Me.lblPropCpfCnpj.UseMnemonic = False
        Me.lblPropCpfCnpj.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPropCpfCnpj.BackColor = System.Drawing.Color.Transparent
        Me.lblPropCpfCnpj.Enabled = True
        Me.lblPropCpfCnpj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPropCpfCnpj.Visible = True
        Me.lblPropCpfCnpj.AutoSize = True
        Me.lblPropCpfCnpj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPropCpfCnpj.Name = "lblPropCpfCnpj"
        '
        'lblUFPlaca
        '
        Me.lblUFPlaca.Text = "XX"
        Me.lblUFPlaca.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblUFPlaca.Size = New System.Drawing.Size(14, 13)
        Me.lblUFPlaca.Location = New System.Drawing.Point(178, 19)
        Me.lblUFPlaca.TabIndex = 75
        Me.lblUFPlaca.UseMnemonic = False
        Me.lblUFPlaca.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUFPlaca.BackColor = System.Drawing.Color.Transparent
        Me.lblUFPlaca.Enabled = True
        Me.lblUFPlaca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUFPlaca.Visible = True
        Me.lblUFPlaca.AutoSize = True
        Me.lblUFPlaca.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblUFPlaca.Name = "lblUFPlaca"
        '
        '_Label1_23
        '
        Me._Label1_23.Text = "UF:"
        Me._Label1_23.Size = New System.Drawing.Size(17, 13)
        Me._Label1_23.Location = New System.Drawing.Point(154, 19)
        Me._Label1_23.TabIndex = 74
        Me._Label1_23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_23.BackColor = System.Drawing.Color.Transparent
        Me._Label1_23.Enabled = True
        Me._Label1_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_23.UseMnemonic = True
        Me._Label1_23.Visible = True
        Me._Label1_23.AutoSize = True
        Me._Label1_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_23.Name = "_Label1_23"
        '
        '_Label1_1
        '
        Me._Label1_1.Text = "Placa:"
        Me._Label1_1.Size = New System.Drawing.Size(30, 13)
        Me._Label1_1.Location = New System.Drawing.Point(14, 19)
        Me._Label1_1.TabIndex = 73
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Enabled = True
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.UseMnemonic = True
        Me._Label1_1.Visible = True
        Me._Label1_1.AutoSize = True
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_1.Name = "_Label1_1"
        '
        'lblPlaca
        '
        Me.lblPlaca.Text = "XXXXXXX"
        Me.lblPlaca.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblPlaca.Size = New System.Drawing.Size(49, 13)
        Me.lblPlaca.Location = New System.Drawing.Point(79, 19)
        Me.lblPlaca.TabIndex = 72
        Me.lblPlaca.UseMnemonic = False
        Me.lblPlaca.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPlaca.BackColor = System.Drawing.Color.Transparent
        Me.lblPlaca.Enabled = True
        Me.lblPlaca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPlaca.Visible = True
        Me.lblPlaca.AutoSize = True
        Me.lblPlaca.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPlaca.Name = "lblPlaca"
        '
        'lblLPlacaNumeros
        '
        Me.lblLPlacaNumeros.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblLPlacaNumeros.Text = "Placa em Números:"
        Me.lblLPlacaNumeros.Size = New System.Drawing.Size(105, 13)
        Me.lblLPlacaNumeros.Location = New System.Drawing.Point(262, 19)
        Me.lblLPlacaNumeros.TabIndex = 71
        Me.lblLPlacaNumeros.BackColor = System.Drawing.Color.Transparent
        Me.lblLPlacaNumeros.Enabled = True
        Me.lblLPlacaNumeros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLPlacaNumeros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLPlacaNumeros.UseMnemonic = True
        Me.lblLPlacaNumeros.Visible = True
        Me.lblLPlacaNumeros.AutoSize = False
        Me.lblLPlacaNumeros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblLPlacaNumeros.Name = "lblLPlacaNumeros"
        '
        'lblPlacaNumeros
        '
        Me.lblPlacaNumeros.Text = "99999999999"
        Me.lblPlacaNumeros.ForeColor = NorteNix.Controls.FunCtrl.DefaultForeColorReadOnly
        Me.lblPlacaNumeros.Size = New System.Drawing.Size(66, 13)
        Me.lblPlacaNumeros.Location = New System.Drawing.Point(371, 19)
        Me.lblPlacaNumeros.TabIndex = 70
        Me.lblPlacaNumeros.UseMnemonic = False
        Me.lblPlacaNumeros.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPlacaNumeros.BackColor = System.Drawing.Color.Transparent
        Me.lblPlacaNumeros.Enabled = True
        Me.lblPlacaNumeros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPlacaNumeros.Visible = True
        Me.lblPlacaNumeros.AutoSize = True
        Me.lblPlacaNumeros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPlacaNumeros.Name = "lblPlacaNumeros"
        '
        '_cmdNav_5
        '
        Me._cmdNav_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._cmdNav_5.Text = "OK"
        Me._cmdNav_5.Size = New System.Drawing.Size(78, 22)
        Me._cmdNav_5.Location = New System.Drawing.Point(408, 331)
        Me._cmdNav_5.TabIndex = 12
        Me._cmdNav_5.Tag = "100"
        Me._cmdNav_5.BackColor = System.Drawing.SystemColors.Control
        Me._cmdNav_5.CausesValidation = True
        Me._cmdNav_5.Enabled = True
        Me._cmdNav_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNav_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNav_5.TabStop = True
        Me._cmdNav_5.Name = "_cmdNav_5"
        '
        '_cmdNav_4
        '
        Me._cmdNav_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._cmdNav_4.Text = "&Início"
        Me._cmdNav_4.Size = New System.Drawing.Size(78, 22)
        Me._cmdNav_4.Location = New System.Drawing.Point(104, 331)
        Me._cmdNav_4.TabIndex = 8
        Me._cmdNav_4.Tag = "104"
        Me._cmdNav_4.BackColor = System.Drawing.SystemColors.Control
        Me._cmdNav_4.CausesValidation = True
        Me._cmdNav_4.Enabled = True
        Me._cmdNav_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNav_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNav_4.TabStop = True
        Me._cmdNav_4.Name = "_cmdNav_4"
        '
        '_cmdNav_3
        '
        Me._cmdNav_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._cmdNav_3.Text = "&Avançar >"
        Me.AcceptButton = Me._cmdNav_3
        Me._cmdNav_3.Size = New System.Drawing.Size(78, 22)
        Me._cmdNav_3.Location = New System.Drawing.Point(285, 331)
        Me._cmdNav_3.TabIndex = 7
        Me._cmdNav_3.Tag = "103"
        Me._cmdNav_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdNav_3.CausesValidation = True
        Me._cmdNav_3.Enabled = True
        Me._cmdNav_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNav_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNav_3.TabStop = True
        Me._cmdNav_3.Name = "_cmdNav_3"
        '
        '_cmdNav_2
        '
        Me._cmdNav_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._cmdNav_2.Text = "< &Voltar"
        Me._cmdNav_2.Size = New System.Drawing.Size(78, 22)
        Me._cmdNav_2.Location = New System.Drawing.Point(204, 331)
        Me._cmdNav_2.TabIndex = 6
        Me._cmdNav_2.Tag = "102"
        Me._cmdNav_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdNav_2.CausesValidation = True
        Me._cmdNav_2.Enabled = True
        Me._cmdNav_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNav_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNav_2.TabStop = True
        Me._cmdNav_2.Name = "_cmdNav_2"
        '
        '_cmdNav_1
        '
        Me._cmdNav_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton = Me._cmdNav_1
        Me._cmdNav_1.Text = "Cancelar"
        Me._cmdNav_1.Size = New System.Drawing.Size(78, 22)
        Me._cmdNav_1.Location = New System.Drawing.Point(493, 331)
        Me._cmdNav_1.TabIndex = 5
        Me._cmdNav_1.Tag = "101"
        Me._cmdNav_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdNav_1.CausesValidation = True
        Me._cmdNav_1.Enabled = True
        Me._cmdNav_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNav_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNav_1.TabStop = True
        Me._cmdNav_1.Name = "_cmdNav_1"
        '
        '_cmdNav_0
        '
        Me._cmdNav_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._cmdNav_0.Text = "Aj&uda"
        Me._cmdNav_0.Size = New System.Drawing.Size(78, 22)
        Me._cmdNav_0.Location = New System.Drawing.Point(3, 331)
        Me._cmdNav_0.TabIndex = 4
        Me._cmdNav_0.Tag = "100"
        Me._cmdNav_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdNav_0.CausesValidation = True
        Me._cmdNav_0.Enabled = True
        Me._cmdNav_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNav_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNav_0.TabStop = True
        Me._cmdNav_0.Name = "_cmdNav_0"
        '
        '_fmInfo_0
        '
        Me._fmInfo_0.Text = "Critérios para a seleção"
        Me._fmInfo_0.Size = New System.Drawing.Size(569, 324)
        Me._fmInfo_0.Location = New System.Drawing.Point(3, 2)
        Me._fmInfo_0.TabIndex = 0
        Me._fmInfo_0.BackColor = System.Drawing.SystemColors.Control
        Me._fmInfo_0.Enabled = True
        Me._fmInfo_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fmInfo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fmInfo_0.Visible = True
        Me._fmInfo_0.Padding = New System.Windows.Forms.Padding(0)
        Me._fmInfo_0.Name = "_fmInfo_0"
        '
        'prVeiChassi1
        '
        Me.prVeiChassi1.Size = New System.Drawing.Size(221, 21)
        Me.prVeiChassi1.Location = New System.Drawing.Point(17, 66)
        Me.prVeiChassi1.TabIndex = 2
        Me.prVeiChassi1.LabelText = "&Chassi:"
        Me.prVeiChassi1.LeftControl = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(705))
        Me.prVeiChassi1.Name = "prVeiChassi1"
        '
        'prUF1
        '
        Me.prUF1.Size = New System.Drawing.Size(94, 21)
        Me.prUF1.Location = New System.Drawing.Point(17, 104)
        Me.prUF1.TabIndex = 3
        Me.prUF1.LabelText = "&UF:"
        Me.prUF1.LeftControl = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(705))
        Me.prUF1.Name = "prUF1"
        '
        'prVeiPlaca1
        '
        Me.prVeiPlaca1.Size = New System.Drawing.Size(152, 21)
        Me.prVeiPlaca1.Location = New System.Drawing.Point(17, 29)
        Me.prVeiPlaca1.TabIndex = 1
        Me.prVeiPlaca1.LabelText = "&Placa:"
        Me.prVeiPlaca1.LeftControl = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(705))
        Me.prVeiPlaca1.Name = "prVeiPlaca1"
        '
        '_lblToolTip_1
        '
        Me._lblToolTip_1.BackColor = System.Drawing.SystemColors.Info
        Me._lblToolTip_1.Text = "Label2"
        Me._lblToolTip_1.ForeColor = System.Drawing.SystemColors.InfoText
        Me._lblToolTip_1.Size = New System.Drawing.Size(257, 43)
        Me._lblToolTip_1.Location = New System.Drawing.Point(15, 270)
        Me._lblToolTip_1.TabIndex = 14
        Me._lblToolTip_1.Visible = False
        Me._lblToolTip_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblToolTip_1.Enabled = True
        Me._lblToolTip_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblToolTip_1.UseMnemonic = True
        Me._lblToolTip_1.AutoSize = False
        Me._lblToolTip_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblToolTip_1.Name = "_lblToolTip_1"
        '
        '_lblToolTip_0
        '
        Me._lblToolTip_0.BackColor = System.Drawing.SystemColors.Info
        Me._lblToolTip_0.Text = "Label2"
        Me._lblToolTip_0.ForeColor = System.Drawing.SystemColors.InfoText
        Me._lblToolTip_0.Size = New System.Drawing.Size(271, 298)
        Me._lblToolTip_0.Location = New System.Drawing.Point(288, 15)
        Me._lblToolTip_0.TabIndex = 13
        Me._lblToolTip_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblToolTip_0.Enabled = True
        Me._lblToolTip_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblToolTip_0.UseMnemonic = True
        Me._lblToolTip_0.Visible = True
        Me._lblToolTip_0.AutoSize = False
        Me._lblToolTip_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblToolTip_0.Name = "_lblToolTip_0"
        '
        '_fmInfo_1
        '
        Me._fmInfo_1.Text = "Lista de veículos encontrados"
        Me._fmInfo_1.Size = New System.Drawing.Size(569, 324)
        Me._fmInfo_1.Location = New System.Drawing.Point(25, 192)
        Me._fmInfo_1.TabIndex = 9
        Me._fmInfo_1.BackColor = System.Drawing.SystemColors.Control
        Me._fmInfo_1.Enabled = True
        Me._fmInfo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fmInfo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fmInfo_1.Visible = True
        Me._fmInfo_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fmInfo_1.Name = "_fmInfo_1"
        '
        'prlVeiculos
        '
        Me.prlVeiculos.Size = New System.Drawing.Size(550, 280)
        Dim Coluna_1_1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Coluna_1_1.HeaderText = "UF"
        Coluna_1_1.Width = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(26986))
        Coluna_1_1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna_1_1.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna_1_1.Visible = True
        Coluna_1_1.Ordenavel = True
        Coluna_1_1.Historico_PRCombos = ""
        Coluna_1_1.Name = "Coluna_1_1"
        Coluna_1_1.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Me.prlVeiculos.Colunas.Add(Coluna_1_1)
        Dim Coluna_1_2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Coluna_1_2.HeaderText = "Placa"
        Coluna_1_2.Width = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(58998))
        Coluna_1_2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna_1_2.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna_1_2.Visible = True
        Coluna_1_2.Ordenavel = True
        Coluna_1_2.Historico_PRCombos = "PLACA"
        Coluna_1_2.Name = "Coluna_1_2"
        Coluna_1_2.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Me.prlVeiculos.Colunas.Add(Coluna_1_2)
        Dim Coluna_1_3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Coluna_1_3.HeaderText = "Chassi"
        Coluna_1_3.Width = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(14498))
        Coluna_1_3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna_1_3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna_1_3.Visible = True
        Coluna_1_3.Ordenavel = True
        Coluna_1_3.Historico_PRCombos = "CHASSI"
        Coluna_1_3.Name = "Coluna_1_3"
        Coluna_1_3.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Me.prlVeiculos.Colunas.Add(Coluna_1_3)
        Dim Coluna_1_4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Coluna_1_4.HeaderText = "Fabricação"
        Coluna_1_4.Width = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(67011))
        Coluna_1_4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna_1_4.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna_1_4.Visible = True
        Coluna_1_4.Ordenavel = True
        Coluna_1_4.Historico_PRCombos = ""
        Coluna_1_4.Name = "Coluna_1_4"
        Coluna_1_4.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Me.prlVeiculos.Colunas.Add(Coluna_1_4)
        Dim Coluna_1_5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Coluna_1_5.HeaderText = "Marca"
        Coluna_1_5.Width = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(156019))
        Coluna_1_5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna_1_5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna_1_5.Visible = True
        Coluna_1_5.Ordenavel = True
        Coluna_1_5.Historico_PRCombos = ""
        Coluna_1_5.Name = "Coluna_1_5"
        Coluna_1_5.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Me.prlVeiculos.Colunas.Add(Coluna_1_5)
        Dim Coluna_1_6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Coluna_1_6.HeaderText = "RENAVAM"
        Coluna_1_6.Width = CInt(Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(85002))
        Coluna_1_6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna_1_6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna_1_6.Visible = True
        Coluna_1_6.Ordenavel = True
        Coluna_1_6.Historico_PRCombos = ""
        Coluna_1_6.Name = "Coluna_1_6"
        Coluna_1_6.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Me.prlVeiculos.Colunas.Add(Coluna_1_6)
        Dim Coluna_1_7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED()
        Coluna_1_7.HeaderText = "indice"
        Coluna_1_7.Width = 0
        Coluna_1_7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna_1_7.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.Texto
        Coluna_1_7.Visible = False
        Coluna_1_7.Ordenavel = True
        Coluna_1_7.Historico_PRCombos = ""
        Coluna_1_7.Name = "Coluna_1_7"
        Coluna_1_7.Type = NorteNix.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        Me.prlVeiculos.Colunas.Add(Coluna_1_7)
        Me.prlVeiculos.LinhaColunaBaseZERO = False
        Me.prlVeiculos.Location = New System.Drawing.Point(9, 17)
        Me.prlVeiculos.TabIndex = 11
        Me.prlVeiculos.SaidaImpressao = NorteNix.Controls.Listas.prDataGrid.OpcoesSaidaImpressao.PreferenciasDoUsuario
        Me.prlVeiculos.Font = Microsoft.VisualBasic.Compatibility.VB6.Support.FontChangeSize(Me.prlVeiculos.Font, 8.25!)
        Me.prlVeiculos.BotaoEliminar = False
        Me.prlVeiculos.Name = "prlVeiculos"
        '
        'VeiculoSelecao
        '
        Me.Controls.Add(Me._fmInfo_2)
        Me.Controls.Add(Me._cmdNav_5)
        Me.Controls.Add(Me._cmdNav_4)
        Me.Controls.Add(Me._cmdNav_3)
        Me.Controls.Add(Me._cmdNav_2)
        Me.Controls.Add(Me._cmdNav_1)
        Me.Controls.Add(Me._cmdNav_0)
        Me.Controls.Add(Me._fmInfo_0)
        Me.Controls.Add(Me._fmInfo_1)
        Me._fmInfo_2.Controls.Add(Me._fmInfoVei_1)
        Me._fmInfo_2.Controls.Add(Me._fmInfoVei_2)
        Me._fmInfo_2.Controls.Add(Me._fmInfoVei_0)
        Me._fmInfo_2.Controls.Add(Me.lblUFPlaca)
        Me._fmInfo_2.Controls.Add(Me._Label1_23)
        Me._fmInfo_2.Controls.Add(Me._Label1_1)
        Me._fmInfo_2.Controls.Add(Me.lblPlaca)
        Me._fmInfo_2.Controls.Add(Me.lblLPlacaNumeros)
        Me._fmInfo_2.Controls.Add(Me.lblPlacaNumeros)
        Me._fmInfoVei_1.Controls.Add(Me.lblCarroceria)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_6)
        Me._fmInfoVei_1.Controls.Add(Me.lblCMT)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_21)
        Me._fmInfoVei_1.Controls.Add(Me.lblPBT)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_22)
        Me._fmInfoVei_1.Controls.Add(Me.lblCapCarga)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_9)
        Me._fmInfoVei_1.Controls.Add(Me.lblCapPass)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_20)
        Me._fmInfoVei_1.Controls.Add(Me.lblCV)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_19)
        Me._fmInfoVei_1.Controls.Add(Me.lblCilindradas)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_18)
        Me._fmInfoVei_1.Controls.Add(Me.lblMotor)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_8)
        Me._fmInfoVei_1.Controls.Add(Me.lblCor)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_7)
        Me._fmInfoVei_1.Controls.Add(Me.lblEspecie)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_5)
        Me._fmInfoVei_1.Controls.Add(Me.lblCombustivel)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_17)
        Me._fmInfoVei_1.Controls.Add(Me.lblProcedencia)
        Me._fmInfoVei_1.Controls.Add(Me.lblLProcedencia)
        Me._fmInfoVei_1.Controls.Add(Me.lblAnoFabMod)
        Me._fmInfoVei_1.Controls.Add(Me.lblTipo)
        Me._fmInfoVei_1.Controls.Add(Me.lblMarca)
        Me._fmInfoVei_1.Controls.Add(Me.lblRENAVAM)
        Me._fmInfoVei_1.Controls.Add(Me.lblChassi)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_15)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_16)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_4)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_13)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_3)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_10)
        Me._fmInfoVei_1.Controls.Add(Me.lblMunicEmplac)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_0)
        Me._fmInfoVei_1.Controls.Add(Me.lblSitVeic)
        Me._fmInfoVei_1.Controls.Add(Me._Label1_24)
        Me._fmInfoVei_1.Controls.Add(Me.lblCategoria)
        Me._fmInfoVei_1.Controls.Add(Me.lblLPlacaQuente)
        Me._fmInfoVei_1.Controls.Add(Me.lblPlacaQuente)
        Me._fmInfoVei_2.Controls.Add(Me.lblLUltimaAtualizacao)
        Me._fmInfoVei_2.Controls.Add(Me.lblUltimaAtualizacao)
        Me._fmInfoVei_2.Controls.Add(Me.lblAviso)
        Me._fmInfoVei_2.Controls.Add(Me._Label1_12)
        Me._fmInfoVei_0.Controls.Add(Me.lbllblProprietario)
        Me._fmInfoVei_0.Controls.Add(Me.lblProprietario)
        Me._fmInfoVei_0.Controls.Add(Me.lblPropEnd1)
        Me._fmInfoVei_0.Controls.Add(Me.lblPropEnd2)
        Me._fmInfoVei_0.Controls.Add(Me.lbllblPropEnd)
        Me._fmInfoVei_0.Controls.Add(Me.lblPropCpfCnpj)
        Me._fmInfo_0.Controls.Add(Me.prVeiChassi1)
        Me._fmInfo_0.Controls.Add(Me.prUF1)
        Me._fmInfo_0.Controls.Add(Me.prVeiPlaca1)
        Me._fmInfo_0.Controls.Add(Me._lblToolTip_1)
        Me._fmInfo_0.Controls.Add(Me._lblToolTip_0)
        Me._fmInfo_1.Controls.Add(Me.prlVeiculos)
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
        Me.Label1.SetIndex(Me._Label1_22, CType(22, Short))
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me.Label1.SetIndex(Me._Label1_24, CType(24, Short))
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me.Label1.SetIndex(Me._Label1_23, CType(23, Short))
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me.cmdNav.SetIndex(Me._cmdNav_5, CType(5, Short))
        Me.cmdNav.SetIndex(Me._cmdNav_4, CType(4, Short))
        Me.cmdNav.SetIndex(Me._cmdNav_3, CType(3, Short))
        Me.cmdNav.SetIndex(Me._cmdNav_2, CType(2, Short))
        Me.cmdNav.SetIndex(Me._cmdNav_1, CType(1, Short))
        Me.cmdNav.SetIndex(Me._cmdNav_0, CType(0, Short))
        Me.fmInfo.SetIndex(Me._fmInfo_2, CType(2, Short))
        Me.fmInfo.SetIndex(Me._fmInfo_0, CType(0, Short))
        Me.fmInfo.SetIndex(Me._fmInfo_1, CType(1, Short))
        Me.fmInfoVei.SetIndex(Me._fmInfoVei_1, CType(1, Short))
        Me.fmInfoVei.SetIndex(Me._fmInfoVei_2, CType(2, Short))
        Me.fmInfoVei.SetIndex(Me._fmInfoVei_0, CType(0, Short))
        Me.lblToolTip.SetIndex(Me._lblToolTip_1, CType(1, Short))
        Me.lblToolTip.SetIndex(Me._lblToolTip_0, CType(0, Short))
        CType(Me.lblToolTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmInfoVei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdNav, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._fmInfo_2.ResumeLayout(False)
        Me._fmInfoVei_1.ResumeLayout(False)
        Me._fmInfoVei_2.ResumeLayout(False)
        Me._fmInfoVei_0.ResumeLayout(False)
        Me._fmInfo_0.ResumeLayout(False)
        Me._fmInfo_1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
